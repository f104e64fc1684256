Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Click handler for Button1. It converts four decimal boxes one after another, each through
    ''' its own table of 256 literal entries, and writes eight binary digits to the box beside each
    ''' input. No arithmetic runs at click time. Every result is a fixed string, so each literal
    ''' must match the bits of its own key.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' The test is an exact string comparison on the raw Text, not a numeric parse. Only the
        ' plain spellings "0" through "255" have an entry. Input such as " 7", "07", "+7", "7.0",
        ' "256" or an empty box matches none of them. TextBox2 is cleared first, so in that case it
        ' is left empty and shows no result from an earlier click.
        TextBox2.Text = ""
        ' A match here is the only way TextBox2 can end up holding 0000 0000. The empty string
        ' left by the clear above means no key matched, while this literal means the box held
        ' exactly the one character 0. The two outcomes stay apart only while no other entry in
        ' this table uses an all-zero literal.
        If TextBox1.Text = "0" Then
            ' Every literal has the same nine-character shape: the high four bits, one space, then
            ' the low four bits. Leading zeros are always kept, so the width does not depend on
            ' the size of the value.
            TextBox2.Text = "0000 0000"
        End If
        ' These are separate If blocks, not an ElseIf chain, so every comparison in all four
        ' tables is evaluated on each click. The keys inside one table are all distinct, so at
        ' most one assignment per table fires, and reordering the entries does not change the
        ' result.
        If TextBox1.Text = "1" Then
            ' The literal for 1 differs from the literal for 0 only in its last character. Going
            ' from any even key to the next odd key changes only that last character, because
            ' adding 1 to a number that ends in binary 0 fills that place without a carry.
            TextBox2.Text = "0000 0001"
        End If
        ' 2 is 2^1, the weight of the second bit from the right. Each power of two has exactly one
        ' 1 in its pattern, shifted one place left per doubling.
        If TextBox1.Text = "2" Then
            ' Each click runs 256 comparisons per table and four tables in turn, so 1024 string
            ' comparisons take place however early a match is found. TextBox1.Text is read again
            ' for each of the 256 tests in this table.
            TextBox2.Text = "0000 0010"
        End If
        ' 3 = 2 + 1, the largest value that fits in two bits. The pattern ends in two ones and the
        ' next power, 4, starts a new bit.
        If TextBox1.Text = "3" Then
            ' If a key were ever listed twice in one table, both If blocks would fire and the
            ' later literal would be the one left in the output box. With the distinct keys shown
            ' here, exactly one block can fire for each matched input.
            TextBox2.Text = "0000 0011"
        End If
        ' 4 is 2^2. It is the first value that needs three bits.
        If TextBox1.Text = "4" Then
            TextBox2.Text = "0000 0100"
        End If
        ' 5 = 4 + 1 sets the places worth 4 and 1. Since 5 div 16 = 0 and 5 mod 16 = 5, the high
        ' group stays 0000 and the low group reads 0101. Reading a literal back by place values,
        ' 128 down to 1 with the space skipped, must return its key: here 0 + 4 + 0 + 1 = 5.
        If TextBox1.Text = "5" Then
            TextBox2.Text = "0000 0101"
        End If
        ' 6 = 3 * 2. Doubling shifts a pattern one place left and brings a 0 in at the right, so
        ' 3's 0000 0011 becomes 0000 0110. The same check links each key below 128 to the key
        ' twice its size, because that double is at most 254 and so has its own entry.
        If TextBox1.Text = "6" Then
            TextBox2.Text = "0000 0110"
        End If
        ' 7 = 8 - 1. Subtracting one from a power of two turns its single 1 into a run of ones in
        ' every place below it, so 7 reads 0000 0111 just before 8 reads 0000 1000. The same carry
        ' shows at the pairs 15 and 16, 31 and 32, 63 and 64, and 127 and 128.
        If TextBox1.Text = "7" Then
            TextBox2.Text = "0000 0111"
        End If
        ' 8 is 2^3, the highest single bit inside the low group. 8 through 15 all have the
        ' leftmost digit of the low group set.
        If TextBox1.Text = "8" Then
            TextBox2.Text = "0000 1000"
        End If
        ' 9 = 8 + 1. It keeps the low group's top 1 from 8 and adds the rightmost 1, so the two
        ' literals differ only in their final character. Each group is one hexadecimal digit, and
        ' 9 is the digit 9 in both bases, which makes 0000 1001 easy to confirm.
        If TextBox1.Text = "9" Then
            TextBox2.Text = "0000 1001"
        End If
        ' 10 = 8 + 2, which sets bits 3 and 1. It is the first two-character key. The lookup sees
        ' only whole strings, so "10" and "1" are unrelated keys.
        If TextBox1.Text = "10" Then
            TextBox2.Text = "0000 1010"
        End If
        ' 11 = 8 + 2 + 1, which gives the low group 1011. Its partner in a single group, 15 - 11 =
        ' 4, reads 0100: the same four places with every digit swapped. Any two keys below 16 that
        ' add up to 15 show this mirror, which gives a quick check on the low-group literals.
        If TextBox1.Text = "11" Then
            TextBox2.Text = "0000 1011"
        End If
        ' 12 = 3 * 4, so the two ones at the right of 3's literal move two places left and two
        ' zeros enter behind them: 0000 0011 becomes 0000 1100. In hexadecimal 12 is C, and the
        ' group 1100 stands for C wherever it appears.
        If TextBox1.Text = "12" Then
            TextBox2.Text = "0000 1100"
        End If
        ' 13 = 8 + 4 + 1. To read a literal back as its key, add the place values 128, 64, 32, 16,
        ' 8, 4, 2 and 1 wherever a 1 stands and ignore the space. For 0000 1101 that gives 8 + 4 +
        ' 1 = 13, the key tested here.
        If TextBox1.Text = "13" Then
            TextBox2.Text = "0000 1101"
        End If
        ' 14 = 7 * 2, so 7's low group 0111 shifts one place left into 1110 while the high group
        ' stays 0000. It is also 15 - 1, which is why only the rightmost place of the low group is
        ' clear.
        If TextBox1.Text = "14" Then
            TextBox2.Text = "0000 1110"
        End If
        ' 15 = 8+4+2+1 fills the low group completely. It is the last entry whose high group is
        ' 0000.
        If TextBox1.Text = "15" Then
            TextBox2.Text = "0000 1111"
        End If
        ' 16 is the first value that does not fit in the low group. The high group becomes 0001
        ' and the low group returns to 0000, and this repeats every 16 entries.
        If TextBox1.Text = "16" Then
            TextBox2.Text = "0001 0000"
        End If
        ' 17 = 16 + 1. Because 17 div 16 = 1 and 17 mod 16 = 1, both groups read 0001. Multiples
        ' of 17 up to 255 show two equal groups, since 17 * n splits as n * 16 + n for n from 0 to
        ' 15.
        If TextBox1.Text = "17" Then
            TextBox2.Text = "0001 0001"
        End If
        ' 18 = 16 + 2. Set against 2, which reads 0000 0010, only the high group has changed. Keys
        ' sixteen apart share a low group, so each run of sixteen entries can be checked against
        ' the first run, 0 through 15.
        If TextBox1.Text = "18" Then
            TextBox2.Text = "0001 0010"
        End If
        ' 19 = 16 + 2 + 1. The number of 1 characters in a literal equals the number of distinct
        ' powers of two that add up to the key. So 19 shows exactly three ones, in the places
        ' worth 16, 2 and 1.
        If TextBox1.Text = "19" Then
            TextBox2.Text = "0001 0011"
        End If
        ' 20 = 5 * 4. Shifting 5's 0000 0101 two places left gives 0001 0100, which agrees with
        ' the split 20 div 16 = 1 and 20 mod 16 = 4. The shift check and the division check must
        ' give the same literal for any key.
        If TextBox1.Text = "20" Then
            TextBox2.Text = "0001 0100"
        End If
        ' 21 = 16 + 4 + 1 gives 0001 0101. Its complement, 255 - 21 = 234, reads 1110 1010: the
        ' same eight places with each 0 and 1 swapped. Every key n is mirrored this way by 255 -
        ' n, which pairs entries near the top of the table with entries near the bottom.
        If TextBox1.Text = "21" Then
            TextBox2.Text = "0001 0101"
        End If
        ' 22 = 11 * 2, so 11's 0000 1011 moves one place left into 0001 0110. The 1 that leaves
        ' the low group's top place lands in the high group's lowest place, the one worth 16.
        If TextBox1.Text = "22" Then
            TextBox2.Text = "0001 0110"
        End If
        If TextBox1.Text = "23" Then
            TextBox2.Text = "0001 0111"
        End If
        ' 24 = 3 * 8. Shifting 0000 0011 three places left gives 0001 1000, with one of the ones
        ' crossing the space into the high group. The same value splits as 24 div 16 = 1 and 24
        ' mod 16 = 8.
        If TextBox1.Text = "24" Then
            TextBox2.Text = "0001 1000"
        End If
        ' 25 = 16 + 8 + 1. As a hexadecimal number it is 19, and each hexadecimal digit becomes
        ' one four-place group: 1 gives 0001 and 9 gives 1001.
        If TextBox1.Text = "25" Then
            TextBox2.Text = "0001 1001"
        End If
        If TextBox1.Text = "26" Then
            TextBox2.Text = "0001 1010"
        End If
        ' 27 = 16 + 8 + 2 + 1. Since 27 mod 16 = 11, the low group is the same as the low group
        ' for 11, which is 1011. The high group is 0001 because 27 div 16 = 1.
        If TextBox1.Text = "27" Then
            TextBox2.Text = "0001 1011"
        End If
        ' 28 = 7 * 4, so 7's three ones move two places left and give 0001 1100. The space splits
        ' that run of ones across the two groups without changing the value: 16 + 8 + 4 = 28.
        If TextBox1.Text = "28" Then
            TextBox2.Text = "0001 1100"
        End If
        ' 29 = 16 + 13. The low group here equals the whole low group for 13, because adding 16
        ' touches only the high group while the total stays below 32.
        If TextBox1.Text = "29" Then
            TextBox2.Text = "0001 1101"
        End If
        ' 30 = 16 + 8 + 4 + 2, which is 1 * 16 + 14, so the high group is 1 and the low group is
        ' 14.
        If TextBox1.Text = "30" Then
            TextBox2.Text = "0001 1110"
        End If
        ' 31 = 32 - 1 sets the five lowest places. One more carries through all five and gives 32,
        ' 0010 0000, where those places return to 0.
        If TextBox1.Text = "31" Then
            TextBox2.Text = "0001 1111"
        End If
        ' 32 is 2^5, the second bit of the high group. Values 32 through 63 have high group 0010
        ' or 0011.
        If TextBox1.Text = "32" Then
            TextBox2.Text = "0010 0000"
        End If
        ' 33 = 32 + 1 has only two ones, far apart. Its double, 66, reads 0100 0010, and its
        ' quadruple, 132, reads 1000 0100, each shifted one more place to the left.
        If TextBox1.Text = "33" Then
            TextBox2.Text = "0010 0001"
        End If
        If TextBox1.Text = "34" Then
            TextBox2.Text = "0010 0010"
        End If
        If TextBox1.Text = "35" Then
            TextBox2.Text = "0010 0011"
        End If
        ' 36 = 9 * 4. Shifting 9's 0000 1001 two places left gives 0010 0100, in line with 36 div
        ' 16 = 2 and 36 mod 16 = 4.
        If TextBox1.Text = "36" Then
            TextBox2.Text = "0010 0100"
        End If
        If TextBox1.Text = "37" Then
            TextBox2.Text = "0010 0101"
        End If
        If TextBox1.Text = "38" Then
            TextBox2.Text = "0010 0110"
        End If
        If TextBox1.Text = "39" Then
            TextBox2.Text = "0010 0111"
        End If
        ' 40 = 5 * 8. 5's 0101 shifted three places left becomes 0010 1000, and the split 40 div
        ' 16 = 2 and 40 mod 16 = 8 gives the same two groups.
        If TextBox1.Text = "40" Then
            TextBox2.Text = "0010 1000"
        End If
        If TextBox1.Text = "41" Then
            TextBox2.Text = "0010 1001"
        End If
        ' 42 = 32 + 8 + 2 reads 0010 1010. Its complement, 255 - 42 = 213, reads 1101 0101, with
        ' every place flipped.
        If TextBox1.Text = "42" Then
            TextBox2.Text = "0010 1010"
        End If
        If TextBox1.Text = "43" Then
            TextBox2.Text = "0010 1011"
        End If
        If TextBox1.Text = "44" Then
            TextBox2.Text = "0010 1100"
        End If
        If TextBox1.Text = "45" Then
            TextBox2.Text = "0010 1101"
        End If
        If TextBox1.Text = "46" Then
            TextBox2.Text = "0010 1110"
        End If
        If TextBox1.Text = "47" Then
            TextBox2.Text = "0010 1111"
        End If
        ' 48 = 3 * 16, so 48 mod 16 = 0 and the low group is 0000. A multiple of 16 always has
        ' 0000 as its low group, and its high group is the multiplier, here 3 written as 0011.
        If TextBox1.Text = "48" Then
            TextBox2.Text = "0011 0000"
        End If
        If TextBox1.Text = "49" Then
            TextBox2.Text = "0011 0001"
        End If
        If TextBox1.Text = "50" Then
            TextBox2.Text = "0011 0010"
        End If
        If TextBox1.Text = "51" Then
            TextBox2.Text = "0011 0011"
        End If
        ' 51 = 17 * 3, so both groups are 0011. It is also the complement of 204, which reads 1100
        ' 1100.
        If TextBox1.Text = "52" Then
            TextBox2.Text = "0011 0100"
        End If
        If TextBox1.Text = "53" Then
            TextBox2.Text = "0011 0101"
        End If
        If TextBox1.Text = "54" Then
            TextBox2.Text = "0011 0110"
        End If
        If TextBox1.Text = "55" Then
            TextBox2.Text = "0011 0111"
        End If
        If TextBox1.Text = "56" Then
            TextBox2.Text = "0011 1000"
        End If
        If TextBox1.Text = "57" Then
            TextBox2.Text = "0011 1001"
        End If
        If TextBox1.Text = "58" Then
            TextBox2.Text = "0011 1010"
        End If
        If TextBox1.Text = "59" Then
            TextBox2.Text = "0011 1011"
        End If
        ' 60 = 15 * 4, so 15's four ones move two places left and give 0011 1100. Read back as 32
        ' + 16 + 8 + 4, it returns 60.
        If TextBox1.Text = "60" Then
            TextBox2.Text = "0011 1100"
        End If
        If TextBox1.Text = "61" Then
            TextBox2.Text = "0011 1101"
        End If
        If TextBox1.Text = "62" Then
            TextBox2.Text = "0011 1110"
        End If
        ' 63 = 64 - 1 is the largest key with both top places clear. Six ones follow the two
        ' leading zeros, and 64 clears them all by carrying into the place worth 64.
        If TextBox1.Text = "63" Then
            TextBox2.Text = "0011 1111"
        End If
        ' 64 is 2^6. Values 64 through 127 have high group 0100 through 0111.
        If TextBox1.Text = "64" Then
            TextBox2.Text = "0100 0000"
        End If
        If TextBox1.Text = "65" Then
            TextBox2.Text = "0100 0001"
        End If
        If TextBox1.Text = "66" Then
            TextBox2.Text = "0100 0010"
        End If
        If TextBox1.Text = "67" Then
            TextBox2.Text = "0100 0011"
        End If
        ' 68 = 17 * 4 shows the repeated-group pattern again. 68 div 16 = 4 and 68 mod 16 = 4, so
        ' both groups read 0100.
        If TextBox1.Text = "68" Then
            TextBox2.Text = "0100 0100"
        End If
        If TextBox1.Text = "69" Then
            TextBox2.Text = "0100 0101"
        End If
        If TextBox1.Text = "70" Then
            TextBox2.Text = "0100 0110"
        End If
        If TextBox1.Text = "71" Then
            TextBox2.Text = "0100 0111"
        End If
        ' 72 = 9 * 8. 9's 1001 shifted three places left gives 0100 1000, and the split 72 div 16
        ' = 4 and 72 mod 16 = 8 agrees.
        If TextBox1.Text = "72" Then
            TextBox2.Text = "0100 1000"
        End If
        If TextBox1.Text = "73" Then
            TextBox2.Text = "0100 1001"
        End If
        If TextBox1.Text = "74" Then
            TextBox2.Text = "0100 1010"
        End If
        If TextBox1.Text = "75" Then
            TextBox2.Text = "0100 1011"
        End If
        ' 76 = 64 + 8 + 4. 76 div 16 = 4 gives 0100, and 76 mod 16 = 12 gives 1100.
        If TextBox1.Text = "76" Then
            TextBox2.Text = "0100 1100"
        End If
        If TextBox1.Text = "77" Then
            TextBox2.Text = "0100 1101"
        End If
        If TextBox1.Text = "78" Then
            TextBox2.Text = "0100 1110"
        End If
        If TextBox1.Text = "79" Then
            TextBox2.Text = "0100 1111"
        End If
        ' 80 = 5 * 16 is a multiple of 16, so the low group is 0000 and the high group is 5,
        ' written as 0101.
        If TextBox1.Text = "80" Then
            TextBox2.Text = "0101 0000"
        End If
        If TextBox1.Text = "81" Then
            TextBox2.Text = "0101 0001"
        End If
        If TextBox1.Text = "82" Then
            TextBox2.Text = "0101 0010"
        End If
        If TextBox1.Text = "83" Then
            TextBox2.Text = "0101 0011"
        End If
        If TextBox1.Text = "84" Then
            TextBox2.Text = "0101 0100"
        End If
        ' 85 = 64 + 16 + 4 + 1 has every other place set. Doubling it gives 170, 1010 1010, which
        ' is also its complement, because 85 + 170 = 255.
        If TextBox1.Text = "85" Then
            TextBox2.Text = "0101 0101"
        End If
        If TextBox1.Text = "86" Then
            TextBox2.Text = "0101 0110"
        End If
        If TextBox1.Text = "87" Then
            TextBox2.Text = "0101 0111"
        End If
        If TextBox1.Text = "88" Then
            TextBox2.Text = "0101 1000"
        End If
        If TextBox1.Text = "89" Then
            TextBox2.Text = "0101 1001"
        End If
        ' 90 = 64 + 16 + 8 + 2. In hexadecimal it is 5A, so the groups are 0101 for 5 and 1010 for
        ' A.
        If TextBox1.Text = "90" Then
            TextBox2.Text = "0101 1010"
        End If
        If TextBox1.Text = "91" Then
            TextBox2.Text = "0101 1011"
        End If
        If TextBox1.Text = "92" Then
            TextBox2.Text = "0101 1100"
        End If
        If TextBox1.Text = "93" Then
            TextBox2.Text = "0101 1101"
        End If
        If TextBox1.Text = "94" Then
            TextBox2.Text = "0101 1110"
        End If
        If TextBox1.Text = "95" Then
            TextBox2.Text = "0101 1111"
        End If
        ' 96 = 3 * 32. The two ones of 3 shift five places left into the places worth 64 and 32,
        ' which leaves 0110 0000.
        If TextBox1.Text = "96" Then
            TextBox2.Text = "0110 0000"
        End If
        If TextBox1.Text = "97" Then
            TextBox2.Text = "0110 0001"
        End If
        If TextBox1.Text = "98" Then
            TextBox2.Text = "0110 0010"
        End If
        If TextBox1.Text = "99" Then
            TextBox2.Text = "0110 0011"
        End If
        ' 100 is the first three-character key, but the key's length says nothing about its bit
        ' width. 100 = 64+32+4, which is 6 * 16 + 4.
        If TextBox1.Text = "100" Then
            TextBox2.Text = "0110 0100"
        End If
        If TextBox1.Text = "101" Then
            TextBox2.Text = "0110 0101"
        End If
        If TextBox1.Text = "102" Then
            TextBox2.Text = "0110 0110"
        End If
        If TextBox1.Text = "103" Then
            TextBox2.Text = "0110 0111"
        End If
        ' 104 = 64 + 32 + 8. 104 div 16 = 6 gives 0110, and 104 mod 16 = 8 gives 1000. The
        ' three-character key gets the same nine-character literal width as the one-character
        ' keys.
        If TextBox1.Text = "104" Then
            TextBox2.Text = "0110 1000"
        End If
        If TextBox1.Text = "105" Then
            TextBox2.Text = "0110 1001"
        End If
        If TextBox1.Text = "106" Then
            TextBox2.Text = "0110 1010"
        End If
        If TextBox1.Text = "107" Then
            TextBox2.Text = "0110 1011"
        End If
        ' 108 = 27 * 4. 27's 0001 1011 shifted two places left gives 0110 1100, which matches 108
        ' div 16 = 6 and 108 mod 16 = 12.
        If TextBox1.Text = "108" Then
            TextBox2.Text = "0110 1100"
        End If
        If TextBox1.Text = "109" Then
            TextBox2.Text = "0110 1101"
        End If
        ' 110 = 64 + 32 + 8 + 4 + 2. Split as 6 * 16 + 14, it gives high group 0110 and low group
        ' 1110.
        If TextBox1.Text = "110" Then
            TextBox2.Text = "0110 1110"
        End If
        ' 111 = 96 + 15, so the low group is full. The next key, 112, carries one into the high
        ' group, which goes from 0110 to 0111 while the low group drops to 0000.
        If TextBox1.Text = "111" Then
            TextBox2.Text = "0110 1111"
        End If
        If TextBox1.Text = "112" Then
            TextBox2.Text = "0111 0000"
        End If
        If TextBox1.Text = "113" Then
            TextBox2.Text = "0111 0001"
        End If
        If TextBox1.Text = "114" Then
            TextBox2.Text = "0111 0010"
        End If
        If TextBox1.Text = "115" Then
            TextBox2.Text = "0111 0011"
        End If
        ' 116 = 64 + 32 + 16 + 4. 116 div 16 = 7 gives 0111, and 116 mod 16 = 4 gives 0100.
        If TextBox1.Text = "116" Then
            TextBox2.Text = "0111 0100"
        End If
        If TextBox1.Text = "117" Then
            TextBox2.Text = "0111 0101"
        End If
        If TextBox1.Text = "118" Then
            TextBox2.Text = "0111 0110"
        End If
        ' 119 = 17 * 7, so both groups are 0111. Its complement, 136, reads 1000 1000 and is also
        ' a multiple of 17.
        If TextBox1.Text = "119" Then
            TextBox2.Text = "0111 0111"
        End If
        If TextBox1.Text = "120" Then
            TextBox2.Text = "0111 1000"
        End If
        If TextBox1.Text = "121" Then
            TextBox2.Text = "0111 1001"
        End If
        If TextBox1.Text = "122" Then
            TextBox2.Text = "0111 1010"
        End If
        If TextBox1.Text = "123" Then
            TextBox2.Text = "0111 1011"
        End If
        ' 124 = 31 * 4. The five ones of 31 move two places left and give 0111 1100, which also
        ' equals 128 - 4.
        If TextBox1.Text = "124" Then
            TextBox2.Text = "0111 1100"
        End If
        If TextBox1.Text = "125" Then
            TextBox2.Text = "0111 1101"
        End If
        If TextBox1.Text = "126" Then
            TextBox2.Text = "0111 1110"
        End If
        ' 127 = 64+32+16+8+4+2+1 is the largest value whose top bit is clear. The next entry
        ' carries all seven ones into the eighth bit.
        If TextBox1.Text = "127" Then
            TextBox2.Text = "0111 1111"
        End If
        ' 128 is 2^7, the smallest value with the top bit set. Every entry from here up to 255
        ' starts with 1, and every entry below starts with 0.
        If TextBox1.Text = "128" Then
            TextBox2.Text = "1000 0000"
        End If
        If TextBox1.Text = "129" Then
            TextBox2.Text = "1000 0001"
        End If
        If TextBox1.Text = "130" Then
            TextBox2.Text = "1000 0010"
        End If
        If TextBox1.Text = "131" Then
            TextBox2.Text = "1000 0011"
        End If
        ' 132 = 33 * 4 = 128 + 4. The two ones of 33, 0010 0001, move two places left into 1000
        ' 0100.
        If TextBox1.Text = "132" Then
            TextBox2.Text = "1000 0100"
        End If
        If TextBox1.Text = "133" Then
            TextBox2.Text = "1000 0101"
        End If
        If TextBox1.Text = "134" Then
            TextBox2.Text = "1000 0110"
        End If
        If TextBox1.Text = "135" Then
            TextBox2.Text = "1000 0111"
        End If
        ' 136 = 17 * 8 = 128 + 8. Both groups read 1000, and the key is the complement of 119.
        If TextBox1.Text = "136" Then
            TextBox2.Text = "1000 1000"
        End If
        If TextBox1.Text = "137" Then
            TextBox2.Text = "1000 1001"
        End If
        If TextBox1.Text = "138" Then
            TextBox2.Text = "1000 1010"
        End If
        ' 139 = 128 + 8 + 2 + 1, which is 8 * 16 + 11. The top bit is set and the low group is
        ' 1011.
        If TextBox1.Text = "139" Then
            TextBox2.Text = "1000 1011"
        End If
        If TextBox1.Text = "140" Then
            TextBox2.Text = "1000 1100"
        End If
        If TextBox1.Text = "141" Then
            TextBox2.Text = "1000 1101"
        End If
        If TextBox1.Text = "142" Then
            TextBox2.Text = "1000 1110"
        End If
        ' 143 = 128 + 15, so the low group is full. The next key, 144, clears it and raises the
        ' high group from 1000 to 1001.
        If TextBox1.Text = "143" Then
            TextBox2.Text = "1000 1111"
        End If
        ' 144 = 9 * 16. As a multiple of 16 its low group is 0000, and its high group is 9,
        ' written as 1001.
        If TextBox1.Text = "144" Then
            TextBox2.Text = "1001 0000"
        End If
        If TextBox1.Text = "145" Then
            TextBox2.Text = "1001 0001"
        End If
        If TextBox1.Text = "146" Then
            TextBox2.Text = "1001 0010"
        End If
        If TextBox1.Text = "147" Then
            TextBox2.Text = "1001 0011"
        End If
        If TextBox1.Text = "148" Then
            TextBox2.Text = "1001 0100"
        End If
        If TextBox1.Text = "149" Then
            TextBox2.Text = "1001 0101"
        End If
        ' 150 = 128 + 16 + 4 + 2 reads 1001 0110. Its complement, 105, reads 0110 1001. Because
        ' 1001 and 0110 are themselves opposites, flipping every place here looks the same as
        ' swapping the two groups.
        If TextBox1.Text = "150" Then
            TextBox2.Text = "1001 0110"
        End If
        If TextBox1.Text = "151" Then
            TextBox2.Text = "1001 0111"
        End If
        If TextBox1.Text = "152" Then
            TextBox2.Text = "1001 1000"
        End If
        ' 153 = 17 * 9, so both groups read 1001.
        If TextBox1.Text = "153" Then
            TextBox2.Text = "1001 1001"
        End If
        ' 154 = 128 + 16 + 8 + 2, which is 9 * 16 + 10, so the groups are 1001 and 1010.
        If TextBox1.Text = "154" Then
            TextBox2.Text = "1001 1010"
        End If
        If TextBox1.Text = "155" Then
            TextBox2.Text = "1001 1011"
        End If
        If TextBox1.Text = "156" Then
            TextBox2.Text = "1001 1100"
        End If
        If TextBox1.Text = "157" Then
            TextBox2.Text = "1001 1101"
        End If
        If TextBox1.Text = "158" Then
            TextBox2.Text = "1001 1110"
        End If
        If TextBox1.Text = "159" Then
            TextBox2.Text = "1001 1111"
        End If
        ' 160 = 5 * 32 = 128 + 32. 5's 0101 shifted five places left leaves 1010 0000.
        If TextBox1.Text = "160" Then
            TextBox2.Text = "1010 0000"
        End If
        If TextBox1.Text = "161" Then
            TextBox2.Text = "1010 0001"
        End If
        If TextBox1.Text = "162" Then
            TextBox2.Text = "1010 0010"
        End If
        If TextBox1.Text = "163" Then
            TextBox2.Text = "1010 0011"
        End If
        If TextBox1.Text = "164" Then
            TextBox2.Text = "1010 0100"
        End If
        ' 165 = 128 + 32 + 4 + 1 reads 1010 0101. Its complement, 90, reads 0101 1010.
        If TextBox1.Text = "165" Then
            TextBox2.Text = "1010 0101"
        End If
        If TextBox1.Text = "166" Then
            TextBox2.Text = "1010 0110"
        End If
        If TextBox1.Text = "167" Then
            TextBox2.Text = "1010 0111"
        End If
        ' The two groups are the value divided by 16 and the remainder. For 168, 168 div 16 = 10
        ' gives 1010 and 168 mod 16 = 8 gives 1000. The same split holds for every entry in all
        ' four tables.
        If TextBox1.Text = "168" Then
            TextBox2.Text = "1010 1000"
        End If
        If TextBox1.Text = "169" Then
            TextBox2.Text = "1010 1001"
        End If
        If TextBox1.Text = "170" Then
            TextBox2.Text = "1010 1010"
        End If
        If TextBox1.Text = "171" Then
            TextBox2.Text = "1010 1011"
        End If
        ' 172 = 128 + 32 + 8 + 4. 172 div 16 = 10 and 172 mod 16 = 12, giving the groups 1010 and
        ' 1100.
        If TextBox1.Text = "172" Then
            TextBox2.Text = "1010 1100"
        End If
        If TextBox1.Text = "173" Then
            TextBox2.Text = "1010 1101"
        End If
        If TextBox1.Text = "174" Then
            TextBox2.Text = "1010 1110"
        End If
        If TextBox1.Text = "175" Then
            TextBox2.Text = "1010 1111"
        End If
        ' 176 = 11 * 16, so the high group is 11, written as 1011, and the low group is 0000.
        If TextBox1.Text = "176" Then
            TextBox2.Text = "1011 0000"
        End If
        If TextBox1.Text = "177" Then
            TextBox2.Text = "1011 0001"
        End If
        If TextBox1.Text = "178" Then
            TextBox2.Text = "1011 0010"
        End If
        If TextBox1.Text = "179" Then
            TextBox2.Text = "1011 0011"
        End If
        If TextBox1.Text = "180" Then
            TextBox2.Text = "1011 0100"
        End If
        If TextBox1.Text = "181" Then
            TextBox2.Text = "1011 0101"
        End If
        ' 182 = 91 * 2. 91's 0101 1011 shifted one place left gives 1011 0110. The top place of 91
        ' is clear, so no 1 is pushed off the left end.
        If TextBox1.Text = "182" Then
            TextBox2.Text = "1011 0110"
        End If
        If TextBox1.Text = "183" Then
            TextBox2.Text = "1011 0111"
        End If
        If TextBox1.Text = "184" Then
            TextBox2.Text = "1011 1000"
        End If
        If TextBox1.Text = "185" Then
            TextBox2.Text = "1011 1001"
        End If
        If TextBox1.Text = "186" Then
            TextBox2.Text = "1011 1010"
        End If
        ' 187 = 17 * 11, so both groups read 1011. Its complement is 68, which reads 0100 0100.
        If TextBox1.Text = "187" Then
            TextBox2.Text = "1011 1011"
        End If
        If TextBox1.Text = "188" Then
            TextBox2.Text = "1011 1100"
        End If
        If TextBox1.Text = "189" Then
            TextBox2.Text = "1011 1101"
        End If
        If TextBox1.Text = "190" Then
            TextBox2.Text = "1011 1110"
        End If
        ' 191 = 255 - 64, so every place except the one worth 64 is set: 1011 1111.
        If TextBox1.Text = "191" Then
            TextBox2.Text = "1011 1111"
        End If
        ' 192 = 128 + 64. This is the first entry with the two top bits set, so every key from 192
        ' to 255 starts with 11.
        If TextBox1.Text = "192" Then
            TextBox2.Text = "1100 0000"
        End If
        If TextBox1.Text = "193" Then
            TextBox2.Text = "1100 0001"
        End If
        If TextBox1.Text = "194" Then
            TextBox2.Text = "1100 0010"
        End If
        If TextBox1.Text = "195" Then
            TextBox2.Text = "1100 0011"
        End If
        ' 196 = 49 * 4. 49's 0011 0001 shifted two places left gives 1100 0100, which matches 196
        ' div 16 = 12 and 196 mod 16 = 4.
        If TextBox1.Text = "196" Then
            TextBox2.Text = "1100 0100"
        End If
        If TextBox1.Text = "197" Then
            TextBox2.Text = "1100 0101"
        End If
        If TextBox1.Text = "198" Then
            TextBox2.Text = "1100 0110"
        End If
        If TextBox1.Text = "199" Then
            TextBox2.Text = "1100 0111"
        End If
        If TextBox1.Text = "200" Then
            TextBox2.Text = "1100 1000"
        End If
        If TextBox1.Text = "201" Then
            TextBox2.Text = "1100 1001"
        End If
        If TextBox1.Text = "202" Then
            TextBox2.Text = "1100 1010"
        End If
        If TextBox1.Text = "203" Then
            TextBox2.Text = "1100 1011"
        End If
        ' 204 = 17 * 12, so both groups read 1100. It is the complement of 51, which reads 0011
        ' 0011.
        If TextBox1.Text = "204" Then
            TextBox2.Text = "1100 1100"
        End If
        If TextBox1.Text = "205" Then
            TextBox2.Text = "1100 1101"
        End If
        If TextBox1.Text = "206" Then
            TextBox2.Text = "1100 1110"
        End If
        If TextBox1.Text = "207" Then
            TextBox2.Text = "1100 1111"
        End If
        ' 208 = 13 * 16. The low group is 0000, and the high group is 13, written as 1101.
        If TextBox1.Text = "208" Then
            TextBox2.Text = "1101 0000"
        End If
        If TextBox1.Text = "209" Then
            TextBox2.Text = "1101 0001"
        End If
        If TextBox1.Text = "210" Then
            TextBox2.Text = "1101 0010"
        End If
        If TextBox1.Text = "211" Then
            TextBox2.Text = "1101 0011"
        End If
        If TextBox1.Text = "212" Then
            TextBox2.Text = "1101 0100"
        End If
        ' 213 = 255 - 42 is the complement of 0010 1010, so it reads 1101 0101.
        If TextBox1.Text = "213" Then
            TextBox2.Text = "1101 0101"
        End If
        If TextBox1.Text = "214" Then
            TextBox2.Text = "1101 0110"
        End If
        If TextBox1.Text = "215" Then
            TextBox2.Text = "1101 0111"
        End If
        If TextBox1.Text = "216" Then
            TextBox2.Text = "1101 1000"
        End If
        If TextBox1.Text = "217" Then
            TextBox2.Text = "1101 1001"
        End If
        If TextBox1.Text = "218" Then
            TextBox2.Text = "1101 1010"
        End If
        If TextBox1.Text = "219" Then
            TextBox2.Text = "1101 1011"
        End If
        ' 220 = 55 * 4. 55's 0011 0111 shifted two places left gives 1101 1100.
        If TextBox1.Text = "220" Then
            TextBox2.Text = "1101 1100"
        End If
        If TextBox1.Text = "221" Then
            TextBox2.Text = "1101 1101"
        End If
        If TextBox1.Text = "222" Then
            TextBox2.Text = "1101 1110"
        End If
        ' 223 = 255 - 32. Every place except the one worth 32 is set: 1101 1111.
        If TextBox1.Text = "223" Then
            TextBox2.Text = "1101 1111"
        End If
        ' 224 = 128 + 64 + 32. Its pattern is three leading ones followed by zeros, the same
        ' run-of-ones shape as a subnet mask octet.
        If TextBox1.Text = "224" Then
            TextBox2.Text = "1110 0000"
        End If
        If TextBox1.Text = "225" Then
            TextBox2.Text = "1110 0001"
        End If
        If TextBox1.Text = "226" Then
            TextBox2.Text = "1110 0010"
        End If
        If TextBox1.Text = "227" Then
            TextBox2.Text = "1110 0011"
        End If
        ' 228 = 57 * 4. 57's 0011 1001 shifted two places left gives 1110 0100, which matches 228
        ' div 16 = 14 and 228 mod 16 = 4.
        If TextBox1.Text = "228" Then
            TextBox2.Text = "1110 0100"
        End If
        If TextBox1.Text = "229" Then
            TextBox2.Text = "1110 0101"
        End If
        If TextBox1.Text = "230" Then
            TextBox2.Text = "1110 0110"
        End If
        If TextBox1.Text = "231" Then
            TextBox2.Text = "1110 0111"
        End If
        If TextBox1.Text = "232" Then
            TextBox2.Text = "1110 1000"
        End If
        If TextBox1.Text = "233" Then
            TextBox2.Text = "1110 1001"
        End If
        ' 234 = 255 - 21 is the complement of 0001 0101, so it reads 1110 1010.
        If TextBox1.Text = "234" Then
            TextBox2.Text = "1110 1010"
        End If
        If TextBox1.Text = "235" Then
            TextBox2.Text = "1110 1011"
        End If
        If TextBox1.Text = "236" Then
            TextBox2.Text = "1110 1100"
        End If
        If TextBox1.Text = "237" Then
            TextBox2.Text = "1110 1101"
        End If
        ' 238 = 17 * 14, so both groups read 1110. It is the complement of 17, which reads 0001
        ' 0001.
        If TextBox1.Text = "238" Then
            TextBox2.Text = "1110 1110"
        End If
        If TextBox1.Text = "239" Then
            TextBox2.Text = "1110 1111"
        End If
        ' 240 = 128 + 64 + 32 + 16 fills the high group exactly. From here to 255 the high group
        ' is 1111 and only the low group changes.
        If TextBox1.Text = "240" Then
            TextBox2.Text = "1111 0000"
        End If
        If TextBox1.Text = "241" Then
            TextBox2.Text = "1111 0001"
        End If
        ' 242 = 121 * 2. 121's 0111 1001 shifted one place left gives 1111 0010.
        If TextBox1.Text = "242" Then
            TextBox2.Text = "1111 0010"
        End If
        If TextBox1.Text = "243" Then
            TextBox2.Text = "1111 0011"
        End If
        If TextBox1.Text = "244" Then
            TextBox2.Text = "1111 0100"
        End If
        If TextBox1.Text = "245" Then
            TextBox2.Text = "1111 0101"
        End If
        If TextBox1.Text = "246" Then
            TextBox2.Text = "1111 0110"
        End If
        ' 247 = 255 - 8, so only the place worth 8 is clear: 1111 0111.
        If TextBox1.Text = "247" Then
            TextBox2.Text = "1111 0111"
        End If
        ' 248 = 240 + 8, five leading ones. Together with 128, 192, 224, 240, 252, 254 and 255, it
        ' is one of the few keys whose pattern has no 0 before a 1.
        If TextBox1.Text = "248" Then
            TextBox2.Text = "1111 1000"
        End If
        If TextBox1.Text = "249" Then
            TextBox2.Text = "1111 1001"
        End If
        If TextBox1.Text = "250" Then
            TextBox2.Text = "1111 1010"
        End If
        ' 251 = 255 - 4, so only the place worth 4 is clear: 1111 1011.
        If TextBox1.Text = "251" Then
            TextBox2.Text = "1111 1011"
        End If
        ' 252 = 255 - 3, so only the two lowest bits are clear.
        If TextBox1.Text = "252" Then
            TextBox2.Text = "1111 1100"
        End If
        If TextBox1.Text = "253" Then
            TextBox2.Text = "1111 1101"
        End If
        ' 254 = 255 - 1. Every bit except the lowest is set, so this is the largest even key.
        If TextBox1.Text = "254" Then
            TextBox2.Text = "1111 1110"
        End If
        ' 255 = 128+64+32+16+8+4+2+1 is the last key and has all eight bits set. No entry exists
        ' past it, so 256 or anything larger leaves TextBox2 empty.
        If TextBox1.Text = "255" Then
            TextBox2.Text = "1111 1111"
        End If

        ' Second pair: TextBox3 is read and TextBox4 is written. This table uses the same 256 keys
        ' and literals, in the same order, as the first one. It runs whether or not the first
        ' table matched, so an unmatched entry in TextBox1 never stops TextBox3 from converting. A
        ' change to the output format has to be made in all four tables, or the pairs will show
        ' different layouts.
        TextBox4.Text = ""
        ' The second table starts reading TextBox3 only after all 256 comparisons on TextBox1 have
        ' run, so TextBox2 already holds its new value here. Key 0 gives the same nine characters
        ' here as it did for TextBox1.
        If TextBox3.Text = "0" Then
            TextBox4.Text = "0000 0000"
        End If
        If TextBox3.Text = "1" Then
            TextBox4.Text = "0000 0001"
        End If
        If TextBox3.Text = "2" Then
            TextBox4.Text = "0000 0010"
        End If
        ' 3 maps to 0000 0011 here, as it does in the TextBox1 table. Comparing the four entries
        ' for one key, one from each table, is a direct way to confirm that the tables still agree
        ' after an edit.
        If TextBox3.Text = "3" Then
            TextBox4.Text = "0000 0011"
        End If
        If TextBox3.Text = "4" Then
            TextBox4.Text = "0000 0100"
        End If
        If TextBox3.Text = "5" Then
            TextBox4.Text = "0000 0101"
        End If
        If TextBox3.Text = "6" Then
            TextBox4.Text = "0000 0110"
        End If
        If TextBox3.Text = "7" Then
            TextBox4.Text = "0000 0111"
        End If
        If TextBox3.Text = "8" Then
            TextBox4.Text = "0000 1000"
        End If
        If TextBox3.Text = "9" Then
            TextBox4.Text = "0000 1001"
        End If
        ' 10 = 8 + 2 gives the low group 1010, the hexadecimal digit A. Because the test is on
        ' text, "10" in TextBox3 converts, while "0x0A", "A" or "1010" find no entry. "1010" is
        ' looked up as a decimal string, not read as binary input.
        If TextBox3.Text = "10" Then
            TextBox4.Text = "0000 1010"
        End If
        If TextBox3.Text = "11" Then
            TextBox4.Text = "0000 1011"
        End If
        If TextBox3.Text = "12" Then
            TextBox4.Text = "0000 1100"
        End If
        If TextBox3.Text = "13" Then
            TextBox4.Text = "0000 1101"
        End If
        If TextBox3.Text = "14" Then
            TextBox4.Text = "0000 1110"
        End If
        If TextBox3.Text = "15" Then
            TextBox4.Text = "0000 1111"
        End If
        ' 16 = 2^4 in the TextBox3 table. Its literal is the first one with a 1 left of the space,
        ' because 16 div 16 = 1 and 16 mod 16 = 0.
        If TextBox3.Text = "16" Then
            TextBox4.Text = "0001 0000"
        End If
        If TextBox3.Text = "17" Then
            TextBox4.Text = "0001 0001"
        End If
        If TextBox3.Text = "18" Then
            TextBox4.Text = "0001 0010"
        End If
        If TextBox3.Text = "19" Then
            TextBox4.Text = "0001 0011"
        End If
        If TextBox3.Text = "20" Then
            TextBox4.Text = "0001 0100"
        End If
        If TextBox3.Text = "21" Then
            TextBox4.Text = "0001 0101"
        End If
        ' 22 = 16 + 4 + 2. 22 div 16 = 1 and 22 mod 16 = 6, so the groups are 0001 and 0110, the
        ' same as in the TextBox1 table.
        If TextBox3.Text = "22" Then
            TextBox4.Text = "0001 0110"
        End If
        If TextBox3.Text = "23" Then
            TextBox4.Text = "0001 0111"
        End If
        If TextBox3.Text = "24" Then
            TextBox4.Text = "0001 1000"
        End If
        If TextBox3.Text = "25" Then
            TextBox4.Text = "0001 1001"
        End If
        If TextBox3.Text = "26" Then
            TextBox4.Text = "0001 1010"
        End If
        If TextBox3.Text = "27" Then
            TextBox4.Text = "0001 1011"
        End If
        If TextBox3.Text = "28" Then
            TextBox4.Text = "0001 1100"
        End If
        If TextBox3.Text = "29" Then
            TextBox4.Text = "0001 1101"
        End If
        If TextBox3.Text = "30" Then
            TextBox4.Text = "0001 1110"
        End If
        If TextBox3.Text = "31" Then
            TextBox4.Text = "0001 1111"
        End If
        ' 32 = 2^5. Its single 1 sits in the high group's second place from the right, worth 32,
        ' and every other place is 0.
        If TextBox3.Text = "32" Then
            TextBox4.Text = "0010 0000"
        End If
        If TextBox3.Text = "33" Then
            TextBox4.Text = "0010 0001"
        End If
        If TextBox3.Text = "34" Then
            TextBox4.Text = "0010 0010"
        End If
        If TextBox3.Text = "35" Then
            TextBox4.Text = "0010 0011"
        End If
        If TextBox3.Text = "36" Then
            TextBox4.Text = "0010 0100"
        End If
        If TextBox3.Text = "37" Then
            TextBox4.Text = "0010 0101"
        End If
        ' 38 = 32 + 4 + 2. 38 div 16 = 2 gives 0010, and 38 mod 16 = 6 gives 0110.
        If TextBox3.Text = "38" Then
            TextBox4.Text = "0010 0110"
        End If
        If TextBox3.Text = "39" Then
            TextBox4.Text = "0010 0111"
        End If
        If TextBox3.Text = "40" Then
            TextBox4.Text = "0010 1000"
        End If
        If TextBox3.Text = "41" Then
            TextBox4.Text = "0010 1001"
        End If
        If TextBox3.Text = "42" Then
            TextBox4.Text = "0010 1010"
        End If
        If TextBox3.Text = "43" Then
            TextBox4.Text = "0010 1011"
        End If
        If TextBox3.Text = "44" Then
            TextBox4.Text = "0010 1100"
        End If
        ' 45 = 32 + 8 + 4 + 1. In hexadecimal 45 is 2D, so the groups are 0010 for 2 and 1101 for
        ' D.
        If TextBox3.Text = "45" Then
            TextBox4.Text = "0010 1101"
        End If
        If TextBox3.Text = "46" Then
            TextBox4.Text = "0010 1110"
        End If
        If TextBox3.Text = "47" Then
            TextBox4.Text = "0010 1111"
        End If
        If TextBox3.Text = "48" Then
            TextBox4.Text = "0011 0000"
        End If
        If TextBox3.Text = "49" Then
            TextBox4.Text = "0011 0001"
        End If
        If TextBox3.Text = "50" Then
            TextBox4.Text = "0011 0010"
        End If
        If TextBox3.Text = "51" Then
            TextBox4.Text = "0011 0011"
        End If
        ' 52 = 13 * 4. The 1101 of 13 moves two places left, with one of its ones crossing the
        ' space, which gives 0011 0100.
        If TextBox3.Text = "52" Then
            TextBox4.Text = "0011 0100"
        End If
        If TextBox3.Text = "53" Then
            TextBox4.Text = "0011 0101"
        End If
        If TextBox3.Text = "54" Then
            TextBox4.Text = "0011 0110"
        End If
        If TextBox3.Text = "55" Then
            TextBox4.Text = "0011 0111"
        End If
        If TextBox3.Text = "56" Then
            TextBox4.Text = "0011 1000"
        End If
        ' 57 = 32 + 16 + 8 + 1. 57 div 16 = 3 gives 0011, and 57 mod 16 = 9 gives 1001.
        If TextBox3.Text = "57" Then
            TextBox4.Text = "0011 1001"
        End If
        If TextBox3.Text = "58" Then
            TextBox4.Text = "0011 1010"
        End If
        If TextBox3.Text = "59" Then
            TextBox4.Text = "0011 1011"
        End If
        If TextBox3.Text = "60" Then
            TextBox4.Text = "0011 1100"
        End If
        If TextBox3.Text = "61" Then
            TextBox4.Text = "0011 1101"
        End If
        If TextBox3.Text = "62" Then
            TextBox4.Text = "0011 1110"
        End If
        If TextBox3.Text = "63" Then
            TextBox4.Text = "0011 1111"
        End If
        If TextBox3.Text = "64" Then
            TextBox4.Text = "0100 0000"
        End If
        If TextBox3.Text = "65" Then
            TextBox4.Text = "0100 0001"
        End If
        If TextBox3.Text = "66" Then
            TextBox4.Text = "0100 0010"
        End If
        If TextBox3.Text = "67" Then
            TextBox4.Text = "0100 0011"
        End If
        If TextBox3.Text = "68" Then
            TextBox4.Text = "0100 0100"
        End If
        ' 69 = 64 + 4 + 1. 69 div 16 = 4 and 69 mod 16 = 5, which gives 0100 0101.
        If TextBox3.Text = "69" Then
            TextBox4.Text = "0100 0101"
        End If
        If TextBox3.Text = "70" Then
            TextBox4.Text = "0100 0110"
        End If
        If TextBox3.Text = "71" Then
            TextBox4.Text = "0100 0111"
        End If
        If TextBox3.Text = "72" Then
            TextBox4.Text = "0100 1000"
        End If
        If TextBox3.Text = "73" Then
            TextBox4.Text = "0100 1001"
        End If
        If TextBox3.Text = "74" Then
            TextBox4.Text = "0100 1010"
        End If
        If TextBox3.Text = "75" Then
            TextBox4.Text = "0100 1011"
        End If
        If TextBox3.Text = "76" Then
            TextBox4.Text = "0100 1100"
        End If
        If TextBox3.Text = "77" Then
            TextBox4.Text = "0100 1101"
        End If
        ' 78 = 39 * 2. 39's 0010 0111 shifted one place left gives 0100 1110.
        If TextBox3.Text = "78" Then
            TextBox4.Text = "0100 1110"
        End If
        If TextBox3.Text = "79" Then
            TextBox4.Text = "0100 1111"
        End If
        If TextBox3.Text = "80" Then
            TextBox4.Text = "0101 0000"
        End If
        If TextBox3.Text = "81" Then
            TextBox4.Text = "0101 0001"
        End If
        If TextBox3.Text = "82" Then
            TextBox4.Text = "0101 0010"
        End If
        If TextBox3.Text = "83" Then
            TextBox4.Text = "0101 0011"
        End If
        If TextBox3.Text = "84" Then
            TextBox4.Text = "0101 0100"
        End If
        If TextBox3.Text = "85" Then
            TextBox4.Text = "0101 0101"
        End If
        ' 86 = 64 + 16 + 4 + 2. It is 56 in hexadecimal, so the groups are 0101 and 0110.
        If TextBox3.Text = "86" Then
            TextBox4.Text = "0101 0110"
        End If
        If TextBox3.Text = "87" Then
            TextBox4.Text = "0101 0111"
        End If
        If TextBox3.Text = "88" Then
            TextBox4.Text = "0101 1000"
        End If
        If TextBox3.Text = "89" Then
            TextBox4.Text = "0101 1001"
        End If
        If TextBox3.Text = "90" Then
            TextBox4.Text = "0101 1010"
        End If
        If TextBox3.Text = "91" Then
            TextBox4.Text = "0101 1011"
        End If
        If TextBox3.Text = "92" Then
            TextBox4.Text = "0101 1100"
        End If
        If TextBox3.Text = "93" Then
            TextBox4.Text = "0101 1101"
        End If
        ' 94 = 47 * 2. 47's 0010 1111 shifted one place left gives 0101 1110.
        If TextBox3.Text = "94" Then
            TextBox4.Text = "0101 1110"
        End If
        If TextBox3.Text = "95" Then
            TextBox4.Text = "0101 1111"
        End If
        If TextBox3.Text = "96" Then
            TextBox4.Text = "0110 0000"
        End If
        If TextBox3.Text = "97" Then
            TextBox4.Text = "0110 0001"
        End If
        If TextBox3.Text = "98" Then
            TextBox4.Text = "0110 0010"
        End If
        ' 99 = 64 + 32 + 2 + 1. 99 div 16 = 6 and 99 mod 16 = 3, so the groups are 0110 and 0011.
        ' It is the last two-character key.
        If TextBox3.Text = "99" Then
            TextBox4.Text = "0110 0011"
        End If
        ' 100 = 6 * 16 + 4, with the same groups as in the first table. Key lengths change here
        ' while the bit pattern keeps counting up by one.
        If TextBox3.Text = "100" Then
            TextBox4.Text = "0110 0100"
        End If
        If TextBox3.Text = "101" Then
            TextBox4.Text = "0110 0101"
        End If
        If TextBox3.Text = "102" Then
            TextBox4.Text = "0110 0110"
        End If
        If TextBox3.Text = "103" Then
            TextBox4.Text = "0110 0111"
        End If
        If TextBox3.Text = "104" Then
            TextBox4.Text = "0110 1000"
        End If
        If TextBox3.Text = "105" Then
            TextBox4.Text = "0110 1001"
        End If
        If TextBox3.Text = "106" Then
            TextBox4.Text = "0110 1010"
        End If
        ' 107 = 64 + 32 + 8 + 2 + 1. It is 6B in hexadecimal, so the groups are 0110 and 1011.
        If TextBox3.Text = "107" Then
            TextBox4.Text = "0110 1011"
        End If
        If TextBox3.Text = "108" Then
            TextBox4.Text = "0110 1100"
        End If
        If TextBox3.Text = "109" Then
            TextBox4.Text = "0110 1101"
        End If
        If TextBox3.Text = "110" Then
            TextBox4.Text = "0110 1110"
        End If
        If TextBox3.Text = "111" Then
            TextBox4.Text = "0110 1111"
        End If
        If TextBox3.Text = "112" Then
            TextBox4.Text = "0111 0000"
        End If
        ' 113 = 112 + 1. 113 div 16 = 7 and 113 mod 16 = 1, so the groups are 0111 and 0001.
        If TextBox3.Text = "113" Then
            TextBox4.Text = "0111 0001"
        End If
        If TextBox3.Text = "114" Then
            TextBox4.Text = "0111 0010"
        End If
        If TextBox3.Text = "115" Then
            TextBox4.Text = "0111 0011"
        End If
        If TextBox3.Text = "116" Then
            TextBox4.Text = "0111 0100"
        End If
        If TextBox3.Text = "117" Then
            TextBox4.Text = "0111 0101"
        End If
        If TextBox3.Text = "118" Then
            TextBox4.Text = "0111 0110"
        End If
        If TextBox3.Text = "119" Then
            TextBox4.Text = "0111 0111"
        End If
        If TextBox3.Text = "120" Then
            TextBox4.Text = "0111 1000"
        End If
        If TextBox3.Text = "121" Then
            TextBox4.Text = "0111 1001"
        End If
        ' 122 = 61 * 2. 61's 0011 1101 shifted one place left gives 0111 1010.
        If TextBox3.Text = "122" Then
            TextBox4.Text = "0111 1010"
        End If
        If TextBox3.Text = "123" Then
            TextBox4.Text = "0111 1011"
        End If
        If TextBox3.Text = "124" Then
            TextBox4.Text = "0111 1100"
        End If
        If TextBox3.Text = "125" Then
            TextBox4.Text = "0111 1101"
        End If
        If TextBox3.Text = "126" Then
            TextBox4.Text = "0111 1110"
        End If
        If TextBox3.Text = "127" Then
            TextBox4.Text = "0111 1111"
        End If
        ' The top bit flips here in the TextBox3 table too. A key below 128 never produces a
        ' leading 1.
        If TextBox3.Text = "128" Then
            TextBox4.Text = "1000 0000"
        End If
        If TextBox3.Text = "129" Then
            TextBox4.Text = "1000 0001"
        End If
        If TextBox3.Text = "130" Then
            TextBox4.Text = "1000 0010"
        End If
        If TextBox3.Text = "131" Then
            TextBox4.Text = "1000 0011"
        End If
        If TextBox3.Text = "132" Then
            TextBox4.Text = "1000 0100"
        End If
        If TextBox3.Text = "133" Then
            TextBox4.Text = "1000 0101"
        End If
        If TextBox3.Text = "134" Then
            TextBox4.Text = "1000 0110"
        End If
        If TextBox3.Text = "135" Then
            TextBox4.Text = "1000 0111"
        End If
        If TextBox3.Text = "136" Then
            TextBox4.Text = "1000 1000"
        End If
        If TextBox3.Text = "137" Then
            TextBox4.Text = "1000 1001"
        End If
        ' 138 = 69 * 2 = 128 + 8 + 2. 69's 0100 0101 shifted one place left gives 1000 1010, and
        ' its top 1 lands in the place worth 128.
        If TextBox3.Text = "138" Then
            TextBox4.Text = "1000 1010"
        End If
        If TextBox3.Text = "139" Then
            TextBox4.Text = "1000 1011"
        End If
        If TextBox3.Text = "140" Then
            TextBox4.Text = "1000 1100"
        End If
        If TextBox3.Text = "141" Then
            TextBox4.Text = "1000 1101"
        End If
        If TextBox3.Text = "142" Then
            TextBox4.Text = "1000 1110"
        End If
        If TextBox3.Text = "143" Then
            TextBox4.Text = "1000 1111"
        End If
        If TextBox3.Text = "144" Then
            TextBox4.Text = "1001 0000"
        End If
        If TextBox3.Text = "145" Then
            TextBox4.Text = "1001 0001"
        End If
        If TextBox3.Text = "146" Then
            TextBox4.Text = "1001 0010"
        End If
        If TextBox3.Text = "147" Then
            TextBox4.Text = "1001 0011"
        End If
        ' 148 = 37 * 4. 37's 0010 0101 shifted two places left gives 1001 0100.
        If TextBox3.Text = "148" Then
            TextBox4.Text = "1001 0100"
        End If
        If TextBox3.Text = "149" Then
            TextBox4.Text = "1001 0101"
        End If
        If TextBox3.Text = "150" Then
            TextBox4.Text = "1001 0110"
        End If
        If TextBox3.Text = "151" Then
            TextBox4.Text = "1001 0111"
        End If
        If TextBox3.Text = "152" Then
            TextBox4.Text = "1001 1000"
        End If
        If TextBox3.Text = "153" Then
            TextBox4.Text = "1001 1001"
        End If
        If TextBox3.Text = "154" Then
            TextBox4.Text = "1001 1010"
        End If
        If TextBox3.Text = "155" Then
            TextBox4.Text = "1001 1011"
        End If
        If TextBox3.Text = "156" Then
            TextBox4.Text = "1001 1100"
        End If
        If TextBox3.Text = "157" Then
            TextBox4.Text = "1001 1101"
        End If
        If TextBox3.Text = "158" Then
            TextBox4.Text = "1001 1110"
        End If
        If TextBox3.Text = "159" Then
            TextBox4.Text = "1001 1111"
        End If
        If TextBox3.Text = "160" Then
            TextBox4.Text = "1010 0000"
        End If
        If TextBox3.Text = "161" Then
            TextBox4.Text = "1010 0001"
        End If
        If TextBox3.Text = "162" Then
            TextBox4.Text = "1010 0010"
        End If
        If TextBox3.Text = "163" Then
            TextBox4.Text = "1010 0011"
        End If
        ' 164 = 41 * 4. 41's 0010 1001 shifted two places left gives 1010 0100, which matches 164
        ' div 16 = 10 and 164 mod 16 = 4.
        If TextBox3.Text = "164" Then
            TextBox4.Text = "1010 0100"
        End If
        If TextBox3.Text = "165" Then
            TextBox4.Text = "1010 0101"
        End If
        If TextBox3.Text = "166" Then
            TextBox4.Text = "1010 0110"
        End If
        If TextBox3.Text = "167" Then
            TextBox4.Text = "1010 0111"
        End If
        If TextBox3.Text = "168" Then
            TextBox4.Text = "1010 1000"
        End If
        If TextBox3.Text = "169" Then
            TextBox4.Text = "1010 1001"
        End If
        ' 170 = 128 + 32 + 8 + 2, giving alternating bits. 170 div 16 and 170 mod 16 are both 10,
        ' so both groups are 1010.
        If TextBox3.Text = "170" Then
            TextBox4.Text = "1010 1010"
        End If
        If TextBox3.Text = "171" Then
            TextBox4.Text = "1010 1011"
        End If
        If TextBox3.Text = "172" Then
            TextBox4.Text = "1010 1100"
        End If
        If TextBox3.Text = "173" Then
            TextBox4.Text = "1010 1101"
        End If
        If TextBox3.Text = "174" Then
            TextBox4.Text = "1010 1110"
        End If
        If TextBox3.Text = "175" Then
            TextBox4.Text = "1010 1111"
        End If
        If TextBox3.Text = "176" Then
            TextBox4.Text = "1011 0000"
        End If
        If TextBox3.Text = "177" Then
            TextBox4.Text = "1011 0001"
        End If
        If TextBox3.Text = "178" Then
            TextBox4.Text = "1011 0010"
        End If
        If TextBox3.Text = "179" Then
            TextBox4.Text = "1011 0011"
        End If
        If TextBox3.Text = "180" Then
            TextBox4.Text = "1011 0100"
        End If
        ' 181 = 128 + 32 + 16 + 4 + 1 reads 1011 0101, which is B5 in hexadecimal. Its complement,
        ' 74, reads 0100 1010.
        If TextBox3.Text = "181" Then
            TextBox4.Text = "1011 0101"
        End If
        If TextBox3.Text = "182" Then
            TextBox4.Text = "1011 0110"
        End If
        If TextBox3.Text = "183" Then
            TextBox4.Text = "1011 0111"
        End If
        If TextBox3.Text = "184" Then
            TextBox4.Text = "1011 1000"
        End If
        If TextBox3.Text = "185" Then
            TextBox4.Text = "1011 1001"
        End If
        If TextBox3.Text = "186" Then
            TextBox4.Text = "1011 1010"
        End If
        If TextBox3.Text = "187" Then
            TextBox4.Text = "1011 1011"
        End If
        ' 188 = 47 * 4. 47's 0010 1111 shifted two places left gives 1011 1100.
        If TextBox3.Text = "188" Then
            TextBox4.Text = "1011 1100"
        End If
        If TextBox3.Text = "189" Then
            TextBox4.Text = "1011 1101"
        End If
        If TextBox3.Text = "190" Then
            TextBox4.Text = "1011 1110"
        End If
        If TextBox3.Text = "191" Then
            TextBox4.Text = "1011 1111"
        End If
        If TextBox3.Text = "192" Then
            TextBox4.Text = "1100 0000"
        End If
        If TextBox3.Text = "193" Then
            TextBox4.Text = "1100 0001"
        End If
        If TextBox3.Text = "194" Then
            TextBox4.Text = "1100 0010"
        End If
        If TextBox3.Text = "195" Then
            TextBox4.Text = "1100 0011"
        End If
        If TextBox3.Text = "196" Then
            TextBox4.Text = "1100 0100"
        End If
        If TextBox3.Text = "197" Then
            TextBox4.Text = "1100 0101"
        End If
        ' 198 = 99 * 2. 99's 0110 0011 shifted one place left gives 1100 0110.
        If TextBox3.Text = "198" Then
            TextBox4.Text = "1100 0110"
        End If
        If TextBox3.Text = "199" Then
            TextBox4.Text = "1100 0111"
        End If
        If TextBox3.Text = "200" Then
            TextBox4.Text = "1100 1000"
        End If
        If TextBox3.Text = "201" Then
            TextBox4.Text = "1100 1001"
        End If
        If TextBox3.Text = "202" Then
            TextBox4.Text = "1100 1010"
        End If
        If TextBox3.Text = "203" Then
            TextBox4.Text = "1100 1011"
        End If
        If TextBox3.Text = "204" Then
            TextBox4.Text = "1100 1100"
        End If
        ' 205 = 12 * 16 + 13. The high group is 1100 and the low group is 1101.
        If TextBox3.Text = "205" Then
            TextBox4.Text = "1100 1101"
        End If
        If TextBox3.Text = "206" Then
            TextBox4.Text = "1100 1110"
        End If
        If TextBox3.Text = "207" Then
            TextBox4.Text = "1100 1111"
        End If
        If TextBox3.Text = "208" Then
            TextBox4.Text = "1101 0000"
        End If
        If TextBox3.Text = "209" Then
            TextBox4.Text = "1101 0001"
        End If
        ' 210 = 105 * 2. 105's 0110 1001 shifted one place left gives 1101 0010.
        If TextBox3.Text = "210" Then
            TextBox4.Text = "1101 0010"
        End If
        If TextBox3.Text = "211" Then
            TextBox4.Text = "1101 0011"
        End If
        If TextBox3.Text = "212" Then
            TextBox4.Text = "1101 0100"
        End If
        If TextBox3.Text = "213" Then
            TextBox4.Text = "1101 0101"
        End If
        If TextBox3.Text = "214" Then
            TextBox4.Text = "1101 0110"
        End If
        If TextBox3.Text = "215" Then
            TextBox4.Text = "1101 0111"
        End If
        If TextBox3.Text = "216" Then
            TextBox4.Text = "1101 1000"
        End If
        If TextBox3.Text = "217" Then
            TextBox4.Text = "1101 1001"
        End If
        If TextBox3.Text = "218" Then
            TextBox4.Text = "1101 1010"
        End If
        If TextBox3.Text = "219" Then
            TextBox4.Text = "1101 1011"
        End If
        If TextBox3.Text = "220" Then
            TextBox4.Text = "1101 1100"
        End If
        ' 221 = 17 * 13, so both groups read 1101.
        If TextBox3.Text = "221" Then
            TextBox4.Text = "1101 1101"
        End If
        If TextBox3.Text = "222" Then
            TextBox4.Text = "1101 1110"
        End If
        If TextBox3.Text = "223" Then
            TextBox4.Text = "1101 1111"
        End If
        If TextBox3.Text = "224" Then
            TextBox4.Text = "1110 0000"
        End If
        If TextBox3.Text = "225" Then
            TextBox4.Text = "1110 0001"
        End If
        If TextBox3.Text = "226" Then
            TextBox4.Text = "1110 0010"
        End If
        If TextBox3.Text = "227" Then
            TextBox4.Text = "1110 0011"
        End If
        If TextBox3.Text = "228" Then
            TextBox4.Text = "1110 0100"
        End If
        If TextBox3.Text = "229" Then
            TextBox4.Text = "1110 0101"
        End If
        If TextBox3.Text = "230" Then
            TextBox4.Text = "1110 0110"
        End If
        ' 231 = 255 - 24 is the complement of 0001 1000, so it reads 1110 0111.
        If TextBox3.Text = "231" Then
            TextBox4.Text = "1110 0111"
        End If
        If TextBox3.Text = "232" Then
            TextBox4.Text = "1110 1000"
        End If
        If TextBox3.Text = "233" Then
            TextBox4.Text = "1110 1001"
        End If
        If TextBox3.Text = "234" Then
            TextBox4.Text = "1110 1010"
        End If
        If TextBox3.Text = "235" Then
            TextBox4.Text = "1110 1011"
        End If
        If TextBox3.Text = "236" Then
            TextBox4.Text = "1110 1100"
        End If
        If TextBox3.Text = "237" Then
            TextBox4.Text = "1110 1101"
        End If
        If TextBox3.Text = "238" Then
            TextBox4.Text = "1110 1110"
        End If
        ' 239 = 255 - 16, so only the place worth 16 is clear: 1110 1111.
        If TextBox3.Text = "239" Then
            TextBox4.Text = "1110 1111"
        End If
        If TextBox3.Text = "240" Then
            TextBox4.Text = "1111 0000"
        End If
        If TextBox3.Text = "241" Then
            TextBox4.Text = "1111 0001"
        End If
        If TextBox3.Text = "242" Then
            TextBox4.Text = "1111 0010"
        End If
        If TextBox3.Text = "243" Then
            TextBox4.Text = "1111 0011"
        End If
        If TextBox3.Text = "244" Then
            TextBox4.Text = "1111 0100"
        End If
        ' 245 = 255 - 10 is the complement of 0000 1010, so it reads 1111 0101.
        If TextBox3.Text = "245" Then
            TextBox4.Text = "1111 0101"
        End If
        If TextBox3.Text = "246" Then
            TextBox4.Text = "1111 0110"
        End If
        If TextBox3.Text = "247" Then
            TextBox4.Text = "1111 0111"
        End If
        If TextBox3.Text = "248" Then
            TextBox4.Text = "1111 1000"
        End If
        If TextBox3.Text = "249" Then
            TextBox4.Text = "1111 1001"
        End If
        If TextBox3.Text = "250" Then
            TextBox4.Text = "1111 1010"
        End If
        If TextBox3.Text = "251" Then
            TextBox4.Text = "1111 1011"
        End If
        ' 252 = 15 * 16 + 12. The high group is full and the low group has its two lowest bits
        ' clear.
        If TextBox3.Text = "252" Then
            TextBox4.Text = "1111 1100"
        End If
        ' 253 = 255 - 2, so only the place worth 2 is clear: 1111 1101.
        If TextBox3.Text = "253" Then
            TextBox4.Text = "1111 1101"
        End If
        ' 254 = 15 * 16 + 14. Only bit 0 is clear.
        If TextBox3.Text = "254" Then
            TextBox4.Text = "1111 1110"
        End If
        ' End of the TextBox3 table. Values above 255 and any non-numeric text leave TextBox4
        ' empty.
        If TextBox3.Text = "255" Then
            TextBox4.Text = "1111 1111"
        End If

        ' Third pair: TextBox5 is read and TextBox6 is written. It is independent of the other
        ' tables. When none of its keys match, TextBox6 is left empty while the other outputs may
        ' update, so no output box shows a result from an earlier click.
        TextBox6.Text = ""
        ' The third table reads TextBox5 after TextBox2 and TextBox4 have been written. In this
        ' handler the four pairs use separate boxes, each input only read and each output only
        ' written, and each output's clear comes before its own table. Because of that, no table's
        ' result depends on when it runs relative to the others.
        If TextBox5.Text = "0" Then
            TextBox6.Text = "0000 0000"
        End If
        ' 1 is 2^0, the rightmost bit. Every odd key in all four tables ends in 1, and every even
        ' key ends in 0.
        If TextBox5.Text = "1" Then
            TextBox6.Text = "0000 0001"
        End If
        If TextBox5.Text = "2" Then
            TextBox6.Text = "0000 0010"
        End If
        If TextBox5.Text = "3" Then
            TextBox6.Text = "0000 0011"
        End If
        ' 4 = 2 * 2 is one place left of 2: 0000 0010 becomes 0000 0100.
        If TextBox5.Text = "4" Then
            TextBox6.Text = "0000 0100"
        End If
        If TextBox5.Text = "5" Then
            TextBox6.Text = "0000 0101"
        End If
        If TextBox5.Text = "6" Then
            TextBox6.Text = "0000 0110"
        End If
        If TextBox5.Text = "7" Then
            TextBox6.Text = "0000 0111"
        End If
        If TextBox5.Text = "8" Then
            TextBox6.Text = "0000 1000"
        End If
        If TextBox5.Text = "9" Then
            TextBox6.Text = "0000 1001"
        End If
        ' 10 in the TextBox5 table reads 0000 1010. Typing "010" gives no result, because leading
        ' zeros are not stripped before the comparison and that three-character string is not a
        ' key.
        If TextBox5.Text = "10" Then
            TextBox6.Text = "0000 1010"
        End If
        If TextBox5.Text = "11" Then
            TextBox6.Text = "0000 1011"
        End If
        If TextBox5.Text = "12" Then
            TextBox6.Text = "0000 1100"
        End If
        If TextBox5.Text = "13" Then
            TextBox6.Text = "0000 1101"
        End If
        If TextBox5.Text = "14" Then
            TextBox6.Text = "0000 1110"
        End If
        ' 15 in the TextBox5 table: all four low bits set, high group still 0000.
        If TextBox5.Text = "15" Then
            TextBox6.Text = "0000 1111"
        End If
        ' 16 = 1 * 16 + 0. The carry moves into the high group here, just as in the other tables.
        If TextBox5.Text = "16" Then
            TextBox6.Text = "0001 0000"
        End If
        If TextBox5.Text = "17" Then
            TextBox6.Text = "0001 0001"
        End If
        If TextBox5.Text = "18" Then
            TextBox6.Text = "0001 0010"
        End If
        If TextBox5.Text = "19" Then
            TextBox6.Text = "0001 0011"
        End If
        If TextBox5.Text = "20" Then
            TextBox6.Text = "0001 0100"
        End If
        If TextBox5.Text = "21" Then
            TextBox6.Text = "0001 0101"
        End If
        If TextBox5.Text = "22" Then
            TextBox6.Text = "0001 0110"
        End If
        If TextBox5.Text = "23" Then
            TextBox6.Text = "0001 0111"
        End If
        If TextBox5.Text = "24" Then
            TextBox6.Text = "0001 1000"
        End If
        If TextBox5.Text = "25" Then
            TextBox6.Text = "0001 1001"
        End If
        ' 26 = 13 * 2. 13's 0000 1101 shifted one place left gives 0001 1010.
        If TextBox5.Text = "26" Then
            TextBox6.Text = "0001 1010"
        End If
        If TextBox5.Text = "27" Then
            TextBox6.Text = "0001 1011"
        End If
        If TextBox5.Text = "28" Then
            TextBox6.Text = "0001 1100"
        End If
        If TextBox5.Text = "29" Then
            TextBox6.Text = "0001 1101"
        End If
        If TextBox5.Text = "30" Then
            TextBox6.Text = "0001 1110"
        End If
        If TextBox5.Text = "31" Then
            TextBox6.Text = "0001 1111"
        End If
        If TextBox5.Text = "32" Then
            TextBox6.Text = "0010 0000"
        End If
        If TextBox5.Text = "33" Then
            TextBox6.Text = "0010 0001"
        End If
        ' 34 = 17 * 2, so both groups read 0010. The single 1 in each group of 17's 0001 0001
        ' moves one place left.
        If TextBox5.Text = "34" Then
            TextBox6.Text = "0010 0010"
        End If
        If TextBox5.Text = "35" Then
            TextBox6.Text = "0010 0011"
        End If
        If TextBox5.Text = "36" Then
            TextBox6.Text = "0010 0100"
        End If
        If TextBox5.Text = "37" Then
            TextBox6.Text = "0010 0101"
        End If
        If TextBox5.Text = "38" Then
            TextBox6.Text = "0010 0110"
        End If
        If TextBox5.Text = "39" Then
            TextBox6.Text = "0010 0111"
        End If
        If TextBox5.Text = "40" Then
            TextBox6.Text = "0010 1000"
        End If
        If TextBox5.Text = "41" Then
            TextBox6.Text = "0010 1001"
        End If
        If TextBox5.Text = "42" Then
            TextBox6.Text = "0010 1010"
        End If
        If TextBox5.Text = "43" Then
            TextBox6.Text = "0010 1011"
        End If
        ' 44 = 11 * 4. 11's 1011 shifted two places left gives 0010 1100.
        If TextBox5.Text = "44" Then
            TextBox6.Text = "0010 1100"
        End If
        If TextBox5.Text = "45" Then
            TextBox6.Text = "0010 1101"
        End If
        If TextBox5.Text = "46" Then
            TextBox6.Text = "0010 1110"
        End If
        If TextBox5.Text = "47" Then
            TextBox6.Text = "0010 1111"
        End If
        If TextBox5.Text = "48" Then
            TextBox6.Text = "0011 0000"
        End If
        If TextBox5.Text = "49" Then
            TextBox6.Text = "0011 0001"
        End If
        If TextBox5.Text = "50" Then
            TextBox6.Text = "0011 0010"
        End If
        If TextBox5.Text = "51" Then
            TextBox6.Text = "0011 0011"
        End If
        If TextBox5.Text = "52" Then
            TextBox6.Text = "0011 0100"
        End If
        If TextBox5.Text = "53" Then
            TextBox6.Text = "0011 0101"
        End If
        ' 54 = 27 * 2. 27's 0001 1011 shifted one place left gives 0011 0110.
        If TextBox5.Text = "54" Then
            TextBox6.Text = "0011 0110"
        End If
        If TextBox5.Text = "55" Then
            TextBox6.Text = "0011 0111"
        End If
        If TextBox5.Text = "56" Then
            TextBox6.Text = "0011 1000"
        End If
        If TextBox5.Text = "57" Then
            TextBox6.Text = "0011 1001"
        End If
        If TextBox5.Text = "58" Then
            TextBox6.Text = "0011 1010"
        End If
        If TextBox5.Text = "59" Then
            TextBox6.Text = "0011 1011"
        End If
        If TextBox5.Text = "60" Then
            TextBox6.Text = "0011 1100"
        End If
        If TextBox5.Text = "61" Then
            TextBox6.Text = "0011 1101"
        End If
        ' 62 = 31 * 2. 31's five ones shift one place left and give 0011 1110.
        If TextBox5.Text = "62" Then
            TextBox6.Text = "0011 1110"
        End If
        If TextBox5.Text = "63" Then
            TextBox6.Text = "0011 1111"
        End If
        If TextBox5.Text = "64" Then
            TextBox6.Text = "0100 0000"
        End If
        If TextBox5.Text = "65" Then
            TextBox6.Text = "0100 0001"
        End If
        If TextBox5.Text = "66" Then
            TextBox6.Text = "0100 0010"
        End If
        If TextBox5.Text = "67" Then
            TextBox6.Text = "0100 0011"
        End If
        If TextBox5.Text = "68" Then
            TextBox6.Text = "0100 0100"
        End If
        If TextBox5.Text = "69" Then
            TextBox6.Text = "0100 0101"
        End If
        If TextBox5.Text = "70" Then
            TextBox6.Text = "0100 0110"
        End If
        ' 71 = 64 + 7. 71 div 16 = 4 gives 0100, and 71 mod 16 = 7 gives 0111.
        If TextBox5.Text = "71" Then
            TextBox6.Text = "0100 0111"
        End If
        If TextBox5.Text = "72" Then
            TextBox6.Text = "0100 1000"
        End If
        If TextBox5.Text = "73" Then
            TextBox6.Text = "0100 1001"
        End If
        If TextBox5.Text = "74" Then
            TextBox6.Text = "0100 1010"
        End If
        If TextBox5.Text = "75" Then
            TextBox6.Text = "0100 1011"
        End If
        If TextBox5.Text = "76" Then
            TextBox6.Text = "0100 1100"
        End If
        If TextBox5.Text = "77" Then
            TextBox6.Text = "0100 1101"
        End If
        If TextBox5.Text = "78" Then
            TextBox6.Text = "0100 1110"
        End If
        If TextBox5.Text = "79" Then
            TextBox6.Text = "0100 1111"
        End If
        If TextBox5.Text = "80" Then
            TextBox6.Text = "0101 0000"
        End If
        If TextBox5.Text = "81" Then
            TextBox6.Text = "0101 0001"
        End If
        If TextBox5.Text = "82" Then
            TextBox6.Text = "0101 0010"
        End If
        If TextBox5.Text = "83" Then
            TextBox6.Text = "0101 0011"
        End If
        ' 84 = 21 * 4. 21's 0001 0101 shifted two places left gives 0101 0100.
        If TextBox5.Text = "84" Then
            TextBox6.Text = "0101 0100"
        End If
        ' 85 = 64 + 16 + 4 + 1. 85 div 16 = 5 and 85 mod 16 = 5, so both groups are 0101.
        If TextBox5.Text = "85" Then
            TextBox6.Text = "0101 0101"
        End If
        If TextBox5.Text = "86" Then
            TextBox6.Text = "0101 0110"
        End If
        If TextBox5.Text = "87" Then
            TextBox6.Text = "0101 0111"
        End If
        If TextBox5.Text = "88" Then
            TextBox6.Text = "0101 1000"
        End If
        If TextBox5.Text = "89" Then
            TextBox6.Text = "0101 1001"
        End If
        If TextBox5.Text = "90" Then
            TextBox6.Text = "0101 1010"
        End If
        If TextBox5.Text = "91" Then
            TextBox6.Text = "0101 1011"
        End If
        If TextBox5.Text = "92" Then
            TextBox6.Text = "0101 1100"
        End If
        ' 93 = 64 + 16 + 8 + 4 + 1. It is 5D in hexadecimal, so the groups are 0101 and 1101.
        If TextBox5.Text = "93" Then
            TextBox6.Text = "0101 1101"
        End If
        If TextBox5.Text = "94" Then
            TextBox6.Text = "0101 1110"
        End If
        If TextBox5.Text = "95" Then
            TextBox6.Text = "0101 1111"
        End If
        If TextBox5.Text = "96" Then
            TextBox6.Text = "0110 0000"
        End If
        If TextBox5.Text = "97" Then
            TextBox6.Text = "0110 0001"
        End If
        If TextBox5.Text = "98" Then
            TextBox6.Text = "0110 0010"
        End If
        If TextBox5.Text = "99" Then
            TextBox6.Text = "0110 0011"
        End If
        If TextBox5.Text = "100" Then
            TextBox6.Text = "0110 0100"
        End If
        If TextBox5.Text = "101" Then
            TextBox6.Text = "0110 0101"
        End If
        ' 102 = 17 * 6, so both groups read 0110.
        If TextBox5.Text = "102" Then
            TextBox6.Text = "0110 0110"
        End If
        If TextBox5.Text = "103" Then
            TextBox6.Text = "0110 0111"
        End If
        If TextBox5.Text = "104" Then
            TextBox6.Text = "0110 1000"
        End If
        If TextBox5.Text = "105" Then
            TextBox6.Text = "0110 1001"
        End If
        If TextBox5.Text = "106" Then
            TextBox6.Text = "0110 1010"
        End If
        If TextBox5.Text = "107" Then
            TextBox6.Text = "0110 1011"
        End If
        If TextBox5.Text = "108" Then
            TextBox6.Text = "0110 1100"
        End If
        If TextBox5.Text = "109" Then
            TextBox6.Text = "0110 1101"
        End If
        If TextBox5.Text = "110" Then
            TextBox6.Text = "0110 1110"
        End If
        If TextBox5.Text = "111" Then
            TextBox6.Text = "0110 1111"
        End If
        If TextBox5.Text = "112" Then
            TextBox6.Text = "0111 0000"
        End If
        If TextBox5.Text = "113" Then
            TextBox6.Text = "0111 0001"
        End If
        If TextBox5.Text = "114" Then
            TextBox6.Text = "0111 0010"
        End If
        If TextBox5.Text = "115" Then
            TextBox6.Text = "0111 0011"
        End If
        If TextBox5.Text = "116" Then
            TextBox6.Text = "0111 0100"
        End If
        If TextBox5.Text = "117" Then
            TextBox6.Text = "0111 0101"
        End If
        If TextBox5.Text = "118" Then
            TextBox6.Text = "0111 0110"
        End If
        If TextBox5.Text = "119" Then
            TextBox6.Text = "0111 0111"
        End If
        ' 120 = 15 * 8. The four ones of 15 shift three places left and give 0111 1000.
        If TextBox5.Text = "120" Then
            TextBox6.Text = "0111 1000"
        End If
        If TextBox5.Text = "121" Then
            TextBox6.Text = "0111 1001"
        End If
        If TextBox5.Text = "122" Then
            TextBox6.Text = "0111 1010"
        End If
        If TextBox5.Text = "123" Then
            TextBox6.Text = "0111 1011"
        End If
        If TextBox5.Text = "124" Then
            TextBox6.Text = "0111 1100"
        End If
        If TextBox5.Text = "125" Then
            TextBox6.Text = "0111 1101"
        End If
        If TextBox5.Text = "126" Then
            TextBox6.Text = "0111 1110"
        End If
        If TextBox5.Text = "127" Then
            TextBox6.Text = "0111 1111"
        End If
        ' 128 in the TextBox5 table. This is where the leading digit turns to 1 for the rest of
        ' the table.
        If TextBox5.Text = "128" Then
            TextBox6.Text = "1000 0000"
        End If
        If TextBox5.Text = "129" Then
            TextBox6.Text = "1000 0001"
        End If
        If TextBox5.Text = "130" Then
            TextBox6.Text = "1000 0010"
        End If
        If TextBox5.Text = "131" Then
            TextBox6.Text = "1000 0011"
        End If
        If TextBox5.Text = "132" Then
            TextBox6.Text = "1000 0100"
        End If
        If TextBox5.Text = "133" Then
            TextBox6.Text = "1000 0101"
        End If
        ' 134 = 67 * 2. 67's 0100 0011 shifted one place left gives 1000 0110.
        If TextBox5.Text = "134" Then
            TextBox6.Text = "1000 0110"
        End If
        If TextBox5.Text = "135" Then
            TextBox6.Text = "1000 0111"
        End If
        If TextBox5.Text = "136" Then
            TextBox6.Text = "1000 1000"
        End If
        If TextBox5.Text = "137" Then
            TextBox6.Text = "1000 1001"
        End If
        If TextBox5.Text = "138" Then
            TextBox6.Text = "1000 1010"
        End If
        If TextBox5.Text = "139" Then
            TextBox6.Text = "1000 1011"
        End If
        If TextBox5.Text = "140" Then
            TextBox6.Text = "1000 1100"
        End If
        If TextBox5.Text = "141" Then
            TextBox6.Text = "1000 1101"
        End If
        If TextBox5.Text = "142" Then
            TextBox6.Text = "1000 1110"
        End If
        If TextBox5.Text = "143" Then
            TextBox6.Text = "1000 1111"
        End If
        If TextBox5.Text = "144" Then
            TextBox6.Text = "1001 0000"
        End If
        ' 145 = 144 + 1. 145 div 16 = 9 gives 1001, and 145 mod 16 = 1 gives 0001.
        If TextBox5.Text = "145" Then
            TextBox6.Text = "1001 0001"
        End If
        If TextBox5.Text = "146" Then
            TextBox6.Text = "1001 0010"
        End If
        If TextBox5.Text = "147" Then
            TextBox6.Text = "1001 0011"
        End If
        If TextBox5.Text = "148" Then
            TextBox6.Text = "1001 0100"
        End If
        If TextBox5.Text = "149" Then
            TextBox6.Text = "1001 0101"
        End If
        If TextBox5.Text = "150" Then
            TextBox6.Text = "1001 0110"
        End If
        If TextBox5.Text = "151" Then
            TextBox6.Text = "1001 0111"
        End If
        If TextBox5.Text = "152" Then
            TextBox6.Text = "1001 1000"
        End If
        If TextBox5.Text = "153" Then
            TextBox6.Text = "1001 1001"
        End If
        If TextBox5.Text = "154" Then
            TextBox6.Text = "1001 1010"
        End If
        If TextBox5.Text = "155" Then
            TextBox6.Text = "1001 1011"
        End If
        If TextBox5.Text = "156" Then
            TextBox6.Text = "1001 1100"
        End If
        If TextBox5.Text = "157" Then
            TextBox6.Text = "1001 1101"
        End If
        If TextBox5.Text = "158" Then
            TextBox6.Text = "1001 1110"
        End If
        If TextBox5.Text = "159" Then
            TextBox6.Text = "1001 1111"
        End If
        If TextBox5.Text = "160" Then
            TextBox6.Text = "1010 0000"
        End If
        If TextBox5.Text = "161" Then
            TextBox6.Text = "1010 0001"
        End If
        ' 162 = 81 * 2. 81's 0101 0001 shifted one place left gives 1010 0010.
        If TextBox5.Text = "162" Then
            TextBox6.Text = "1010 0010"
        End If
        If TextBox5.Text = "163" Then
            TextBox6.Text = "1010 0011"
        End If
        If TextBox5.Text = "164" Then
            TextBox6.Text = "1010 0100"
        End If
        If TextBox5.Text = "165" Then
            TextBox6.Text = "1010 0101"
        End If
        If TextBox5.Text = "166" Then
            TextBox6.Text = "1010 0110"
        End If
        If TextBox5.Text = "167" Then
            TextBox6.Text = "1010 0111"
        End If
        If TextBox5.Text = "168" Then
            TextBox6.Text = "1010 1000"
        End If
        If TextBox5.Text = "169" Then
            TextBox6.Text = "1010 1001"
        End If
        If TextBox5.Text = "170" Then
            TextBox6.Text = "1010 1010"
        End If
        If TextBox5.Text = "171" Then
            TextBox6.Text = "1010 1011"
        End If
        If TextBox5.Text = "172" Then
            TextBox6.Text = "1010 1100"
        End If
        If TextBox5.Text = "173" Then
            TextBox6.Text = "1010 1101"
        End If
        If TextBox5.Text = "174" Then
            TextBox6.Text = "1010 1110"
        End If
        ' 175 = 128 + 32 + 8 + 4 + 2 + 1 reads 1010 1111, which is AF in hexadecimal. Its
        ' complement, 80, reads 0101 0000.
        If TextBox5.Text = "175" Then
            TextBox6.Text = "1010 1111"
        End If
        If TextBox5.Text = "176" Then
            TextBox6.Text = "1011 0000"
        End If
        If TextBox5.Text = "177" Then
            TextBox6.Text = "1011 0001"
        End If
        If TextBox5.Text = "178" Then
            TextBox6.Text = "1011 0010"
        End If
        If TextBox5.Text = "179" Then
            TextBox6.Text = "1011 0011"
        End If
        If TextBox5.Text = "180" Then
            TextBox6.Text = "1011 0100"
        End If
        If TextBox5.Text = "181" Then
            TextBox6.Text = "1011 0101"
        End If
        If TextBox5.Text = "182" Then
            TextBox6.Text = "1011 0110"
        End If
        If TextBox5.Text = "183" Then
            TextBox6.Text = "1011 0111"
        End If
        ' 184 = 23 * 8. 23's 0001 0111 shifted three places left gives 1011 1000.
        If TextBox5.Text = "184" Then
            TextBox6.Text = "1011 1000"
        End If
        If TextBox5.Text = "185" Then
            TextBox6.Text = "1011 1001"
        End If
        If TextBox5.Text = "186" Then
            TextBox6.Text = "1011 1010"
        End If
        If TextBox5.Text = "187" Then
            TextBox6.Text = "1011 1011"
        End If
        If TextBox5.Text = "188" Then
            TextBox6.Text = "1011 1100"
        End If
        If TextBox5.Text = "189" Then
            TextBox6.Text = "1011 1101"
        End If
        If TextBox5.Text = "190" Then
            TextBox6.Text = "1011 1110"
        End If
        If TextBox5.Text = "191" Then
            TextBox6.Text = "1011 1111"
        End If
        If TextBox5.Text = "192" Then
            TextBox6.Text = "1100 0000"
        End If
        If TextBox5.Text = "193" Then
            TextBox6.Text = "1100 0001"
        End If
        If TextBox5.Text = "194" Then
            TextBox6.Text = "1100 0010"
        End If
        ' 195 = 192 + 3 reads 1100 0011. Its complement, 60, reads 0011 1100.
        If TextBox5.Text = "195" Then
            TextBox6.Text = "1100 0011"
        End If
        If TextBox5.Text = "196" Then
            TextBox6.Text = "1100 0100"
        End If
        If TextBox5.Text = "197" Then
            TextBox6.Text = "1100 0101"
        End If
        If TextBox5.Text = "198" Then
            TextBox6.Text = "1100 0110"
        End If
        If TextBox5.Text = "199" Then
            TextBox6.Text = "1100 0111"
        End If
        ' 200 = 128 + 64 + 8. 200 div 16 = 12 gives 1100, and 200 mod 16 = 8 gives 1000.
        If TextBox5.Text = "200" Then
            TextBox6.Text = "1100 1000"
        End If
        If TextBox5.Text = "201" Then
            TextBox6.Text = "1100 1001"
        End If
        If TextBox5.Text = "202" Then
            TextBox6.Text = "1100 1010"
        End If
        If TextBox5.Text = "203" Then
            TextBox6.Text = "1100 1011"
        End If
        If TextBox5.Text = "204" Then
            TextBox6.Text = "1100 1100"
        End If
        If TextBox5.Text = "205" Then
            TextBox6.Text = "1100 1101"
        End If
        If TextBox5.Text = "206" Then
            TextBox6.Text = "1100 1110"
        End If
        If TextBox5.Text = "207" Then
            TextBox6.Text = "1100 1111"
        End If
        If TextBox5.Text = "208" Then
            TextBox6.Text = "1101 0000"
        End If
        ' 209 = 208 + 1. 209 div 16 = 13 gives 1101, and 209 mod 16 = 1 gives 0001.
        If TextBox5.Text = "209" Then
            TextBox6.Text = "1101 0001"
        End If
        If TextBox5.Text = "210" Then
            TextBox6.Text = "1101 0010"
        End If
        If TextBox5.Text = "211" Then
            TextBox6.Text = "1101 0011"
        End If
        If TextBox5.Text = "212" Then
            TextBox6.Text = "1101 0100"
        End If
        If TextBox5.Text = "213" Then
            TextBox6.Text = "1101 0101"
        End If
        If TextBox5.Text = "214" Then
            TextBox6.Text = "1101 0110"
        End If
        If TextBox5.Text = "215" Then
            TextBox6.Text = "1101 0111"
        End If
        If TextBox5.Text = "216" Then
            TextBox6.Text = "1101 1000"
        End If
        If TextBox5.Text = "217" Then
            TextBox6.Text = "1101 1001"
        End If
        ' 218 = 109 * 2. 109's 0110 1101 shifted one place left gives 1101 1010.
        If TextBox5.Text = "218" Then
            TextBox6.Text = "1101 1010"
        End If
        If TextBox5.Text = "219" Then
            TextBox6.Text = "1101 1011"
        End If
        If TextBox5.Text = "220" Then
            TextBox6.Text = "1101 1100"
        End If
        If TextBox5.Text = "221" Then
            TextBox6.Text = "1101 1101"
        End If
        If TextBox5.Text = "222" Then
            TextBox6.Text = "1101 1110"
        End If
        If TextBox5.Text = "223" Then
            TextBox6.Text = "1101 1111"
        End If
        If TextBox5.Text = "224" Then
            TextBox6.Text = "1110 0000"
        End If
        If TextBox5.Text = "225" Then
            TextBox6.Text = "1110 0001"
        End If
        If TextBox5.Text = "226" Then
            TextBox6.Text = "1110 0010"
        End If
        If TextBox5.Text = "227" Then
            TextBox6.Text = "1110 0011"
        End If
        If TextBox5.Text = "228" Then
            TextBox6.Text = "1110 0100"
        End If
        If TextBox5.Text = "229" Then
            TextBox6.Text = "1110 0101"
        End If
        ' 230 = 115 * 2. 115's 0111 0011 shifted one place left gives 1110 0110.
        If TextBox5.Text = "230" Then
            TextBox6.Text = "1110 0110"
        End If
        If TextBox5.Text = "231" Then
            TextBox6.Text = "1110 0111"
        End If
        If TextBox5.Text = "232" Then
            TextBox6.Text = "1110 1000"
        End If
        If TextBox5.Text = "233" Then
            TextBox6.Text = "1110 1001"
        End If
        If TextBox5.Text = "234" Then
            TextBox6.Text = "1110 1010"
        End If
        If TextBox5.Text = "235" Then
            TextBox6.Text = "1110 1011"
        End If
        If TextBox5.Text = "236" Then
            TextBox6.Text = "1110 1100"
        End If
        If TextBox5.Text = "237" Then
            TextBox6.Text = "1110 1101"
        End If
        If TextBox5.Text = "238" Then
            TextBox6.Text = "1110 1110"
        End If
        If TextBox5.Text = "239" Then
            TextBox6.Text = "1110 1111"
        End If
        ' 240 = 15 * 16 is the last multiple of 16 among the keys. Its high group is 15, written
        ' as 1111, and its low group is 0000.
        If TextBox5.Text = "240" Then
            TextBox6.Text = "1111 0000"
        End If
        If TextBox5.Text = "241" Then
            TextBox6.Text = "1111 0001"
        End If
        If TextBox5.Text = "242" Then
            TextBox6.Text = "1111 0010"
        End If
        If TextBox5.Text = "243" Then
            TextBox6.Text = "1111 0011"
        End If
        If TextBox5.Text = "244" Then
            TextBox6.Text = "1111 0100"
        End If
        If TextBox5.Text = "245" Then
            TextBox6.Text = "1111 0101"
        End If
        If TextBox5.Text = "246" Then
            TextBox6.Text = "1111 0110"
        End If
        If TextBox5.Text = "247" Then
            TextBox6.Text = "1111 0111"
        End If
        ' 248 = 31 * 8. 31's five ones shift three places left and give 1111 1000.
        If TextBox5.Text = "248" Then
            TextBox6.Text = "1111 1000"
        End If
        If TextBox5.Text = "249" Then
            TextBox6.Text = "1111 1001"
        End If
        If TextBox5.Text = "250" Then
            TextBox6.Text = "1111 1010"
        End If
        If TextBox5.Text = "251" Then
            TextBox6.Text = "1111 1011"
        End If
        If TextBox5.Text = "252" Then
            TextBox6.Text = "1111 1100"
        End If
        If TextBox5.Text = "253" Then
            TextBox6.Text = "1111 1101"
        End If
        ' 254 = 127 * 2. 127's seven ones shift one place left and give 1111 1110, with a 0
        ' entering at the right.
        If TextBox5.Text = "254" Then
            TextBox6.Text = "1111 1110"
        End If
        ' Last key for TextBox5. Anything the table does not list leaves TextBox6 empty.
        If TextBox5.Text = "255" Then
            TextBox6.Text = "1111 1111"
        End If

        ' Fourth and last pair: TextBox7 is read and TextBox8 is written. Like the other outputs,
        ' TextBox8 is cleared first, so when its input matches no key it is left empty.
        TextBox8.Text = ""
        ' The fourth table reads TextBox7 and is the last to write. If all four inputs hold the
        ' same key, all four outputs end with the same literal, because each table maps that key
        ' to the same nine characters.
        If TextBox7.Text = "0" Then
            TextBox8.Text = "0000 0000"
        End If
        ' 1 in the TextBox7 table. Only the rightmost digit of the low group is set.
        If TextBox7.Text = "1" Then
            TextBox8.Text = "0000 0001"
        End If
        If TextBox7.Text = "2" Then
            TextBox8.Text = "0000 0010"
        End If
        If TextBox7.Text = "3" Then
            TextBox8.Text = "0000 0011"
        End If
        ' 4 in the TextBox7 table is 1 shifted two places left, so 0000 0001 becomes 0000 0100.
        If TextBox7.Text = "4" Then
            TextBox8.Text = "0000 0100"
        End If
        If TextBox7.Text = "5" Then
            TextBox8.Text = "0000 0101"
        End If
        If TextBox7.Text = "6" Then
            TextBox8.Text = "0000 0110"
        End If
        ' 7 = 4 + 2 + 1, the largest value that fits in three bits. The next key, 8, needs the
        ' fourth bit.
        If TextBox7.Text = "7" Then
            TextBox8.Text = "0000 0111"
        End If
        ' 8 = 2^3. The low group's top bit is set and the three bits below it are cleared.
        If TextBox7.Text = "8" Then
            TextBox8.Text = "0000 1000"
        End If
        If TextBox7.Text = "9" Then
            TextBox8.Text = "0000 1001"
        End If
        If TextBox7.Text = "10" Then
            TextBox8.Text = "0000 1010"
        End If
        If TextBox7.Text = "11" Then
            TextBox8.Text = "0000 1011"
        End If
        If TextBox7.Text = "12" Then
            TextBox8.Text = "0000 1100"
        End If
        ' 13 is the hexadecimal digit D, and its pattern 1101 fills the low group under a high
        ' group of 0000.
        If TextBox7.Text = "13" Then
            TextBox8.Text = "0000 1101"
        End If
        If TextBox7.Text = "14" Then
            TextBox8.Text = "0000 1110"
        End If
        If TextBox7.Text = "15" Then
            TextBox8.Text = "0000 1111"
        End If
        If TextBox7.Text = "16" Then
            TextBox8.Text = "0001 0000"
        End If
        If TextBox7.Text = "17" Then
            TextBox8.Text = "0001 0001"
        End If
        If TextBox7.Text = "18" Then
            TextBox8.Text = "0001 0010"
        End If
        If TextBox7.Text = "19" Then
            TextBox8.Text = "0001 0011"
        End If
        ' 20 = 10 * 2. 10's 0000 1010 shifted one place left gives 0001 0100.
        If TextBox7.Text = "20" Then
            TextBox8.Text = "0001 0100"
        End If
        If TextBox7.Text = "21" Then
            TextBox8.Text = "0001 0101"
        End If
        If TextBox7.Text = "22" Then
            TextBox8.Text = "0001 0110"
        End If
        If TextBox7.Text = "23" Then
            TextBox8.Text = "0001 0111"
        End If
        If TextBox7.Text = "24" Then
            TextBox8.Text = "0001 1000"
        End If
        If TextBox7.Text = "25" Then
            TextBox8.Text = "0001 1001"
        End If
        If TextBox7.Text = "26" Then
            TextBox8.Text = "0001 1010"
        End If
        If TextBox7.Text = "27" Then
            TextBox8.Text = "0001 1011"
        End If
        If TextBox7.Text = "28" Then
            TextBox8.Text = "0001 1100"
        End If
        If TextBox7.Text = "29" Then
            TextBox8.Text = "0001 1101"
        End If
        If TextBox7.Text = "30" Then
            TextBox8.Text = "0001 1110"
        End If
        If TextBox7.Text = "31" Then
            TextBox8.Text = "0001 1111"
        End If
        ' 32 = 16 * 2. The single 1 of 16 moves one place left, still inside the high group: 0001
        ' 0000 becomes 0010 0000.
        If TextBox7.Text = "32" Then
            TextBox8.Text = "0010 0000"
        End If
        If TextBox7.Text = "33" Then
            TextBox8.Text = "0010 0001"
        End If
        If TextBox7.Text = "34" Then
            TextBox8.Text = "0010 0010"
        End If
        If TextBox7.Text = "35" Then
            TextBox8.Text = "0010 0011"
        End If
        If TextBox7.Text = "36" Then
            TextBox8.Text = "0010 0100"
        End If
        If TextBox7.Text = "37" Then
            TextBox8.Text = "0010 0101"
        End If
        If TextBox7.Text = "38" Then
            TextBox8.Text = "0010 0110"
        End If
        If TextBox7.Text = "39" Then
            TextBox8.Text = "0010 0111"
        End If
        If TextBox7.Text = "40" Then
            TextBox8.Text = "0010 1000"
        End If
        If TextBox7.Text = "41" Then
            TextBox8.Text = "0010 1001"
        End If
        If TextBox7.Text = "42" Then
            TextBox8.Text = "0010 1010"
        End If
        ' 43 = 42 + 1 reads 0010 1011, which is 2B in hexadecimal. Only the last place differs
        ' from 42.
        If TextBox7.Text = "43" Then
            TextBox8.Text = "0010 1011"
        End If
        If TextBox7.Text = "44" Then
            TextBox8.Text = "0010 1100"
        End If
        If TextBox7.Text = "45" Then
            TextBox8.Text = "0010 1101"
        End If
        If TextBox7.Text = "46" Then
            TextBox8.Text = "0010 1110"
        End If
        If TextBox7.Text = "47" Then
            TextBox8.Text = "0010 1111"
        End If
        If TextBox7.Text = "48" Then
            TextBox8.Text = "0011 0000"
        End If
        If TextBox7.Text = "49" Then
            TextBox8.Text = "0011 0001"
        End If
        If TextBox7.Text = "50" Then
            TextBox8.Text = "0011 0010"
        End If
        If TextBox7.Text = "51" Then
            TextBox8.Text = "0011 0011"
        End If
        If TextBox7.Text = "52" Then
            TextBox8.Text = "0011 0100"
        End If
        ' 53 = 32 + 16 + 4 + 1. It is 35 in hexadecimal, so the groups are 0011 and 0101.
        If TextBox7.Text = "53" Then
            TextBox8.Text = "0011 0101"
        End If
        If TextBox7.Text = "54" Then
            TextBox8.Text = "0011 0110"
        End If
        If TextBox7.Text = "55" Then
            TextBox8.Text = "0011 0111"
        End If
        If TextBox7.Text = "56" Then
            TextBox8.Text = "0011 1000"
        End If
        If TextBox7.Text = "57" Then
            TextBox8.Text = "0011 1001"
        End If
        If TextBox7.Text = "58" Then
            TextBox8.Text = "0011 1010"
        End If
        If TextBox7.Text = "59" Then
            TextBox8.Text = "0011 1011"
        End If
        If TextBox7.Text = "60" Then
            TextBox8.Text = "0011 1100"
        End If
        If TextBox7.Text = "61" Then
            TextBox8.Text = "0011 1101"
        End If
        If TextBox7.Text = "62" Then
            TextBox8.Text = "0011 1110"
        End If
        If TextBox7.Text = "63" Then
            TextBox8.Text = "0011 1111"
        End If
        ' 64 = 32 * 2. The single 1 moves from the place worth 32 to the place worth 64: 0010 0000
        ' becomes 0100 0000.
        If TextBox7.Text = "64" Then
            TextBox8.Text = "0100 0000"
        End If
        If TextBox7.Text = "65" Then
            TextBox8.Text = "0100 0001"
        End If
        If TextBox7.Text = "66" Then
            TextBox8.Text = "0100 0010"
        End If
        If TextBox7.Text = "67" Then
            TextBox8.Text = "0100 0011"
        End If
        If TextBox7.Text = "68" Then
            TextBox8.Text = "0100 0100"
        End If
        If TextBox7.Text = "69" Then
            TextBox8.Text = "0100 0101"
        End If
        If TextBox7.Text = "70" Then
            TextBox8.Text = "0100 0110"
        End If
        If TextBox7.Text = "71" Then
            TextBox8.Text = "0100 0111"
        End If
        If TextBox7.Text = "72" Then
            TextBox8.Text = "0100 1000"
        End If
        If TextBox7.Text = "73" Then
            TextBox8.Text = "0100 1001"
        End If
        ' 74 = 37 * 2. 37's 0010 0101 shifted one place left gives 0100 1010.
        If TextBox7.Text = "74" Then
            TextBox8.Text = "0100 1010"
        End If
        If TextBox7.Text = "75" Then
            TextBox8.Text = "0100 1011"
        End If
        If TextBox7.Text = "76" Then
            TextBox8.Text = "0100 1100"
        End If
        If TextBox7.Text = "77" Then
            TextBox8.Text = "0100 1101"
        End If
        If TextBox7.Text = "78" Then
            TextBox8.Text = "0100 1110"
        End If
        If TextBox7.Text = "79" Then
            TextBox8.Text = "0100 1111"
        End If
        If TextBox7.Text = "80" Then
            TextBox8.Text = "0101 0000"
        End If
        If TextBox7.Text = "81" Then
            TextBox8.Text = "0101 0001"
        End If
        If TextBox7.Text = "82" Then
            TextBox8.Text = "0101 0010"
        End If
        If TextBox7.Text = "83" Then
            TextBox8.Text = "0101 0011"
        End If
        If TextBox7.Text = "84" Then
            TextBox8.Text = "0101 0100"
        End If
        If TextBox7.Text = "85" Then
            TextBox8.Text = "0101 0101"
        End If
        If TextBox7.Text = "86" Then
            TextBox8.Text = "0101 0110"
        End If
        If TextBox7.Text = "87" Then
            TextBox8.Text = "0101 0111"
        End If
        If TextBox7.Text = "88" Then
            TextBox8.Text = "0101 1000"
        End If
        ' 89 = 64 + 16 + 8 + 1. It is 59 in hexadecimal, so the groups are 0101 and 1001.
        If TextBox7.Text = "89" Then
            TextBox8.Text = "0101 1001"
        End If
        If TextBox7.Text = "90" Then
            TextBox8.Text = "0101 1010"
        End If
        If TextBox7.Text = "91" Then
            TextBox8.Text = "0101 1011"
        End If
        If TextBox7.Text = "92" Then
            TextBox8.Text = "0101 1100"
        End If
        If TextBox7.Text = "93" Then
            TextBox8.Text = "0101 1101"
        End If
        If TextBox7.Text = "94" Then
            TextBox8.Text = "0101 1110"
        End If
        If TextBox7.Text = "95" Then
            TextBox8.Text = "0101 1111"
        End If
        ' 96 = 64 + 32, which is 6 * 16 + 0, so the low group is all zeros.
        If TextBox7.Text = "96" Then
            TextBox8.Text = "0110 0000"
        End If
        If TextBox7.Text = "97" Then
            TextBox8.Text = "0110 0001"
        End If
        If TextBox7.Text = "98" Then
            TextBox8.Text = "0110 0010"
        End If
        If TextBox7.Text = "99" Then
            TextBox8.Text = "0110 0011"
        End If
        If TextBox7.Text = "100" Then
            TextBox8.Text = "0110 0100"
        End If
        ' 101 = 64 + 32 + 4 + 1 reads 0110 0101, which is 65 in hexadecimal. Its complement, 154,
        ' reads 1001 1010.
        If TextBox7.Text = "101" Then
            TextBox8.Text = "0110 0101"
        End If
        If TextBox7.Text = "102" Then
            TextBox8.Text = "0110 0110"
        End If
        If TextBox7.Text = "103" Then
            TextBox8.Text = "0110 0111"
        End If
        If TextBox7.Text = "104" Then
            TextBox8.Text = "0110 1000"
        End If
        If TextBox7.Text = "105" Then
            TextBox8.Text = "0110 1001"
        End If
        If TextBox7.Text = "106" Then
            TextBox8.Text = "0110 1010"
        End If
        If TextBox7.Text = "107" Then
            TextBox8.Text = "0110 1011"
        End If
        If TextBox7.Text = "108" Then
            TextBox8.Text = "0110 1100"
        End If
        ' 109 = 64 + 32 + 8 + 4 + 1. It is 6D in hexadecimal, so the groups are 0110 and 1101.
        If TextBox7.Text = "109" Then
            TextBox8.Text = "0110 1101"
        End If
        If TextBox7.Text = "110" Then
            TextBox8.Text = "0110 1110"
        End If
        If TextBox7.Text = "111" Then
            TextBox8.Text = "0110 1111"
        End If
        If TextBox7.Text = "112" Then
            TextBox8.Text = "0111 0000"
        End If
        If TextBox7.Text = "113" Then
            TextBox8.Text = "0111 0001"
        End If
        If TextBox7.Text = "114" Then
            TextBox8.Text = "0111 0010"
        End If
        If TextBox7.Text = "115" Then
            TextBox8.Text = "0111 0011"
        End If
        If TextBox7.Text = "116" Then
            TextBox8.Text = "0111 0100"
        End If
        If TextBox7.Text = "117" Then
            TextBox8.Text = "0111 0101"
        End If
        If TextBox7.Text = "118" Then
            TextBox8.Text = "0111 0110"
        End If
        If TextBox7.Text = "119" Then
            TextBox8.Text = "0111 0111"
        End If
        If TextBox7.Text = "120" Then
            TextBox8.Text = "0111 1000"
        End If
        ' 121 = 64 + 32 + 16 + 8 + 1 reads 0111 1001. Its complement, 134, reads 1000 0110.
        If TextBox7.Text = "121" Then
            TextBox8.Text = "0111 1001"
        End If
        If TextBox7.Text = "122" Then
            TextBox8.Text = "0111 1010"
        End If
        If TextBox7.Text = "123" Then
            TextBox8.Text = "0111 1011"
        End If
        If TextBox7.Text = "124" Then
            TextBox8.Text = "0111 1100"
        End If
        If TextBox7.Text = "125" Then
            TextBox8.Text = "0111 1101"
        End If
        If TextBox7.Text = "126" Then
            TextBox8.Text = "0111 1110"
        End If
        ' 127 in the TextBox7 table. All bits except the top one are set.
        If TextBox7.Text = "127" Then
            TextBox8.Text = "0111 1111"
        End If
        ' 128 = 8 * 16 + 0. The high group becomes 1000 and the low group resets.
        If TextBox7.Text = "128" Then
            TextBox8.Text = "1000 0000"
        End If
        If TextBox7.Text = "129" Then
            TextBox8.Text = "1000 0001"
        End If
        If TextBox7.Text = "130" Then
            TextBox8.Text = "1000 0010"
        End If
        If TextBox7.Text = "131" Then
            TextBox8.Text = "1000 0011"
        End If
        If TextBox7.Text = "132" Then
            TextBox8.Text = "1000 0100"
        End If
        If TextBox7.Text = "133" Then
            TextBox8.Text = "1000 0101"
        End If
        If TextBox7.Text = "134" Then
            TextBox8.Text = "1000 0110"
        End If
        If TextBox7.Text = "135" Then
            TextBox8.Text = "1000 0111"
        End If
        If TextBox7.Text = "136" Then
            TextBox8.Text = "1000 1000"
        End If
        If TextBox7.Text = "137" Then
            TextBox8.Text = "1000 1001"
        End If
        If TextBox7.Text = "138" Then
            TextBox8.Text = "1000 1010"
        End If
        If TextBox7.Text = "139" Then
            TextBox8.Text = "1000 1011"
        End If
        ' 140 = 35 * 4. 35's 0010 0011 shifted two places left gives 1000 1100.
        If TextBox7.Text = "140" Then
            TextBox8.Text = "1000 1100"
        End If
        If TextBox7.Text = "141" Then
            TextBox8.Text = "1000 1101"
        End If
        If TextBox7.Text = "142" Then
            TextBox8.Text = "1000 1110"
        End If
        If TextBox7.Text = "143" Then
            TextBox8.Text = "1000 1111"
        End If
        If TextBox7.Text = "144" Then
            TextBox8.Text = "1001 0000"
        End If
        If TextBox7.Text = "145" Then
            TextBox8.Text = "1001 0001"
        End If
        If TextBox7.Text = "146" Then
            TextBox8.Text = "1001 0010"
        End If
        If TextBox7.Text = "147" Then
            TextBox8.Text = "1001 0011"
        End If
        If TextBox7.Text = "148" Then
            TextBox8.Text = "1001 0100"
        End If
        If TextBox7.Text = "149" Then
            TextBox8.Text = "1001 0101"
        End If
        If TextBox7.Text = "150" Then
            TextBox8.Text = "1001 0110"
        End If
        If TextBox7.Text = "151" Then
            TextBox8.Text = "1001 0111"
        End If
        ' 152 = 19 * 8. 19's 0001 0011 shifted three places left gives 1001 1000.
        If TextBox7.Text = "152" Then
            TextBox8.Text = "1001 1000"
        End If
        If TextBox7.Text = "153" Then
            TextBox8.Text = "1001 1001"
        End If
        If TextBox7.Text = "154" Then
            TextBox8.Text = "1001 1010"
        End If
        If TextBox7.Text = "155" Then
            TextBox8.Text = "1001 1011"
        End If
        If TextBox7.Text = "156" Then
            TextBox8.Text = "1001 1100"
        End If
        If TextBox7.Text = "157" Then
            TextBox8.Text = "1001 1101"
        End If
        If TextBox7.Text = "158" Then
            TextBox8.Text = "1001 1110"
        End If
        If TextBox7.Text = "159" Then
            TextBox8.Text = "1001 1111"
        End If
        If TextBox7.Text = "160" Then
            TextBox8.Text = "1010 0000"
        End If
        If TextBox7.Text = "161" Then
            TextBox8.Text = "1010 0001"
        End If
        If TextBox7.Text = "162" Then
            TextBox8.Text = "1010 0010"
        End If
        If TextBox7.Text = "163" Then
            TextBox8.Text = "1010 0011"
        End If
        If TextBox7.Text = "164" Then
            TextBox8.Text = "1010 0100"
        End If
        If TextBox7.Text = "165" Then
            TextBox8.Text = "1010 0101"
        End If
        ' 166 = 83 * 2. 83's 0101 0011 shifted one place left gives 1010 0110.
        If TextBox7.Text = "166" Then
            TextBox8.Text = "1010 0110"
        End If
        If TextBox7.Text = "167" Then
            TextBox8.Text = "1010 0111"
        End If
        If TextBox7.Text = "168" Then
            TextBox8.Text = "1010 1000"
        End If
        If TextBox7.Text = "169" Then
            TextBox8.Text = "1010 1001"
        End If
        If TextBox7.Text = "170" Then
            TextBox8.Text = "1010 1010"
        End If
        If TextBox7.Text = "171" Then
            TextBox8.Text = "1010 1011"
        End If
        If TextBox7.Text = "172" Then
            TextBox8.Text = "1010 1100"
        End If
        If TextBox7.Text = "173" Then
            TextBox8.Text = "1010 1101"
        End If
        If TextBox7.Text = "174" Then
            TextBox8.Text = "1010 1110"
        End If
        If TextBox7.Text = "175" Then
            TextBox8.Text = "1010 1111"
        End If
        If TextBox7.Text = "176" Then
            TextBox8.Text = "1011 0000"
        End If
        If TextBox7.Text = "177" Then
            TextBox8.Text = "1011 0001"
        End If
        ' 178 = 89 * 2. 89's 0101 1001 shifted one place left gives 1011 0010.
        If TextBox7.Text = "178" Then
            TextBox8.Text = "1011 0010"
        End If
        If TextBox7.Text = "179" Then
            TextBox8.Text = "1011 0011"
        End If
        If TextBox7.Text = "180" Then
            TextBox8.Text = "1011 0100"
        End If
        If TextBox7.Text = "181" Then
            TextBox8.Text = "1011 0101"
        End If
        If TextBox7.Text = "182" Then
            TextBox8.Text = "1011 0110"
        End If
        If TextBox7.Text = "183" Then
            TextBox8.Text = "1011 0111"
        End If
        If TextBox7.Text = "184" Then
            TextBox8.Text = "1011 1000"
        End If
        If TextBox7.Text = "185" Then
            TextBox8.Text = "1011 1001"
        End If
        If TextBox7.Text = "186" Then
            TextBox8.Text = "1011 1010"
        End If
        If TextBox7.Text = "187" Then
            TextBox8.Text = "1011 1011"
        End If
        If TextBox7.Text = "188" Then
            TextBox8.Text = "1011 1100"
        End If
        If TextBox7.Text = "189" Then
            TextBox8.Text = "1011 1101"
        End If
        ' 190 = 95 * 2. 95's 0101 1111 shifted one place left gives 1011 1110.
        If TextBox7.Text = "190" Then
            TextBox8.Text = "1011 1110"
        End If
        If TextBox7.Text = "191" Then
            TextBox8.Text = "1011 1111"
        End If
        If TextBox7.Text = "192" Then
            TextBox8.Text = "1100 0000"
        End If
        If TextBox7.Text = "193" Then
            TextBox8.Text = "1100 0001"
        End If
        If TextBox7.Text = "194" Then
            TextBox8.Text = "1100 0010"
        End If
        If TextBox7.Text = "195" Then
            TextBox8.Text = "1100 0011"
        End If
        If TextBox7.Text = "196" Then
            TextBox8.Text = "1100 0100"
        End If
        If TextBox7.Text = "197" Then
            TextBox8.Text = "1100 0101"
        End If
        If TextBox7.Text = "198" Then
            TextBox8.Text = "1100 0110"
        End If
        If TextBox7.Text = "199" Then
            TextBox8.Text = "1100 0111"
        End If
        If TextBox7.Text = "200" Then
            TextBox8.Text = "1100 1000"
        End If
        If TextBox7.Text = "201" Then
            TextBox8.Text = "1100 1001"
        End If
        If TextBox7.Text = "202" Then
            TextBox8.Text = "1100 1010"
        End If
        ' 203 = 128 + 64 + 8 + 2 + 1. It is CB in hexadecimal, so the groups are 1100 and 1011.
        If TextBox7.Text = "203" Then
            TextBox8.Text = "1100 1011"
        End If
        If TextBox7.Text = "204" Then
            TextBox8.Text = "1100 1100"
        End If
        If TextBox7.Text = "205" Then
            TextBox8.Text = "1100 1101"
        End If
        If TextBox7.Text = "206" Then
            TextBox8.Text = "1100 1110"
        End If
        If TextBox7.Text = "207" Then
            TextBox8.Text = "1100 1111"
        End If
        If TextBox7.Text = "208" Then
            TextBox8.Text = "1101 0000"
        End If
        If TextBox7.Text = "209" Then
            TextBox8.Text = "1101 0001"
        End If
        If TextBox7.Text = "210" Then
            TextBox8.Text = "1101 0010"
        End If
        If TextBox7.Text = "211" Then
            TextBox8.Text = "1101 0011"
        End If
        If TextBox7.Text = "212" Then
            TextBox8.Text = "1101 0100"
        End If
        If TextBox7.Text = "213" Then
            TextBox8.Text = "1101 0101"
        End If
        ' 214 = 107 * 2. 107's 0110 1011 shifted one place left gives 1101 0110.
        If TextBox7.Text = "214" Then
            TextBox8.Text = "1101 0110"
        End If
        If TextBox7.Text = "215" Then
            TextBox8.Text = "1101 0111"
        End If
        If TextBox7.Text = "216" Then
            TextBox8.Text = "1101 1000"
        End If
        If TextBox7.Text = "217" Then
            TextBox8.Text = "1101 1001"
        End If
        If TextBox7.Text = "218" Then
            TextBox8.Text = "1101 1010"
        End If
        If TextBox7.Text = "219" Then
            TextBox8.Text = "1101 1011"
        End If
        If TextBox7.Text = "220" Then
            TextBox8.Text = "1101 1100"
        End If
        If TextBox7.Text = "221" Then
            TextBox8.Text = "1101 1101"
        End If
        If TextBox7.Text = "222" Then
            TextBox8.Text = "1101 1110"
        End If
        If TextBox7.Text = "223" Then
            TextBox8.Text = "1101 1111"
        End If
        ' 224 = 7 * 32. 7's three ones shift five places left and give 1110 0000.
        If TextBox7.Text = "224" Then
            TextBox8.Text = "1110 0000"
        End If
        If TextBox7.Text = "225" Then
            TextBox8.Text = "1110 0001"
        End If
        If TextBox7.Text = "226" Then
            TextBox8.Text = "1110 0010"
        End If
        If TextBox7.Text = "227" Then
            TextBox8.Text = "1110 0011"
        End If
        If TextBox7.Text = "228" Then
            TextBox8.Text = "1110 0100"
        End If
        If TextBox7.Text = "229" Then
            TextBox8.Text = "1110 0101"
        End If
        If TextBox7.Text = "230" Then
            TextBox8.Text = "1110 0110"
        End If
        If TextBox7.Text = "231" Then
            TextBox8.Text = "1110 0111"
        End If
        ' 232 = 29 * 8. 29's 0001 1101 shifted three places left gives 1110 1000.
        If TextBox7.Text = "232" Then
            TextBox8.Text = "1110 1000"
        End If
        If TextBox7.Text = "233" Then
            TextBox8.Text = "1110 1001"
        End If
        If TextBox7.Text = "234" Then
            TextBox8.Text = "1110 1010"
        End If
        If TextBox7.Text = "235" Then
            TextBox8.Text = "1110 1011"
        End If
        If TextBox7.Text = "236" Then
            TextBox8.Text = "1110 1100"
        End If
        If TextBox7.Text = "237" Then
            TextBox8.Text = "1110 1101"
        End If
        If TextBox7.Text = "238" Then
            TextBox8.Text = "1110 1110"
        End If
        If TextBox7.Text = "239" Then
            TextBox8.Text = "1110 1111"
        End If
        If TextBox7.Text = "240" Then
            TextBox8.Text = "1111 0000"
        End If
        ' 241 = 240 + 1. The high group is full and only the rightmost place of the low group is
        ' set: 1111 0001.
        If TextBox7.Text = "241" Then
            TextBox8.Text = "1111 0001"
        End If
        If TextBox7.Text = "242" Then
            TextBox8.Text = "1111 0010"
        End If
        If TextBox7.Text = "243" Then
            TextBox8.Text = "1111 0011"
        End If
        If TextBox7.Text = "244" Then
            TextBox8.Text = "1111 0100"
        End If
        If TextBox7.Text = "245" Then
            TextBox8.Text = "1111 0101"
        End If
        If TextBox7.Text = "246" Then
            TextBox8.Text = "1111 0110"
        End If
        If TextBox7.Text = "247" Then
            TextBox8.Text = "1111 0111"
        End If
        ' 248 = 15 * 16 + 8. The low group has only its top bit set.
        If TextBox7.Text = "248" Then
            TextBox8.Text = "1111 1000"
        End If
        If TextBox7.Text = "249" Then
            TextBox8.Text = "1111 1001"
        End If
        ' 250 = 15 * 16 + 10. The groups are 1111 and 1010.
        If TextBox7.Text = "250" Then
            TextBox8.Text = "1111 1010"
        End If
        If TextBox7.Text = "251" Then
            TextBox8.Text = "1111 1011"
        End If
        ' 252 = 63 * 4. 63's six ones shift two places left and give 1111 1100.
        If TextBox7.Text = "252" Then
            TextBox8.Text = "1111 1100"
        End If
        If TextBox7.Text = "253" Then
            TextBox8.Text = "1111 1101"
        End If
        ' 254 is the complement of 1. 1 reads 0000 0001, so every place flips and 254 reads 1111
        ' 1110.
        If TextBox7.Text = "254" Then
            TextBox8.Text = "1111 1110"
        End If
        ' Final entry of the final table. After this comparison the handler returns, and any of
        ' the four outputs whose input matched nothing is left empty.
        If TextBox7.Text = "255" Then
            TextBox8.Text = "1111 1111"
        End If
    End Sub
End Class

''' <summary>
''' Drives Form1 through its controls: each test shows the form, fills input boxes, clicks Button1
''' and reads the paired output boxes. Expected text shows a value becomes eight binary digits in
''' two groups of four, as 5 gives "0000 0101".
''' </summary>
Public Class Form1Tests
    Private Shared Function Box(form As Form, name As String) As Control
        ' Find searches nested containers too; indexing (0) throws when no control has that name.
        Return form.Controls.Find(name, True)(0)
    End Function

    Private Shared Sub ClickButton1(form As Form)
        DirectCast(Box(form, "Button1"), Button).PerformClick()
    End Sub

    <Fact>
    Public Sub OneClickConvertsEachPairIntoItsOwnBox()
        Using form As New Form1()
            ' Showing makes Button1 selectable, which PerformClick needs before it raises Click.
            form.Show()
            Box(form, "TextBox1").Text = "5"
            Box(form, "TextBox3").Text = "10"
            Box(form, "TextBox5").Text = "128"
            Box(form, "TextBox7").Text = "255"
            ClickButton1(form)
            Assert.Equal("0000 0101", Box(form, "TextBox2").Text)
            Assert.Equal("0000 1010", Box(form, "TextBox4").Text)
            Assert.Equal("1000 0000", Box(form, "TextBox6").Text)
            Assert.Equal("1111 1111", Box(form, "TextBox8").Text)
        End Using
    End Sub

    <Fact>
    Public Sub UnmatchedInputClearsItsOutputWhileAnotherPairConverts()
        Using form As New Form1()
            form.Show()
            ' The stale text proves an input of 256 actively clears its output.
            Box(form, "TextBox2").Text = "earlier"
            Box(form, "TextBox1").Text = "256"
            Box(form, "TextBox3").Text = "7"
            ClickButton1(form)
            Assert.Equal("", Box(form, "TextBox2").Text)
            Assert.Equal("0000 0111", Box(form, "TextBox4").Text)
        End Using
    End Sub
End Class

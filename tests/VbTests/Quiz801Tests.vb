''' <summary>
''' Input reads numbers through InputBox prompts. Sort lists them ascending and descending with two
''' decimals, and MaxMin shows the extremes unformatted.
''' </summary>
Public Class Quiz801Tests
    <Fact>
    Public Sub TenNumbersAreSortedWithMaxAndMin()
        Dim form As New quiz8_01.Form1
        ' An empty second answer ends input after two prompts and leaves Input enabled.
        Using dialogs As New Dialogs("5", "")
            Click(form, "BtnInput")
            Assert.Equal(2, dialogs.Texts.Count)
            Assert.True(Ctl(form, "BtnInput").Enabled)
        End Using
        Using dialogs As New Dialogs("5", "3", "x", "9", "-2", "7", "1", "8", "0", "4", "6")
            Click(form, "BtnInput")
            Assert.Equal(11, dialogs.Texts.Count)
            ' The x is refused, so the fourth prompt asks for the third number again, and ten
            ' numbers take eleven answers.
            Assert.Equal("กรอกค่าตัวเลข : ตัวที่ 3", dialogs.Texts(3))
        End Using
        Click(form, "BtnSort")
        Click(form, "BtnMaxMin")
        Assert.StartsWith("-2.00" & vbCrLf & "0.00" & vbCrLf & "1.00", Ctl(form, "TextBoxSort1").Text)
        Assert.StartsWith("9.00" & vbCrLf & "8.00", Ctl(form, "TextBoxSort2").Text)
        Assert.Equal("9", Ctl(form, "TextBoxMax").Text)
        Assert.Equal("-2", Ctl(form, "TextBoxMin").Text)
    End Sub
End Class

''' <summary>
''' Process applies string functions to " VB Pro " (length 8). IndexOf gives 4, where Pro starts.
''' Remove drops the first four characters. Substring takes three characters from index 1, and Mid
''' takes three from position 1. With 2026, IndexOf reports not found and the number check passes.
''' Exit disposes the form.
''' </summary>
Public Class Exam701Tests
    <Fact>
    Public Sub ProcessAppliesTheStringFunctionsAndExitCloses()
        Dim form As New exam7_01.Form1
        Ctl(form, "TextBox1").Text = " VB Pro "
        Click(form, "BtnProcess")
        Assert.Equal("8", Ctl(form, "txtLength").Text)
        Assert.Equal(" VB PRO ", Ctl(form, "txtUpper").Text)
        Assert.Equal("VB Pro", Ctl(form, "txtTrim").Text)
        Assert.Equal("I'm studying VB Pro ", Ctl(form, "txtInsert").Text)
        Assert.Equal("Pro ", Ctl(form, "txtRemove").Text)
        Assert.Equal("VB ", Ctl(form, "txtSubstring").Text)
        Assert.Equal(" VB", Ctl(form, "txtMid").Text)
        Assert.Equal("4", Ctl(form, "txtIndexOf").Text)
        Assert.Equal("Error in number", Ctl(form, "txtIsNumber").Text)
        Assert.Equal(" Visual Basic Pro ", Ctl(form, "txtReplace").Text)
        Ctl(form, "TextBox1").Text = "2026"
        Click(form, "BtnProcess")
        Assert.Equal("Not found...", Ctl(form, "txtIndexOf").Text)
        Assert.Equal("This value is number", Ctl(form, "txtIsNumber").Text)
        Click(form, "BtnExit")
        Assert.True(form.IsDisposed)
    End Sub
End Class

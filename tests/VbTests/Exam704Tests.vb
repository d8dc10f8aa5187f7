''' <summary>
''' Raising Load alone fills the math result boxes without any click. The log result is compared
''' only by its leading digits, and Exit leaves the form disposed.
''' </summary>
Public Class Exam704Tests
    <Fact>
    Public Sub LoadShowsTheMathFunctionsAndExitCloses()
        Dim form As New exam7_04.Form1
        Raise(form, "Load")
        Assert.Equal("1", Ctl(form, "txtAbs").Text)
        Assert.Equal("32", Ctl(form, "txtPow").Text)
        Assert.StartsWith("2.302585", Ctl(form, "txtLog").Text)
        Assert.Equal("4", Ctl(form, "txtRound").Text)
        Assert.Equal("2", Ctl(form, "txtCeiling").Text)
        Assert.Equal("1", Ctl(form, "txtRemainder").Text)
        Click(form, "BtnExit")
        Assert.True(form.IsDisposed)
    End Sub
End Class

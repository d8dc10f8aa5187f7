''' <summary>
''' Calculate first refuses an empty Price with one message box. With 100000 entered, it reformats
''' the price and fills the figures of both plans.
''' </summary>
Public Class Exam402Tests
    <Fact>
    Public Sub PriceGivesBothPlans()
        Dim form As New exam4_02.Form1
        Using dialogs As New Dialogs()
            Click(form, "Calculate")
            Assert.Equal({"กรุณากรอกข้อมูลให้ถูกต้อง.."}, dialogs.Texts)
        End Using
        Ctl(form, "Price").Text = "100000"
        Click(form, "Calculate")
        Assert.Equal("100,000.00", Ctl(form, "Price").Text)
        Assert.Equal("1,656.25", Ctl(form, "Net1").Text)
        Assert.Equal("19,500.00", Ctl(form, "Interest2").Text)
        Assert.Equal("1,659.72", Ctl(form, "Net2").Text)
    End Sub
End Class

''' <summary>
''' Calculate with 100000 fills three plans, the third with a 30,000.00 down payment and no
''' interest. New clears the price and the results. Calculate on the empty price then shows one
''' error box inside the Dialogs block.
''' </summary>
Public Class Quiz402Tests
    <Fact>
    Public Sub PriceGivesThreePlansAndNewClears()
        Dim form As New Quiz4_02.Form1
        Ctl(form, "Price").Text = "100000"
        Click(form, "BtnCalculate")
        Assert.Equal("1,656.25", Ctl(form, "Net1").Text)
        Assert.Equal("19,500.00", Ctl(form, "Interest2").Text)
        Assert.Equal("30,000.00", Ctl(form, "Down3").Text)
        Assert.Equal("0.00", Ctl(form, "Interest3").Text)
        Assert.Equal("1,944.44", Ctl(form, "Net3").Text)
        Click(form, "BtnNew")
        Assert.Equal("", Ctl(form, "Price").Text)
        Assert.Equal("", Ctl(form, "Net3").Text)
        Using dialogs As New Dialogs()
            Click(form, "BtnCalculate")
            Assert.Equal({"กรุณากรอกข้อมูลให้ถูกต้อง.."}, dialogs.Texts)
        End Using
    End Sub
End Class

Imports System.ComponentModel

Public Class Exam10CaseStudyTests
    ''' <summary>
    ''' Enters one sale line as a user would. Validating on the code box looks up the code, and
    ''' LostFocus on the discount box comes last, once the amount and discount are both set.
    ''' </summary>
    Private Shared Sub Sell(form As Form, code As String, amount As String, discount As String)
        Ctl(form, "txtCode").Text = code
        Raise(Ctl(form, "txtCode"), "Validating", New CancelEventArgs)
        Ctl(form, "txtAmount").Text = amount
        Ctl(form, "cbDiscount").Text = discount
        Raise(Ctl(form, "cbDiscount"), "LostFocus")
    End Sub

    <Fact>
    Public Sub SaleWritesEveryLineWithTheCustomersName()
        Using data As New DataFolder, dialogs As New Dialogs("Somsri")
            Dim form As New exam10_caseStudy.Menu2
            Raise(form, "Load")
            Sell(form, "H002", "3", "10")
            Assert.Equal("RAM DDR4 8GB", Ctl(form, "txtDesc").Text)
            Assert.Equal("1,200.00", Ctl(form, "txtUnitPrice").Text)
            ' 3 × 1,200.00 = 3,600.00, less 10 percent (360.00), gives 3,240.00.
            Assert.Equal("3,240.00", Ctl(form, "txtNet").Text)
            Raise(Ctl(form, "cbDiscount"), "LostFocus")
            Click(form, "BtnNext")
            ' Next is disabled after a line is added. Click still raises OnClick directly, so the
            ' second Next below runs its handler anyway.
            Assert.False(Ctl(form, "BtnNext").Enabled)
            ' The second line goes straight from the amount to Next, never entering the discount box.
            Ctl(form, "txtCode").Text = "H004"
            Raise(Ctl(form, "txtCode"), "Validating", New CancelEventArgs)
            Ctl(form, "txtAmount").Text = "2"
            Click(form, "BtnNext")
            Dim receipt = Ctl(form, "TextBox1").Text
            Assert.Contains("H002 RAM DDR4 8GB          1,200.00         3    360.00  3,240.00    3,240.00", receipt)
            ' With no discount entered, the discount is 0.00. The last column carries the running
            ' total: 3,240.00 + 500.00 = 3,740.00.
            Assert.Contains("H004 Mouse USB               250.00         2      0.00    500.00    3,740.00", receipt)
            Click(form, "BtnSave")
            Dim sales = data.Read("dat/salesTRN.txt").Split({vbCrLf}, StringSplitOptions.RemoveEmptyEntries)
            Assert.Equal(2, sales.Length)
            ' The second quoted field matches any text without quotes, so its value is not pinned.
            Assert.Matches("^""Somsri"",""[^""]+"",""H002"",1200,3,360,3240$", sales(0))
            Assert.Matches("^""Somsri"",""[^""]+"",""H004"",250,2,0,500$", sales(1))
            Assert.Equal("", data.Read("dat/Temp.txt"))
            ' The first dialog is the name prompt, answered by the Dialogs constructor argument.
            Assert.Equal("กรุณากรอกชื่อลูกค้า :", dialogs.Texts(0))
        End Using
    End Sub

    <Fact>
    Public Sub UnknownCodeIsNotFoundAndCancelClearsTheTempFile()
        Using data As New DataFolder, dialogs As New Dialogs()
            Dim form As New exam10_caseStudy.Menu2
            ' The empty amount is refused, which gives the first expected message. Load is never
            ' raised in this test.
            Sell(form, "H001", "", "5")
            Sell(form, "H001", "1", "5")
            Click(form, "BtnNext")
            ' After Next, the line is held in the temporary file, and Cancel empties it again.
            Assert.NotEqual("", data.Read("dat/Temp.txt"))
            Click(form, "BtnCancel")
            Assert.Equal("", data.Read("dat/Temp.txt"))
            Ctl(form, "txtCode").Text = "X999"
            Raise(Ctl(form, "txtCode"), "Validating", New CancelEventArgs)
            Assert.Equal({"กรุณากรอกข้อมูลให้ถูกต้อง..", "ไม่พบข้อมูล..."}, dialogs.Texts)
        End Using
    End Sub
End Class

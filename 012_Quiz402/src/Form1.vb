''' <summary>
''' Compares three financing plans for the amount typed in Price. The Calculate button rejects
''' non-numeric input, rewrites Price with thousands separators, then works out each plan's down
''' payment, loan, flat interest, total and monthly instalment and writes them into that plan's five
''' boxes. The shared fields are reused for each plan in turn, so each plan's boxes are filled
''' before the next plan overwrites them. New clears every box and returns focus to Price.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' Single keeps only about seven significant digits, so the cents of very large prices may
    ''' round.
    ''' </summary>
    Private mPrice, mDowns, mLoan, mInt, mTotal, mNet As Single
    Private Const MONTH1 As Integer = 48
    Private Const MONTH2 As Integer = 72
    Private Const MONTH3 As Integer = 36

    Private Sub BtnCalculate_Click(sender As Object, e As EventArgs) Handles BtnCalculate.Click
        If IsNumeric(Price.Text) = False Then
            MessageBox.Show("กรุณากรอกข้อมูลให้ถูกต้อง..")
            Exit Sub
        End If
        ' จัดรูปแบบ Price
        mPrice = CSng(Price.Text)
        ' The reformatted text still parses if Calculate is clicked again, because IsNumeric and
        ' CSng accept thousands separators.
        Price.Text = Format(mPrice, "#,##0.00")
        ' แผน #1
        mDowns = (mPrice * 0.25)
        mLoan = mPrice - mDowns
        ' Flat interest is loan × yearly rate × years. A price of 100,000 gives a loan of 75,000,
        ' interest of 4,500, a total of 79,500 and 1,656.25 a month.
        mInt = mLoan * (0.015) * (MONTH1 / 12)
        mTotal = mLoan + mInt
        mNet = mTotal / (MONTH1)
        Down1.Text = Format(mDowns, "#,##0.00")
        Loan1.Text = Format(mLoan, "#,##0.00")
        Interest1.Text = Format(mInt, "#,##0.00")
        Total1.Text = Format(mTotal, "#,##0.00")
        Net1.Text = Format(mNet, "#,##0.00")
        ' แผน #2
        mDowns = 0
        mLoan = mPrice - mDowns
        ' A price of 100,000 with no down payment gives interest of 19,500 over six years, a total
        ' of 119,500 and 1,659.72 a month.
        mInt = mLoan * (0.0325) * (MONTH2 / 12)
        mTotal = mLoan + mInt
        mNet = mTotal / (MONTH2)
        Down2.Text = Format(mDowns, "#,##0.00")
        Loan2.Text = Format(mLoan, "#,##0.00")
        Interest2.Text = Format(mInt, "#,##0.00")
        Total2.Text = Format(mTotal, "#,##0.00")
        Net2.Text = Format(mNet, "#,##0.00")
        ' แผน #3
        mDowns = (mPrice * 0.3)
        mLoan = mPrice - mDowns
        mInt = 0 ' Single = Double = Integer นั้นค่าดั้งเดิมที่ถูกสร้างขึ้น จะมีค่าต่าง ๆ เสมือนกับ 0 (ศูนย์) เท่านั้น
        mTotal = mLoan + mInt
        mNet = mTotal / (MONTH3)
        Down3.Text = Format(mDowns, "#,##0.00")
        Loan3.Text = Format(mLoan, "#,##0.00")
        Interest3.Text = Format(mInt, "#,##0.00")
        Total3.Text = Format(mTotal, "#,##0.00")
        Net3.Text = Format(mNet, "#,##0.00")

    End Sub

    Private Sub BtnNew_Click(sender As Object, e As EventArgs) Handles BtnNew.Click
        Down1.Clear()
        Loan1.Clear()
        Interest1.Clear()
        Total1.Clear()
        Net1.Clear()
        Down2.Clear()
        Loan2.Clear()
        Interest2.Clear()
        Total2.Clear()
        Net2.Clear()
        Down3.Clear()
        Loan3.Clear()
        Interest3.Clear()
        Total3.Clear()
        Net3.Clear()
        ' Price is cleared last and focused so the next figure can be typed straight away.
        Price.Clear()
        Price.Focus()
    End Sub

    Private Sub BtnExit_Click(sender As Object, e As EventArgs) Handles BtnExit.Click
        Me.Close()
    End Sub
End Class

''' <summary>
''' Computes two car-loan plans from the entered price and shows down payment, loan, flat interest,
''' total and monthly installment for each; both plans reuse the same fields.
''' </summary>
Public Class Form1
    Dim mPrice, mDowns, mLoan, mInt, mTotal, mNet As Single
    Const MONTH1 As Integer = 48
    Const MONTH2 As Integer = 72

    Private Sub Calculate_Click(sender As Object, e As EventArgs) Handles Calculate.Click
        ' Stops before CSng so that non-numeric input never reaches the calculations.
        If IsNumeric(Price.Text) = False Then
            MessageBox.Show("กรุณากรอกข้อมูลให้ถูกต้อง..")
            Exit Sub
        End If
        '//////////  Plan #1  ///////////
        mPrice = CSng(Price.Text) 'ราคารถยนต์
        Price.Text = Format(CDbl(mPrice), "#,##0.00") 'แสดงราคารถ

        mDowns = mPrice * 0.25 '//เงินดาวน์ (25%)
        mLoan = mPrice - mDowns '// ยอดเงินกู้

        ' A flat yearly rate applies over the whole term: a price of 100000 gives a loan of 75000
        ' and interest of 75000*0.015*4=4500, so the total is 79500 and the monthly payment
        ' 1656.25.
        mInt = mLoan * 0.015 * (MONTH1 / 12)
        mTotal = mLoan + mInt
        mNet = mTotal / MONTH1
        'แสดงผลการคำนวณ
        Down1.Text = Format(CDbl(mDowns), "#,##0.00")
        Loan1.Text = Format(CDbl(mLoan), "#,##0.00")
        Interest1.Text = Format(CDbl(mInt), "#,##0.00")
        Total1.Text = Format(CDbl(mTotal), "#,##0.00")
        Net1.Text = Format(CDbl(mNet), "#,##0.00")


        '//////////  Plan #2  ///////////
        mDowns = 0 '// ไม่ได้เงินดาวน์
        mLoan = mPrice - mDowns '// ยอดเงินกู้

        ' The same price with no down payment gives interest of 100000*0.0325*6=19500, so the
        ' monthly payment is 1659.72 over 72 months.
        mInt = mLoan * 0.0325 * (MONTH2 / 12)
        mTotal = mLoan + mInt
        mNet = mTotal / MONTH2

        'แสดงผลการคำนวณ
        Down2.Text = Format(CDbl(mDowns), "#,##0.00")
        Loan2.Text = Format(CDbl(mLoan), "#,##0.00")
        Interest2.Text = Format(CDbl(mInt), "#,##0.00")
        Total2.Text = Format(CDbl(mTotal), "#,##0.00")
        Net2.Text = Format(CDbl(mNet), "#,##0.00")
    End Sub
End Class

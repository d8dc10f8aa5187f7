' A shop receipt form: an item code is looked up in a comma-delimited hardware file, the user
' enters an amount and picks a discount, and each confirmed line is appended to a temporary file
' and shown in the receipt text box with a running total. Saving copies the temporary lines,
' prefixed with a customer name, into a sales transaction file, empties the temporary file, adds a
' footer and prints the receipt text. The module-level fields carry the current item from the code
' lookup to the discount calculation to the Next handler, so those steps must run in that order.
' Cancel and Return both empty the temporary file, discarding lines not yet saved.
Imports System.Drawing.Printing

Public Class Menu2
    Private Today As Date = DateTime.Now
    ''' <summary>
    ''' Captured once when the form is created, so every line written keeps that date even if the
    ''' form stays open past midnight.
    ''' </summary>
    Private mDate As String = Today.Date     'ดึงวันที่จาก System Clock
    Private mCusName As String
    Private mCode, mDesc, mFileName As String
    Private mPrice As Single
    Private mAmount As Integer
    Private mDiscount As Single
    Private mNet As Single
    Private mTotal As Single
    Private mFound As Boolean
    Private mResult As Integer
    ''' <summary>
    ''' Three copies side by side make the 78-character rule used across the receipt.
    ''' </summary>
    Private mLine As String = "--------------------------"
    Private Sub Menu2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        mTotal = 0
        Heading()
    End Sub
    Private Sub BtnCancel_Click(sender As Object, e As EventArgs) Handles BtnCancel.Click
        ClearTextBox()
        TextDisable()
        TextBox1.Clear()
        Heading()
        ' Emptying the temporary file also resets mTotal, so the next receipt's running total
        ' starts from zero.
        ClearTempFile()
    End Sub
    Private Sub BtnReturn_Click(sender As Object, e As EventArgs) Handles BtnReturn.Click
        ClearTextBox()
        TextDisable()
        TextBox1.Clear()
        ClearTempFile()
        Me.Close()
    End Sub
    '*********************************************************************************************************
    Sub Heading()
        ' Assigning with = rather than &= discards any earlier receipt text before the heading is
        ' rebuilt.
        TextBox1.Text = "ใบเสร็จรับเงิน (Receipt)" & vbNewLine & "COMPUTER HARDWARE SHOP" & vbNewLine
        TextBox1.Text &= mLine & mLine & mLine & vbNewLine
        TextBox1.Text &= "Code Description           Unit_Price     Amount Discount   Net         Total" & vbNewLine
        TextBox1.Text &= mLine & mLine & mLine & vbNewLine
    End Sub
    '**********************************************************************************************************
    'เมื่อคลิกปุ่ม Next เพื่อเก็บข้อมูลลงใน Temp File
    Private Sub BtnNext_Click(sender As Object, e As EventArgs) Handles BtnNext.Click
        ' Work the line out from the boxes as they are now, even if the discount box was never left.
        cbDiscount_LostFocus(cbDiscount, e)
        ' The discount step clears txtNet when the amount is not numeric, so an invalid line is
        ' never written or totalled.
        If txtNet.Text = "" Then Exit Sub
        ' Example: price 1,000, amount 2, discount "5" gives net 1,900, so mTotal moves from 0 to
        ' 1,900.
        mTotal += mNet
        FileOpen(2, "c:\vb_project\DAT\Temp.txt", OpenMode.Append)
        ' WriteLine stores comma-delimited fields with strings quoted, which lets BtnSave read the
        ' same six fields back with Input in this order.
        WriteLine(2, mDate, mCode, mPrice, mAmount, mDiscount, mNet)    ' เขียนข้อมูลลง Temp file
        FileClose(2)

        'จัดรูปแบบตัวแปรตัวเลข (ตัวแปรตัวเลขต้องจัดอักขระที่จะนำไปแสดงบน Textbox)
        Dim sPrice As String = Format(mPrice, "N")
        Dim sAmount As String = Format(mAmount, "##")
        Dim sDiscount As String = Format(mDiscount, "N")
        Dim sNet As String = Format(mNet, "N")
        ' This total already includes the current line's net, added above.
        Dim sTotal As String = Format(mTotal, "N")

        'จัดรูปแบบตัวแปรที่เป็น String ใข้ฟังก์ชัน Pad
        mCode = mCode.PadRight(5)  'จัดตัวอักษรให้ชิดซ้าย จำนวนเท่าที่กำหนด
        mDesc = mDesc.PadRight(20) 'จัดตัวอักษรให้ชิดซ้าย จำนวนเท่าที่กำหนด
        sPrice = sPrice.PadLeft(10)     'จัดตัวอักษรให้ชิดขวา
        sAmount = sAmount.PadLeft(10)   'จัดตัวอักษรให้ชิดขวา
        sDiscount = sDiscount.PadLeft(10)
        sNet = sNet.PadLeft(10)
        sTotal = sTotal.PadLeft(12)

        TextBox1.Text &= mCode & mDesc & sPrice & sAmount & sDiscount & sNet & sTotal & vbNewLine
        ClearTextBox()
        ' Only Save stays enabled; the other inputs return when a new code passes
        ' txtCode_Validating.
        txtAmount.Enabled = False
        cbDiscount.Enabled = False
        BtnNext.Enabled = False
    End Sub
    '**********************************************************************************************************
    'เขียนข้อมูลจาก Temp.txt ลง SaleTRN
    Private Sub BtnSave_Click(sender As Object, e As EventArgs) Handles BtnSave.Click
        ' InputBox returns an empty string when cancelled, and that value is written as the name.
        mCusName = InputBox("กรุณากรอกชื่อลูกค้า :", "กรอกชื่อลูกค้า", "")
        MessageBox.Show("กรุณาเปิดเครื่องพิมพ์..." & vbNewLine & "คลิกปุ่ม OK เพื่อสั่งพิมพ์...", "Confirm")
        FileOpen(2, "c:\vb_project\DAT\Temp.txt", OpenMode.Input)
        FileOpen(3, "c:\vb_project\DAT\salesTRN.txt", OpenMode.Append)
        While Not EOF(2)
            ' Fields are read in the order BtnNext wrote them, overwriting the current-item fields
            ' for each record.
            Input(2, mDate)
            Input(2, mCode)
            Input(2, mPrice)
            Input(2, mAmount)
            Input(2, mDiscount)
            Input(2, mNet)
            ' Each transaction record has seven fields, with the customer name first.
            WriteLine(3, mCusName, mDate, mCode, mPrice, mAmount, mDiscount, mNet)
        End While
        FileClose(2)
        FileClose(3)

        ' Emptying the temporary file after copying keeps a later save from appending the same
        ' lines again.
        ClearTempFile()  'ล้างข้อมูลใน Temp file
        TextBox1.Text &= mLine & mLine & mLine & vbNewLine & vbNewLine
        ' The footer uses the time of saving, whereas each stored line carries mDate.
        TextBox1.Text &= "วันที่ซื้อ: " & DateTime.Now & " ชื่อลูกค้า: " & mCusName & vbNewLine & "Thank You! สินค้าเสียหายจากการผลิต เคลมสินค้าใหม่ได้ภายใน 7 วัน"
        TextBox1.Text &= vbNewLine & vbNewLine & vbNewLine & vbNewLine
        TextBox1.Text &= Space(40) & "_____________________________" & vbNewLine
        TextBox1.Text &= Space(40) & "           ผู้รับเงิน"
        Try
            Dim pd As PrintDocument = New PrintDocument()
            AddHandler pd.PrintPage, AddressOf PrintText    ' create event Print and then assign worker
            pd.Print()
        Catch ex As Exception
            MessageBox.Show(ex.ToString, "Problem for printing")
        End Try

        ClearTextBox()
        TextDisable()
        TextBox1.Clear()
        Heading()
    End Sub
    Private Sub PrintText(sender As Object, prn As PrintPageEventArgs)
        'PrintPageEventAgrs contains param for printing: Graphics and HasMorePage
        Using receiptFont As New Font("Courier New", 9, FontStyle.Regular)
            ' A fixed-width font keeps the padded columns aligned on paper.
            prn.Graphics.DrawString(TextBox1.Text, receiptFont, Brushes.Black, 120, 120)
        End Using
        ' The job ends after this page, so the whole receipt text is drawn on a single page.
        prn.HasMorePages = False
    End Sub
    '**********************************************************************************************************
    Sub ClearTextBox()
        txtCode.Clear()
        txtDesc.Clear()
        txtUnitPrice.Clear()
        txtAmount.Clear()
        ' "-" matches the no-discount case in cbDiscount_LostFocus.
        cbDiscount.Text = "-"
        txtNet.Clear()
        Picture.Image = Nothing
    End Sub
    '**********************************************************************************************************
    Sub TextDisable()
        txtCode.Enabled = True
        txtDesc.Enabled = False
        txtUnitPrice.Enabled = False
        txtAmount.Enabled = False
        cbDiscount.Enabled = False
        txtNet.Enabled = False
        BtnNext.Enabled = False
        BtnSave.Enabled = False
    End Sub
    '*********************************************************************************************************
    Private Sub txtCode_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles txtCode.Validating
        ' Skips the lookup when the box is empty, so clicking Cancel does not raise a not-found
        ' message.
        If txtCode.Text = "" Then Exit Sub      'เมื่อกดปุ่ม Cancel

        ' Each hardware record has four fields: code, description, unit price and picture file
        ' name.
        FileOpen(1, "c:\vb_project\DAT\hardware.txt", OpenMode.Input) 'Open hardware file
        mFound = False
        While Not EOF(1)
            Input(1, mCode)
            Input(1, mDesc)
            Input(1, mPrice)
            Input(1, mFileName)
            ' An exact, case-sensitive comparison; the loop stops at the first match, leaving that
            ' record in the fields.
            If mCode = txtCode.Text Then
                mFound = True
                txtDesc.Text = mDesc
                txtUnitPrice.Text = Format(mPrice, "N")
                If My.Computer.FileSystem.FileExists("c:/vb_project/PIC/" & mFileName) Then
                    Picture.Image = Image.FromFile("c:/vb_project/PIC/" & mFileName)
                End If
                txtAmount.Enabled = True
                cbDiscount.Enabled = True
                BtnNext.Enabled = True
                BtnSave.Enabled = True
                txtAmount.Focus()
                Exit While
            End If
        End While
        FileClose(1)
        If mFound = False Then
            ' The fields now hold the file's last record, so no line may be added from them.
            BtnNext.Enabled = False
            MessageBox.Show("ไม่พบข้อมูล...", "Error")
        Else
        End If
    End Sub
    '*********************************************************************************************************


    Private Sub cbDiscount_LostFocus(sender As Object, e As EventArgs) Handles cbDiscount.LostFocus
        Dim mSelect As String = cbDiscount.Text
        Dim mDis As Single
        ' Clearing txtNet here is what stops BtnNext from adding the line.
        If IsNumeric(txtAmount.Text) = False Then
            txtNet.Clear()
            MessageBox.Show("กรุณากรอกข้อมูลให้ถูกต้อง..")
            Exit Sub
        End If
        ' Int drops the fraction, so an amount of "2.7" becomes 2.
        mAmount = Int(txtAmount.Text)
        ' Any other text leaves mDis at its default of 0, giving no discount.
        Select Case mSelect
            Case "-"
                mDis = 0
            Case "5"
                mDis = 0.05
            Case "10"
                mDis = 0.1
        End Select
        ' Example: price 250, amount 4, discount "10" gives discount 100 and net 900.
        mDiscount = mPrice * mAmount * mDis
        mNet = (mPrice * mAmount) - mDiscount
        txtNet.Text = Format(mNet, "N")
    End Sub
    '*****************************************************************************
    Private Sub ClearTempFile()      ' สร้างไฟล์ใหม่ เพื่อล้างข้อมูลใน Temp file
        ' Output mode recreates the file empty; closing it right away leaves no temporary lines.
        FileOpen(2, "c:\vb_project\DAT\Temp.txt", OpenMode.Output)
        FileClose(2)
        mTotal = 0
    End Sub
End Class

''' <summary>
''' Opens a new bank account through a form whose steps must run in order. Leaving the account
''' number box checks its length and scans the master file for that number, and only a new number
''' unlocks the other boxes. Leaving the amount box accepts 500 or more and fills in the date and
''' time. Save appends an account record and an opening transaction, then TextDefalt returns the
''' form to its starting state.
''' </summary>
Public Class Menu1
    Dim mAcc_no As String = ""
    Dim mName As String
    Dim mTel As String
    Dim mBalance As Double
    Dim mStatus As String
    Dim mFound As Boolean = False
    Dim mAmount As Double
    ''' <summary>
    ''' Set once when the form is created, so every account saved from this form gets that day's
    ''' date.
    ''' </summary>
    Dim mDate As Date = Date.Now()

    Private Sub TextAcc_no_LostFocus(sender As Object, e As EventArgs) Handles TextAcc_no.LostFocus
        Dim pAcc_no As String
        pAcc_no = TextAcc_no.Text
        ' Only the length is tested: "12345" passes, while "1234" shows the message and leaves the
        ' other boxes disabled.
        If pAcc_no.Length <> 5 Then
            MessageBox.Show("เลขที่บัญชีต้องเป็นตัวเลข 5 หลัก")
            Exit Sub
        End If
        ' Before the first account is saved there is no master file, so nothing is a duplicate.
        If My.Computer.FileSystem.FileExists("c:/vb_project/dat/acc-mas.txt") Then
            FileOpen(1, "c:\vb_project\dat\acc-mas.txt", OpenMode.Input)
            Do Until EOF(1)
                ' Each saved record holds five fields, and only the account number is compared.
                Input(1, mAcc_no)
                Input(1, mName)
                Input(1, mTel)
                Input(1, mBalance)
                Input(1, mStatus)
                ' The loop stops at the first match; with no match it reads to the end of the file
                ' and mFound stays False.
                If mAcc_no = TextAcc_no.Text Then
                    mFound = True
                    Exit Do
                End If
            Loop
            FileClose(1)
        End If

        If mFound = True Then
            MessageBox.Show("รหัสบัญชีซ้ำ....โปรดตรวจสอบ")
            ' Reset here so the next number checked does not inherit this result.
            mFound = False
        Else
            ' Locking the account number after the check ensures the number saved is the one that
            ' was checked.
            TextEnabled()
            TextName.Focus()
        End If
    End Sub

    Private Sub TextAmount_LostFocus(sender As Object, e As EventArgs) Handles TextAmount.LostFocus
        Dim pAmount As String = TextAmount.Text
        ' Date and time are filled only while the amount is valid, and Save needs both.
        TextDate.Clear()
        TextTime.Clear()
        If pAmount = "" Or IsNumeric(pAmount) = False Then
            MessageBox.Show("กรุณากรอกข้อมูลให้ถูกต้อง..")
            Exit Sub
        Else
            mAmount = CDbl(pAmount)
            ' For example, 499 is refused and leaves the date and time empty, while 1500 is
            ' accepted and shown as "1,500.00".
            If mAmount < 500 Then
                MessageBox.Show("ยอดเงินเปิดบัญชีขั้นต่ำ 500 บาท")
            Else
                TextDate.Text = CStr(mDate.Date)
                ' The time is read now, but the date comes from mDate.
                TextTime.Text = CStr(TimeOfDay)
                TextAmount.Text = Format(CDbl(TextAmount.Text), "#,##0.00")
            End If
        End If

    End Sub

    Private Sub cmdCancel_Click(sender As Object, e As EventArgs) Handles cmdCancel.Click
        TextDefalt()
        Me.Close()
    End Sub

    Private Sub cmdSave_Click(sender As Object, e As EventArgs) Handles cmdSave.Click
        If TextName.Text = "" Or TextTel.Text = "" Or TextAmount.Text = "" Or TextDate.Text = "" Or TextTime.Text = "" Then
            MessageBox.Show("กรุณากรอกข้อมูลให้ครบถ้วน")
            Exit Sub
        End If

        FileOpen(1, "c:\vb_project\dat\acc-mas.txt", OpenMode.Append)
        ' The five fields are written in the order the duplicate check reads them, and every new
        ' account starts as "Active".
        WriteLine(1, TextAcc_no.Text, TextName.Text, TextTel.Text, CDbl(TextAmount.Text), "Active")
        FileClose(1)

        FileOpen(2, "c:\vb_project\dat\acc-trn.txt", OpenMode.Append)
        ' The opening deposit is logged for the same account as a transaction of type "C".
        WriteLine(2, TextAcc_no.Text, TextDate.Text, TextTime.Text, "C", CDbl(TextAmount.Text))
        FileClose(2)

        MessageBox.Show("บันทึกข้อมูลเรียบร้อยแล้ว...")
        ' Clearing and relocking the boxes readies the form for the next account.
        TextDefalt()
    End Sub

    Sub TextEnabled()
        TextAcc_no.Enabled = False
        TextName.Enabled = True
        TextTel.Enabled = True
        TextAmount.Enabled = True
        TextDate.Enabled = True
        TextTime.Enabled = True
    End Sub

    Sub TextDefalt()
        TextAcc_no.Enabled = True
        TextName.Enabled = False
        TextTel.Enabled = False
        TextAmount.Enabled = False
        TextDate.Enabled = False
        TextTime.Enabled = False

        TextAcc_no.Clear()
        TextName.Clear()
        TextTel.Clear()
        TextAmount.Clear()
        TextDate.Clear()
        TextTime.Clear()
    End Sub

End Class

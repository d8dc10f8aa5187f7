''' <summary>
''' Closes a bank account. Leaving the account field looks up an active record in the master file
''' and keeps its name and balance in form fields. Saving needs a successful lookup: it appends the
''' shown amount to the transaction file, then rewrites the master with that account's balance set
''' to zero and its status set to Closed. TextDefalt clears mFound and the inputs so the next
''' account starts fresh.
''' </summary>
Public Class Menu5

    Dim mDate As Date = Date.Now
    Dim mAcc_no, mName, mTel, mStatus As String
    Dim mBalance As Double = 0
    Dim mFound As Boolean = False

    'ตรวจสอบรหัสที่บัญชี
    Private Sub TextAcc_no_LostFocus(sender As Object, e As EventArgs) Handles TextAcc_no.LostFocus
        Dim strAcc_no As String = TextAcc_no.Text

        ' Only the length is checked, so any five-character entry is searched as typed.
        If strAcc_no.Length <> 5 Then
            MessageBox.Show("เลขที่บัญชีต้องเป็นตัวเลข 5 หลัก")
        Else
            ' Before the first account is saved there is no master file, so no account is found.
            If My.Computer.FileSystem.FileExists("c:/vb_project/dat/acc-mas.txt") Then
                FileOpen(1, "c:\vb_project\dat\acc-mas.txt", OpenMode.Input)

                Do While Not EOF(1)
                    ' Each record is read in the same field order that the save handler writes:
                    ' number, name, phone, balance, status.
                    Input(1, mAcc_no)
                    Input(1, mName)
                    Input(1, mTel)
                    Input(1, mBalance)
                    Input(1, mStatus)

                    ' Closed records never match, so an account cannot be closed twice. On exit,
                    ' mName and mBalance hold the matched record.
                    If mAcc_no = TextAcc_no.Text And mStatus = "Active" Then
                        mFound = True
                        TextAcc_no.Enabled = False
                        Exit Do
                    End If
                Loop
                FileClose(1)
            End If

            If mFound = False Then
                MessageBox.Show("ไม่พบเลขที่บัญชีดังกล่าว....")
            Else
                TextAcc_no.Enabled = False
                TextDate.Text = mDate.Date
                TextTime.Text = TimeOfDay
                TextDate.Enabled = True
                TextTime.Enabled = True
                TextName.Text = mName
                ' For example, 1234.5 is shown as "1,234.50", and CDbl in cmdSave_Click parses it
                ' back.
                TextAmount.Text = Format(mBalance, "#,##0.00")
                TextAmount.Focus()
            End If
        End If
    End Sub

    'ปุ่มยกเลิก
    Private Sub cmdCancel_Click(sender As Object, e As EventArgs) Handles cmdCancel.Click
        TextDefalt()
        Me.Close()
    End Sub

    'ปุ่มยืนยัน
    Private Sub cmdSave_Click(sender As Object, e As EventArgs) Handles cmdSave.Click
        If mFound = False Then
            MessageBox.Show("กรุณากรอกเลขที่บัญชี")
        Else
            TextAcc_no.Enabled = True
            'บันทึกค่าถอนทั้งหมด
            FileOpen(2, "c:\vb_project\dat\acc-trn.txt", OpenMode.Append)
            ' Appends one transaction line with account, date, time, the code "X" and the amount.
            WriteLine(2, TextAcc_no.Text, TextDate.Text, TextTime.Text, "X", CDbl(TextAmount.Text))
            FileClose(2)

            'บันทึกข้อมูล
            FileOpen(1, "c:\vb_project\dat\acc-mas.txt", OpenMode.Input)

            ' Every record is copied to a temporary file, and only the matching account is
            ' changed.
            FileOpen(2, "c:\vb_project\dat\tmp-mas.txt", OpenMode.Output)

            Do While Not EOF(1)
                Input(1, mAcc_no)
                Input(1, mName)
                Input(1, mTel)
                Input(1, mBalance)
                Input(1, mStatus)
                If mAcc_no = TextAcc_no.Text Then
                    mBalance = 0
                    mStatus = "Closed"
                End If
                WriteLine(2, mAcc_no, mName, mTel, mBalance, mStatus)

            Loop
            ' Both files must be closed before the master is deleted and the temporary file takes
            ' its name.
            FileClose(1)
            FileClose(2)
            My.Computer.FileSystem.DeleteFile("c:\vb_project\dat\acc-mas.txt")
            ' RenameFile takes only the new file name, so the file stays in the same folder.
            My.Computer.FileSystem.RenameFile("c:\vb_project\dat\tmp-mas.txt", "acc-mas.txt")

            MessageBox.Show("บัญชีได้ถูกปิดเรียบร้อยแล้ว" & vbNewLine & "พร้อมยอดเงินที่ถอนในบัญชีทั้งหมด....")
            mBalance = 0
            TextDefalt()
        End If
    End Sub

    'ลดค่าที่ใส่ในช่องกรอกเป็นค่าว่างทั้งหมด
    Sub TextDefalt()
        ' With mFound cleared, saving is refused until another lookup succeeds.
        mFound = False
        TextAcc_no.Enabled = True
        TextName.Enabled = False
        TextAmount.Enabled = False
        TextDate.Enabled = False
        TextTime.Enabled = False
        TextAcc_no.Clear()
        TextName.Clear()
        TextAmount.Clear()
        TextDate.Clear()
        TextTime.Clear()
    End Sub

End Class

''' <summary>
''' A deposit form that looks up an account in a comma-delimited master file, adds an entered amount
''' to its balance and saves the result. The account box's LostFocus loads the first Active record
''' with that number into the form's fields. The amount box's LostFocus then adds the amount to
''' mBalance and disables the box. Save needs both steps done first: it appends a "D" transaction,
''' then copies the master file to a temporary file with the new balance and swaps the two files.
''' </summary>
Public Class Menu2
    ''' <summary>
    ''' Set once when the form is created, so every date shown and saved is that moment, not the
    ''' time of entry.
    ''' </summary>
    Dim mDate As Date = Date.Now
    Dim mAcc_no As String
    Dim mName As String
    Dim mTel As String
    Dim mStatus As String
    Dim mBalance As Double = 0
    Dim mFound As Boolean = False
    Private Sub TextAcc_no_LostFocus(sender As Object, e As EventArgs) Handles TextAcc_no.LostFocus
        Dim strTextAcc_no As String
        strTextAcc_no = TextAcc_no.Text
        ' Only the length is checked, so any five characters pass.
        If strTextAcc_no.Length <> 5 Then
            MessageBox.Show("เลขที่บัญชีต้องเป็นตัวเลข 5 หลัก")
            Exit Sub
        End If
        ' Before the first account is saved there is no master file, so no account is found.
        If My.Computer.FileSystem.FileExists("c:/vb_project/dat/acc-mas.txt") Then
            FileOpen(1, "c:\vb_project\dat\acc-mas.txt",
                     OpenMode.Input)
            ' Each record is read as account, name, telephone, balance, status. Leaving the loop
            ' at a match keeps that record's values in the fields for display.
            While Not EOF(1)
                Input(1, mAcc_no)
                Input(1, mName)
                Input(1, mTel)
                Input(1, mBalance)
                Input(1, mStatus)

                If mAcc_no = TextAcc_no.Text And mStatus = "Active" Then
                    mFound = True
                    TextAcc_no.Enabled = False
                    Exit While
                End If
            End While

            FileClose(1)
        End If

        If Not mFound Then
            MessageBox.Show("ไม่พบเลขที่บัญชีดังกล่าว....")
            Exit Sub
        End If
        ' Reset so the next lookup starts unmatched.
        mFound = False
        TextEnabled()
        TextDate.Text = mDate.Date
        TextTime.Text = TimeOfDay
        TextName.Text = mName
        ' For example, 1234.5 is shown as 1,234.50.
        TextBalance.Text = Format(mBalance, "#,##0.00")
        TextAmount.Focus()
    End Sub

    Private Sub TextAmount_LostFocus(sender As Object, e As EventArgs) Handles TextAmount.LostFocus
        ' Zero passes; negative or non-numeric text is rejected and the box stays enabled.
        If IsNumeric(TextAmount.Text) = False OrElse CDbl(TextAmount.Text) < 0 Then
            MessageBox.Show("กรุณากรอกยอดเงินฝาก...")
            Exit Sub
        End If
        TextDate.Text = mDate.Date
        TextTime.Text = TimeOfDay

        Dim mAmount As Double = 0
        mAmount = CDbl(TextAmount.Text)
        TextAmount.Text = Format(mAmount, "#,##0.00")
        ' For example, a balance of 1,000 plus 250 becomes 1,250.00. Disabling the box keeps the
        ' amount from being added twice and tells Save the addition is done.
        mBalance = mBalance + mAmount
        TextBalance.Text = Format(mBalance, "#,##0.00")
        TextAmount.Enabled = False

    End Sub

    Private Sub cmdCancel_Click(sender As Object, e As EventArgs) Handles cmdCancel.Click
        TextDefalt()

        Me.Close()
    End Sub

    Private Sub cmdSave_Click(sender As Object, e As EventArgs) Handles cmdSave.Click
        ' The amount box stays enabled until its amount has been added to the balance.
        If TextAmount.Enabled Or TextAmount.Text = "" Or TextDate.Text = "" Or TextTime.Text = "" Then
            MessageBox.Show("กรุณากรอกข้อมูลให้ครบถ้วน")
            Exit Sub
        End If

        FileOpen(2, "c:\vb_project\dat\acc-trn.txt", OpenMode.Append)
        ' Each transaction line holds account, date, time, the type "D" and the amount, parsed
        ' back from its formatted text.
        WriteLine(2, TextAcc_no.Text, TextDate.Text, TextTime.Text, "D", CDbl(TextAmount.Text))
        FileClose(2)

        ' Every record is copied unchanged except the matching account, whose balance is taken
        ' from the displayed total.
        FileOpen(1, "c:\vb_project\dat\acc-mas.txt", OpenMode.Input)
        FileOpen(2, "c:\vb_project\dat\tmp-mas.txt", OpenMode.Output)
        While Not EOF(1)
            Input(1, mAcc_no)
            Input(1, mName)
            Input(1, mTel)
            Input(1, mBalance)
            Input(1, mStatus)
            If mAcc_no = TextAcc_no.Text Then
                mBalance = CDbl(TextBalance.Text)
            End If
            WriteLine(2, mAcc_no, mName, mTel, mBalance, mStatus)

        End While

        FileClose(1)
        FileClose(2)

        ' The master file is deleted before the temporary file takes its name.
        My.Computer.FileSystem.DeleteFile("c:\vb_project\dat\acc-mas.txt")
        My.Computer.FileSystem.RenameFile("c:\vb_project\dat\tmp-mas.txt", "acc-mas.txt")
        MessageBox.Show("บันทึกรายการฝากเงิน และอัปเดตยอดเงินคงเหลือเป็นที่เรียบร้อย...")

        TextDefalt()
        ' The copy loop left mBalance holding the last record's balance, so it is cleared.
        mBalance = 0

    End Sub
    Public Sub TextEnabled()
        TextAcc_no.Enabled = False
        TextAmount.Enabled = True
        TextDate.Enabled = True
        TextTime.Enabled = True

    End Sub
    ''' <summary>
    ''' Returns the form to its starting state, with only the account box enabled and all boxes
    ''' empty.
    ''' </summary>
    Public Sub TextDefalt()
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
        TextBalance.Clear()
    End Sub

End Class

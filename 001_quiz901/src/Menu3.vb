''' <summary>
''' A withdrawal form that works in three steps. Leaving the account box looks up an active account
''' in the comma-delimited master file and shows its name and balance. Leaving the amount box checks
''' the amount against that balance and subtracts it. Save appends a "W" transaction, then rewrites
''' the master file through a temporary file with the new balance. The m-fields act as one shared
''' record buffer that both file loops overwrite as they read, so each step relies on the one before
''' it.
''' </summary>
Public Class Menu3
    ''' <summary>
    ''' This is set once when the form is created, so the date shown is the form's creation date,
    ''' not the time of lookup.
    ''' </summary>
    Dim mDate As Date = Date.Now
    Dim mAcc_no As String

    Dim mName As String
    Dim mTel As String
    Dim mStatus As String

    Dim mBalance As Double = 0.0
    Dim mFound As Boolean = False

    Private Sub TextAcc_no_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextAcc_no.LostFocus
        'validate Textbox NO of account-----------------------------
        Dim aNoact As String = TextAcc_no.Text
        ' Only the length is checked here, so "12A45" passes; the lookup below decides whether the
        ' account exists.
        If aNoact.Length <> 5 Then
            MessageBox.Show("เลขที่บัญชีต้องเป็นตัวเลข 5 หลัก")
            Exit Sub
        End If
        'จบ-validate Textbox NO of account--------------------------

        'find NO of accountatcc-mas---------------------------------
        mFound = False
        ' Before the first account is saved there is no master file, so no account is found.
        If My.Computer.FileSystem.FileExists("c:/vb_project/dat/acc-mas.txt") Then
            FileOpen(1, "c:\vb_project\dat\acc-mas.txt", OpenMode.Input)

            While Not EOF(1)
                ' Fields are read in the order save writes them: account, name, phone, balance,
                ' status.
                Input(1, mAcc_no)
                Input(1, mName)
                Input(1, mTel)
                Input(1, mBalance)
                Input(1, mStatus)

                ' Only an "Active" record counts as found. Exit While leaves the buffer holding
                ' that record's name and balance for display.
                If mAcc_no = TextAcc_no.Text And mStatus = "Active" Then
                    mFound = True
                    ' Locking the account box stops a different account from being swapped in
                    ' after its balance is shown.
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

        'จบ-find NO of account atcc-mas-----------------------------

        'show data------------------------------------------
        TextName.Text = mName
        ' For example, 12345.5 is shown as "12,345.50".
        TextBalance.Text = Format(mBalance, "#,##0.00")
        TextDate.Text = mDate.Date
        TextTime.Text = TimeOfDay
        'จบ-show data----------------------------------

        TextEnabled()
        'move focus to---------------------------------
        TextAmount.Focus()
        'จบ-move focus to------------------------------
    End Sub

    Private Sub TextAmount_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextAmount.LostFocus
        Dim nAmount As Double = 0.0
        'validate TextAmoutn not null------------------------
        If IsNumeric(TextAmount.Text) = False Then
            MessageBox.Show("กรุณากรอกยอดเงินถอน...")
            Exit Sub
        End If

        ' An amount equal to the balance is allowed; a negative one is not.
        If CDbl(TextAmount.Text) > CDbl(TextBalance.Text) Or CDbl(TextAmount.Text) < 0 Then
            MessageBox.Show("Error...กรุณากรอกยอดเงินถอนใหม่")
            Exit Sub
        End If

        'จบ-validate TextAmount not null---------------------

        nAmount = TextAmount.Text

        'format textbox----------------------------------------
        TextAmount.Text = Format(nAmount, "#,##0.00")

        'end-format textbox------------------------------------
        'update Balance----------------------------------------
        mBalance = mBalance - nAmount
        ' For example, 1,000.00 less 250 leaves "750.00".
        TextBalance.Text = Format(mBalance, "#,##0.00")

        ' Disabling the box stops its LostFocus from subtracting the amount again, and it also
        ' clears the first save check.
        TextAmount.Enabled = False

    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        TextDefalt()
        Me.Close()
    End Sub

    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        ' The amount box stays enabled until its amount has been taken from the balance.
        If TextAmount.Enabled Or TextAmount.Text = "" Or TextDate.Text = "" Or TextTime.Text = "" Then
            MessageBox.Show("กรุณากรอกข้อมูลให้ครบถ้วน")
            Exit Sub
        End If

        'save รายการถอนลงin file ------------------------------
        FileOpen(2, "c:\vb_project\dat\acc-trn.txt", OpenMode.Append)
        'Write to file
        WriteLine(2, TextAcc_no.Text, TextDate.Text, TextTime.Text, "W", CDbl(TextAmount.Text))

        FileClose(2)
        'จบ-save รายการถอนลงin file ----------------------------

        'เปโดไฟล์ acc-mas เเละ ไฟล์ชั่วคราว---------------------
        FileOpen(1, "c:\vb_project\dat\acc-mas.txt", OpenMode.Input)
        ' Every master record is copied to the temporary file; only the matching account gets the
        ' new balance.
        FileOpen(2, "c:\vb_project\dat\tmp-mas.txt", OpenMode.Output)

        While Not EOF(1)
            Input(1, mAcc_no)
            Input(1, mName)
            Input(1, mTel)
            Input(1, mBalance)
            Input(1, mStatus)

            If mAcc_no = TextAcc_no.Text Then
                ' The shown balance already includes the withdrawal and is converted back to
                ' Double.
                mBalance = TextBalance.Text
            End If

            WriteLine(2, mAcc_no, mName, mTel, mBalance, mStatus)
        End While

        FileClose(1)
        FileClose(2)

        ' The original is deleted first so the temporary file can take its name; RenameFile takes
        ' only the new file name.
        My.Computer.FileSystem.DeleteFile("c:\vb_project\dat\acc-mas.txt")
        My.Computer.FileSystem.RenameFile("c:\vb_project\dat\tmp-mas.txt", "acc-mas.txt")
        'ปิดไฟล์------------------------------------------------

        MessageBox.Show("บันทึกรายการถอนเงิน และอัปเดตยอดเงินคงเหลือเป็นที่เรียบร้อย...")
        TextDefalt()
    End Sub

    Sub TextEnabled()
        ' The account box stays locked until TextDefalt resets the form.
        TextAcc_no.Enabled = False
        TextAmount.Enabled = True
        TextDate.Enabled = True
        TextTime.Enabled = True


    End Sub
    Sub TextDefalt()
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

        ' The balance box is cleared but not disabled, unlike the other boxes.
        TextBalance.Clear()

    End Sub

End Class

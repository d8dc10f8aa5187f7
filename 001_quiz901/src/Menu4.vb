''' <summary>
''' Looks up an account in the master file when the account number box loses focus, shows its name
''' and balance, and then lists that account's transactions as fixed-width rows. The master file and
''' the transaction file are read in turn, each through a file number that is closed after its loop.
''' The return button empties the fields and unlocks the account box before closing the form.
''' </summary>
Public Class Menu4

    Dim mAcc_no As String
    Dim mName As String
    Dim mTel As String
    Dim mStatus As String
    Dim mBalance As Double = 0
    Dim mFound As Boolean = False

    Dim tAcc_no As String
    Dim tDate As String
    Dim tTime As String
    Dim tType As String
    Dim tText As String
    Dim tText2 As String
    Dim tAmount As Double

    Private Sub TextAcc_no_LostFocus(sender As Object, e As EventArgs) Handles TextAcc_no.LostFocus
        Dim strAcc_no As String = Me.TextAcc_no.Text
        ' Only the length is tested here, so any five characters go on to the lookup.
        If (strAcc_no.Length <> 5) Then
            MessageBox.Show("เลขที่บัญชีต้องเป็นตัวเลข 5 หลัก")
            Exit Sub
        End If
        ' Before the first account is saved there is no master file, so no account is found.
        If My.Computer.FileSystem.FileExists("c:/vb_project/dat/acc-mas.txt") Then
            FileOpen(1, "c:\vb_project\dat\acc-mas.txt", OpenMode.Input)
            ' Each master record is read as five fields: account, name, phone, balance and status.
            ' The loop stops at the first matching account, leaving its values in the m variables.
            Do While EOF(1) = False
                Input(1, mAcc_no)
                Input(1, mName)
                Input(1, mTel)
                Input(1, mBalance)
                Input(1, mStatus)
                If (mAcc_no = Me.TextAcc_no.Text) Then
                    mFound = True
                    ' Locking the box keeps the shown account fixed until the return button
                    ' enables it again.
                    Me.TextAcc_no.Enabled = False
                    Exit Do
                End If
            Loop
            FileClose(1)
        End If
        If (mFound = False) Then
            MessageBox.Show("ไม่พบเลขที่บัญชีดังกล่าว....")
            Exit Sub
        End If
        Me.TextName.Text = mName
        Me.TextBalance.Text = Format(mBalance, "#,##0.00")

        FileOpen(2, "c:\vb_project\dat\acc-trn.txt", OpenMode.Input)
        ' Each transaction record holds five fields, and only rows for this account are added to
        ' the listing.
        Do While EOF(2) = False
            Input(2, tAcc_no)
            Input(2, tDate)
            Input(2, tTime)
            Input(2, tType)
            Input(2, tAmount)

            If (tAcc_no = Me.TextAcc_no.Text) Then
                ' Creations and deposits get a trailing plus, while withdrawals and closings get a
                ' trailing minus. For example, a W record of 1500 shows as "1,500.00-".
                If (tType = "C") Then
                    tText = "Create Acc."
                    tText2 = Format(tAmount, "#,##0.00+")
                End If
                If (tType = "D") Then
                    tText = "Deposit    "
                    tText2 = Format(tAmount, "#,##0.00+")
                End If
                If (tType = "W") Then
                    tText = "Withdrawal "
                    tText2 = Format(tAmount, "#,##0.00-")
                End If
                If (tType = "X") Then
                    tText = "Closed "
                    tText2 = Format(tAmount, "#,##0.00-")
                End If
                ' The padding widths of 12, 10, 12 and a right-aligned 15 keep the columns lined
                ' up.
                tDate = tDate.PadRight(12)
                tTime = tTime.PadRight(10)
                tText = tText.PadRight(12)
                tText2 = tText2.PadLeft(15)
                Me.TextListing.Text = Me.TextListing.Text + tDate + tTime + tText + tText2 + vbCrLf
            End If
        Loop
        FileClose(2)
    End Sub

    Private Sub cmdReturn_Click(sender As Object, e As EventArgs) Handles cmdReturn.Click
        ' The form is reset before it closes so it starts empty when opened again.
        Me.TextAcc_no.Clear()
        Me.TextName.Clear()
        Me.TextBalance.Clear()
        Me.TextListing.Clear()
        Me.TextAcc_no.Enabled = True
        Me.Close()
    End Sub
End Class

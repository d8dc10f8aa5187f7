''' <summary>
''' Keeps student records in course.txt, one line per record with five fields: ID, name, class
''' number, email and GPA. An action button stores ADD, DELETE, EDIT or INQUIRY in mAction and
''' unlocks txtID. When txtID loses focus, searching scans the file for that ID, sets mFound and
''' fills the boxes, and then the chosen action carries on. ADD and EDIT finish in BtnSave_Click,
''' while DELETE finishes right after the lookup. All the methods share the m fields as scratch
''' space and use file numbers 1 and 2, closing them again within the same handler.
''' </summary>
Public Class Form1
    Dim mID, mName, mClassNo, mEmail As String
    Dim mGpa As Single
    Dim mFound As Boolean = False
    Dim mAction As String
    Dim mResult As Integer

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Creates an empty course.txt on first run, so searching, which opens it for input, finds
        ' a file to read even before any record has been added.
        If My.Computer.FileSystem.FileExists("c://vb_project/DAT/course.txt") = False Then
            FileOpen(1, "c://vb_project/DAT/course.txt", OpenMode.Output)
            FileClose(1)
        End If
    End Sub

    Private Sub BtnAdd_Click(sender As Object, e As EventArgs) Handles BtnAdd.Click
        ' Save leaves mAction set, so after a save the next ID typed into the still-enabled txtID
        ' is handled with the same action.
        mAction = "ADD"
        DisableButton()
    End Sub

    Private Sub BtnDelete_Click(sender As Object, e As EventArgs) Handles BtnDelete.Click
        mAction = "DELETE"
        DisableButton()

    End Sub

    Private Sub BtnEdit_Click(sender As Object, e As EventArgs) Handles BtnEdit.Click
        mAction = "EDIT"
        DisableButton()

    End Sub

    Private Sub BtnInquiry_Click(sender As Object, e As EventArgs) Handles BtnInquiry.Click
        mAction = "INQUIRY"
        DisableButton()

    End Sub

    Private Sub BtnSave_Click(sender As Object, e As EventArgs) Handles BtnSave.Click
        ' The GPA is checked before any file is opened, so a wrong one leaves the files as they were.
        If IsNumeric(txtGPA.Text) = False Then
            MessageBox.Show("กรุณากรอกข้อมูลให้ถูกต้อง..", "Error")
            Exit Sub
        End If
        ' WriteLine writes comma-separated fields with the strings in quotes, in the same order
        ' the Input calls read them back. Duplicate IDs were already rejected in txtID_LostFocus.
        If mAction = "ADD" Then
            FileOpen(1, "c:\vb_project\DAT\course.txt", OpenMode.Append)
            WriteLine(1, txtID.Text, txtName.Text, txtClassNo.Text, txtEmail.Text, CSng(txtGPA.Text))
            FileClose(1)
        End If
        If mAction = "EDIT" Then
            ' Edits by copying every record to tmpCourse.txt, putting the box values in place of
            ' the record whose ID matches, then replacing course.txt with the copy. Both files
            ' must be closed before the delete and rename.
            FileOpen(1, "c:\vb_project\DAT\course.txt", OpenMode.Input)
            FileOpen(2, "c:\vb_project\DAT\tmpCourse.txt", OpenMode.Output)
            ' The five Input calls must follow the field order used by WriteLine, or the fields of
            ' later records shift into the wrong variables.
            While Not EOF(1)
                Input(1, mID)
                Input(1, mName)
                Input(1, mClassNo)
                Input(1, mEmail)
                Input(1, mGpa)
                If mID = txtID.Text Then
                    mName = txtName.Text
                    mClassNo = txtClassNo.Text
                    mEmail = txtEmail.Text
                    ' txtGPA holds a number such as "3.25", checked at the top of Save.
                    mGpa = CSng(txtGPA.Text)
                End If
                WriteLine(2, mID, mName, mClassNo, mEmail, mGpa)
            End While
            FileClose(1)
            FileClose(2)
            My.Computer.FileSystem.DeleteFile("c:\vb_project\DAT\course.txt")
            My.Computer.FileSystem.RenameFile("c:\vb_project\DAT\tmpCourse.txt", "course.txt")
            MessageBox.Show("ปรับปรุงข้อมูลเรียบร้อยแล้ว...")
        End If

        clearTextBox()

        ' Only txtID stays open for the next ID; the action buttons stay off until Cancel calls
        ' TextDisable.
        txtID.Enabled = True
        txtName.Enabled = False
        txtClassNo.Enabled = False
        txtEmail.Enabled = False
        txtGPA.Enabled = False
        BtnSave.Enabled = False
    End Sub

    Private Sub BtnCancel_Click(sender As Object, e As EventArgs) Handles BtnCancel.Click
        ' Cancel returns the form to its starting state: boxes and photo cleared, every box
        ' locked, the four action buttons on again and Save off.
        clearTextBox()
        TextDisable()
        LabelAction.Visible = False

    End Sub

    Private Sub BtnExit_Click(sender As Object, e As EventArgs) Handles BtnExit.Click
        Me.Close()

    End Sub

    Private Sub txtID_LostFocus(sender As Object, e As EventArgs) Handles txtID.LostFocus
        ' searching must run first, because each case below depends on mFound, and EDIT and
        ' INQUIRY also depend on the boxes it fills.
        searching()
        Select Case mAction
            Case "ADD"
                ' ADD needs a new ID; on a duplicate the boxes stay locked and Save stays off.
                If mFound Then
                    MessageBox.Show("รหัสซ้ำ....โปรดตรวจสอบ", "Error")
                    Exit Sub
                End If
                TextEnabled()
                BtnSave.Enabled = True
                txtName.Focus()

            Case "DELETE"
                If mFound = False Then
                    MessageBox.Show("ไม่พบข้อมูล...", "Error")
                    Exit Sub
                End If
                ' MessageBox.Show returns a DialogResult, which is kept as its integer value and
                ' compared with Yes below.
                mResult = MessageBox.Show("ยืนยันการลบข้อมูล", "Question", MessageBoxButtons.YesNo, MessageBoxIcon.Asterisk)
                If mResult = DialogResult.Yes Then

                    ' Deletes by copying every record except the chosen ID to tmpCourse.txt, then
                    ' putting the copy in place of course.txt. With records 6501, 6502 and 6503
                    ' and txtID 6502, the copy holds 6501 and 6503. Every record with that ID is
                    ' dropped, not only the first.
                    FileOpen(1, "c:\vb_project\DAT\course.txt", OpenMode.Input)
                    FileOpen(2, "c:\vb_project\DAT\tmpCourse.txt", OpenMode.Output)
                    While Not EOF(1)
                        Input(1, mID)
                        Input(1, mName)
                        Input(1, mClassNo)
                        Input(1, mEmail)
                        Input(1, mGpa)
                        If mID <> txtID.Text Then
                            WriteLine(2, mID, mName, mClassNo, mEmail, mGpa)
                        End If
                    End While
                    FileClose(1)
                    FileClose(2)
                    My.Computer.FileSystem.DeleteFile("c:\vb_project\DAT\course.txt")
                    My.Computer.FileSystem.RenameFile("c:\vb_project\DAT\tmpCourse.txt", "course.txt")
                    MessageBox.Show("ลบข้อมูลแล้ว...")
                End If
                ' The boxes are cleared whether or not the delete was confirmed.
                clearTextBox()
                stdPic.Image = Nothing

            Case "EDIT"
                If mFound = False Then
                    MessageBox.Show("ไม่พบข้อมูล...", "Error")
                    Exit Sub
                End If
                TextEnabled()
                BtnSave.Enabled = True

            Case "INQUIRY"
                If mFound = False Then
                    MessageBox.Show("ไม่พบข้อมูล...", "Error")
                    Exit Sub
                End If
        End Select
    End Sub
    Public Sub searching()
        FileOpen(1, "c://vb_project/DAT/course.txt", OpenMode.Input)
        ' mFound is reset on each search, so a match for an earlier ID does not carry over.
        mFound = False
        While Not EOF(1)
            Input(1, mID)
            Input(1, mName)
            Input(1, mClassNo)
            Input(1, mEmail)
            Input(1, mGpa)
            ' The first record whose ID text matches exactly wins, and Exit While stops the scan
            ' there.
            If mID = txtID.Text Then
                mFound = True
                Select Case mAction
                    ' ADD skips this step, so the data boxes stay empty for the new record.
                    Case "DELETE", "EDIT", "INQUIRY"
                        txtName.Text = mName
                        txtClassNo.Text = mClassNo
                        txtEmail.Text = mEmail
                        txtGPA.Text = mGpa
                        ' The photo is looked up as c:\vb_project\<ID>.BMP, for example
                        ' c:\vb_project\6501.BMP. The photo shown before is let go first, so a student
                        ' without one shows none.
                        If stdPic.Image IsNot Nothing Then stdPic.Image.Dispose()
                        stdPic.Image = Nothing
                        If My.Computer.FileSystem.FileExists("c:/vb_project/" & mID & ".BMP") Then
                            stdPic.Image = System.Drawing.Image.FromFile("c:/vb_project/" & mID & ".BMP")
                        End If
                End Select
                Exit While
            End If
        End While
        FileClose(1)
    End Sub

    'Method มี 3 อัน DisableButton(), TextEnabled(), TextDisable()
    Public Sub DisableButton()

        ' Locks the four action buttons so only one action runs at a time, and opens txtID for the
        ' lookup that drives it.
        BtnAdd.Enabled = False
        BtnDelete.Enabled = False
        BtnEdit.Enabled = False
        BtnInquiry.Enabled = False
        LabelAction.Text = mAction
        LabelAction.Visible = True
        txtID.Enabled = True
    End Sub
    Public Sub TextEnabled()
        ' Locks txtID so the ID checked by the lookup can't change before Save, and opens the four
        ' data boxes.
        txtID.Enabled = False
        txtName.Enabled = True
        txtClassNo.Enabled = True
        txtEmail.Enabled = True
        txtGPA.Enabled = True
        BtnAdd.Enabled = False

    End Sub
    Public Sub TextDisable()

        txtID.Enabled = False
        txtName.Enabled = False
        txtClassNo.Enabled = False
        txtEmail.Enabled = False
        txtGPA.Enabled = False
        BtnAdd.Enabled = True
        BtnDelete.Enabled = True
        BtnEdit.Enabled = True
        BtnInquiry.Enabled = True
        BtnSave.Enabled = False
    End Sub

    Public Sub clearTextBox()

        txtID.Clear()
        txtName.Clear()
        txtClassNo.Clear()
        txtEmail.Clear()
        txtGPA.Clear()
        ' Dispose releases the photo's file as well as its memory.
        If stdPic.Image IsNot Nothing Then stdPic.Image.Dispose()
        stdPic.Image = Nothing

    End Sub


End Class

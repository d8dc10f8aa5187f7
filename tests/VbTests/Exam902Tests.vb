''' <summary>
''' Drives one student form through its add, inquiry, edit and delete modes. A test clicks a mode
''' button, then Type sets the ID and raises LostFocus, where the form acts for that mode; Save
''' writes the fields. Records is the expected course.txt for two students: text fields quoted, GPA
''' unquoted, each line ending in CRLF. Every test builds the form through Started, so Load runs
''' first.
''' </summary>
Public Class Exam902Tests
    Const Records As String = """6501"",""Somchai"",""6/1-5"",""somchai@mail.com"",3.25" & vbCrLf &
                              """6502"",""Suda"",""6/1-6"",""suda@mail.com"",3.5" & vbCrLf

    Private Shared Function Started() As Form
        Dim form As New exam9_02.Form1
        Raise(form, "Load")
        Return form
    End Function

    <Fact>
    Public Sub AddWritesEachStudentAndRefusesATakenID()
        Using data As New DataFolder, dialogs As New Dialogs()
            Dim form = Started()
            Click(form, "BtnAdd")
            Type(form, "txtID", "6501")
            ' Saving with only an ID entered is refused, which gives the first expected message.
            Click(form, "BtnSave")
            For Each student In {({"6501", "Somchai", "6/1-5", "somchai@mail.com", "3.25"}), ({"6502", "Suda", "6/1-6", "suda@mail.com", "3.5"})}
                Type(form, "txtID", student(0))
                Ctl(form, "txtName").Text = student(1)
                Ctl(form, "txtClassNo").Text = student(2)
                Ctl(form, "txtEmail").Text = student(3)
                Ctl(form, "txtGPA").Text = student(4)
                Click(form, "BtnSave")
            Next
            Assert.Equal(Records, data.Read("DAT/course.txt"))
            ' In add mode, typing an ID already in the file gives the duplicate message.
            Type(form, "txtID", "6501")
            Assert.Equal({"กรุณากรอกข้อมูลให้ถูกต้อง..", "รหัสซ้ำ....โปรดตรวจสอบ"}, dialogs.Texts)
        End Using
    End Sub

    <Fact>
    Public Sub InquiryFillsTheFieldsAndPhotoOrSaysNotFound()
        Using data As New DataFolder, dialogs As New Dialogs()
            data.Write("DAT/course.txt", Records)
            Using photo As New Drawing.Bitmap(4, 4)
                ' The photo is a 4 by 4 bitmap, named by the student ID, placed under the data
                ' folder's c:/vb_project.
                photo.Save(IO.Path.Combine(data.Root, "c:/vb_project/6502.BMP"), Drawing.Imaging.ImageFormat.Bmp)
            End Using
            Dim form = Started()
            Click(form, "BtnInquiry")
            Type(form, "txtID", "6502")
            Assert.Equal("Suda", Ctl(form, "txtName").Text)
            Assert.Equal("suda@mail.com", Ctl(form, "txtEmail").Text)
            Assert.Equal("3.5", Ctl(form, "txtGPA").Text)
            Assert.NotNull(CType(Ctl(form, "stdPic"), PictureBox).Image)
            Type(form, "txtID", "9999")
            ' A class number that exists in the file is still not found, so the lookup matches the
            ' ID field only.
            Type(form, "txtID", "6/1-6")
            Assert.Equal({"ไม่พบข้อมูล...", "ไม่พบข้อมูล..."}, dialogs.Texts)
        End Using
    End Sub

    <Fact>
    Public Sub EditChangesOnlyThatRecord()
        Using data As New DataFolder, dialogs As New Dialogs()
            data.Write("DAT/course.txt", Records)
            Dim form = Started()
            Click(form, "BtnEdit")
            Type(form, "txtID", "6501")
            Ctl(form, "txtGPA").Text = ""
            Click(form, "BtnSave")
            Assert.Equal({"กรุณากรอกข้อมูลให้ถูกต้อง.."}, dialogs.Texts)
            Ctl(form, "txtName").Text = "Somchai Jaidee"
            Ctl(form, "txtGPA").Text = "3.75"
            Click(form, "BtnSave")
            ' Only the edited record changes; the second line is compared unchanged.
            Assert.Equal(Records.Replace("""Somchai""", """Somchai Jaidee""").Replace("3.25", "3.75"), data.Read("DAT/course.txt"))
        End Using
    End Sub

    <Fact>
    Public Sub DeleteRemovesTheRecordOnlyWhenAnsweredYes()
        ' Answers are used in order, so the first delete confirmation gets No and the second gets
        ' Yes.
        Using data As New DataFolder, dialogs As New Dialogs("No", "Yes")
            data.Write("DAT/course.txt", Records)
            Dim form = Started()
            Click(form, "BtnDelete")
            Type(form, "txtID", "6501")
            Assert.Equal(Records, data.Read("DAT/course.txt"))
            Type(form, "txtID", "6501")
            ' After the Yes, only the second student's line remains.
            Assert.Equal(Records.Substring(Records.IndexOf("""6502""")), data.Read("DAT/course.txt"))
            Assert.Equal({"ยืนยันการลบข้อมูล", "ยืนยันการลบข้อมูล", "ลบข้อมูลแล้ว..."}, dialogs.Texts)
        End Using
    End Sub
End Class

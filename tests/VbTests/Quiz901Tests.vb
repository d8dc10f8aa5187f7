''' <summary>
''' Exercises an account program whose five screens share two files under c:/vb_project/dat.
''' acc-mas.txt holds one line per account: quoted number, name and phone, an unquoted balance, and
''' a quoted status. acc-trn.txt logs each movement with a code and amount: C for opening, D for
''' deposit, W for withdrawal, X for closing. Each test seeds the master file as needed, then types
''' the account number, where LostFocus looks it up.
''' </summary>
Public Class Quiz901Tests
    Const Account As String = """12345"",""Somchai"",""0812345678"",1500,""Active""" & vbCrLf

    <Fact>
    Public Sub MenuOpensEachScreen()
        Dim menu As New quiz9_01.MainMenu
        Using dialogs As New Dialogs()
            For i = 1 To 5
                Click(menu, "cmdMenu" & i)
            Next
            ' Each click opens a modal screen that Dialogs closes with OK. Captions are filtered
            ' to the screen titles, in click order.
            Assert.Equal({"Menu1", "Menu2", "Menu3", "Menu4", "Menu5"}, dialogs.Captions.Where(Function(c) c.StartsWith("Menu")))
        End Using
    End Sub

    <Fact>
    Public Sub OpenAccountWritesMasterAndLogThenRefusesTheSameNumber()
        Using data As New DataFolder, dialogs As New Dialogs()
            ' The master file is removed so the save starts with no accounts.
            IO.File.Delete(IO.Path.Combine(data.Root, "c:/vb_project/dat/acc-mas.txt"))
            Dim form As New quiz9_01.Menu1
            Type(form, "TextAcc_no", "12345")
            Ctl(form, "TextName").Text = "Somchai"
            Ctl(form, "TextTel").Text = "0812345678"
            Type(form, "TextAmount", "1500")
            ' LostFocus reformats the amount with thousands separators and two decimals.
            Assert.Equal("1,500.00", Ctl(form, "TextAmount").Text)
            Click(form, "cmdSave")
            Assert.Equal(Account, data.Read("dat/acc-mas.txt"))
            ' The two middle log fields match any unquoted text, so their values are not pinned.
            Assert.Matches("^""12345"",""[^""]+"",""[^""]+"",""C"",1500\r\n$", data.Read("dat/acc-trn.txt"))
            Type(form, "TextAcc_no", "12345")
            ' Typing the saved number again gives the duplicate message.
            Assert.Equal({"บันทึกข้อมูลเรียบร้อยแล้ว...", "รหัสบัญชีซ้ำ....โปรดตรวจสอบ"}, dialogs.Texts)
        End Using
    End Sub

    <Fact>
    Public Sub ShortNumberAndSmallOpeningAmountGetTheirMessages()
        Using data As New DataFolder, dialogs As New Dialogs()
            Dim form As New quiz9_01.Menu1
            Type(form, "TextAcc_no", "123")
            Type(form, "TextAcc_no", "12345")
            Ctl(form, "TextName").Text = "Somchai"
            Ctl(form, "TextTel").Text = "0812345678"
            Type(form, "TextAmount", "1500")
            Type(form, "TextAmount", "400")
            ' 400 is under the 500 minimum, so the date box stays empty and Save reports missing
            ' data.
            Assert.Equal("", Ctl(form, "TextDate").Text)
            Click(form, "cmdSave")
            Assert.Equal({"เลขที่บัญชีต้องเป็นตัวเลข 5 หลัก", "ยอดเงินเปิดบัญชีขั้นต่ำ 500 บาท", "กรุณากรอกข้อมูลให้ครบถ้วน"}, dialogs.Texts)
            ' Nothing is written, so the copied master file stays empty.
            Assert.Equal("", data.Read("dat/acc-mas.txt"))
        End Using
    End Sub

    <Fact>
    Public Sub DepositRaisesTheBalance()
        Using data As New DataFolder, dialogs As New Dialogs()
            data.Write("dat/acc-mas.txt", Account)
            Dim form As New quiz9_01.Menu2
            Type(form, "TextAcc_no", "12345")
            Assert.Equal("1,500.00", Ctl(form, "TextBalance").Text)
            Type(form, "TextAmount", "abc")
            Click(form, "cmdSave")
            Type(form, "TextAmount", "-100")
            ' Both abc and -100 give the deposit prompt, and the Save between them reports missing
            ' data. The balance stays 1,500.00.
            Assert.Equal({"กรุณากรอกยอดเงินฝาก...", "กรุณากรอกข้อมูลให้ครบถ้วน", "กรุณากรอกยอดเงินฝาก..."}, dialogs.Texts)
            Assert.Equal("1,500.00", Ctl(form, "TextBalance").Text)
            Type(form, "TextAmount", "250")
            ' 1,500 + 250 = 1,750, shown on LostFocus before Save.
            Assert.Equal("1,750.00", Ctl(form, "TextBalance").Text)
            Click(form, "cmdSave")
            ' Only the balance field holds 1500, so Replace changes just that field.
            Assert.Equal(Account.Replace("1500", "1750"), data.Read("dat/acc-mas.txt"))
            Assert.Contains("""D"",250" & vbCrLf, data.Read("dat/acc-trn.txt"))
        End Using
    End Sub

    <Fact>
    Public Sub WithdrawLowersTheBalanceAndRefusesMoreThanIt()
        Using data As New DataFolder, dialogs As New Dialogs()
            data.Write("dat/acc-mas.txt", Account)
            Dim form As New quiz9_01.Menu3
            Click(form, "cmdSave")
            Type(form, "TextAcc_no", "12345")
            Type(form, "TextAmount", "abc")
            Type(form, "TextAmount", "-100")
            Type(form, "TextAmount", "2000")
            ' Save before any number reports missing data, and abc gives the withdrawal prompt.
            ' Both -100 and 2000 (over the 1,500 balance) give the re-entry error.
            Assert.Equal({"กรุณากรอกข้อมูลให้ครบถ้วน", "กรุณากรอกยอดเงินถอน...", "Error...กรุณากรอกยอดเงินถอนใหม่", "Error...กรุณากรอกยอดเงินถอนใหม่"}, dialogs.Texts)
            Assert.Equal("", data.Read("dat/acc-trn.txt"))
            Type(form, "TextAmount", "500")
            ' 1,500 - 500 = 1,000.
            Assert.Equal("1,000.00", Ctl(form, "TextBalance").Text)
            Click(form, "cmdSave")
            Assert.Equal(Account.Replace("1500", "1000"), data.Read("dat/acc-mas.txt"))
            Assert.Contains("""W"",500" & vbCrLf, data.Read("dat/acc-trn.txt"))
        End Using
    End Sub

    <Fact>
    Public Sub StatementListsTheAccountsLinesWithTheirSigns()
        Using data As New DataFolder, dialogs As New Dialogs()
            data.Write("dat/acc-mas.txt", Account)
            ' The line for the other account must not appear in the listing.
            data.Write("dat/acc-trn.txt", """12345"",""1/5/2026"",""09:00:00"",""C"",1500" & vbCrLf &
                       """54321"",""1/5/2026"",""09:10:00"",""C"",900" & vbCrLf &
                       """12345"",""1/6/2026"",""10:00:00"",""D"",250" & vbCrLf &
                       """12345"",""1/7/2026"",""11:00:00"",""W"",500" & vbCrLf)
            Dim form As New quiz9_01.Menu4
            Type(form, "TextAcc_no", "12345")
            Assert.Equal("Somchai", Ctl(form, "TextName").Text)
            Dim lines = Ctl(form, "TextListing").Text.Split({vbCrLf}, StringSplitOptions.RemoveEmptyEntries)
            ' Each code becomes a label: C and D are signed +, W is signed -, and each amount is
            ' right-aligned with two decimals.
            Assert.Equal({"1/5/2026    09:00:00  Create Acc.       1,500.00+",
                          "1/6/2026    10:00:00  Deposit             250.00+",
                          "1/7/2026    11:00:00  Withdrawal          500.00-"}, lines)
        End Using
    End Sub

    <Fact>
    Public Sub CloseAccountZeroesItAndItIsThenNotFound()
        Using data As New DataFolder, dialogs As New Dialogs()
            data.Write("dat/acc-mas.txt", Account)
            Dim form As New quiz9_01.Menu5
            Type(form, "TextAcc_no", "12345")
            Assert.Equal("1,500.00", Ctl(form, "TextAmount").Text)
            Click(form, "cmdSave")
            ' Closing sets the balance to 0 and the status to Closed. The log keeps the former
            ' 1,500 with code X.
            Assert.Equal(Account.Replace("1500", "0").Replace("Active", "Closed"), data.Read("dat/acc-mas.txt"))
            Assert.Contains("""X"",1500" & vbCrLf, data.Read("dat/acc-trn.txt"))
            Type(form, "TextAcc_no", "12345")
            ' A closed account is no longer found by the lookup.
            Assert.Equal("ไม่พบเลขที่บัญชีดังกล่าว....", dialogs.Texts.Last())
        End Using
    End Sub
End Class

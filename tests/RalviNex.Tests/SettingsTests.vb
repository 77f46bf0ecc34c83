Imports System.Drawing
Imports System.Reflection

' Settings (company info and logo, users, invoice options) behind the LoginInfo login, opened from the
' main window as the program does; the invoice preview (the ReportViewer form) reads what Settings saved.
Public Class SettingsTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance of this class for every test, so each test gets its own main
    ''' window, message list and timer, and Dispose runs once the test ends.
    ''' </summary>
    Private ReadOnly main As New RalviNex.mainForm()
    ' The texts of the message boxes shown, each closed by the timer as a user would click OK.
    Private ReadOnly messages As New List(Of String)
    ''' <summary>
    ''' A Windows Forms timer ticks on the UI thread, and a modal message box keeps that thread
    ''' pumping messages, so each box is closed from inside its own loop and the click that raised
    ''' it can return; 50 ms keeps the wait for each box short.
    ''' </summary>
    Private ReadOnly answerer As New Timer With {.Interval = 50}

    ''' <summary>
    ''' Field initializers have already built the main window by now, but it is shown, and its Load
    ''' runs, only after the data directory is reset and the shared flags are cleared.
    ''' </summary>
    Public Sub New()
        FreshDataDirectory()
        ' PubVar values outlive a single test, so these four are set back each time before any
        ' form reads them; the tests later assert that viewCompInfo turns True only for an admin
        ' login.
        RalviNex.PubVar.viewCompInfo = False
        RalviNex.PubVar.setInvSize = False
        RalviNex.PubVar.addEmail = False
        RalviNex.PubVar.invNumber = 0
        ' The timer runs for the whole test, so a message box raised by any click is caught and
        ' recorded in the order it appeared.
        AddHandler answerer.Tick, AddressOf CloseMessageBoxes
        answerer.Start()
        main.Show()
        ' DoEvents lets the window finish showing before the first click.
        Application.DoEvents()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        answerer.Dispose()
        ' The list is copied first because disposing a form removes it from OpenForms while the
        ' loop runs; every form still open, including Settings, LoginInfo and previews, is
        ' disposed so none carries over into the next test.
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            f.Dispose()
        Next
    End Sub

    ''' <summary>
    ''' A box is recognised by the name of its form type, and its text is read by reflection from
    ''' the non-public field msgbox_text before it is closed, so tests can assert which messages
    ''' appeared and in which order.
    ''' </summary>
    Private Sub CloseMessageBoxes(sender As Object, e As EventArgs)
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            ' Only visible boxes count, so a box closed by an earlier tick but still listed in
            ' OpenForms is not recorded twice.
            If f.GetType().Name = "MessageBoxForm" AndAlso f.Visible Then
                messages.Add(CStr(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)))
                f.Close()
            End If
        Next
    End Sub

    ''' <summary>
    ''' Searches nested containers such as tab pages and panels, takes the first control with that
    ''' name, and throws when there is none or when it is not a T, which fails the test at that
    ''' step.
    ''' </summary>
    Private Shared Function Find(Of T As Control)(form As Form, name As String) As T
        Return CType(form.Controls.Find(name, True)(0), T)
    End Function

    Private Shared Function Opened(name As String) As Form
        ' Pending messages are handled first so that a form just shown or closed by the last click
        ' is reflected; the match is on the form's Name, and Nothing comes back when no live form
        ' has it.
        Application.DoEvents()
        Return Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Name = name AndAlso Not f.IsDisposed)
    End Function

    Private Shared Sub Click(form As Form, button As String)
        Find(Of Button)(form, button).PerformClick()
        ' After the click handler returns, DoEvents lets the forms it opened or closed settle
        ' before the next step.
        Application.DoEvents()
    End Sub

    Private Shared Sub Fill(form As Form, ParamArray nameAndText() As String)
        ' Arguments come as name, text pairs, e.g. Fill(f, "txtName", "x") sets one box, and an
        ' odd count throws at nameAndText(i + 1); setting Text raises TextChanged, which the
        ' password check on the users tab reacts to.
        For i As Integer = 0 To nameAndText.Length - 1 Step 2
            Find(Of Control)(form, nameAndText(i)).Text = nameAndText(i + 1)
        Next
    End Sub

    ' A main-window button that opens Settings, then the LoginInfo form it shows.
    Private Function OpenSettings(button As String, login As String, password As String) As Form
        ' The main-window button opens Settings together with LoginInfo; the login is typed and
        ' submitted there.
        Click(main, button)
        Dim loginInfo As Form = Opened("LoginInfo")
        Fill(loginInfo, "txtLoginID", login, "txtPassword", password)
        Click(loginInfo, "btnLogin")
        ' Settings is returned whether or not the login worked; after a refused login it is still
        ' open but disabled.
        Return Opened("Settings")
    End Function

    Private Shared Sub CloseSettings(settings As Form)
        ' Closing through the form's own button runs its close handling, as a user would.
        Click(settings, "btnClose")
    End Sub

    Private Shared Sub ShowTab(settings As Form, index As Integer)
        ' Tab 1 holds the user fields and tab 2 the invoice options, as the tests below use them.
        Find(Of TabControl)(settings, "TabControl1").SelectedIndex = index
        Application.DoEvents()
    End Sub

    ' One sold product on invoice 1, as the invoice form saves it; then the preview that Print opens.
    Private Shared Function PreviewOfNewInvoice() As Microsoft.Reporting.WinForms.ReportViewer
        ' Each row gets an explicit ID of 1 so that product, invoice and bridge row link up: one
        ' item sold once at 80 on invoice 1 and paid in full.
        Sql("INSERT INTO ProductDetails (ProductID, ProdBarcode, ProductName, ProductCompany, ProductModel, OtherDetails) VALUES (1, '', 'Widget', 'Acme', 'W1', '')")
        Sql("INSERT INTO SaleInvoice (InvoiceID, InvoiceDate, CustomerName, TotalAmount, CashReceived) VALUES (1, '2024-05-01 10:00:00', 'Bob', 80, 80)")
        Sql("INSERT INTO BridgeProductInvoice (ProductID, InvoiceID, OrderID, Quantity, SaleDate, SalePrice) VALUES (1, 1, 1, 1, '2024-05-01 10:00:00', 80)")
        ' The program's preview form, not the report control of the same name; Show and DoEvents
        ' let it load its report before the control is looked up.
        Dim preview As New RalviNex.ReportViewer()
        preview.Show()
        Application.DoEvents()
        Return Find(Of Microsoft.Reporting.WinForms.ReportViewer)(preview, "ReportViewer1")
    End Function

    Private Shared Function HeaderOf(viewer As Microsoft.Reporting.WinForms.ReportViewer) As String
        ' The first Label among the viewer's direct child controls is read as the header; First
        ' throws if there is none.
        Return viewer.Controls.OfType(Of Label)().First().Text
    End Function

    ' --- the jobs ---

    <Fact>
    Sub AdminLogsInToSettingsFromTheMainWindow()
        Click(main, "btnSettings")
        ' A click before any login leaves Settings open but disabled.
        Assert.False(Opened("Settings").Enabled)
        ' The button is clicked again, this time with the admin login typed in.
        Dim settings As Form = OpenSettings("btnSettings", "admin", "admin")

        ' A good admin login enables Settings, sets viewCompInfo, closes LoginInfo and shows no
        ' message.
        Assert.True(settings.Enabled)
        Assert.True(RalviNex.PubVar.viewCompInfo)
        Assert.Null(Opened("LoginInfo"))
        Assert.Empty(messages)
    End Sub

    <Fact>
    Sub CompanyInfoAndLogoReachTheInvoicePreview()
        ' where Settings and the preview read the logo back
        Dim logoPlace As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData),
                                               "Ixrodor IT Solution", "Ixrodor Point of Sale", "Data", "CompanyLogo.png")
        ' Removing a logo left from an earlier test means only the one saved below can pass the
        ' size check; File.Delete does not fail when the file is absent.
        File.Delete(logoPlace)
        Dim settings As Form = OpenSettings("btnSettings", "admin", "admin")
        ' Editing must be switched on first; without it the company fields stay disabled, as the
        ' general-user test shows.
        Click(settings, "btnEdit")
        Fill(settings, "txtName", "Acme Traders", "txtCity", "Lahore")
        ' A 120 by 60 image placed straight into the picture box stands for a chosen logo; its
        ' size later proves that the stored file and the preview image are this one.
        Dim logo As New Bitmap(120, 60)
        Graphics.FromImage(logo).Clear(Color.Navy)
        Find(Of PictureBox)(settings, "picBoxCompLogo").Image = logo
        Click(settings, "btnSave")

        Assert.Equal({"Company Information updated!"}, messages.ToArray())
        Assert.Equal("Acme Traders", Sql("SELECT CompanyName FROM CompanyInfo WHERE CompanyID = 1"))
        ' The Logo column holds a file path; both sides go through GetFullPath so that differing
        ' separators or relative parts do not fail the compare.
        Dim logoFile As String = CStr(Sql("SELECT Logo FROM CompanyInfo WHERE CompanyID = 1"))
        Assert.Equal(Path.GetFullPath(logoPlace), Path.GetFullPath(logoFile))
        ' The bytes are read into a MemoryStream instead of using Image.FromFile, so the file is
        ' not held locked after the check.
        Using saved As Image = Image.FromStream(New MemoryStream(File.ReadAllBytes(logoPlace)))
            Assert.Equal(New Size(120, 60), saved.Size)
        End Using
        CloseSettings(settings)

        ' The preview opens only after Settings has closed, so it can only see what Save wrote.
        Dim viewer As Microsoft.Reporting.WinForms.ReportViewer = PreviewOfNewInvoice()
        Dim rows As DataTable = CType(viewer.LocalReport.DataSources(0).Value, DataTable)
        Assert.Equal("Acme Traders", rows.Rows(0)("CompanyName"))
        ' Exactly one picture box sits in the viewer and it shows the saved 120 by 60 logo, while
        ' the header text does not contain the logo's file name.
        Assert.Equal(New Size(120, 60), viewer.Controls.OfType(Of PictureBox)().Single().Image.Size)
        Assert.DoesNotContain("CompanyLogo.png", HeaderOf(viewer))
    End Sub

    <Fact>
    Sub UserIsAddedThenUpdated()
        Dim settings As Form = OpenSettings("btnSettings", "admin", "admin")
        ShowTab(settings, 1)
        Fill(settings, "txtUsername", "Sara Khan", "txtUsrLoginId", "sara", "txtUsrMobile", "0311",
             "txtUsrEmail", "sara@example.com", "txtUsrPwd", "pw1", "txtUsrConfPwd", "pw1")
        ' The role is chosen by its item text, which must match an item in the list.
        Find(Of ComboBox)(settings, "comboBoxRole").SelectedItem = "General user"
        Click(settings, "btnSaveUser")
        CloseSettings(settings)

        ' Reopening Settings makes it load the user list again, now including the new user.
        settings = OpenSettings("btnSettings", "admin", "admin")
        ShowTab(settings, 1)
        ' The admin is user 1, so the new user gets ID 2; selecting it by value loads its fields
        ' into the boxes, as the next line checks.
        Find(Of ComboBox)(settings, "comboBoxUsrList").SelectedValue = 2
        Assert.Equal("sara", Find(Of TextBox)(settings, "txtUsrLoginId").Text)
        ' Only the mobile number changes, so the save that follows must update the same row rather
        ' than add one.
        Fill(settings, "txtUsrMobile", "0322")
        Click(settings, "btnSaveUser")

        Assert.Equal({"User Information saved!", "User Information updated!"}, messages.ToArray())
        ' SQLite's || operator joins the six columns into one string so that a single assert
        ' checks the whole row: the password is kept and only the mobile differs.
        Assert.Equal("Sara Khan|sara|pw1|General user|0322|sara@example.com",
                     Sql("SELECT UserName || '|' || LoginID || '|' || Password || '|' || Role || '|' || MobileNo || '|' || Email FROM UserInfo WHERE UserID = 2"))
    End Sub

    <Fact>
    Sub InvoiceSizeAndNoteAreFollowedByTheNextPreview()
        ' This button opens Settings straight on tab 2, the invoice options.
        Dim settings As Form = OpenSettings("btnInvoiceOptions", "admin", "admin")
        Assert.Equal(2, Find(Of TabControl)(settings, "TabControl1").SelectedIndex)
        ' Size and note are saved by separate buttons, and each save shows its own message,
        ' asserted below in that order.
        Find(Of RadioButton)(settings, "rbtnReceipt").Checked = True
        Click(settings, "btnSaveOptions")
        Fill(settings, "txtInvoiceNote", "Goods once sold are not returned")
        Click(settings, "btnSaveNote")
        CloseSettings(settings)
        ' Once Settings has closed, setInvSize is False again.
        Assert.False(RalviNex.PubVar.setInvSize)

        Dim viewer As Microsoft.Reporting.WinForms.ReportViewer = PreviewOfNewInvoice()
        ' The next preview uses the receipt report file and puts the note in its header after the
        ' prefix "Note: ".
        Assert.Equal("RalviNex.invoiceReportReceipt.rdlc", viewer.LocalReport.ReportEmbeddedResource)
        Assert.Contains("Note: Goods once sold are not returned", HeaderOf(viewer))
        Assert.Equal({"Invoice size changed to Receipt", "Invoice note changed"}, messages.ToArray())
    End Sub

    ' --- the rules they rest on ---

    <Fact>
    Sub WrongPasswordIsRefusedAndAGeneralUserCannotEditTheCompany()
        Dim settings As Form = OpenSettings("btnSettings", "admin", "wrong")
        ' With a wrong password one message appears, Settings stays disabled and LoginInfo stays
        ' open with its password box cleared.
        Assert.Equal({"Invalid Login ID or Password!"}, messages.ToArray())
        Assert.False(settings.Enabled)
        Dim loginInfo As Form = Opened("LoginInfo")
        Assert.Equal("", Find(Of TextBox)(loginInfo, "txtPassword").Text)

        ' A general user, added straight into the table with Status 1, then logs in through the
        ' same LoginInfo form.
        Sql("INSERT INTO UserInfo (UserID, UserName, LoginID, Password, Role, Status) VALUES (2, 'Sara', 'sara', 'pw1', 'General user', 1)")
        Fill(loginInfo, "txtLoginID", "sara", "txtPassword", "pw1")
        Click(loginInfo, "btnLogin")
        Assert.True(settings.Enabled)
        ' A general login enables Settings but leaves viewCompInfo False, so Edit is refused with
        ' a message and the name box stays disabled.
        Assert.False(RalviNex.PubVar.viewCompInfo)
        Click(settings, "btnEdit")
        Assert.Equal("You can't change your Company information!", messages.Last())
        Assert.False(Find(Of TextBox)(settings, "txtName").Enabled)
    End Sub

    <Fact>
    Sub NothingIsSavedWithDifferingPasswordsOrWithoutACompanyName()
        Dim settings As Form = OpenSettings("btnSettings", "admin", "admin")
        Click(settings, "btnEdit")
        ' The name is blanked after Edit, so Save finds it empty and refuses.
        Fill(settings, "txtName", "")
        Click(settings, "btnSave")
        Assert.Equal("", Sql("SELECT CompanyName FROM CompanyInfo WHERE CompanyID = 1"))

        ShowTab(settings, 1)
        ' The two password boxes differ (pw1 against pw2), and lblStatus shows as soon as the text
        ' is set, before any save.
        Fill(settings, "txtUsername", "Sara", "txtUsrLoginId", "sara", "txtUsrPwd", "pw1", "txtUsrConfPwd", "pw2")
        Assert.True(Find(Of Label)(settings, "lblStatus").Visible)
        Click(settings, "btnSaveUser")
        ' Only the admin row remains, and each refused save, company first and then user, showed
        ' the same message.
        Assert.Equal(1L, Sql("SELECT COUNT(*) FROM UserInfo"))
        Assert.Equal({"Please enter information to save!", "Please enter information to save!"}, messages.ToArray())
    End Sub

    <Fact>
    Sub BlankHalfPageIsShownAgainAndPrintsWithoutTheLogo()
        Dim settings As Form = OpenSettings("btnInvoiceOptions", "admin", "admin")
        ' Blank half page is saved, and Settings is then reopened to check that the choice was
        ' stored and is shown checked again.
        Find(Of RadioButton)(settings, "rbtnBlankHalfPage").Checked = True
        Click(settings, "btnSaveOptions")
        CloseSettings(settings)

        settings = OpenSettings("btnInvoiceOptions", "admin", "admin")
        Assert.True(Find(Of RadioButton)(settings, "rbtnBlankHalfPage").Checked)
        CloseSettings(settings)

        Dim viewer As Microsoft.Reporting.WinForms.ReportViewer = PreviewOfNewInvoice()
        ' The next preview uses the blank half-page report, and its header holds no Parameter1
        ' text.
        Assert.Equal("RalviNex.invoiceReportHalfPageBlank.rdlc", viewer.LocalReport.ReportEmbeddedResource)
        Assert.DoesNotContain("Parameter1", HeaderOf(viewer))
    End Sub

End Class

' The mail job: SendReports renders the four reports and mails them to the admin's address through the mail
' server stand-in of stubs/Servers (started by ./test), which stores each message in /tmp/ralvinex-servers/mail.
Public Class MailTests

    Private Shared Function Find(ByVal form As Form, ByVal name As String) As Control
        Return form.Controls.Find(name, True)(0)
    End Function

    <Fact>
    Sub FourReportsAreMailedToTheAdmin()
        FreshDataDirectory()
        ' CreateDirectory does nothing when the folder already exists, so a rerun does not fail
        ' here.
        Directory.CreateDirectory(Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData), "Fabrikam Software/Fabrikam POS/Temp"))
        Assert.Equal("", New RalviNex.MyFunctions().GetAdminEmail()) ' creates the database: no admin address yet
        ' The "N" format gives 32 hex digits with no hyphens, so each run's address is new and the
        ' "To:" filter below picks only this run's message from those kept by earlier runs.
        Dim admin As String = "owner-" & Guid.NewGuid().ToString("N") & "@example.com"
        Sql("UPDATE UserInfo SET Email = ? WHERE LoginID = 'admin'", admin)
        ' 1000 less a discount of 50 and 400 paid leaves 550 owed, dated today; the customer's
        ' name is then looked for in the receivable attachment.
        Sql("INSERT INTO SaleInvoice (InvoiceID, InvoiceDate, CustomerID, CustomerName, TotalAmount, Discount, CashReceived) VALUES (1, ?, 7, 'Mona Smith', 1000, 50, 400)", Date.Today.ToString("yyyy-MM-dd"))

        Dim form As New RalviNex.SendReports()
        form.Show()
        Assert.Equal(admin, Find(form, "fldReceiver").Text)
        Find(form, "fldSenderId").Text = "shopkeeper"
        CType(Find(form, "fldSenderDomain"), ComboBox).SelectedItem = "gmail"
        Find(form, "fldPassword").Text = "secret"
        CType(Find(form, "rbtnWord"), RadioButton).Checked = True
        Dim shown As String = ClickAndCloseMessageBoxes(CType(Find(form, "BtnSend"), Button))
        form.Dispose()

        Assert.Equal("Reports have been sent to " & admin, shown)
        Dim stored = Directory.GetFiles("/tmp/ralvinex-servers/mail", "*.eml").
            Select(Function(f) File.ReadAllText(f)).Where(Function(m) m.Contains("To: " & admin)).ToList()
        Assert.Single(stored)
        Assert.Contains("From: ""Ixrodor Point of Sale"" <shopkeeper@gmail.com>", stored(0))
        ' Each chunk after "filename=" starts with an attachment's name and runs to the end of
        ' that header line, so it keeps the closing quote checked for below.
        Dim attachments = stored(0).Split(New String() {"filename="}, StringSplitOptions.None).Skip(1).
            Select(Function(a) a.Substring(0, a.IndexOf(vbCr))).ToList()
        Assert.Equal(4, attachments.Count)
        Assert.All(attachments, Sub(a) Assert.EndsWith(".doc""", a))
        ' The part's body starts after the first blank line (CRLF CRLF, four characters) past the
        ' receivable file name and ends at the next "--" boundary; joined without line breaks it
        ' is base64.
        Dim receivable As Integer = stored(0).IndexOf("Receiveable")
        Dim body As String = stored(0).Substring(stored(0).IndexOf(vbCrLf & vbCrLf, receivable) + 4)
        body = body.Substring(0, body.IndexOf("--"))
        Assert.Contains("Mona Smith", Text.Encoding.UTF8.GetString(Convert.FromBase64String(body.Replace(vbCrLf, ""))))
    End Sub

    ' The sender's domain names the mail server: every name the form offers has one, matched exactly
    <Fact>
    Sub EachOfferedDomainHasItsMailServer()
        Dim form As New RalviNex.SendReports()
        Dim hosts = CType(Find(form, "fldSenderDomain"), ComboBox).Items.Cast(Of String)().Select(Function(d) form.GetSmtpHost(d)).ToList()
        Assert.Equal({"smtp.mail.yahoo.com", "smtp.mail.yahoo.com", "smtp.live.com", "smtp.live.com", "smtp.live.com", "smtp.gmail.com"}, hosts)
        ' The lookup is case-sensitive, so "Gmail" finds no host.
        Assert.Null(form.GetSmtpHost("Gmail"))
        Assert.Null(form.GetSmtpHost("aol"))
        form.Dispose()
    End Sub

End Class

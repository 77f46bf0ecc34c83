''' <summary>
''' A Windows form that turns four financial reports into files and emails them as attachments to
''' the administrator's address. BtnSend_Click validates the inputs, checks connectivity, builds the
''' sender address and picks the file format. It then runs GenerateReports, which renders and saves
''' the reports, and SendEmail, which attaches every path in PubVar.listReportPath, sends the
''' message and deletes those files. reportFormat and reportExtension must be set before
''' GenerateReports reads them, and the shared path list is cleared at the start of each send.
''' ProgressBar1 climbs from 10 to 100 across these steps.
''' </summary>
Public Class SendReports
    ''' <summary>
    ''' Returns True only when a read stream to a fixed web address opens. Any exception, such as a
    ''' DNS failure or a timeout, gives False. No data is read, and Using closes the stream at once.
    ''' </summary>
    Private Shared Function CheckForInternetConnection() As Boolean
        Try
            Using client = New Net.WebClient()
                Using stream = client.OpenRead("http://www.google.com")
                    Return True
                End Using
            End Using
        Catch
            Return False
        End Try
    End Function
    ''' <summary>
    ''' The key is the bare provider name typed into fldSenderDomain, without ".com". Equals is
    ''' case-sensitive, so "gmail" matches and "Gmail" does not.
    ''' </summary>
    Public Function GetSmtpHost(ByVal hostName As String) As String
        If (hostName.Equals("yahoo") Or hostName.Equals("ymail")) Then
            Return "smtp.mail.yahoo.com"
        ElseIf (hostName.Equals("msn") Or hostName.Equals("live") Or hostName.Equals("hotmail") Or hostName.Equals("outlook")) Then
            Return "smtp.live.com"
        ElseIf (hostName.Equals("gmail")) Then
            Return "smtp.gmail.com"
        End If
        ' Any key that is not listed above gets Nothing.
        Return Nothing
    End Function
    ''' <summary>
    ''' Runs on the UI thread, which is why each stage forces a repaint. The Reports calls run first
    ''' with the current year as digits and the current month's full name in the current culture,
    ''' e.g. "March". The four typed tables are then filled, and each one is rendered through the
    ''' same LocalReport and saved with the format chosen in BtnSend_Click.
    ''' </summary>
    Private Sub GenerateReports()
        ' Stays "Demo" when GetCompanyName returns an empty string.
        Dim companyName As String = "Demo"
        Dim dataSetName As String
        Dim objReports As New Reports
        objReports.MakePayableAmountReport()
        objReports.MakeReceivableAmountReport()
        objReports.MakeProfitReportMonthly(CStr(Date.Now.Year), Date.Today.ToString("MMMM"))

        ' All four report definitions read their rows from the same dataset name, so one name
        ' serves every ReportDataSource below.
        dataSetName = "DataSet1"
        Dim localReport As New Microsoft.Reporting.WinForms.LocalReport
        If Not (New MyFunctions().GetCompanyName()) = "" Then
            companyName = New MyFunctions().GetCompanyName()
        End If

        ' The same two parameter objects are passed to every report. The date is the current
        ' culture's short date form of today.
        Dim rptName As Microsoft.Reporting.WinForms.ReportParameter = New Microsoft.Reporting.WinForms.ReportParameter("CompanyName", companyName)
        Dim rptDate As Microsoft.Reporting.WinForms.ReportParameter = New Microsoft.Reporting.WinForms.ReportParameter("Date", CStr(Date.Today))



        Dim paybleTableAdapter As RalviNex.dbRalviNexDataSetTableAdapters.PaybleTableAdapter = New _
            RalviNex.dbRalviNexDataSetTableAdapters.PaybleTableAdapter
        Dim rptPayble As dbRalviNexDataSet.PaybleDataTable = New _
            dbRalviNexDataSet.PaybleDataTable

        Dim rptReceivable As dbRalviNexDataSet.RecieveableDataTable = New _
            dbRalviNexDataSet.RecieveableDataTable

        Dim recievableTableAdapter As RalviNex.dbRalviNexDataSetTableAdapters.RecieveableTableAdapter = New _
            RalviNex.dbRalviNexDataSetTableAdapters.RecieveableTableAdapter


        Dim stkValTableAdapter As RalviNex.dbRalviNexDataSetTableAdapters.StockbyProductTableAdapter = New _
            RalviNex.dbRalviNexDataSetTableAdapters.StockbyProductTableAdapter

        Dim proLossTableAdapter As RalviNex.dbRalviNexDataSetTableAdapters.ProfitLossTableAdapter = New _
             RalviNex.dbRalviNexDataSetTableAdapters.ProfitLossTableAdapter

        Dim rptstockValue As dbRalviNexDataSet.StockbyProductDataTable = New _
            dbRalviNexDataSet.StockbyProductDataTable
        Dim rptProLoss As dbRalviNexDataSet.ProfitLossDataTable = New _
            dbRalviNexDataSet.ProfitLossDataTable

        ' All four tables are filled before any rendering starts. A query failure propagates up to
        ' the handler in BtnSend_Click.
        paybleTableAdapter.Fill(rptPayble)
        recievableTableAdapter.Fill(rptReceivable)
        stkValTableAdapter.Fill(rptstockValue)
        proLossTableAdapter.Fill(rptProLoss)

        Dim reportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource(dataSetName, rptPayble)

        localReport.ReportEmbeddedResource = "RalviNex.PayableAmountReport.rdlc"
        ' Clearing before adding keeps exactly one table bound to the payable definition.
        localReport.DataSources.Clear()
        localReport.DataSources.Add(reportDataSource1)
        localReport.SetParameters(rptName)
        localReport.SetParameters(rptDate)
        PubVar.SaveReportAsFile(localReport, "iPOS - Accounts Payable", reportFormat, reportExtension)

        ' Clearing after each save leaves the collection empty for the next report. The stock and
        ' profit blocks depend on this, since they add without clearing first.
        localReport.DataSources.Clear()
        ' Progress goes 20, 30, 40 and 50 as the four reports finish. Refresh is needed because
        ' the work blocks the message loop, so nothing would repaint on its own.
        ProgressBar1.Value = 20
        Refresh()
        ProgressBar1.Refresh()

        reportDataSource1 = New Microsoft.Reporting.WinForms.ReportDataSource(dataSetName, rptReceivable)
        localReport.ReportEmbeddedResource = "RalviNex.RecieveableAmountReport.rdlc"
        localReport.DataSources.Clear()
        localReport.DataSources.Add(reportDataSource1)
        localReport.SetParameters(rptName)
        localReport.SetParameters(rptDate)
        PubVar.SaveReportAsFile(localReport, "iPOS - Accounts Receiveable", reportFormat, reportExtension)

        localReport.DataSources.Clear()
        ProgressBar1.Value = 30
        Refresh()
        ProgressBar1.Refresh()

        reportDataSource1 = New Microsoft.Reporting.WinForms.ReportDataSource(dataSetName, rptstockValue)
        localReport.ReportEmbeddedResource = "RalviNex.StockPosition.rdlc"
        localReport.DataSources.Add(reportDataSource1)
        localReport.SetParameters(rptName)
        localReport.SetParameters(rptDate)

        PubVar.SaveReportAsFile(localReport, "iPOS - Stock Value", reportFormat, reportExtension)
        localReport.DataSources.Clear()
        ProgressBar1.Value = 40
        Refresh()
        ProgressBar1.Refresh()

        reportDataSource1 = New Microsoft.Reporting.WinForms.ReportDataSource(dataSetName, rptProLoss)
        localReport.ReportEmbeddedResource = "RalviNex.ProfitLossReportMonthly.rdlc"
        localReport.DataSources.Add(reportDataSource1)
        localReport.SetParameters(rptName)
        localReport.SetParameters(rptDate)

        PubVar.SaveReportAsFile(localReport, "iPOS - Profit Loss", reportFormat, reportExtension)
        localReport.DataSources.Clear()

        ProgressBar1.Value = 50
        Refresh()
        ProgressBar1.Refresh()
    End Sub

    ''' <summary>
    ''' Builds an HTML message, attaches each path in list and sends it through the host mapped from
    ''' domain, offering retries. The attachments, message and temporary files are released before
    ''' any send error is rethrown.
    ''' </summary>
    Private Sub SendEmail(ByVal sender As String, ByVal password As String, _
                          ByVal receiver As String, ByVal domain As String, _
                          ByVal list As List(Of String))
        Dim sub_ As String
        Dim body As String

        Try
            sub_ = "Ixrodor Point of Sale Crucial reports"
            body = "Find the reports attached in this email."
            ' The <br> tags become line breaks because IsBodyHtml is set to True below.
            body &= "<br><br>Please keep these reports confidential, as crucial information about your company may become vulnerable!"
            body &= "<br>Have a good time."
            body &= "<br><br><br>Regards<br>Ixrodor Point of Sale"
            body &= "<br><br><br><br>This is a computer generated email please don't reply."

            Dim ralvinexMail As New System.Net.Mail.MailMessage()
            ralvinexMail.From = New System.Net.Mail.MailAddress(sender, "Ixrodor Point of Sale")
            ralvinexMail.To.Add(New System.Net.Mail.MailAddress(receiver))
            ralvinexMail.Subject = sub_
            ralvinexMail.Body = body
            ralvinexMail.IsBodyHtml = True

            ProgressBar1.Value = 60
            Refresh()
            ProgressBar1.Refresh()

            Dim item As String
            ' Each Attachment opens its file and keeps it open until the attachment is disposed.
            For Each item In list
                ralvinexMail.Attachments.Add(New System.Net.Mail.Attachment(item))
            Next

            ProgressBar1.Value = 70
            Refresh()
            ProgressBar1.Refresh()
            Using smtp As New System.Net.Mail.SmtpClient()
                Dim mr As Integer
                Dim sendError As Exception = Nothing

                ' Each failed attempt asks the user. Yes repeats the attempt with the same
                ' message. No stores the exception and leaves the loop, so cleanup still runs
                ' before the error goes back to the caller.
                While True
                    Try
                        ' Host, credentials and SSL are set again on every attempt, from the
                        ' domain key and the password passed in.
                        smtp.Host = GetSmtpHost(domain)
                        smtp.Credentials = New System.Net.NetworkCredential(sender, password)
                        smtp.EnableSsl = True
                        smtp.Send(ralvinexMail)
                        Exit While
                    Catch ex As Exception
                        mr = MsgBox("Unable to send Email! Try again?", MsgBoxStyle.YesNo, "Ixrodor - Point of Sale")
                        If mr = vbYes Then
                            Continue While
                        End If
                        sendError = ex
                        Exit While
                    End Try
                End While

                ProgressBar1.Value = 80
                Refresh()
                ProgressBar1.Refresh()
                Dim item2 As System.Net.Mail.Attachment
                ' Disposing the attachments releases their file handles, which must happen before
                ' DeleteTempFiles can remove the files.
                For Each item2 In ralvinexMail.Attachments
                    item2.Dispose()
                Next

                ProgressBar1.Value = 90
                Refresh()
                ProgressBar1.Refresh()
                smtp.Dispose()
                ralvinexMail.Dispose()
                ' The temporary files are removed whether the send succeeded or was abandoned.
                DeleteTempFiles()
                If sendError IsNot Nothing Then
                    Throw sendError
                End If
            End Using
            ProgressBar1.Value = 100
            Refresh()
            ProgressBar1.Refresh()
        Catch ex As Exception
            Throw
        End Try

    End Sub

    ''' <summary>
    ''' Deletes each listed path that still exists. The first exception ends the loop without a
    ''' message and leaves the remaining files in place.
    ''' </summary>
    Private Sub DeleteTempFiles()
        Dim item As String
        Try
            For Each item In PubVar.listReportPath
                If System.IO.File.Exists(item) Then
                    System.IO.File.Delete(item)
                End If
            Next
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Switches the form between two states depending on whether an administrator address is
    ''' configured. PubVar.addEmail is set to the opposite of that.
    ''' </summary>
    Private Sub LoadAdminEmail()
        Dim adminEmail As String = New MyFunctions().GetAdminEmail()
        If Not adminEmail.Equals("") Then
            PubVar.addEmail = False
            fldReceiver.Text = adminEmail
            BtnSend.Enabled = True
            lnkAddEmail.Visible = False
        Else
            ' This placeholder text fills the receiver field, but BtnSend is disabled, so it can
            ' never be used as an address.
            fldReceiver.Text = "Admin email not available!"
            PubVar.addEmail = True
            BtnSend.Enabled = False
            lnkAddEmail.Visible = True
        End If
    End Sub


    Private Sub SendReports_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LoadAdminEmail()
        Me.fldSenderId.Select() ' focus on  email sender id
    End Sub

    ''' <summary>
    ''' Reloading on every activation picks up an address saved through the settings form opened by
    ''' lnkAddEmail, once the user comes back to this form.
    ''' </summary>
    Private Sub SendReports_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        LoadAdminEmail()
        Me.fldSenderId.Select() ' focus on  email sender id
    End Sub

    ''' <summary>
    ''' These are assigned in BtnSend_Click from the checked radio button. If no button is checked,
    ''' they keep their previous values.
    ''' </summary>
    Private reportFormat As String
    Private reportExtension As String
    Private Sub BtnSend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSend.Click
        Try
            ' Each of the four fields must be neither empty nor a single space. Two or more spaces
            ' still pass.
            If Not fldReceiver.Text = "" And Not fldPassword.Text = "" _
                 And Not fldSenderId.Text = "" And Not fldSenderDomain.Text = "" _
                 And Not fldReceiver.Text = " " And Not fldPassword.Text = " " _
                 And Not fldSenderId.Text = " " And Not fldSenderDomain.Text = " " Then
                If CheckForInternetConnection() Then
                    receiverEmail = fldReceiver.Text
                    senderId = fldSenderId.Text
                    senderDomain = fldSenderDomain.Text
                    senderPassword = fldPassword.Text
                    senderEmail = senderId + "@" + senderDomain + ".com"
                    If rbtnExcel.Checked = True Then
                        reportFormat = "Excel"
                        reportExtension = ".xls"
                    ElseIf rbtnPdf.Checked = True Then
                        reportFormat = "PDF"
                        reportExtension = ".pdf"
                    ElseIf rbtnWord.Checked = True Then
                        reportFormat = "Word"
                        reportExtension = ".doc"
                    End If
                    ' Clearing the list here means only this run's files are attached and then
                    ' deleted.
                    PubVar.listReportPath.Clear()
                    ProgressBar1.Visible = True
                    ProgressBar1.Value = 10
                    lblStatus.Visible = True
                    GenerateReports()
                    SendEmail(senderEmail, senderPassword, receiverEmail, senderDomain, PubVar.listReportPath)
                    ProgressBar1.Visible = False
                    lblStatus.Visible = False
                    ' Only the sender id and password are cleared after a successful send. The
                    ' receiver and domain stay filled in.
                    MsgBox("Reports have been sent to " + fldReceiver.Text, _
                           MsgBoxStyle.Information, "Ixrodor - Point of Sale")
                    fldSenderId.Text = ""
                    fldPassword.Text = ""
                Else
                    MsgBox("No internet connection detected! Please connect to the internet or contact your Internet service provider.", _
                           MsgBoxStyle.Exclamation, "Ixrodor - Point of Sale")
                End If
            Else
                MsgBox("Please enter values in required fields!", MsgBoxStyle.Exclamation, "Ixrodor - Point of Sale")
            End If
        Catch ex As Exception
            ' Any exception from generating or sending ends up here, including a retry the user
            ' declined, and its full text is shown.
            MsgBox(ex.ToString, _
                      MsgBoxStyle.Information, "Ixrodor - Point of Sale")
        End Try
    End Sub
    ''' <summary>
    ''' The password shows in plain text only while the button is held down. ChrW(0) removes the
    ''' mask character, and MouseUp restores both settings.
    ''' </summary>
    Private Sub btnViewPwd_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnViewPwd.MouseDown
        fldPassword.PasswordChar = ChrW(0)
        fldPassword.UseSystemPasswordChar = False
    End Sub

    Private Sub btnViewPwd_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnViewPwd.MouseUp
        fldPassword.PasswordChar = "*"c
        fldPassword.UseSystemPasswordChar = True
    End Sub

    Private Sub lnkAddEmail_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkAddEmail.LinkClicked
        My.Forms.Settings.Show()
    End Sub

    Private Sub btnReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReset.Click
        fldReceiver.Text = ""
        fldSenderId.Text = ""
        fldPassword.Text = ""

    End Sub

    ''' <summary>
    ''' Disposes this form before showing the main form again.
    ''' </summary>
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Dispose()
        My.Forms.mainForm.Show()
    End Sub

    Private Sub fldReceiver_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles fldReceiver.KeyDown
        If e.KeyCode = Keys.Enter Then
            fldSenderId.Select()
        End If
    End Sub

    Private Sub fldSenderId_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles fldSenderId.KeyDown
        If e.KeyCode = Keys.Enter Then
            fldSenderDomain.Select()
        ElseIf e.KeyCode = Keys.Up Then
            fldReceiver.Select()
        End If
    End Sub

    Private Sub fldSenderDomain_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles fldSenderDomain.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            fldPassword.Select()
        ElseIf e.KeyCode = Keys.Down Then
            ' DroppedDown opens the domain list, so fldSenderDomain is a ComboBox. The Left and
            ' Right keys move between the neighbouring fields.
            fldSenderDomain.DroppedDown = True
        ElseIf e.KeyCode = Keys.Left Then
            fldSenderId.Select()
        End If
    End Sub

    Private Sub fldPassword_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles fldPassword.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Sending a Tab moves focus to the next control in the tab order.
            SendKeys.Send("{tab}")
        ElseIf e.KeyCode = Keys.Up Then
            fldSenderDomain.Select()
        End If
    End Sub

    ''' <summary>
    ''' These hold the values of a single send, copied from the fields when BtnSend is clicked.
    ''' </summary>
    Private senderEmail As String
    Private senderId As String
    Private senderPassword As String
    Private senderDomain As String
    Private receiverEmail As String
    Private percentComplete As Integer

End Class

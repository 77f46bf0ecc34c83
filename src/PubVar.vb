' Holds application-wide public fields and lists that every caller shares for the whole run, plus
' two helpers. One renders a LocalReport in the given format and writes it to a temp folder,
' recording each path in listReportPath so a later email step can attach the files. The other
' reads the invoice size setting from the CompanyInfo table.
Imports System.Data.OleDb
Imports System.IO
Imports Microsoft.Reporting.WinForms

Public Module PubVar

#Region "Variables"
    Public userID, invVar, invNumber As Integer
    Public returnList As New ArrayList
    Public listSerial As New List(Of String)
    ''' <summary>
    ''' Grows by one path per SaveReportAsFile call; nothing here clears it.
    ''' </summary>
    Public listReportPath As New List(Of String)
    Public listBarcodePath As New List(Of String)
    Public saleDeposit, viewProfitLoss, viewStockValue, viewCompInfo, loadCustomers, mailReports, _
    addEmail, setInvSize, isProductPresent, purchaseReturn, saleReturn, warrantyClaim, userLogin, _
    checkSystemDate, trialVersion, trialExpired, trialDateChanged As Boolean
    Public trialPeriod, username, code As String

#End Region

#Region "Functions/Sub"
    'Save reports as Pdf file for email
    Sub SaveReportAsFile(ByVal report As LocalReport, ByVal reportName As String, ByVal reportFormat As String, ByVal reportExtension As String)
        Dim pdfBytes As Byte() = report.Render(reportFormat)

        ' Create a file for your pdf
        ' Check if the app is in debug mode
        Dim dev As Boolean = Debugger.IsAttached
        Dim temp As String
        ' With a debugger attached, files go beside the executable; otherwise under the common
        ' application data folder. The folder is not created here, so it must already exist.
        If dev = True Then
            temp = Application.StartupPath & "\temp\"
        Else
            Dim sAppDataDir As String = Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData)
            temp = Path.Combine(sAppDataDir, "Fabrikam Software\Fabrikam POS\Temp\")
        End If

        Dim filePath As String = temp & reportName & " - " & Date.Today.ToString("dd MMM yyy") & reportExtension

        listReportPath.Add(filePath) 'Used to add to email's attachment

        ' FileMode.Create truncates an existing file, so saving the same report name twice on one
        ' day replaces the file but adds its path to the list again.
        Using fs As New System.IO.FileStream(filePath, System.IO.FileMode.Create, _
                                             FileAccess.ReadWrite, FileShare.Delete)
            fs.Write(pdfBytes, 0, pdfBytes.Length)
            File.SetAttributes(filePath, FileAttributes.Normal)

            fs.Close()
            fs.Dispose()
        End Using
    End Sub
    'Get invoice size
    Function GetInvoiceSize() As String
        Dim s As String
        Try

            Using cnRalviNex As New OleDbConnection(My.Settings.dbRalviNexConnectionString)
            cnRalviNex.Open()

            Dim Query As String = "SELECT InvoiceSize from CompanyInfo WHERE CompanyID = 1"
            Dim cmd As New OleDbCommand(Query, cnRalviNex)
            Dim dr As OleDbDataReader

            dr = cmd.ExecuteReader
            ' If several rows match, the last one read wins; if none match, s stays Nothing.
            While dr.Read
                s = dr.Item(0).ToString
            End While
            dr.Close()
            cnRalviNex.Close()
            End Using
        Catch ex As Exception
            ' After the message box, the function returns whatever s held, which is Nothing if the
            ' read never ran.
            MsgBox(ex.ToString, vbExclamation + vbOKOnly, "Fabrikam - POS")

        End Try

        Return s
    End Function

#End Region

End Module

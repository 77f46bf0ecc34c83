Imports System.Data.OleDb
Imports System.IO

Public Class MyFunctions

    'Read one value of company 1, "" when none
    Private Function GetCompanyValue(ByVal column As String) As String
        Dim s As String = ""
        Dim cnRalviNex As New OleDbConnection(My.Settings.dbRalviNexConnectionString)
        cnRalviNex.Open()

        Dim cmd As New OleDbCommand("SELECT " & column & " FROM CompanyInfo WHERE CompanyID = 1", cnRalviNex)
        Dim dr As OleDbDataReader = cmd.ExecuteReader
        While dr.Read
            s = dr.Item(0).ToString
        End While
        dr.Close()
        cnRalviNex.Close()

        Return s
    End Function

    'Get the trial start date stored by the splash (CompanyInfo.KeyUpdate of company 1), "" when none
    Function GetDate() As String
        Return GetCompanyValue("KeyUpdate")
    End Function

    Function GetCompanyName() As String
        Return GetCompanyValue("CompanyName")
    End Function

    Function GetInvoiceNote() As String
        Return GetCompanyValue("InvoiceNote")
    End Function

    'E-mail of the admin user, "" when none
    Function GetAdminEmail() As String
        Dim s As String = ""
        Dim cnRalviNex As New OleDbConnection(My.Settings.dbRalviNexConnectionString)
        cnRalviNex.Open()

        Dim cmd As New OleDbCommand("SELECT Email FROM UserInfo WHERE Role = 'Admin' AND Email <> ''", cnRalviNex)
        Dim dr As OleDbDataReader = cmd.ExecuteReader
        If dr.Read Then
            s = dr.Item(0).ToString
        End If
        dr.Close()
        cnRalviNex.Close()

        Return s
    End Function

    'True when at least one invoice (not a deposit) has been saved
    Function CheckInvoice() As Boolean
        Dim cnRalviNex As New OleDbConnection(My.Settings.dbRalviNexConnectionString)
        cnRalviNex.Open()

        Dim cmd As New OleDbCommand("SELECT COUNT(*) FROM SaleInvoice WHERE IsDeposit = false", cnRalviNex)
        Dim count As Integer = CInt(cmd.ExecuteScalar())
        cnRalviNex.Close()

        Return count > 0
    End Function

    'Save the logo as <name>.png in the Data folder, where Settings and the invoice preview read it;
    'returns the file's path for CompanyInfo.Logo ("" when there is no logo)
    Function creatLogoFile(ByVal logo As Image, ByVal name As String) As String
        If logo Is Nothing Then
            Return ""
        End If

        Dim folder As String
        If Debugger.IsAttached Then
            folder = Path.GetDirectoryName(Application.ExecutablePath) & "\img\"
        Else
            folder = Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData)
            folder = Path.Combine(folder, "Ixrodor IT Solution\Ixrodor Point of Sale\Data\")
        End If
        Directory.CreateDirectory(folder)

        Dim file As String = folder & name & ".png"
        'saved through a FileStream: GDI+ given a path would not map its backslashes (MONO_IOMAP)
        Using copy As New Bitmap(logo), fs As New FileStream(file, FileMode.Create)
            copy.Save(fs, Imaging.ImageFormat.Png)
        End Using
        Return file
    End Function

    'Get the edition code stored with the activation key, "" when the product is not activated
    Function GetCode() As String
        Dim code As Object = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Ixrodor", "code", Nothing)
        If code Is Nothing Then
            Return ""
        End If
        Return code.ToString
    End Function

End Class

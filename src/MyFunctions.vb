Imports System.Data.OleDb

Public Class MyFunctions

    'Get the date the trial started (CompanyInfo.KeyUpdate of company 1), "" when none
    Function GetDate() As String
        Dim s As String = ""
        Dim cnRalviNex As New OleDbConnection(My.Settings.dbRalviNexConnectionString)
        cnRalviNex.Open()

        Dim cmd As New OleDbCommand("SELECT KeyUpdate FROM CompanyInfo WHERE CompanyID = 1", cnRalviNex)
        Dim dr As OleDbDataReader = cmd.ExecuteReader
        While dr.Read
            s = dr.Item(0).ToString
        End While
        dr.Close()
        cnRalviNex.Close()

        Return s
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

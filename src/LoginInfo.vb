Imports System.Data.OleDb

' Login that guards Settings: Settings stays disabled until a user of UserInfo logs in.
Public Class LoginInfo

    ''' <summary>
    ''' Role stays Nothing unless a row matches, and the check at 60 relies on that. A DBNull role
    ''' becomes "" through ToString rather than Nothing, so it still counts as a login.
    ''' </summary>
    Private Sub btnLogin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLogin.Click
        Dim role As String = Nothing
        Dim cnRalviNex As New OleDbConnection(My.Settings.dbRalviNexConnectionString)
        cnRalviNex.Open()

        ' OleDb binds the ? placeholders by position, so LoginID must be added before Password.
        ' Only the first matching row is read.
        Dim cmd As New OleDbCommand("SELECT Role, UserID FROM UserInfo WHERE LoginID = ? AND [Password] = ?", cnRalviNex)
        cmd.Parameters.AddWithValue("@LoginID", txtLoginID.Text)
        cmd.Parameters.AddWithValue("@Password", txtPassword.Text)
        Dim dr As OleDbDataReader = cmd.ExecuteReader
        If dr.Read Then
            role = dr.Item(0).ToString
            PubVar.userID = CInt(dr.Item(1))
        End If
        dr.Close()
        cnRalviNex.Close()

        If role Is Nothing Then
            MsgBox("Invalid Login ID or Password!", MsgBoxStyle.Exclamation, "Ixrodor - Point of Sale")
            txtPassword.Clear()
            txtPassword.Select()
            Exit Sub
        End If

        ' Only a role of exactly "Admin" sets viewCompInfo. Any other role logs in with it False.
        PubVar.viewCompInfo = (role = "Admin")
        Settings.Enabled = True
        Me.Dispose()
        Settings.Select()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Dispose()
        ' Cancelling also disposes Settings unless an earlier login has already enabled it.
        If Settings.Enabled = False Then
            Settings.Dispose()
        End If
    End Sub

End Class

Imports System.Data.OleDb

' Login in front of the stock value and profit/loss reports (PubVar.viewStockValue / viewProfitLoss).
Public Class LoginReport

    Private Sub btnLogin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLogin.Click
        Dim cnRalviNex As New OleDbConnection(My.Settings.dbRalviNexConnectionString)
        cnRalviNex.Open()

        ' Only a matching user is counted. The role is not checked, so any UserInfo login opens
        ' the reports.
        Dim cmd As New OleDbCommand("SELECT COUNT(*) FROM UserInfo WHERE LoginID = ? AND [Password] = ?", cnRalviNex)
        cmd.Parameters.AddWithValue("@LoginID", txtLoginID.Text)
        cmd.Parameters.AddWithValue("@Password", txtPassword.Text)
        Dim found As Boolean = CInt(cmd.ExecuteScalar()) > 0
        cnRalviNex.Close()

        If Not found Then
            MsgBox("Invalid Login ID or Password!", MsgBoxStyle.Exclamation, "Ixrodor - Point of Sale")
            txtPassword.Clear()
            txtPassword.Select()
            Exit Sub
        End If

        ' Stock value wins if both flags are set. Each flag is cleared before its report shows, so
        ' the next login does not reopen it.
        If PubVar.viewStockValue Then
            PubVar.viewStockValue = False
            ReportViewerStockValue.Show()
        ElseIf PubVar.viewProfitLoss Then
            PubVar.viewProfitLoss = False
            ReportViewerProfitLoss.Show()
        End If
        Me.Dispose()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Both flags are cleared, so a cancelled login leaves no report pending.
        PubVar.viewStockValue = False
        PubVar.viewProfitLoss = False
        Me.Dispose()
    End Sub

End Class

Public Class registerproduct

    'The trial key is the machine fingerprint that IxrodorPOS.VerifyMe hashes
    Private Sub registerproduct_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim computerInfo As New clsComputerInfo
        txtTrialKey.Text = computerInfo.GetProcessorId & computerInfo.GetVolumeSerial("C") & _
            computerInfo.GetMotherBoardID & computerInfo.GetMACAddress
    End Sub

    Private Sub btnActivate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnActivate.Click
        Dim result As String
        Try
            Using client As New VerifySoftware.VerifySoftwareSoapClient()
                result = client.ActivateUser(txtTrialKey.Text, txtActivationKey.Text)
            End Using
        Catch ex As Exception
            MsgBox("Unable to reach the activation service! Please check your internet connection and try again.", _
                   MsgBoxStyle.Exclamation, "Ixrodor - Point of Sale")
            Exit Sub
        End Try

        'An accepted key is answered with the edition code (Lite, Standard or Premium, see IxrodorPOS_Load);
        'any other answer is the service's refusal. The typed key is stored: VerifyMe checks it against the fingerprint
        If result = "2354211" Or result = "2654211" Or result = "2954211" Then
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Ixrodor", "isrkr", txtActivationKey.Text)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Ixrodor", "code", result)
            txtActivationKey.Enabled = False
            MsgBox("Product activated. Please restart Ixrodor Point of Sale.", MsgBoxStyle.Information, "Ixrodor - Point of Sale")
        Else
            MsgBox("Activation failed! " & result, MsgBoxStyle.Exclamation, "Ixrodor - Point of Sale")
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Dispose()
    End Sub

End Class

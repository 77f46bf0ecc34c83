Public Class mainForm

    Private Sub mainForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Trial state computed by the splash screen (IxrodorPOS.VerifyMe)
        If trialExpired Or trialDateChanged Then
            If trialExpired Then
                lblTrial.Text = "Trial period has expired. Please register the product."
            Else
                lblTrial.Text = "System date has been changed. Please correct the date or register the product."
            End If
            For Each c As Control In pnlMenu.Controls
                c.Enabled = (c Is btnRegister)
            Next
        Else
            lblTrial.Text = trialPeriod
        End If
    End Sub

    Private Sub mainForm_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        If trialExpired Or trialDateChanged Then
            registerproduct.Show()
        End If
    End Sub

    Private Sub btnRegister_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRegister.Click
        registerproduct.Show()
        registerproduct.Select()
    End Sub

End Class

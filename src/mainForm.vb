''' <summary>
''' Shows the main menu and keeps it locked while the trial is over. On load it reads the shared
''' trial flags (trialExpired, trialDateChanged) and the trialPeriod text, which must already be set
''' before this form loads. If either flag is set, the form shows why in lblTrial and leaves only
''' the register button enabled. When the form is first displayed in that state, it opens the
''' registration form. Each menu button shows a shared default form instance, and several set a
''' PubVar flag first. Those flags open a form that another button also opens, and nothing in this
''' form clears them.
''' </summary>
Public Class mainForm

    Private Sub mainForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Trial state computed by the splash screen (IxrodorPOS.VerifyMe)
        If trialExpired Or trialDateChanged Then
            ' When both flags are set, the expired-trial message wins.
            If trialExpired Then
                lblTrial.Text = "Trial period has expired. Please register the product."
            Else
                lblTrial.Text = "System date has been changed. Please correct the date or register the product."
            End If
            ' Only controls inside pnlMenu are switched, so btnRegister stays the only usable menu
            ' button and controls elsewhere on the form keep their state.
            For Each c As Control In pnlMenu.Controls
                c.Enabled = (c Is btnRegister)
            Next
        Else
            ' With a live trial the label shows trialPeriod unchanged.
            lblTrial.Text = trialPeriod
        End If
    End Sub

    Private Sub mainForm_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        ' This repeats the Load test here in Shown, so the registration form is opened only after
        ' the menu is on screen.
        If trialExpired Or trialDateChanged Then
            registerproduct.Show()
        End If
    End Sub

    Private Sub btnRegister_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRegister.Click
        registerproduct.Show()
        ' Show leaves an already open form as it is, and Select then moves focus to it.
        registerproduct.Select()
    End Sub

    Private Sub btnInvoice_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInvoice.Click
        invoiceForm.Show()
        invoiceForm.Select()
    End Sub

    Private Sub btnPurchaseReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPurchaseReturn.Click
        ' The flag stays True after this handler, because this form never sets it back.
        PubVar.purchaseReturn = True
        invoiceForm.Show()
        invoiceForm.Select()
    End Sub

    Private Sub btnVendors_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVendors.Click
        venderForm.Show()
        venderForm.Select()
    End Sub

    Private Sub btnReports_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReports.Click
        ReportMenu.Show()
        ReportMenu.Select()
    End Sub

    Private Sub btnSettings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSettings.Click
        ' Settings is shown but, unlike the other forms, not selected.
        Settings.Show()
    End Sub

    Private Sub btnInvoiceOptions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInvoiceOptions.Click
        ' Like the other flags here, setInvSize is left set after the click.
        PubVar.setInvSize = True
        Settings.Show()
    End Sub

    Private Sub btnProducts_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnProducts.Click
        addproductForm.Show()
        addproductForm.Select()
    End Sub

    Private Sub btnSaleReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaleReturn.Click
        ' saleReturn and warrantyClaim both lead to addproductForm, the same form btnProducts
        ' opens without a flag.
        PubVar.saleReturn = True
        addproductForm.Show()
        addproductForm.Select()
    End Sub

    Private Sub btnWarranty_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWarranty.Click
        PubVar.warrantyClaim = True
        addproductForm.Show()
        addproductForm.Select()
    End Sub

    Private Sub btnBarcode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBarcode.Click
        BarCodePrintSearch.Show()
        BarCodePrintSearch.Select()
    End Sub

End Class

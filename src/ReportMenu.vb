''' <summary>
''' Serves as a menu form that opens one report window per button, and for two reports it opens a
''' login form instead. Loading the form focuses the sales report button, fetches a code through
''' MyFunctions into the shared variable code, and turns off mailing when that code matches one
''' fixed value. Before opening LoginReport, the stock value and profit and loss buttons set the
''' shared flags viewStockValue or viewProfitLoss, so that form can tell which report was asked for.
''' The KeyDown handlers chain the buttons into one ring that the arrow keys move around, and
''' btnMailReports is not part of that ring.
''' </summary>
Public Class ReportMenu

    Private Sub SalesReportViewer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Select runs before the code check so the keyboard ring starts on its first button
        ' whatever the outcome.
        btnSalesRpt.Select()

        code = New MyFunctions().GetCode()

        ' The button is disabled only on an exact match with this one value. Any other result,
        ' including an empty string, leaves mailing enabled as set in the designer.
        If code = "2354211" Then
            btnMailReports.Enabled = False
        End If

    End Sub

    Private Sub btnMailReports_Click(sender As System.Object, e As System.EventArgs) Handles btnMailReports.Click
        SendReports.Show()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Disposing the form closes it and releases its controls.
        Me.Dispose()
    End Sub

    Private Sub btnSalesRpt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSalesRpt.Click
        ReportViewerSales.Show()
    End Sub

    Private Sub btnCreditRpt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCreditRpt.Click
        ReportViewerCredit.Show()
    End Sub

    Private Sub btnStockValue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStockValue.Click
        ' The flag is set before Show, so it is already in place when LoginReport loads. Nothing
        ' in this form clears it again.
        viewStockValue = True
        LoginReport.Show()
    End Sub

    Private Sub btnWarranty_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWarranty.Click
        ReportViewerWarranty.Show()
    End Sub

    Private Sub btnProfitLoss_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnProfitLoss.Click
        ' This flag is separate from viewStockValue, and neither button resets the other's flag.
        viewProfitLoss = True
        LoginReport.Show()
    End Sub

    Private Sub btnPayable_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPayable.Click
        ReportViewerAccounts.Show()
    End Sub

    Private Sub btnReceiveable_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReceiveable.Click
        ' The Receiveable button opens ReportViewerExpenses, so a change to either name must keep
        ' this pairing in mind.
        ReportViewerExpenses.Show()
    End Sub

    Private Sub btnLedger_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLedger.Click
        ReportViewerLedger.Show()
    End Sub

    Private Sub btnInventory_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnInventory.Click
        ReportViewerStock.Show()
    End Sub

    ''' <summary>
    ''' Down and Right move forward one step in the ring and Up and Left move back one. The ring
    ''' runs Sales, Credit, ProfitLoss, Ledger, Payable, Receiveable, Inventory, StockValue,
    ''' Warranty, Close and back to Sales. This first handler has no backward branch, so Up or Left
    ''' on Sales does nothing here.
    ''' </summary>
    Private Sub btnSalesRpt_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles btnSalesRpt.KeyDown
        ' Or evaluates both comparisons every time, which is harmless here because neither side
        ' has side effects.
        If e.KeyCode = Keys.Down Or e.KeyCode = Keys.Right Then
            btnCreditRpt.Select()
        End If
    End Sub

    Private Sub btnCreditRpt_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles btnCreditRpt.KeyDown
        If e.KeyCode = Keys.Down Or e.KeyCode = Keys.Right Then
            btnProfitLoss.Select()
        ElseIf e.KeyCode = Keys.Up Or e.KeyCode = Keys.Left Then
            btnSalesRpt.Select()
        End If
    End Sub

    Private Sub btnProfitLoss_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles btnProfitLoss.KeyDown
        If e.KeyCode = Keys.Down Or e.KeyCode = Keys.Right Then
            btnLedger.Select()
        ElseIf e.KeyCode = Keys.Up Or e.KeyCode = Keys.Left Then
            btnCreditRpt.Select()
        End If
    End Sub

    Private Sub btnLedger_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles btnLedger.KeyDown
        If e.KeyCode = Keys.Down Or e.KeyCode = Keys.Right Then
            btnPayable.Select()
        ElseIf e.KeyCode = Keys.Up Or e.KeyCode = Keys.Left Then
            btnProfitLoss.Select()
        End If
    End Sub

    Private Sub btnPayable_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles btnPayable.KeyDown
        If e.KeyCode = Keys.Down Or e.KeyCode = Keys.Right Then
            btnReceiveable.Select()
        ElseIf e.KeyCode = Keys.Up Or e.KeyCode = Keys.Left Then
            btnLedger.Select()
        End If
    End Sub

    Private Sub btnReceiveable_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles btnReceiveable.KeyDown
        If e.KeyCode = Keys.Down Or e.KeyCode = Keys.Right Then
            btnInventory.Select()
        ElseIf e.KeyCode = Keys.Up Or e.KeyCode = Keys.Left Then
            btnPayable.Select()
        End If
    End Sub

    Private Sub btnInventory_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles btnInventory.KeyDown
        If e.KeyCode = Keys.Down Or e.KeyCode = Keys.Right Then
            btnStockValue.Select()
        ElseIf e.KeyCode = Keys.Up Or e.KeyCode = Keys.Left Then
            btnReceiveable.Select()
        End If
    End Sub

    Private Sub btnStockValue_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles btnStockValue.KeyDown
        If e.KeyCode = Keys.Down Or e.KeyCode = Keys.Right Then
            btnWarranty.Select()
        ElseIf e.KeyCode = Keys.Up Or e.KeyCode = Keys.Left Then
            btnInventory.Select()
        End If
    End Sub

    Private Sub btnWarranty_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles btnWarranty.KeyDown
        If e.KeyCode = Keys.Down Or e.KeyCode = Keys.Right Then
            btnClose.Select()
        ElseIf e.KeyCode = Keys.Up Or e.KeyCode = Keys.Left Then
            btnStockValue.Select()
        End If
    End Sub

    ''' <summary>
    ''' Moving forward from Close wraps back to Sales, which closes the ring. A new button joins it
    ''' only if it gets a handler here and the two handlers next to it are re-pointed.
    ''' </summary>
    Private Sub btnClose_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles btnClose.KeyDown
        If e.KeyCode = Keys.Down Or e.KeyCode = Keys.Right Then
            btnSalesRpt.Select()
        ElseIf e.KeyCode = Keys.Up Or e.KeyCode = Keys.Left Then
            btnWarranty.Select()
        End If
    End Sub
End Class

' Builds sale and purchase ledgers inside a form. Each loader empties a scratch table
' (TempSaleLedger or TempLedger), copies invoice or ledger rows into it through OleDb, then
' refills the matching dataset table that the grid and the report exporter read. General mode
' copies every non-return row. Party mode is started by the Show button or by Enter on the end
' date; it adds an opening-balance row and a running balance for one customer or vendor within a
' date range. Visibility of grid column 6 doubles as the mode flag that the print and export
' handlers read to pick the loader and the report layout. Printing writes a Word file and opens it
' in a process the form keeps, and closing the form shuts that process and deletes the file.
Imports System.IO
Public Class ReportViewerLedger
    ''' <summary>
    ''' Process started by btnPrint_Click to show the printed file, kept so CloseFile can shut it
    ''' when the form closes. It stays Nothing until the first print.
    ''' </summary>
    Private MyProcess As System.Diagnostics.Process
    ''' <summary>
    ''' Empties the scratch table TempSaleLedger. It reads only until a first row is found, then
    ''' issues an Access-style DELETE * for all rows. Errors are shown in a message box and
    ''' swallowed, so callers go on loading into whatever rows remain.
    ''' </summary>
    Private Sub RemoveTempSaleLedger()
        Dim blnRecords As Boolean
        Try
            Dim OleDb_Cmd As New OleDb.OleDbCommand
            Dim OleDb_Con As New OleDb.OleDbConnection(My.Settings.dbRalviNexConnectionString)
            Dim OleDb_Dr As OleDb.OleDbDataReader
            Dim str_Sql As String
            OleDb_Cmd.Connection = OleDb_Con
            OleDb_Con.Open()
            'Following code is to check existance of undeleted records
            str_Sql = "SELECT * FROM TempSaleLedger"
            OleDb_Cmd.CommandText = str_Sql
            OleDb_Dr = OleDb_Cmd.ExecuteReader()
            Do While OleDb_Dr.Read()
                If OleDb_Dr.HasRows Then
                    blnRecords = True
                    Exit Do
                End If
            Loop
            ' The same command object is reused for the DELETE, so its reader is closed first.
            OleDb_Dr.Close()
            'Following code used for deletion
            If blnRecords = True Then
                str_Sql = "DELETE * FROM TempSaleLedger"
                OleDb_Cmd.CommandText = str_Sql
                OleDb_Cmd.ExecuteNonQuery()
            End If
            OleDb_Con.Close()
        Catch ex As Exception
            MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "Ixrodor - Point of Sale")
        End Try
    End Sub
    ''' <summary>
    ''' Same probe-then-delete steps as RemoveTempSaleLedger, applied to the purchase scratch table
    ''' TempLedger.
    ''' </summary>
    Private Sub RemoveTempLedger()
        Dim blnRecords As Boolean
        Try
            Dim OleDb_Cmd As New OleDb.OleDbCommand
            Dim OleDb_Con As New OleDb.OleDbConnection(My.Settings.dbRalviNexConnectionString)
            Dim OleDb_Dr As OleDb.OleDbDataReader
            Dim str_Sql As String
            OleDb_Cmd.Connection = OleDb_Con
            OleDb_Con.Open()
            'Following code is to check existance of undeleted records
            str_Sql = "SELECT * FROM TempLedger"
            OleDb_Cmd.CommandText = str_Sql
            OleDb_Dr = OleDb_Cmd.ExecuteReader()
            Do While OleDb_Dr.Read()
                If OleDb_Dr.HasRows Then
                    blnRecords = True
                    Exit Do
                End If
            Loop
            OleDb_Dr.Close()
            'Following code used for deletion
            If blnRecords = True Then
                str_Sql = "DELETE * FROM TempLedger"
                OleDb_Cmd.CommandText = str_Sql
                OleDb_Cmd.ExecuteNonQuery()
            End If
            OleDb_Con.Close()
        Catch ex As Exception
            MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "Ixrodor - Point of Sale")
        End Try
    End Sub
    ''' <summary>
    ''' Asks the viewer process to close its main window, waits up to 1000 ms for it to exit, then
    ''' releases the handle. Any exception is swallowed, including the one raised when nothing was
    ''' printed and MyProcess is still Nothing.
    ''' </summary>
    Private Sub CloseFile()
        Try
            MyProcess.CloseMainWindow()
            MyProcess.WaitForExit(1000)
            MyProcess.Close()
            MyProcess.Dispose()

        Catch ex As Exception
        Finally
        End Try
    End Sub
    ''' <summary>
    ''' Deletes the first path in PubVar.listReportPath, which is the file btnPrint_Click opened. An
    ''' empty list or a missing file does nothing, and delete errors are swallowed.
    ''' </summary>
    Private Sub DeleteFile()
        Try
            If PubVar.listReportPath.Count > 0 Then
                If IO.File.Exists(PubVar.listReportPath.Item(0)) Then
                    IO.File.Delete(PubVar.listReportPath.Item(0))
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' General sale ledger. Refills TempSaleLedger with every invoice that is not a sale return,
    ''' oldest first, with no running balance, then loads the result into the dataset for the grid.
    ''' </summary>
    Private Sub LoadSaleLedger()
        'load general data
        RemoveTempSaleLedger()
        Dim OleDb_Cmd As New OleDb.OleDbCommand
        Dim OleDb_Cmd1 As New OleDb.OleDbCommand
        Dim OleDb_Con As OleDb.OleDbConnection
        Dim OleDb_Dr As OleDb.OleDbDataReader
        Dim Debit As Double = 0
        Dim Credit As Double = 0
        Dim blnRecords As Boolean
        Dim str_Sql As String
        Try
            OleDb_Con = New OleDb.OleDbConnection(My.Settings.dbRalviNexConnectionString)
            OleDb_Con.Open()
            OleDb_Cmd.Connection = OleDb_Con

            ' Debit is the invoice total less discount and Credit is the cash received. For
            ' example, total 1000, discount 50 and cash 600 give Debit 950 and Credit 600.
            ' Grouping on every selected column folds exact duplicate rows into one.
            str_Sql = "SELECT L1.InvoiceID AS LedgerID, L1.CustomerID, L1.CustomerName, L1.InvoiceDate AS LedDate, L1.Narration, " & _
                        "(L1.TotalAmount - L1.Discount) AS Debit, L1.CashReceived AS Credit " & _
                        "FROM SaleInvoice L1 " & _
                        "WHERE L1.SaleReturn = false " & _
                        "GROUP BY L1.InvoiceID, L1.TotalAmount - L1.Discount, L1.CashReceived, L1.CustomerID, L1.CustomerName, L1.InvoiceDate, L1.Narration " & _
                        "ORDER BY L1.InvoiceDate"
            OleDb_Cmd.CommandText = str_Sql
            OleDb_Dr = OleDb_Cmd.ExecuteReader()
            Do While OleDb_Dr.Read()
                ' Values pass through ToString before conversion. A null field becomes an empty
                ' string, the conversion throws, and the Catch ends the load, keeping the rows
                ' inserted so far.
                Debit = Convert.ToDouble(OleDb_Dr.Item(5).ToString)
                Credit = Convert.ToDouble(OleDb_Dr.Item(6).ToString)
                ' OleDb parameters are positional. The names given to AddWithValue are ignored, so
                ' the order of the Add calls must match the order of the ? marks.
                str_Sql = "INSERT INTO TempSaleLedger (InvoiceID, CustomerID, CustomerName, LedgerDate, Narration, Debit, Credit) VALUES (?, ?, ?, ?, ?, ?, ?)"
                OleDb_Cmd1.CommandText = str_Sql
                OleDb_Cmd1.Connection = OleDb_Con
                OleDb_Cmd1.Parameters.Clear()
                OleDb_Cmd1.Parameters.AddWithValue("@InvoiceID", Convert.ToInt32(OleDb_Dr.Item(0).ToString))
                OleDb_Cmd1.Parameters.AddWithValue("@CustomerID", Convert.ToInt32(OleDb_Dr.Item(1).ToString))
                OleDb_Cmd1.Parameters.AddWithValue("@CustomerName", OleDb_Dr.Item(2).ToString)
                OleDb_Cmd1.Parameters.AddWithValue("@LedgerDate", OleDb_Dr.Item(3).ToString)
                OleDb_Cmd1.Parameters.AddWithValue("@Narration", OleDb_Dr.Item(4).ToString)
                OleDb_Cmd1.Parameters.AddWithValue("@Debit", Debit)
                OleDb_Cmd1.Parameters.AddWithValue("@Credit", Credit)
                OleDb_Cmd1.ExecuteNonQuery()
            Loop
            OleDb_Dr.Close()
            OleDb_Con.Close()
            ' Pulls the finished scratch table into the dataset. TempSaleLedgerBindingSource and
            ' the exporters read DbRalviNexDataSet.TempSaleLedger, not the database directly.
            Me.TempSaleLedgerTableAdapter.Fill(Me.DbRalviNexDataSet.TempSaleLedger)

        Catch ex As Exception
            MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "Ixrodor - Point of Sale")
        End Try
    End Sub
    ''' <summary>
    ''' Party sale ledger for the customer chosen in ComboBox1, between the two date pickers. It
    ''' writes an opening-balance row, then one row per invoice with a running balance.
    ''' </summary>
    Private Sub LoadSaleLedgerByDate()
        'load sale date by date
        RemoveTempSaleLedger()
        Dim OleDb_Cmd1 As New OleDb.OleDbCommand
        Dim OleDb_Cmd2 As New OleDb.OleDbCommand
        Dim OleDb_Con As OleDb.OleDbConnection
        Dim OleDb_Dr As OleDb.OleDbDataReader
        Dim Debit As Double = 0
        Dim Credit As Double = 0
        Dim Balance As Double = 0
        Dim OpeningBalance As Double = 0
        Dim str_Sql As String
        Dim i, Id As Integer
        Dim Flg As String
        Dim blnRecords As Boolean
        Try
            OleDb_Con = New OleDb.OleDbConnection(My.Settings.dbRalviNexConnectionString)
            OleDb_Con.Open()
            OpeningBalance = 0
            ' The cash-sale entry maps to CustomerID 0 and takes the name stored on each invoice.
            ' Any other entry uses the combo's selected CustomerID and the name from the joined
            ' Customers record. Flg is only ever one of these two fixed column names, spliced into
            ' the SQL text.
            If ComboBox1.Text = "- Cash Sale -" Then
                Id = 0
                Flg = "L1.CustomerName"
            Else
                ' Converting SelectedValue relies on the combo being bound with CustomerID as its
                ' value member, which the sale option's CheckedChanged handler sets.
                Id = Convert.ToInt32(ComboBox1.SelectedValue)
                Flg = "Customers.Name"
            End If
            ' The opening balance is the sum of the Balance column over this customer's invoices
            ' dated before the start day. If there are none, no row comes back and OpeningBalance
            ' stays 0.
            str_Sql = "SELECT SUM(Balance) AS Bal FROM SaleInvoice WHERE CustomerID = ? AND InvoiceDate < ? GROUP BY CustomerID"
            OleDb_Cmd1.Connection = OleDb_Con
            OleDb_Cmd1.CommandText = str_Sql
            OleDb_Cmd1.Parameters.Clear()
            OleDb_Cmd1.Parameters.AddWithValue("@CustomerID", Id)
            OleDb_Cmd1.Parameters.Add("@StartDate", OleDb.OleDbType.Date).Value = fldStartDate.Value.Date
            OleDb_Dr = OleDb_Cmd1.ExecuteReader()
            ' The grouped query yields at most one row, so this loop takes its sum once or not at
            ' all.
            Do While OleDb_Dr.Read()
                If OleDb_Dr.HasRows Then
                    OpeningBalance = Convert.ToDouble(OleDb_Dr.Item(0).ToString)
                End If
            Loop
            OleDb_Dr.Close()
            ' The opening row has no invoice, date, debit or credit. Its name is the combo's
            ' display text, and it is inserted before the invoice rows.
            str_Sql = "INSERT INTO TempSaleLedger (CustomerName, CustomerID, Narration, Balance) VALUES(?, ?, 'Opening Balance', ?)"
            OleDb_Cmd1.CommandText = str_Sql
            OleDb_Cmd1.Parameters.Clear()
            OleDb_Cmd1.Parameters.AddWithValue("@CustomerName", ComboBox1.Text)
            OleDb_Cmd1.Parameters.AddWithValue("@CustomerID", Id)
            OleDb_Cmd1.Parameters.AddWithValue("@Balance", OpeningBalance)
            OleDb_Cmd1.ExecuteNonQuery()

            ' Unlike the general query, no SaleReturn filter applies here, so returns inside the
            ' range are included.
            str_Sql = "SELECT L1.InvoiceID AS LedgerID, L1.CustomerID, " & Flg & ", L1.InvoiceDate AS LedDate, L1.Narration, L1.TotalAmount - L1.Discount AS Debit, L1.CashReceived AS Credit FROM SaleInvoice L1 LEFT JOIN Customers ON L1.CustomerID = Customers.CustomerID " & _
                            "WHERE (L1.CustomerID = ?) AND (L1.InvoiceDate >= ?) AND (L1.InvoiceDate < ?) " & _
                            "GROUP BY L1.InvoiceID, L1.TotalAmount - L1.Discount, L1.CashReceived, L1.CustomerID, " & Flg & ", L1.InvoiceDate, L1.Narration ORDER BY L1.InvoiceDate"
            OleDb_Cmd1.CommandText = str_Sql
            OleDb_Cmd1.Parameters.Clear()
            OleDb_Cmd1.Parameters.AddWithValue("@CustomerID", Id)
            OleDb_Cmd1.Parameters.Add("@StartDate", OleDb.OleDbType.Date).Value = fldStartDate.Value.Date
            ' The start bound is midnight of the start date. The end bound is exclusive and one
            ' day past the chosen end date, so invoices at any time of day on the end date are
            ' kept.
            OleDb_Cmd1.Parameters.Add("@EndDate", OleDb.OleDbType.Date).Value = fldEndDate.Value.Date.AddDays(1)
            OleDb_Dr = OleDb_Cmd1.ExecuteReader()
            Do While OleDb_Dr.Read()
                Dim Customer As String = OleDb_Dr.Item(2).ToString
                Debit = Convert.ToDouble(OleDb_Dr.Item(5).ToString)
                Credit = Convert.ToDouble(OleDb_Dr.Item(6).ToString)
                ' The opening balance is added once, on the first invoice, then zeroed. For
                ' example, an opening of 500 and a first row with Debit 200 and Credit 50 give
                ' 650; a second row with Debit 100 and Credit 300 gives 450.
                Balance = Balance + OpeningBalance + Debit - Credit
                OpeningBalance = 0
                str_Sql = "INSERT INTO TempSaleLedger (InvoiceID, CustomerID, CustomerName, LedgerDate, Narration, Debit, Credit, Balance) VALUES (?, ?, ?, ?, ?, ?, ?, ?)"
                OleDb_Cmd2.CommandText = str_Sql
                OleDb_Cmd2.Connection = OleDb_Con
                OleDb_Cmd2.Parameters.Clear()
                OleDb_Cmd2.Parameters.AddWithValue("@InvoiceID", Convert.ToInt32(OleDb_Dr.Item(0).ToString))
                OleDb_Cmd2.Parameters.AddWithValue("@CustomerID", Convert.ToInt32(OleDb_Dr.Item(1).ToString))
                OleDb_Cmd2.Parameters.AddWithValue("@CustomerName", Customer)
                OleDb_Cmd2.Parameters.AddWithValue("@LedgerDate", OleDb_Dr.Item(3).ToString)
                OleDb_Cmd2.Parameters.AddWithValue("@Narration", OleDb_Dr.Item(4).ToString)
                OleDb_Cmd2.Parameters.AddWithValue("@Debit", Debit)
                OleDb_Cmd2.Parameters.AddWithValue("@Credit", Credit)
                OleDb_Cmd2.Parameters.AddWithValue("@Balance", Balance)
                OleDb_Cmd2.ExecuteNonQuery()
                i = i + 1
            Loop
            OleDb_Dr.Close()
            OleDb_Con.Close()
            Me.TempSaleLedgerTableAdapter.Fill(Me.DbRalviNexDataSet.TempSaleLedger)
        Catch ex As Exception
            MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "Ixrodor - Point of Sale")
        End Try
    End Sub
    ''' <summary>
    ''' General purchase ledger. Copies every Ledger row that is not a purchase return into
    ''' TempLedger, oldest first, keeping the stored Debit, Credit and vendor name of each row; no
    ''' balance is computed.
    ''' </summary>
    Private Sub LoadPurchaseLedger()
        'load general data
        RemoveTempLedger()
        Dim OleDb_Cmd As New OleDb.OleDbCommand
        Dim OleDb_Cmd1 As New OleDb.OleDbCommand
        Dim OleDb_Con As OleDb.OleDbConnection
        Dim OleDb_Dr As OleDb.OleDbDataReader
        Dim Debit As Double = 0
        Dim Credit As Double = 0
        Dim blnRecords As Boolean
        Dim str_Sql As String
        Try
            OleDb_Con = New OleDb.OleDbConnection(My.Settings.dbRalviNexConnectionString)
            OleDb_Con.Open()
            OleDb_Cmd.Connection = OleDb_Con
            ' Ledger names its vendor key VenderID while TempLedger uses VendorID. The item
            ' indexes read below follow the order of this SELECT list.
            str_Sql = "SELECT L1.LedgerID, L1.VenderID, L1.VendorName, L1.LedgerDate AS LedDate, L1.Narration, L1.Debit, L1.Credit FROM Ledger AS L1 WHERE L1.PurchaseReturn = false " & _
                            "GROUP BY L1.LedgerID, L1.Debit, L1.Credit, L1.VenderID, L1.VendorName, L1.LedgerDate, L1.Narration " & _
                            "ORDER BY L1.LedgerDate"
            OleDb_Cmd.Connection = OleDb_Con
            OleDb_Cmd.CommandText = str_Sql
            OleDb_Dr = OleDb_Cmd.ExecuteReader()
            Do While OleDb_Dr.Read()
                Debit = Convert.ToDouble(OleDb_Dr.Item(5).ToString)
                Credit = Convert.ToDouble(OleDb_Dr.Item(6).ToString)
                str_Sql = "INSERT INTO TempLedger (LedgerID, VendorID, VendorName, LedgerDate, Narration, Debit, Credit) VALUES (?, ?, ?, ?, ?, ?, ?)"
                OleDb_Cmd1.Connection = OleDb_Con
                OleDb_Cmd1.CommandText = str_Sql
                OleDb_Cmd1.Parameters.Clear()
                OleDb_Cmd1.Parameters.AddWithValue("@LedgerID", Convert.ToInt32(OleDb_Dr.Item(0).ToString))
                OleDb_Cmd1.Parameters.AddWithValue("@VendorID", Convert.ToInt32(OleDb_Dr.Item(1).ToString))
                OleDb_Cmd1.Parameters.AddWithValue("@VendorName", OleDb_Dr.Item(2).ToString)
                OleDb_Cmd1.Parameters.AddWithValue("@LedgerDate", OleDb_Dr.Item(3).ToString)
                OleDb_Cmd1.Parameters.AddWithValue("@Narration", OleDb_Dr.Item(4).ToString)
                OleDb_Cmd1.Parameters.AddWithValue("@Debit", Debit)
                OleDb_Cmd1.Parameters.AddWithValue("@Credit", Credit)
                OleDb_Cmd1.ExecuteNonQuery()
            Loop
            OleDb_Dr.Close()
            OleDb_Con.Close()
            ' Refreshes DbRalviNexDataSet.TempLedger, which TempLedgerBindingSource and the
            ' exporters read.
            Me.TempLedgerTableAdapter.Fill(Me.DbRalviNexDataSet.TempLedger)

        Catch ex As Exception
            MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "Ixrodor - Point of Sale")
        End Try
    End Sub
    ''' <summary>
    ''' Party purchase ledger for the vendor in ComboBox1 over the chosen dates. It uses the same
    ''' opening-row and running-balance steps as LoadSaleLedgerByDate.
    ''' </summary>
    Private Sub LoadPurchaseLedgerByDate()
        'load purchase data by date
        RemoveTempLedger()
        Dim OleDb_Cmd1 As New OleDb.OleDbCommand
        Dim OleDb_Cmd2 As New OleDb.OleDbCommand
        Dim OleDb_Con As OleDb.OleDbConnection
        Dim OleDb_Dr As OleDb.OleDbDataReader
        Dim Debit As Double = 0
        Dim Credit As Double = 0
        Dim Balance As Double = 0
        Dim OpeningBalance As Double = 0
        Dim str_Sql As String
        Dim i, Id As Integer
        Dim Flg As Boolean
        Try
            OleDb_Con = New OleDb.OleDbConnection(My.Settings.dbRalviNexConnectionString)
            OleDb_Con.Open()
            OpeningBalance = 0
            ' The cash-purchase entry maps to VenderID 0. Otherwise the combo's selected value is
            ' the vendor's CID, as bound by the purchase option's handler.
            If ComboBox1.Text = "- Cash Purchase -" Then
                Id = 0
            Else
                Id = Convert.ToInt32(ComboBox1.SelectedValue)
            End If
            ' Unlike the sale side, the opening balance here is Debit minus Credit summed over all
            ' ledger rows before the start day. For example, rows of 300/100 and 50/0 give 250.
            str_Sql = "SELECT SUM(Debit-Credit) AS Bal FROM Ledger WHERE VenderID = ? AND LedgerDate < ? GROUP BY VenderID"
            OleDb_Cmd1.Connection = OleDb_Con
            OleDb_Cmd1.CommandText = str_Sql
            OleDb_Cmd1.Parameters.Clear()
            OleDb_Cmd1.Parameters.AddWithValue("@VenderID", Id)
            OleDb_Cmd1.Parameters.Add("@StartDate", OleDb.OleDbType.Date).Value = fldStartDate.Value.Date
            OleDb_Dr = OleDb_Cmd1.ExecuteReader()
            Do While OleDb_Dr.Read()
                If OleDb_Dr.HasRows Then
                    OpeningBalance = Convert.ToDouble(OleDb_Dr.Item(0).ToString)
                End If
            Loop
            OleDb_Dr.Close()
            str_Sql = "INSERT INTO TempLedger (VendorID, VendorName, Narration, Balance) VALUES(?, ?, 'Opening Balance', ?)"
            OleDb_Cmd1.CommandText = str_Sql
            OleDb_Cmd1.Parameters.Clear()
            OleDb_Cmd1.Parameters.AddWithValue("@VendorID", Id)
            OleDb_Cmd1.Parameters.AddWithValue("@VendorName", ComboBox1.Text)
            OleDb_Cmd1.Parameters.AddWithValue("@Balance", OpeningBalance)
            OleDb_Cmd1.ExecuteNonQuery()

            ' The vendor name comes from VendorInfo.CompanyName through the join on CID, not from
            ' the name stored in Ledger. No PurchaseReturn filter applies.
            str_Sql = "SELECT L1.LedgerID, L1.VenderID, VendorInfo.CompanyName, L1.LedgerDate AS LedDate, " & _
                            " L1.Narration, L1.Debit, L1.Credit FROM Ledger AS L1 LEFT JOIN VendorInfo ON VendorInfo.CID = L1.VenderID " & _
                            "WHERE L1.VenderID = ? AND (L1.LedgerDate >= ? AND L1.LedgerDate < ?) " & _
                            "GROUP BY L1.LedgerID, L1.Debit, L1.Credit, L1.VenderID, VendorInfo.CompanyName, L1.LedgerDate, L1.Narration " & _
                            "ORDER BY L1.LedgerDate"
            OleDb_Cmd1.Connection = OleDb_Con
            OleDb_Cmd1.CommandText = str_Sql
            OleDb_Cmd1.Parameters.Clear()
            OleDb_Cmd1.Parameters.AddWithValue("@VenderID", Id)
            OleDb_Cmd1.Parameters.Add("@StartDate", OleDb.OleDbType.Date).Value = fldStartDate.Value.Date
            ' As on the sale side, the exclusive end bound one day past the end date keeps rows at
            ' any time on that date.
            OleDb_Cmd1.Parameters.Add("@EndDate", OleDb.OleDbType.Date).Value = fldEndDate.Value.Date.AddDays(1)
            OleDb_Dr = OleDb_Cmd1.ExecuteReader()
            Do While OleDb_Dr.Read()
                Debit = Convert.ToDouble(OleDb_Dr.Item(5).ToString)
                Credit = Convert.ToDouble(OleDb_Dr.Item(6).ToString)
                ' The opening balance is folded into the first row's running balance only once,
                ' the same as in the sale ledger.
                Balance = Balance + OpeningBalance + Debit - Credit
                OpeningBalance = 0
                str_Sql = "INSERT INTO TempLedger (LedgerID, VendorID, VendorName, LedgerDate, Narration, Debit, Credit, Balance) VALUES (?, ?, ?, ?, ?, ?, ?, ?)"
                OleDb_Cmd2.Connection = OleDb_Con
                OleDb_Cmd2.CommandText = str_Sql
                OleDb_Cmd2.Parameters.Clear()
                OleDb_Cmd2.Parameters.AddWithValue("@LedgerID", Convert.ToInt32(OleDb_Dr.Item(0).ToString))
                OleDb_Cmd2.Parameters.AddWithValue("@VendorID", Convert.ToInt32(OleDb_Dr.Item(1).ToString))
                OleDb_Cmd2.Parameters.AddWithValue("@VendorName", OleDb_Dr.Item(2).ToString)
                OleDb_Cmd2.Parameters.AddWithValue("@LedgerDate", OleDb_Dr.Item(3).ToString)
                OleDb_Cmd2.Parameters.AddWithValue("@Narration", OleDb_Dr.Item(4).ToString)
                OleDb_Cmd2.Parameters.AddWithValue("@Debit", Debit)
                OleDb_Cmd2.Parameters.AddWithValue("@Credit", Credit)
                OleDb_Cmd2.Parameters.AddWithValue("@Balance", Balance)
                OleDb_Cmd2.ExecuteNonQuery()
                i = i + 1
            Loop
            OleDb_Dr.Close()
            OleDb_Con.Close()
            Me.TempLedgerTableAdapter.Fill(Me.DbRalviNexDataSet.TempLedger)
        Catch ex As Exception
            MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "Ixrodor - Point of Sale")
        End Try
    End Sub
    ''' <summary>
    ''' Party-mode refresh used by the Show button and by Enter on the end date. It picks the loader
    ''' from the checked radio button and shows the combo's text as the ledger title.
    ''' </summary>
    Private Sub ShowLedger()
        If rbtnSaleLedger.Checked = True Then
            RemoveTempSaleLedger()
            LoadSaleLedgerByDate()
        ElseIf rbtnPurchaseLedger.Checked = True Then
            RemoveTempLedger()
            LoadPurchaseLedgerByDate()
        End If
        lblAmount.Text = ComboBox1.Text
    End Sub
    ''' <summary>
    ''' Reloads the general sale ledger so the export reflects the database at click time. It then
    ''' hands the dataset table to ExportReport with the layout name, format, file-dialog filter
    ''' text and extension chosen by the caller.
    ''' </summary>
    Private Sub ExportGeneralSaleLedgerReport(ByVal rdlcName As String, ByVal reportFormat As String, ByVal reportFilter As String, ByVal reportExt As String)
        LoadSaleLedger()
        Dim reportName As String
        Dim reportExporter As New ExportReport
        reportName = "iPOS - General Sale Ledger"
        reportExporter.ExportReportToPdf(DbRalviNexDataSet.TempSaleLedger, reportName, rdlcName, reportFormat, reportFilter, reportExt)
    End Sub
    ''' <summary>
    ''' Same as the general export, but uses the party sale loader, which reads the combo and the
    ''' date pickers again.
    ''' </summary>
    Private Sub ExportPartySaleLedgerReport(ByVal rdlcName As String, ByVal reportFormat As String, ByVal reportFilter As String, ByVal reportExt As String)
        LoadSaleLedgerByDate()
        Dim reportName As String
        Dim reportExporter As New ExportReport
        reportName = "iPOS - Party Sale Ledger"
        reportExporter.ExportReportToPdf(DbRalviNexDataSet.TempSaleLedger, reportName, rdlcName, reportFormat, reportFilter, reportExt)
    End Sub
    ''' <summary>
    ''' Reloads the general purchase ledger and exports DbRalviNexDataSet.TempLedger with the
    ''' caller's layout and format.
    ''' </summary>
    Private Sub ExportGeneralPurchaseLedgerReport(ByVal rdlcName As String, ByVal reportFormat As String, ByVal reportFilter As String, ByVal reportExt As String)
        LoadPurchaseLedger()
        Dim reportName As String
        Dim reportExporter As New ExportReport
        reportName = "iPOS - General Purchase Ledger"
        reportExporter.ExportReportToPdf(DbRalviNexDataSet.TempLedger, reportName, rdlcName, reportFormat, reportFilter, reportExt)
    End Sub
    ''' <summary>
    ''' Uses the party purchase loader, so the current vendor and dates decide the exported rows.
    ''' </summary>
    Private Sub ExportPartyPurchaseLedgerReport(ByVal rdlcName As String, ByVal reportFormat As String, ByVal reportFilter As String, ByVal reportExt As String)
        LoadPurchaseLedgerByDate()
        Dim reportName As String
        Dim reportExporter As New ExportReport
        reportName = "iPOS - Party Purchase Ledger"
        reportExporter.ExportReportToPdf(DbRalviNexDataSet.TempLedger, reportName, rdlcName, reportFormat, reportFilter, reportExt)
    End Sub

    ''' <summary>
    ''' Fills the vendor and customer lists, empties both scratch tables, then focuses the sale
    ''' option; the CheckedChanged handlers do the grid binding. Column 6 starts hidden, which marks
    ''' general mode, and columns 4 to 6 get right-aligned headers.
    ''' </summary>
    Private Sub ReportViewerLedger_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.VendorInfoTableAdapter.Fill(Me.DbRalviNexDataSet.VendorInfo)
        RemoveTempSaleLedger()
        RemoveTempLedger()
        Me.CustomersTableAdapter.Fill(Me.DbRalviNexDataSet.Customers)
        Me.rbtnSaleLedger.Select()
        dgvLedger.Columns(6).Visible = False
        For i As Integer = 4 To 6
            dgvLedger.Columns(i).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
            dgvLedger.Columns(i).HeaderCell.Style.Padding = New Padding(0, 0, 0, 0)
        Next
    End Sub

    ''' <summary>
    ''' Shuts the viewer process first, so the delete is only attempted after the viewer has had up
    ''' to a second to exit.
    ''' </summary>
    Private Sub ReportViewerLedger_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Me.Dispose()
        CloseFile()
        DeleteFile()
    End Sub

    Private Sub btnShowLedger_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShowLedger.Click
        ShowLedger()
        ' Showing column 6 switches print and export to party mode. Enter on the end date runs
        ' ShowLedger without this step, so the mode stays as it was.
        dgvLedger.Columns(6).Visible = True
    End Sub

    ''' <summary>
    ''' Returns to general mode. Both pickers are set to now, column 6 is hidden, the title goes
    ''' back to General, and the general ledger of the checked side is reloaded.
    ''' </summary>
    Private Sub btnReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReset.Click
        fldStartDate.Text = DateTime.Now.ToString
        fldEndDate.Text = DateTime.Now.ToString
        dgvLedger.Columns(6).Visible = False
        lblAmount.Text = "General"
        If rbtnSaleLedger.Checked = True Then
            LoadSaleLedger()
        ElseIf rbtnPurchaseLedger.Checked = True Then
            LoadPurchaseLedger()
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Dispose()
        CloseFile()
        DeleteFile()
    End Sub

    ''' <summary>
    ''' CheckedChanged fires on both radio buttons when the choice moves, including once for the
    ''' button being cleared. The Checked test keeps only the newly chosen side's work.
    ''' </summary>
    Private Sub rbtnSaleLedger_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbtnSaleLedger.CheckedChanged
        If rbtnSaleLedger.Checked = True Then
            ComboBox1.DataSource = CustomersBindingSource
            ComboBox1.DisplayMember = "Name"
            ComboBox1.ValueMember = "CustomerID"
            Label1.Text = "Customer"
            grpBoxSrchInv.Text = "Select Customer and Date"
            LoadSaleLedger()
            dgvLedger.DataSource = TempSaleLedgerBindingSource
            If dgvLedger.RowCount > 0 Then
                ' Renaming these columns raises ColumnDataPropertyNameChanged, whose handler
                ' rebinds the grid. The renames only happen when the grid has rows.
                dgvLedger.Columns(0).DataPropertyName = "CustomerID"
                dgvLedger.Columns(1).DataPropertyName = "CustomerName"
                dgvLedger.Columns(6).Visible = False
            End If
            lblHead.Text = "Sale Ledger -"
            lblAmount.Text = "General"
            ' lblAmount sits after lblHead; its x position is set for the shorter sale heading
            ' here and the longer purchase heading below.
            lblAmount.Location = New Point(113, 92)
        End If
    End Sub

    Private Sub rbtnPurchaseLedger_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbtnPurchaseLedger.CheckedChanged
        If rbtnPurchaseLedger.Checked = True Then
            ComboBox1.DataSource = VendorInfoBindingSource
            ComboBox1.DisplayMember = "CompanyName"
            ComboBox1.ValueMember = "CID"
            Label1.Text = "Vendor"
            grpBoxSrchInv.Text = "Select Vendor and Date"
            LoadPurchaseLedger()
            dgvLedger.DataSource = TempLedgerBindingSource
            If dgvLedger.RowCount > 0 Then
                dgvLedger.Columns(0).DataPropertyName = "VendorID"
                dgvLedger.Columns(1).DataPropertyName = "VendorName"
                dgvLedger.Columns(6).Visible = False
            End If
            lblHead.Text = "Purchase Ledger -"
            lblAmount.Text = "General"
            lblAmount.Location = New Point(148, 92)
        End If
    End Sub

    ''' <summary>
    ''' Prints by writing a Word file for the current mode and opening it. PubVar.listReportPath is
    ''' cleared first so that, after PrintReport, index 0 names the file to open; if the list stays
    ''' empty, the lookup at the end throws.
    ''' </summary>
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        If dgvLedger.RowCount = 0 Then
            MsgBox("No data available! Cannot generate report", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Ixrodor - Point of Sale")
            Exit Sub
        End If
        Dim reportName As String
        Dim reportExporter As New ExportReport
        PubVar.listReportPath.Clear()
        ' Column 6 visible means party mode, set by the Show button; hidden means general mode.
        If dgvLedger.Columns(6).Visible = True Then
            If rbtnPurchaseLedger.Checked = True Then
                LoadPurchaseLedgerByDate()
                reportName = "iPOS - Party Purchase Ledger"
                ' Party printing uses the vendor and customer layouts; the general branches below
                ' use the plain ledger layouts.
                reportExporter.PrintReport(DbRalviNexDataSet.TempLedger, reportName, "LedgerPurchaseVendorReport", "Word", "MS Word Document", ".doc")
            Else
                LoadSaleLedgerByDate()
                reportName = "iPOS - Party Sale Ledger"
                reportExporter.PrintReport(DbRalviNexDataSet.TempSaleLedger, reportName, "LedgerSaleCustomerReport", "Word", "MS Word Document", ".doc")
            End If
        Else
            If rbtnPurchaseLedger.Checked = True Then
                LoadPurchaseLedger()
                reportName = "iPOS - General Purchase Ledger"
                reportExporter.PrintReport(DbRalviNexDataSet.TempLedger, reportName, "LedgerPurchaseReport", "Word", "MS Word Document", ".doc")
            Else
                LoadSaleLedger()
                reportName = "iPOS - General Sale Ledger"
                reportExporter.PrintReport(DbRalviNexDataSet.TempSaleLedger, reportName, "LedgerSaleReport", "Word", "MS Word Document", ".doc")
            End If
        End If

        ' Only one viewer process is tracked. The earlier handle is released before a new one
        ' replaces it, so CloseFile acts on the latest print only.
        If MyProcess IsNot Nothing Then MyProcess.Dispose()
        MyProcess = New Process
        MyProcess.StartInfo.CreateNoWindow = False
        ' The open verb has the shell start whatever program is associated with the file's
        ' extension.
        MyProcess.StartInfo.Verb = "open"
        MyProcess.StartInfo.FileName = PubVar.listReportPath(0)
        MyProcess.Start()
    End Sub

    ''' <summary>
    ''' Uses the same mode and side selection as printing, but exports to Excel format with an .xls
    ''' extension through the Export helpers, which reload the data first.
    ''' </summary>
    Private Sub btnToExcel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnToExcel.Click
        If dgvLedger.RowCount = 0 Then
            MsgBox("No data available! Cannot generate report", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Ixrodor - Point of Sale")
            Exit Sub
        End If
        If dgvLedger.Columns(6).Visible = True Then
            If rbtnPurchaseLedger.Checked = True Then
                ExportPartyPurchaseLedgerReport("LedgerPurchaseVendorReport", "Excel", "MS Excel Worksheet", ".xls")
            Else
                ExportPartySaleLedgerReport("LedgerSaleCustomerReport", "Excel", "MS Excel Worksheet", ".xls")
            End If
        Else
            If rbtnPurchaseLedger.Checked = True Then
                ExportGeneralPurchaseLedgerReport("LedgerPurchaseReport", "Excel", "MS Excel Worksheet", ".xls")
            Else
                ExportGeneralSaleLedgerReport("LedgerSaleReport", "Excel", "MS Excel Worksheet", ".xls")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same selection as the Excel export, with Word format and a .doc extension.
    ''' </summary>
    Private Sub btnToWord_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnToWord.Click
        If dgvLedger.RowCount = 0 Then
            MsgBox("No data available! Cannot generate report", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Ixrodor - Point of Sale")
            Exit Sub
        End If
        If dgvLedger.Columns(6).Visible = True Then
            If rbtnPurchaseLedger.Checked = True Then
                ExportPartyPurchaseLedgerReport("LedgerPurchaseVendorReport", "Word", "MS Word Document", ".doc")
            Else
                ExportPartySaleLedgerReport("LedgerSaleCustomerReport", "Word", "MS Word Document", ".doc")
            End If
        Else
            If rbtnPurchaseLedger.Checked = True Then
                ExportGeneralPurchaseLedgerReport("LedgerPurchaseReport", "Word", "MS Word Document", ".doc")
            Else
                ExportGeneralSaleLedgerReport("LedgerSaleReport", "Word", "MS Word Document", ".doc")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same selection again, with PDF format and a .pdf extension.
    ''' </summary>
    Private Sub btnToPdf_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnToPdf.Click
        If dgvLedger.RowCount = 0 Then
            MsgBox("No data available! Cannot generate report", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Ixrodor - Point of Sale")
            Exit Sub
        End If
        If dgvLedger.Columns(6).Visible = True Then
            If rbtnPurchaseLedger.Checked = True Then
                ExportPartyPurchaseLedgerReport("LedgerPurchaseVendorReport", "PDF", "PDF Document", ".pdf")
            Else
                ExportPartySaleLedgerReport("LedgerSaleCustomerReport", "PDF", "PDF Document", ".pdf")
            End If
        Else
            If rbtnPurchaseLedger.Checked = True Then
                ExportGeneralPurchaseLedgerReport("LedgerPurchaseReport", "PDF", "PDF Document", ".pdf")
            Else
                ExportGeneralSaleLedgerReport("LedgerSaleReport", "PDF", "PDF Document", ".pdf")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Keyboard path across the filter row: Enter moves to the combo box and Right arrow moves to
    ''' the purchase option.
    ''' </summary>
    Private Sub rbtnSaleLedger_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles rbtnSaleLedger.KeyDown
        If e.KeyCode = Keys.Enter Then
            ComboBox1.Select()
        ElseIf e.KeyCode = Keys.Right Then
            rbtnPurchaseLedger.Select()
        End If
    End Sub

    ''' <summary>
    ''' Enter or Right moves on to the combo box, and Left returns to the sale option.
    ''' </summary>
    Private Sub rbtnPurchaseLedger_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles rbtnPurchaseLedger.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            ComboBox1.Select()
        ElseIf e.KeyCode = Keys.Left Then
            rbtnSaleLedger.Select()
        End If
    End Sub

    ''' <summary>
    ''' Left from the combo always goes to the purchase option, whichever side is checked.
    ''' </summary>
    Private Sub ComboBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ComboBox1.KeyDown
        If e.KeyCode = Keys.Right Then
            fldStartDate.Select()
        ElseIf e.KeyCode = Keys.Left Then
            rbtnPurchaseLedger.Select()
        End If
    End Sub

    ''' <summary>
    ''' Enter moves on to the end date, and Up returns to the combo box.
    ''' </summary>
    Private Sub fldStartDate_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles fldStartDate.KeyDown
        If e.KeyCode = Keys.Enter Then
            fldEndDate.Select()
        ElseIf e.KeyCode = Keys.Up Then
            ComboBox1.Select()
        End If
    End Sub

    ''' <summary>
    ''' Enter on the end date runs the party-mode refresh directly.
    ''' </summary>
    Private Sub fldEndDate_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles fldEndDate.KeyDown
        If e.KeyCode = Keys.Enter Then
            ShowLedger()
        ElseIf e.KeyCode = Keys.Up Then
            fldStartDate.Select()
        End If
    End Sub
    ' The views rename the bound columns after binding; Mono's grid rebinds only when its DataSource is set.
    Private Sub dgvLedger_ColumnDataPropertyNameChanged(sender As Object, e As DataGridViewColumnEventArgs) Handles dgvLedger.ColumnDataPropertyNameChanged
        Dim source As Object = dgvLedger.DataSource
        ' Clearing the source first makes the next assignment a change the grid acts on, so it
        ' rebuilds the binding with the renamed properties.
        dgvLedger.DataSource = Nothing
        dgvLedger.DataSource = source
    End Sub
End Class

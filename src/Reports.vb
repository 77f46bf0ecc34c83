' Rebuilds three scratch tables (TempPayable, TempReceiveable and temProfitLoss) from sale
' invoices, the vendor ledger, product sales joined to order purchase prices, and expenses. Each
' Make method first empties its table with a Remove helper, then opens its own connection. On that
' connection it reads grouped totals through one command and inserts rows through a second
' command. The payable and receivable builders run the same two balance queries but keep opposite
' signs, so a nonzero balance lands in exactly one of the two tables and a zero balance in
' neither. The profit builders compute sales profit per month or per day and subtract the expenses
' dated in the same period.
Imports System.Data.OleDb
Public Class Reports
    ''' <summary>
    ''' Empties TempPayable with no error handling, so any database exception propagates to
    ''' MakePayableAmountReport before a report row is written.
    ''' </summary>
    Private Sub RemoveTempPayable()
        Dim cmd As New OleDbCommand
        Dim con As New OleDbConnection(My.Settings.dbRalviNexConnectionString)
        con.Open()
        cmd.Connection = con
        Dim myCmd As String = "DELETE * FROM TempPayable"

        cmd.CommandText = myCmd
        cmd.ExecuteNonQuery()
        con.Close()
    End Sub

    ''' <summary>
    ''' Same unconditional clear as RemoveTempPayable, for TempReceiveable.
    ''' </summary>
    Private Sub RemoveTempReceiveable()
        Dim cmd As New OleDbCommand
        Dim con As New OleDbConnection(My.Settings.dbRalviNexConnectionString)
        con.Open()
        cmd.Connection = con
        Dim myCmd As String = "DELETE * FROM TempReceiveable"

        cmd.CommandText = myCmd
        cmd.ExecuteNonQuery()
        con.Close()
    End Sub

    ''' <summary>
    ''' Unlike the other two helpers, this one deletes only after finding a row and shows any
    ''' exception in a message box instead of throwing, so the profit builders carry on even if
    ''' clearing fails.
    ''' </summary>
    Sub RemoveTempProfit()
        Try
            Dim cmd As New OleDbCommand
            Dim con As New OleDbConnection(My.Settings.dbRalviNexConnectionString)
            cmd.Connection = con
            con.Open()
            Dim temp_profit_exist As Boolean
            Dim myCmd As String = "SELECT * FROM temProfitLoss"
            cmd.CommandText = myCmd

            Dim reader_profit_temp As OleDbDataReader = cmd.ExecuteReader()
            ' The loop stops at the first row it reads, and reaching the body already proves that
            ' a row exists.
            Do While reader_profit_temp.Read
                If reader_profit_temp.HasRows Then
                    temp_profit_exist = True
                    Exit Do
                End If
            Loop
            reader_profit_temp.Close()
            If temp_profit_exist = True Then
                myCmd = "DELETE * FROM temProfitLoss"
                cmd.CommandText = myCmd
                cmd.ExecuteNonQuery()
            End If
            con.Close()

        Catch ex As Exception
            MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "Ixrodor - Point of Sale")
        End Try

    End Sub
    ''' <summary>
    ''' Fills TempPayable with customers whose cash received exceeds their discounted invoice total
    ''' and with vendors whose ledger Debit minus Credit is positive, keeping each sign as computed.
    ''' </summary>
    Sub MakePayableAmountReport()
        RemoveTempPayable()
        Dim amount As Double

        Dim cmd As New OleDbCommand
        Dim cmd2 As New OleDbCommand
        amount = 0.0

        Using con As New OleDbConnection(My.Settings.dbRalviNexConnectionString)
        con.Open()
        cmd.Connection = con
        Dim myCmd As String
        ' Per customer, net billed minus cash received: invoices of 500 and 300 with 20 discount
        ' and 900 cash give 780 - 900 = -120.
        myCmd = "SELECT SaleInvoice.CustomerID, SaleInvoice.CustomerName, Sum(SaleInvoice.TotalAmount-SaleInvoice.Discount)-Sum(SaleInvoice.CashReceived) AS Receiveable " & _
                " FROM(SaleInvoice)" & _
                " GROUP BY SaleInvoice.CustomerID, SaleInvoice.CustomerName"
        cmd.CommandText = myCmd
        Dim reader As OleDbDataReader = cmd.ExecuteReader()
        Do While (reader.Read())

            amount = Convert.ToDouble(reader(2).ToString())
            ' Only strictly negative customer balances qualify, so the -120 above is inserted as
            ' -120 and zero is skipped.
            If amount < 0 Then
                myCmd = "INSERT INTO TempPayable (PartyID, PartyName, AmountRem) VALUES (?, ?, ?)"
                ' cmd2 reuses the open connection while reader is still reading, and its
                ' parameters are cleared on every row because the same command object is reused;
                ' OleDb binds by position, so the order of the Add calls must match the ?
                ' placeholders.
                cmd2.Connection = con
                cmd2.CommandText = myCmd
                cmd2.Parameters.Clear()
                cmd2.Parameters.AddWithValue("@PartyID", reader(0))
                cmd2.Parameters.AddWithValue("@PartyName", reader(1).ToString())
                cmd2.Parameters.AddWithValue("@AmountRem", amount)
                cmd2.ExecuteNonQuery()
            End If

        Loop

        ' The reader must be closed before cmd runs the ledger query on the same connection.
        reader.Close()

        ' Vendor balance per VenderID and VendorName pair; a vendor with two different names in
        ' the ledger yields two rows.
        myCmd = "SELECT Ledger.VenderID, Ledger.VendorName, SUM(Debit-Credit) AS Payable" & _
                " FROM(Ledger)" & _
                " GROUP BY Ledger.VenderID, Ledger.VendorName"

        cmd.CommandText = myCmd
        reader = cmd.ExecuteReader()
        Do While reader.Read
            amount = Convert.ToDouble(reader(2).ToString())
            ' Debit 1000 and Credit 400 give 600, which is stored; zero and negative vendor
            ' balances go to the receivable table instead.
            If amount > 0 Then
                myCmd = "INSERT INTO TempPayable (PartyID, PartyName, AmountRem) VALUES (?, ?, ?)"
                cmd2.Connection = con
                cmd2.CommandText = myCmd
                cmd2.Parameters.Clear()
                cmd2.Parameters.AddWithValue("@PartyID", reader(0))
                cmd2.Parameters.AddWithValue("@PartyName", reader(1).ToString())
                cmd2.Parameters.AddWithValue("@AmountRem", amount)
                cmd2.ExecuteNonQuery()
            End If

        Loop
        reader.Close()
        con.Close()
        End Using
    End Sub

    ''' <summary>
    ''' Mirror of MakePayableAmountReport writing to TempReceiveable: it keeps customers with a
    ''' positive invoice balance and vendors with a negative ledger balance.
    ''' </summary>
    Sub MakeReceivableAmountReport()
        RemoveTempReceiveable()

        Dim amount As Double

        Dim cmd As New OleDbCommand
        Dim cmd2 As New OleDbCommand
        amount = 0.0

        Dim con As New OleDbConnection(My.Settings.dbRalviNexConnectionString)
        con.Open()
        cmd.Connection = con
        Dim myCmd As String

        myCmd = "SELECT SaleInvoice.CustomerID, SaleInvoice.CustomerName, Sum(SaleInvoice.TotalAmount-SaleInvoice.Discount)-Sum(SaleInvoice.CashReceived) AS Receiveable " & _
                " FROM(SaleInvoice)" & _
                " GROUP BY SaleInvoice.CustomerID, SaleInvoice.CustomerName"

        cmd.CommandText = myCmd

        Dim reader As OleDbDataReader = cmd.ExecuteReader()
        Do While (reader.Read())

            amount = Convert.ToDouble(reader(2).ToString())
            ' Invoices netting 780 with 500 cash received give 280, which is inserted as a
            ' positive amount.
            If amount > 0 Then
                myCmd = "INSERT INTO TempReceiveable (PartyID, PartyName, AmountRem) VALUES (?, ?, ?)"
                cmd2.Connection = con
                cmd2.CommandText = myCmd
                cmd2.Parameters.Clear()
                cmd2.Parameters.AddWithValue("@PartyID", reader(0))
                cmd2.Parameters.AddWithValue("@PartyName", reader(1).ToString())
                cmd2.Parameters.AddWithValue("@AmountRem", amount)
                cmd2.ExecuteNonQuery()
            End If

        Loop

        reader.Close()

        myCmd = "SELECT Ledger.VenderID, Ledger.VendorName, SUM(Debit-Credit) AS Payable" & _
                " FROM(Ledger)" & _
                " GROUP BY Ledger.VenderID, Ledger.VendorName"

        cmd.CommandText = myCmd
        reader = cmd.ExecuteReader()
        Do While reader.Read
            amount = Convert.ToDouble(reader(2).ToString())
            ' Debit 200 and Credit 500 give -300, which is stored negative.
            If amount < 0 Then
                myCmd = "INSERT INTO TempReceiveable (PartyID, PartyName, AmountRem) VALUES (?, ?, ?)"
                cmd2.Connection = con
                cmd2.CommandText = myCmd
                cmd2.Parameters.Clear()
                cmd2.Parameters.AddWithValue("@PartyID", reader(0))
                cmd2.Parameters.AddWithValue("@PartyName", reader(1).ToString())
                cmd2.Parameters.AddWithValue("@AmountRem", amount)
                cmd2.ExecuteNonQuery()
            End If
        Loop
        reader.Close()
        con.Close()
    End Sub

    ''' <summary>
    ''' Writes one temProfitLoss row per month of the given year that has sales, holding sales
    ''' profit, that month's expenses and their difference; a month with expenses but no sales gets
    ''' no row.
    ''' </summary>
    Sub MakeProfitReportYearly(ByVal year As String)
        RemoveTempProfit()
        Try
            Dim cmd2, cmd As OleDbCommand
            Using con As New OleDbConnection(My.Settings.dbRalviNexConnectionString)
            Dim reader, readerExpense As OleDbDataReader

            Dim amount, amountExpense, prRemaining As Double
            amount = 0 : amountExpense = 0 : prRemaining = 0


            ' Line profit is (SalePrice - PurchasePrice) * Quantity using the order's purchase
            ' price. Sorting is by month name, so rows come out alphabetically descending
            ' (September before May), not in calendar order.
            Dim myCmd As String = "SELECT SUM((BridgeProductInvoice.SalePrice*BridgeProductInvoice.Quantity)-(Orders.PurchasePrice*BridgeProductInvoice.Quantity)) AS Profit, FORMAT(BridgeProductInvoice.SaleDate, 'mmmm') AS [Month] FROM (BridgeProductInvoice INNER JOIN Orders ON BridgeProductInvoice.OrderID = Orders.OrderID) WHERE (DATEPART('yyyy', BridgeProductInvoice.SaleDate) = @Year) GROUP BY FORMAT(BridgeProductInvoice.SaleDate, 'yyyy'), FORMAT(BridgeProductInvoice.SaleDate, 'mmmm') ORDER BY FORMAT(BridgeProductInvoice.SaleDate, 'mmmm') DESC"

            Dim prMonth As String

            con.Open()
            cmd = New OleDbCommand(myCmd, con)
            cmd.Parameters.AddWithValue("@Year", year)

            reader = cmd.ExecuteReader()
            Do While reader.Read
                amount = Convert.ToDouble(reader(0).ToString())
                prMonth = reader(1).ToString()


                ' Grouping by ExDate returns one sum per distinct expense date in that month, so
                ' the loop below adds them up. The month and year strings must match FORMAT's
                ' output exactly.
                myCmd = "SELECT SUM(Amount) AS Ex FROM Expenses WHERE FORMAT(ExDate, 'mmmm') = ? AND FORMAT(ExDate, 'yyyy') = ? GROUP BY ExDate ORDER BY ExDate"
                cmd2 = New OleDbCommand(myCmd, con)
                cmd2.Parameters.AddWithValue("@Month", prMonth)
                cmd2.Parameters.AddWithValue("@Year", year)

                readerExpense = cmd2.ExecuteReader()
                Do While readerExpense.Read
                    ' Expenses of 100 on the 3rd and 50 on the 17th accumulate to 150.
                    amountExpense += Convert.ToDouble(readerExpense(0).ToString())
                Loop
                readerExpense.Close()

                ' A sales profit of 900 less 150 in expenses stores a FinalProfit of 750.
                prRemaining = amount - amountExpense
                myCmd = "INSERT INTO temProfitLoss (ProfitMonth, SalesProfit, Expenses, FinalProfit) VALUES (?, ?, ?, ?)"
                cmd2 = New OleDbCommand(myCmd, con)
                cmd2.Parameters.AddWithValue("@ProfitMonth", prMonth)
                cmd2.Parameters.AddWithValue("@SalesProfit", amount)
                cmd2.Parameters.AddWithValue("@Expenses", amountExpense)
                cmd2.Parameters.AddWithValue("@FinalProfit", prRemaining)
                cmd2.ExecuteNonQuery()

                ' The reset is required because amountExpense accumulates with +=; without it each
                ' month would also carry every earlier month's expenses.
                amountExpense = 0

            Loop
            reader.Close()


            con.Close()
            End Using
        Catch ex As Exception
            MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "Ixrodor - Point of Sale")
        End Try

    End Sub


    ''' <summary>
    ''' Day-level breakdown of one month. It writes a row for each day with sales, then a row for
    ''' each day that has expenses but no sales; prMonth must be a full month name as FORMAT 'mmmm'
    ''' produces it.
    ''' </summary>
    Sub MakeProfitReportMonthly(ByVal year As String, ByVal prMonth As String)
        RemoveTempProfit()
        Try
            Dim Day As String
            Dim saleMonth As String = prMonth
            Dim cmd, cmd2 As OleDbCommand
            Using con As New OleDbConnection(My.Settings.dbRalviNexConnectionString)
            Dim reader, readerExpense As OleDbDataReader

            Dim amount, amountExpense, prRemaining As Double
            amount = 0 : amountExpense = 0 : prRemaining = 0
            ' These are parallel lists: DayListExpense(i) is a two-digit day and ExpenseAmount(i)
            ' is its total, so any removal must hit the same index in both.
            Dim DayListExpense As New List(Of String)
            Dim ExpenseAmount As New List(Of Double)

            ' Grouping by FORMAT 'dd' gives each day once as strings such as "05", the same form
            ' the sales query returns, so Contains can match them.
            Dim myCmd As String = "SELECT SUM(Amount) AS Ex, FORMAT(ExDate, 'dd') AS [Day] FROM Expenses WHERE FORMAT(ExDate, 'mmmm') = ? AND FORMAT(ExDate, 'yyyy') = ? GROUP BY FORMAT(ExDate, 'dd') "

            con.Open()
            cmd = New OleDbCommand(myCmd, con)
            cmd.Parameters.AddWithValue("@Month", prMonth)
            cmd.Parameters.AddWithValue("@Year", year)

            readerExpense = cmd.ExecuteReader()
            Do While readerExpense.Read
                ExpenseAmount.Add(Convert.ToDouble(readerExpense(0).ToString()))
                DayListExpense.Add(readerExpense(1).ToString())

            Loop
            readerExpense.Close()

            myCmd = "SELECT SUM((BridgeProductInvoice.SalePrice*BridgeProductInvoice.Quantity)-(Orders.PurchasePrice*BridgeProductInvoice.Quantity)) AS Profit, FORMAT(BridgeProductInvoice.SaleDate, 'mmmm'), FORMAT(BridgeProductInvoice.SaleDate, 'dd') FROM (BridgeProductInvoice INNER JOIN Orders ON BridgeProductInvoice.OrderID = Orders.OrderID) WHERE (DATEPART('yyyy', BridgeProductInvoice.SaleDate) = ?) AND (FORMAT(BridgeProductInvoice.SaleDate, 'mmmm') = ?) GROUP BY FORMAT(BridgeProductInvoice.SaleDate, 'yyyy'), FORMAT(BridgeProductInvoice.SaleDate, 'mmmm'), FORMAT(BridgeProductInvoice.SaleDate, 'dd') ORDER BY FORMAT(BridgeProductInvoice.SaleDate, 'dd')"

            cmd.CommandText = myCmd
            ' The command is reused, so the old parameters are cleared and re-added as year then
            ' month to match the placeholder order.
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@Year", year)
            cmd.Parameters.AddWithValue("@Month", prMonth)

            reader = cmd.ExecuteReader()
            Do While reader.Read
                amount = Convert.ToDouble(reader(0).ToString())
                saleMonth = reader(1).ToString()
                Day = reader(2).ToString()

                ' Removing days that have sales leaves only expense-only days for the loop at the
                ' end; the expenses of sale days are queried again below.
                If DayListExpense.Contains(Day) Then
                    Dim dayIndex As Integer = DayListExpense.IndexOf(Day)
                    DayListExpense.RemoveAt(dayIndex)
                    ExpenseAmount.RemoveAt(dayIndex)
                End If

                ' This second query repeats the per-day expense total for a day that has sales,
                ' summing each matching ExDate group.
                myCmd = "SELECT SUM(Amount) AS Ex FROM Expenses WHERE FORMAT(ExDate, 'dd') = ? AND FORMAT(ExDate, 'mmmm') = ? AND FORMAT(ExDate, 'yyyy') = ? GROUP BY ExDate ORDER BY ExDate"
                cmd2 = New OleDbCommand(myCmd, con)
                cmd2.Parameters.AddWithValue("@Day", Day)
                cmd2.Parameters.AddWithValue("@Month", saleMonth)
                cmd2.Parameters.AddWithValue("@Year", year)

                readerExpense = cmd2.ExecuteReader()
                Do While readerExpense.Read
                    amountExpense += Convert.ToDouble(readerExpense(0).ToString())
                Loop
                readerExpense.Close()
                ' A sales profit of 200 on day "05" with 80 in expenses gives 120.
                prRemaining = amount - amountExpense
                myCmd = "INSERT INTO temProfitLoss (ProfitMonth, SalesProfit, Expenses, FinalProfit, ProfitDay) VALUES (?, ?, ?, ?, ?)"
                cmd2 = New OleDbCommand(myCmd, con)
                cmd2.Parameters.AddWithValue("@ProfitMonth", saleMonth)
                cmd2.Parameters.AddWithValue("@SalesProfit", amount)
                cmd2.Parameters.AddWithValue("@Expenses", amountExpense)
                cmd2.Parameters.AddWithValue("@FinalProfit", prRemaining)
                cmd2.Parameters.AddWithValue("@ProfitDay", Day)
                cmd2.ExecuteNonQuery()

                ' Reset so the next day's += starts from zero.
                amountExpense = 0
            Loop
            'Expenses for that day, that are not in Invoices
            For i As Integer = 0 To DayListExpense.Count - 1
                ' SalesProfit is the literal 0 and FinalProfit is the negated expense, so 45 spent
                ' on day "12" gives -45; saleMonth holds the requested month whether or not any
                ' sales rows were read.
                myCmd = "INSERT INTO temProfitLoss (ProfitMonth, SalesProfit, Expenses, FinalProfit, ProfitDay) VALUES (?, 0, ?, ?, ?)"
                cmd2 = New OleDbCommand(myCmd, con)
                cmd2.Parameters.AddWithValue("@ProfitMonth", saleMonth)
                cmd2.Parameters.AddWithValue("@Expenses", ExpenseAmount(i))
                cmd2.Parameters.AddWithValue("@FinalProfit", 0 - ExpenseAmount(i))
                cmd2.Parameters.AddWithValue("@ProfitDay", DayListExpense(i))
                cmd2.ExecuteNonQuery()
            Next
            ' The sales reader stays open through the leftover inserts and is closed only after
            ' them.
            reader.Close()
            con.Close()
            End Using
        Catch ex As Exception
            MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "Ixrodor - Point of Sale")
        End Try


    End Sub
End Class

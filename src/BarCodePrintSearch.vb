' Lets a user pick a product ID, view its detail rows in a grid, and write barcode records into
' the Barcode table through OleDb. Choosing a product or a grid row runs SearchProduct, which
' checks ProductIdentity for serial numbers and sets isSerialized, locking the quantity box when
' any exist. btnGenBarCode_Click reads that flag to choose between one barcode per unsold serial
' and a set number of barcodes for the current row, after first emptying the Barcode table, and
' then shows BarCodeRV. Closing the form deletes the files listed in PubVar.listBarcodePath. The
' Enter and Up keys move focus in a loop: combo box, grid, quantity box, generate button, then
' back to the combo box.
Imports System.Data.OleDb
Imports System.IO

Public Class BarCodePrintSearch
    ''' <summary>
    ''' Last company name read by GetCompanyName; it keeps its earlier value when a query finds no
    ''' row or fails.
    ''' </summary>
    Dim compName As String
    ''' <summary>
    ''' Set by SearchProduct for the row last looked up and read by btnGenBarCode_Click, so a row
    ''' must be looked up before generating; it is set to False before the lookup starts, so it
    ''' stays False if that lookup throws.
    ''' </summary>
    Dim isSerialized As Boolean
    ''' <summary>
    ''' True once RemoveBarcodes has seen a row in Barcode; it decides whether the DELETE runs.
    ''' </summary>
    Dim barcodesPresent As Boolean

#Region "subs"
    ''' <summary>
    ''' Reads CompanyName from CompanyInfo; with several rows the last one read wins. Errors are
    ''' shown in a message box and the cached value is returned instead.
    ''' </summary>
    Public Function GetCompanyName() As String
        Try
            With New OleDbCommand
                Dim OleDBConn As New OleDbConnection(My.Settings.dbRalviNexConnectionString)
                OleDBConn.Open()
                .Connection = OleDBConn

                Dim dr As OleDbDataReader
                Dim sql As String

                sql = "SELECT CompanyName FROM CompanyInfo"

                .CommandText = sql
                dr = .ExecuteReader

                While dr.Read
                    compName = dr(0).ToString()
                End While
                dr.Close()
                OleDBConn.Close()
            End With
        Catch ex As Exception
            MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "Ixrodor - Point of Sale")
        End Try
        Return compName
    End Function

    ''' <summary>
    ''' Empties the Barcode table, issuing the DELETE only after a read shows at least one row
    ''' exists. The connection is closed on both the normal and the error path.
    ''' </summary>
    Private Sub RemoveBarcodes()
        Dim OleDbConn As New OleDbConnection(My.Settings.dbRalviNexConnectionString)
        Try
            With New OleDbCommand
                OleDbConn.Open()
                .Connection = OleDbConn

                Dim sql As String

                sql = "SELECT * FROM Barcode"

                .CommandText = sql

                Dim dr As OleDbDataReader
                dr = .ExecuteReader

                While dr.Read
                    If dr.HasRows Then
                        barcodesPresent = True
                        Exit While
                    End If
                End While
                dr.Close()

                If barcodesPresent = True Then
                    sql = "DELETE * FROM Barcode"

                    .CommandText = sql
                    .ExecuteNonQuery()
                End If
                OleDbConn.Close()
            End With
        Catch ex As Exception
            OleDbConn.Close()
            MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "Ixrodor - Point of Sale")
        End Try
    End Sub

    ''' <summary>
    ''' Deletes each listed file that exists. Any exception is swallowed and ends the loop, so files
    ''' after a failing one are left on disk.
    ''' </summary>
    Private Sub RemoveBarcodesFromFolder()
        Try
            For Each i As String In PubVar.listBarcodePath
                If File.Exists(i) Then
                    File.Delete(i)
                End If
            Next
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Looks up the product in column 0 of the given row. Any ProductIdentity row marks it
    ''' serialized, which disables the quantity box and greys it. The box is then filled from column
    ''' 6 of the same row, even when disabled.
    ''' </summary>
    Private Sub SearchProduct(ByVal rowIndex As Integer)
        Dim OleDbConn As New OleDbConnection(My.Settings.dbRalviNexConnectionString)
        Try
            isSerialized = False
            Me.txtQuantity.BackColor = Color.FromName("InactiveBorder")
            Me.txtQuantity.Enabled = True
            With New OleDbCommand
                OleDbConn.Open()
                .Connection = OleDbConn

                Dim sql As String

                ' Convert.ToInt32 makes a non-numeric cell throw into the handler below before any
                ' query runs.
                sql = "SELECT SerialNo FROM ProductIdentity WHERE ProductID = " & Convert.ToInt32(dgvProdDetails.Rows(rowIndex).Cells(0).Value)

                .CommandText = sql

                Dim dr As OleDbDataReader
                dr = .ExecuteReader

                While dr.Read
                    If dr.HasRows Then
                        isSerialized = True
                        Me.txtQuantity.Enabled = False
                        Me.txtQuantity.BackColor = Color.Gainsboro
                        Exit While
                    Else
                        isSerialized = False
                    End If
                End While
                dr.Close()
                OleDbConn.Close()

                Me.txtQuantity.Text = dgvProdDetails.Rows(rowIndex).Cells(6).Value.ToString
            End With
        Catch ex As Exception
            OleDbConn.Close()
            MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "Ixrodor - Point of Sale")
        End Try
    End Sub
#End Region

#Region "buttons and combobox"
    Private Sub BarCodePrint_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The preview starts with the literal labels "ID" and "Serial No." in place of product
        ' data.
        Me.PictureBox1.Image = New MyFunctions().createBarCodeWithDescription(New MyFunctions().GetCompanyName, "ID", "Serial No.", Color.Black, 50, False)
        Me.ProductIDTableAdapter1.Fill(Me.DbRalviNexDataSet.ProductID)
        If Me.comboBoxProdId.Items.Count > 0 Then
            Me.comboBoxProdId.SelectedIndex = 0 'Mono's ComboBox does not select the first row a Fill brings
            ' The details grid is filled for the first product ID; Convert.ToInt32 needs the combo
            ' box text to be numeric.
            Me.ProductDetails2TableAdapter.Fill(Me.DbRalviNexDataSet.ProductDetails2, Convert.ToInt32(Me.comboBoxProdId.Text))
        End If
        Me.comboBoxProdId.Select()
    End Sub

    Private Sub btnGenBarCode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGenBarCode.Click
        ' Runs before any input check, so existing Barcode rows are removed even when the request
        ' is then rejected.
        RemoveBarcodes()

        Dim OleDbConnAdd As OleDbConnection = Nothing
        Try
            ' A blank box, a single space or an empty grid is rejected here, and "0" is rejected
            ' next. A value such as "00" passes both checks; on the quantity path the loop from 1
            ' To 0 runs no times, yet the success message still shows.
            If Me.txtQuantity.Text <> "" And Me.txtQuantity.Text <> " " And Me.dgvProdDetails.RowCount > 0 Then
                If Me.txtQuantity.Text <> "0" Then
                    Dim cmd As New OleDbCommand
                    Dim cmdAdd As New OleDbCommand
                    Dim prev_pid As Integer
                    Dim prev_serNo As String
                    Dim prev_qty As Integer
                    Dim sql As String
                    Dim dr As OleDbDataReader

                    Dim myFunc As New MyFunctions
                    OleDbConnAdd = New OleDbConnection(My.Settings.dbRalviNexConnectionString)
                    cmd.Connection = OleDbConnAdd
                    cmdAdd.Connection = OleDbConnAdd
                    OleDbConnAdd.Open()

                    ' Serialized products ignore the quantity: one Barcode row is written for each
                    ' ProductIdentity row of this product and order (column 1 of the current row)
                    ' whose Status is false.
                    If Me.isSerialized = True Then
                        sql = "SELECT ProductDetails.ProductID, ProductIdentity.SerialNo FROM (ProductDetails INNER JOIN ProductIdentity ON ProductDetails.ProductID = ProductIdentity.ProductID) WHERE ProductDetails.ProductID = ? AND ProductIdentity.OrderID = ? AND ProductIdentity.Status = false"

                        cmd.CommandText = sql
                        ' OleDb binds ? markers by position, so the ProductID value must be added
                        ' before the OrderID value.
                        cmd.Parameters.AddWithValue("?", Me.dgvProdDetails.CurrentRow.Cells(0).Value)
                        cmd.Parameters.AddWithValue("?", Me.dgvProdDetails.CurrentRow.Cells(1).Value)
                        dr = cmd.ExecuteReader
                        While dr.Read
                            prev_pid = Convert.ToInt32(dr(0).ToString)
                            prev_serNo = dr(1).ToString

                            ' The PictureBox image is rebuilt for each serial and then passed to
                            ' createBarcodeImage, so the preview ends on the last serial read.
                            Me.PictureBox1.Image = myFunc.createBarCodeWithDescription(GetCompanyName(), prev_serNo, prev_pid.ToString, Color.Black, 50, True)

                            sql = "INSERT INTO Barcode (PID, SerialNum, imgs) VALUES(?, ?, ?)"

                            ' cmdAdd is a separate command because cmd's reader is still open in
                            ' this loop. Parameters.Clear is needed because AddWithValue appends
                            ' to the list kept from the previous pass.
                            cmdAdd.CommandText = sql
                            cmdAdd.Parameters.Clear()
                            cmdAdd.Parameters.AddWithValue("?", prev_pid)
                            cmdAdd.Parameters.AddWithValue("?", prev_serNo)
                            cmdAdd.Parameters.AddWithValue("?", myFunc.createBarcodeImage(Me.PictureBox1.Image, prev_serNo))
                            cmdAdd.ExecuteNonQuery()
                        End While
                        dr.Close()
                    Else
                        If Me.txtQuantity.Text <> "" Then
                            prev_qty = Convert.ToInt32(Me.txtQuantity.Text)

                            '-- chk if there are multiple rows

                            sql = "SELECT ProductDetails.ProductID FROM (ProductDetails INNER JOIN Orders ON ProductDetails.ProductID = Orders.ProductID) WHERE ProductDetails.ProductID = ? AND Orders.OrderID = ?"

                            cmd.CommandText = sql
                            cmd.Parameters.AddWithValue("?", Me.dgvProdDetails.CurrentRow.Cells(0).Value)
                            cmd.Parameters.AddWithValue("?", Me.dgvProdDetails.CurrentRow.Cells(1).Value)
                            dr = cmd.ExecuteReader
                            While dr.Read
                                ' Only confirms the product has an Orders row for this order.
                                ' prev_pid stays 0 when none matches, and the loop below then
                                ' writes rows for PID 0.
                                prev_pid = Convert.ToInt32(dr(0).ToString)
                            End While
                            dr.Close()

                            ' One Barcode row is inserted per unit of quantity; with quantity 3
                            ' and PID 7 the table gets three rows of PID 7 with SerialNum "49".
                            For i As Integer = 1 To prev_qty
                                ' The serial text is the PID squared, e.g. PID 12 gives "144". The
                                ' square is taken as Long.
                                Me.PictureBox1.Image = myFunc.createBarCodeWithDescription(GetCompanyName(), Convert.ToString(CLng(prev_pid) * prev_pid), prev_pid.ToString, Color.Black, 50, True)

                                sql = "INSERT INTO Barcode (PID, SerialNum, imgs) VALUES(?, ?, ?)"

                                cmd.CommandText = sql
                                ' Clear drops the two SELECT parameters still on cmd, which would
                                ' otherwise come before the three INSERT values.
                                cmd.Parameters.Clear()
                                cmd.Parameters.AddWithValue("?", prev_pid)
                                ' Long avoids Integer overflow: PID 50000 squared is
                                ' 2,500,000,000, above Integer's 2,147,483,647.
                                cmd.Parameters.AddWithValue("?", (CLng(prev_pid) * prev_pid).ToString)
                                cmd.Parameters.AddWithValue("?", myFunc.createBarcodeImage(Me.PictureBox1.Image, prev_pid.ToString))
                                cmd.ExecuteNonQuery()
                            Next
                        Else
                            MsgBox("Enter quantity to proceed!", MsgBoxStyle.Critical, "Ixrodor - Point of Sale")
                        End If
                    End If

                    ' Reached on both branches, even after an empty serial query, so the success
                    ' message and BarCodeRV appear whenever validation passed.
                    OleDbConnAdd.Close()
                    cmd.Dispose()

                    MsgBox("Barcodes generated", MsgBoxStyle.Information, "Ixrodor - Point of Sale")
                    BarCodeRV.Show()
                Else
                    MsgBox("Please enter a positive number to generate barcodes!", MsgBoxStyle.Exclamation, "Ixrodor - Point of Sale")
                End If

            Else
                MsgBox("Please select a Product ID or enter quantity to print barcodes!", MsgBoxStyle.Exclamation, "Ixrodor - Point of Sale")
            End If
        Catch ex As Exception
            ' The connection is Nothing when the exception came before it was created.
            If OleDbConnAdd IsNot Nothing Then OleDbConnAdd.Close()
            MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "Ixrodor - Point of Sale")
        End Try
    End Sub

    Private Sub btnReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReset.Click
        Me.txtQuantity.Text = ""
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Listed barcode files are removed before the form is disposed; a failure while deleting
        ' does not stop the close.
        RemoveBarcodesFromFolder()
        Me.Dispose()
    End Sub

    Private Sub comboBoxProdId_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles comboBoxProdId.SelectedIndexChanged
        ' Each failing statement is skipped and the next one runs, so when the grid is empty after
        ' the fill, the quantity box and selection keep their previous state.
        On Error Resume Next
        Me.ProductDetails2TableAdapter.Fill(Me.DbRalviNexDataSet.ProductDetails2, Convert.ToInt32(Me.comboBoxProdId.Text))
        SearchProduct(Me.dgvProdDetails.Rows(0).Index)
        ' Repeats the quantity SearchProduct already set from row 0; row 0 is then marked selected
        ' so the grid matches the lookup.
        Me.txtQuantity.Text = dgvProdDetails.Rows(0).Cells(6).Value.ToString
        Me.dgvProdDetails.Rows(0).Selected = True
    End Sub

    Private Sub dgvProdDetails_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvProdDetails.CellClick
        Try
            If Me.dgvProdDetails.RowCount > 0 Then
                SearchProduct(Me.dgvProdDetails.CurrentRow.Index)
            End If
        Catch ex As Exception
            MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "Ixrodor - Point of Sale")
        End Try
    End Sub

    Private Sub comboBoxProdId_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles comboBoxProdId.KeyDown
        ' FindString matches by prefix and returns -1 when nothing matches, which clears the
        ' selection; a changed index raises SelectedIndexChanged, which reloads the grid.
        Dim searchIndex As Integer = Me.comboBoxProdId.FindString(Me.comboBoxProdId.Text)
        Me.comboBoxProdId.SelectedIndex = searchIndex
        If e.KeyCode = Keys.Enter Then
            Me.dgvProdDetails.Select()
        End If
    End Sub

#End Region

    Private Sub dgvProdDetails_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgvProdDetails.KeyDown
        Dim selectedIndex As Integer
        If e.KeyCode = Keys.Enter Then
            Me.txtQuantity.Select()
        ElseIf e.KeyCode = Keys.Down Then
            ' CurrentCell still holds the old row here, so ±1 anticipates the grid's move. At the
            ' first or last row the grid does not move, so no lookup is made.
            selectedIndex = Me.dgvProdDetails.CurrentCell.RowIndex + 1
            If selectedIndex < Me.dgvProdDetails.RowCount Then
                SearchProduct(selectedIndex)
            End If
        ElseIf e.KeyCode = Keys.Up Then
            selectedIndex = Me.dgvProdDetails.CurrentCell.RowIndex - 1
            If selectedIndex >= 0 Then
                SearchProduct(selectedIndex)
            End If
        ElseIf e.KeyCode = Keys.Left Then
            ' Left returns focus to the combo box without a lookup, so isSerialized and the
            ' quantity box keep the state of the last row looked up.
            Me.comboBoxProdId.Select()
        End If
    End Sub

    Private Sub txtQuantity_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtQuantity.KeyDown
        If e.KeyCode = Keys.Enter Then
            Me.btnGenBarCode.Select()
        ElseIf e.KeyCode = Keys.Up Then
            Me.dgvProdDetails.Select()
        End If
    End Sub

    Private Sub txtQuantity_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtQuantity.KeyPress
        ' Only digits and Backspace are let through.
        If Char.IsDigit(e.KeyChar) OrElse e.KeyChar = Convert.ToChar(Keys.Back) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub btnGenBarCode_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles btnGenBarCode.KeyDown
        If e.KeyCode = Keys.Enter Then
            Me.comboBoxProdId.Select()
        ElseIf e.KeyCode = Keys.Up Then
            Me.txtQuantity.Select()
        End If
    End Sub

End Class

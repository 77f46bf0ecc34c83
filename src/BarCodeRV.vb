Imports System.Data.OleDb
Imports System.IO
Imports Microsoft.Reporting.WinForms

''' <summary>
''' Label viewer opened by BarCodePrintSearch once it has filled the Barcode table: one label per
''' Barcode row, the image read from the file named in its imgs column.
''' </summary>
Public Class BarCodeRV

    Private Sub LoadLabels()
        Dim labels As New DataTable("Barcode")
        Using conn As New OleDbConnection(My.Settings.dbRalviNexConnectionString)
            conn.Open()
            Dim da As New OleDbDataAdapter()
            da.SelectCommand = New OleDbCommand("SELECT PID, SerialNum, imgs FROM Barcode", conn)
            da.Fill(labels)
        End Using
        labels.Columns.Add("Label", GetType(Image))
        For Each r As DataRow In labels.Rows
            If File.Exists(r("imgs").ToString()) Then
                r("Label") = Image.FromStream(New MemoryStream(File.ReadAllBytes(r("imgs").ToString())))
            End If
        Next

        ReportViewer1.LocalReport.DataSources.Clear()
        ReportViewer1.LocalReport.DataSources.Add(New ReportDataSource("DataSet1", labels))
        ReportViewer1.RefreshReport()
    End Sub

    'Load and Activated: generating again while the viewer is open shows the new labels
    Private Sub BarCodeRV_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load, MyBase.Activated
        LoadLabels()
    End Sub

End Class

Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports Microsoft.Reporting.WinForms
Imports System.Drawing.Text

Partial Public Class addproductForm
    Inherits System.Windows.Forms.Form

End Class

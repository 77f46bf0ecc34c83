' Designer half of a partial invoice form: it disposes the form's component container, declares
' the two grids and four menu items with events, and holds form-level amounts, IDs and flags that
' any member of the partial class can read and write. The constructor only runs
' InitializeComponent, so the controls are built before anything else uses them.
Imports System.Management
Imports Microsoft.Reporting.WinForms
Imports System.ServiceModel.Description
Imports System.ServiceModel

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class invoiceForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes the base Dispose run even if disposing the components throws.
        Try
            ' When disposing is False, the container is left alone and only the base cleanup runs.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses attach to these grids, and Public exposes them to code
    ''' outside the form.
    ''' </summary>
    Public WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Public WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents FullPageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HalfPageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReceiptToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BlankHalfPageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    '*********************************************************************************************
    'Instantiate Variables and Objects

    'Set variables to empty
    Dim total As Double = Nothing
    ''' <summary>
    ''' Assigning Nothing to a Double stores 0.0, so these amounts start at zero.
    ''' </summary>
    Dim discount As Double = Nothing
    Dim newTotal As Double = Nothing
    Dim cash As Double = Nothing
    Dim quantity As Double = Nothing
    ''' <summary>
    ''' With no initializer, this String starts as Nothing rather than an empty string.
    ''' </summary>
    Dim prodId As String
    Dim itemTotal As Double = Nothing
    Dim productID As Integer
    ''' <summary>
    ''' Nothing for a Boolean is False, the same as the Booleans declared without an initializer.
    ''' </summary>
    Dim selectAll As Boolean = Nothing
    Dim prodNotAvailable As Boolean = Nothing
    Dim newCustomer As Boolean
    Dim invCustName As Boolean
    Dim isSerialized As Boolean
    Dim prodPresent As Boolean
    Dim saveInvoice As Boolean
    Dim prodIdInStock As Boolean
    Dim gridClickUpdate As Boolean
    Dim gridQuantity As Integer
    Dim checkedRows As Integer
    Dim dontUpdatePrice As Boolean
    Dim serialsDontMatch As Boolean
    Dim isValid As Boolean 'check if all values for every grid cell in row is valid as true
    Dim grid1Valid As Boolean
    Dim rbtnChecked As Boolean
    Dim resetClick As Boolean

    'instantiate the ToolTip object
    Private tooltip As New ToolTip()
    '*********************************************************************************************

    Public Sub New()
        InitializeComponent()
    End Sub

End Class

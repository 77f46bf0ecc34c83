' Declares the state of a product-entry form as fields: a typed dataset with table adapters and
' binding sources for product details, names, companies, models, vendors, warranty, purchase
' returns and invoice product IDs, plus input controls, grid columns and private flags, row
' indexes and cached strings. Every control and data component is a Friend WithEvents field, so
' any handler declared with a Handles clause on one of them is attached whenever that field is
' assigned and detached from the previous instance. The private fields start at their type
' defaults, so nothing is loaded or selected until the form's code assigns them.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class addproductForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Typed dataset whose tables the table adapters below are generated against; reassigning this
    ''' WithEvents field moves any Handles-bound handlers to the new instance.
    ''' </summary>
    Friend WithEvents DbRalviNexDataSet As RalviNex.dbRalviNexDataSet
    ''' <summary>
    ''' Each BindingSource and TableAdapter pair here is typed to one dataset table (ProductDetails,
    ''' ProductName, ProductCompany, ProductModels); a BindingSource keeps one current position, so
    ''' every control bound to the same source moves together.
    ''' </summary>
    Friend WithEvents ProductDetailsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ProductDetailsTableAdapter As RalviNex.dbRalviNexDataSetTableAdapters.ProductDetailsTableAdapter
    Friend WithEvents ProductNameBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ProductNameTableAdapter As RalviNex.dbRalviNexDataSetTableAdapters.ProductNameTableAdapter
    Friend WithEvents ProductCompanyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ProductCompanyTableAdapter As RalviNex.dbRalviNexDataSetTableAdapters.ProductCompanyTableAdapter
    Friend WithEvents ProductModelsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ProductModelsTableAdapter As RalviNex.dbRalviNexDataSetTableAdapters.ProductModelsTableAdapter
    ''' <summary>
    ''' The vendor binding source has no adapter beside it; its matching VendorInfoTableAdapter is
    ''' declared further down.
    ''' </summary>
    Friend WithEvents VendorInfoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnReset As System.Windows.Forms.Button
    Friend WithEvents fldProdSearch As System.Windows.Forms.TextBox
    Friend WithEvents btnSearchProd As System.Windows.Forms.Button
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblVendor As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblHead As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents lblChkSerial As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents lblValidation As System.Windows.Forms.Label
    Friend WithEvents fldOtherDetails As System.Windows.Forms.TextBox
    ''' <summary>
    ''' addRecord is a Button, not a method, despite the verb-like name.
    ''' </summary>
    Friend WithEvents addRecord As System.Windows.Forms.Button
    Friend WithEvents fldProductModel As System.Windows.Forms.ComboBox
    Friend WithEvents fldProductCompany As System.Windows.Forms.ComboBox
    Friend WithEvents fldProductName As System.Windows.Forms.ComboBox
    Friend WithEvents fldSerialNo As System.Windows.Forms.TextBox
    Friend WithEvents fldVendorID As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' fldProductID is a Label, so the user cannot type an ID; its text only changes through code
    ''' or data binding.
    ''' </summary>
    Friend WithEvents fldProductID As System.Windows.Forms.Label
    Friend WithEvents SoldProductDetailsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents fldBarcode As System.Windows.Forms.TextBox
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents ProductWarrantyBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' Warranty table adapter, kept alongside the warranty type and warranty combo boxes declared
    ''' next.
    ''' </summary>
    Friend WithEvents ProductWarrantyTableAdapter As RalviNex.dbRalviNexDataSetTableAdapters.ProductWarrantyTableAdapter
    ''' <summary>
    ''' A generated TableAdapterManager coordinates saving changes across several table adapters in
    ''' one UpdateAll call, ordered by table relations.
    ''' </summary>
    Friend WithEvents TableAdapterManager As RalviNex.dbRalviNexDataSetTableAdapters.TableAdapterManager
    Friend WithEvents comboBoxWrntyType As System.Windows.Forms.ComboBox
    Friend WithEvents comboBoxWrnty As System.Windows.Forms.ComboBox
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents fldPrRetProd As System.Windows.Forms.TextBox
    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents Label115 As System.Windows.Forms.Label
    Friend WithEvents Label116 As System.Windows.Forms.Label
    ''' <summary>
    ''' Grid for purchase returns; the DataGridViewTextBoxColumn fields that follow are its columns
    ''' or those of other grids, and their numbered names say nothing about their order on screen.
    ''' </summary>
    Friend WithEvents dgvPurchaseRetProd As System.Windows.Forms.DataGridView
    Friend WithEvents Label117 As System.Windows.Forms.Label
    Friend WithEvents fldInvoiceNum As System.Windows.Forms.TextBox
    Friend WithEvents fldQuantity As System.Windows.Forms.TextBox
    Friend WithEvents fldPurchasePrice As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A Windows Forms Timer raises Tick on the UI thread, so its handler can touch controls
    ''' directly; it does nothing until enabled.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents PurchaseReturnBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PurchaseReturnTableAdapter As RalviNex.dbRalviNexDataSetTableAdapters.PurchaseReturnTableAdapter
    Friend WithEvents DataGridViewTextBoxColumn44 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn45 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn46 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn47 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn49 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PurchasePriceDataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ReturnDateDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AmountReturnedDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VendorInvoiceNoDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CompanyNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn50 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SerialNoDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents txtRetQty As System.Windows.Forms.TextBox
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents fldPrRetQty As System.Windows.Forms.TextBox
    Friend WithEvents Label118 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents comboBoxProdID As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' fldSalePrice is a Label like fldProductID, so the sale price is shown read-only rather than
    ''' entered.
    ''' </summary>
    Friend WithEvents fldSalePrice As System.Windows.Forms.Label
    Friend WithEvents Label119 As System.Windows.Forms.Label
    Friend WithEvents InvoiceProductIDBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' Adapter for the InvoiceProductID table, which is separate from ProductDetails in the
    ''' dataset.
    ''' </summary>
    Friend WithEvents InvoiceProductIDTableAdapter As RalviNex.dbRalviNexDataSetTableAdapters.InvoiceProductIDTableAdapter
    ''' <summary>
    ''' DateTimePicker always holds a DateTime value, so unlike a text box it cannot be left empty
    ''' unless ShowCheckBox is used.
    ''' </summary>
    Friend WithEvents fldDatetime As System.Windows.Forms.DateTimePicker
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents VendorInfoTableAdapter As RalviNex.dbRalviNexDataSetTableAdapters.VendorInfoTableAdapter
    Friend WithEvents Label120 As System.Windows.Forms.Label
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents DataGridViewTextBoxColumn28 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn29 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn30 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn31 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn32 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Unlike the text columns around it, Warrenty is a check box column, so its cell values are
    ''' Boolean or CheckState rather than text.
    ''' </summary>
    Friend WithEvents Warrenty As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents SaleDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BridgeID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents fldWrQty As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Class-level Dim fields are Private to this form; prodId and the other Strings start as
    ''' Nothing until assigned.
    ''' </summary>
    Dim prodId As String
    ''' <summary>
    ''' Integer fields start at 0, so an ID of 0 is indistinguishable from "not yet set".
    ''' </summary>
    Dim prodOrderID As Integer
    Dim invoiceID As Integer
    ''' <summary>
    ''' Row indexes also default to 0, which is a valid first-row index, so the default cannot mean
    ''' "no row selected".
    ''' </summary>
    Dim gvRowIndex As Integer
    Dim gvRowIndex2 As Integer
    Dim wrntyQty As Integer
    ''' <summary>
    ''' All Boolean flags start False, so each mode or condition they track is off until code sets
    ''' it.
    ''' </summary>
    Dim editProd As Boolean
    Dim prodPresent As Boolean
    Dim prodWarranty As Boolean
    ''' <summary>
    ''' Dates are held as Strings, not DateTime, so comparing them compares text: "10/01" sorts
    ''' before "9/01".
    ''' </summary>
    Dim sentDate As String
    Dim recvDate As String
    Dim delDate As String
    Dim wrntyStat As String
    ''' <summary>
    ''' prodName, prodComp and prodOrder are Booleans despite their names; the product text itself
    ''' is kept in the String fields further down.
    ''' </summary>
    Dim prodName As Boolean
    Dim prodComp As Boolean
    Dim prodOrder As Boolean
    Dim isSerialized As Boolean
    Dim prodGridClick As Boolean
    Dim invoiceProductInfo As Boolean
    Dim invoiceFlag As Boolean
    Dim addSaleReturn As Boolean
    ''' <summary>
    ''' checkWrQty sits beside wrntyQty and the fldWrQty text box; the text box holds text, so any
    ''' quantity taken from it must be converted to Integer.
    ''' </summary>
    Dim checkWrQty As Boolean

    ''' <summary>
    ''' Cached product text fields start as Nothing, so string operations on them need an assignment
    ''' first.
    ''' </summary>
    Dim product As String
    Dim productCompany As String
    Dim productModel As String
    Dim productSpecs As String

    ''' <summary>
    ''' custID starts at 0 and custName as Nothing, like the other IDs and strings.
    ''' </summary>
    Dim custID As Integer
    Dim custName As String

    ''' <summary>
    ''' Arrays declared without bounds are Nothing until ReDim or assignment, so indexing them first
    ''' throws; ReDim sec(4) gives five elements, indexes 0 to 4.
    ''' </summary>
    Dim sec() As String
    Dim idd() As Integer

    ''' <summary>
    ''' ArrayList stores Object, so items read back must be cast, and the field is Nothing until
    ''' created with New, so calling Add earlier throws.
    ''' </summary>
    Dim returnList As ArrayList

End Class

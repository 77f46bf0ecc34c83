Partial Class addproductForm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(addproductForm))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.btnAddVendor = New System.Windows.Forms.Button()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.btnDeposit = New System.Windows.Forms.Button()
        Me.pnlSearchProd = New System.Windows.Forms.Panel()
        Me.fldProdSearch = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.btnSearchProd = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.btnReset = New System.Windows.Forms.Button()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.fldDatetime = New System.Windows.Forms.DateTimePicker()
        Me.fldPurchasePrice = New System.Windows.Forms.TextBox()
        Me.fldQuantity = New System.Windows.Forms.TextBox()
        Me.fldVendorInvoiceNo = New System.Windows.Forms.TextBox()
        Me.pnlInvoice = New System.Windows.Forms.Panel()
        Me.Label120 = New System.Windows.Forms.Label()
        Me.fldSalePrice = New System.Windows.Forms.Label()
        Me.Label119 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.comboBoxProdID = New System.Windows.Forms.ComboBox()
        Me.InvoiceProductIDBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DbRalviNexDataSet = New RalviNex.dbRalviNexDataSet()
        Me.fldInvoiceNum = New System.Windows.Forms.TextBox()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.comboBoxProdMode = New System.Windows.Forms.ComboBox()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.rbtnSerial2 = New System.Windows.Forms.RadioButton()
        Me.rbtnSerial = New System.Windows.Forms.RadioButton()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.dgvProdDetails = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OrderIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VendorIDDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VendorInvoiceNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PurchasePriceDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.WarrantyDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.WarrantyTypeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProductDetails2BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.fldBarcode = New System.Windows.Forms.TextBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.dgvProducts = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProdBarcodeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label63 = New System.Windows.Forms.Label()
        Me.comboBoxWrntyType = New System.Windows.Forms.ComboBox()
        Me.comboBoxWrnty = New System.Windows.Forms.ComboBox()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.lblChkSerial = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.lblValidation = New System.Windows.Forms.Label()
        Me.fldOtherDetails = New System.Windows.Forms.TextBox()
        Me.addRecord = New System.Windows.Forms.Button()
        Me.fldProductModel = New System.Windows.Forms.ComboBox()
        Me.BindingSource6 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DbRalviNexDataSetBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.fldProductCompany = New System.Windows.Forms.ComboBox()
        Me.BindingSource5 = New System.Windows.Forms.BindingSource(Me.components)
        Me.fldProductName = New System.Windows.Forms.ComboBox()
        Me.BindingSource4 = New System.Windows.Forms.BindingSource(Me.components)
        Me.fldSerialNo = New System.Windows.Forms.TextBox()
        Me.fldVendorID = New System.Windows.Forms.ComboBox()
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.fldProductID = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblVendor = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblHead = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.comboBoxInvNumSold = New System.Windows.Forms.ComboBox()
        Me.SoldInvoiceIDBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.comboBoxMonthSold = New System.Windows.Forms.ComboBox()
        Me.comboBoxYearSold = New System.Windows.Forms.ComboBox()
        Me.GetYearsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label74 = New System.Windows.Forms.Label()
        Me.fldProdSerial = New System.Windows.Forms.ComboBox()
        Me.dgvSoldProd = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn37 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn38 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn39 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Warranty = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn33 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OrderID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SoldProductsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.txtInvNum = New System.Windows.Forms.TextBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.txtVendorCity = New System.Windows.Forms.TextBox()
        Me.txtVendorWebsite = New System.Windows.Forms.TextBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.txtProdPurchsPrice = New System.Windows.Forms.TextBox()
        Me.txtProdPurchsDate = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.txtVendorContact = New System.Windows.Forms.TextBox()
        Me.txtVendorFax = New System.Windows.Forms.TextBox()
        Me.txtVendorTel = New System.Windows.Forms.TextBox()
        Me.txtVendorOwner = New System.Windows.Forms.TextBox()
        Me.txtVendor = New System.Windows.Forms.TextBox()
        Me.txtVendorInvNum = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.txtInvCust = New System.Windows.Forms.TextBox()
        Me.txtInvCustCity = New System.Windows.Forms.TextBox()
        Me.txtInvCustCont = New System.Windows.Forms.TextBox()
        Me.txtInvTotal = New System.Windows.Forms.TextBox()
        Me.txtProdName = New System.Windows.Forms.TextBox()
        Me.txtProdModel = New System.Windows.Forms.TextBox()
        Me.txtProdComp = New System.Windows.Forms.TextBox()
        Me.txtProdId = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.txtBarcode = New System.Windows.Forms.TextBox()
        Me.txtInvProdSalePrice = New System.Windows.Forms.TextBox()
        Me.txtInvDate = New System.Windows.Forms.TextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.txtRetQty = New System.Windows.Forms.TextBox()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.txtCustName = New System.Windows.Forms.TextBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.comboBoxInvNumRet = New System.Windows.Forms.ComboBox()
        Me.ReturnedInvoiceIDBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label94 = New System.Windows.Forms.Label()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.comboBoxRetMonth = New System.Windows.Forms.ComboBox()
        Me.comboBoxRetYear = New System.Windows.Forms.ComboBox()
        Me.txtRetSaleDate = New System.Windows.Forms.DateTimePicker()
        Me.txtRetRetDate = New System.Windows.Forms.DateTimePicker()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.txtRetComp = New System.Windows.Forms.TextBox()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.txtRetProdID = New System.Windows.Forms.TextBox()
        Me.txtRetModel = New System.Windows.Forms.TextBox()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.txtRetSalePrice = New System.Windows.Forms.TextBox()
        Me.txtRetAmount = New System.Windows.Forms.TextBox()
        Me.txtRetSerial = New System.Windows.Forms.TextBox()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.txtRetInvNum = New System.Windows.Forms.TextBox()
        Me.lblRetQty = New System.Windows.Forms.Label()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.txtRetProd = New System.Windows.Forms.TextBox()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.dgvSaleReturnProd = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn34 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn35 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn40 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn41 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn42 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SalePriceDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.InvoiceIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ReturnDateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AmountReturnedDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn43 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SerialNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CustomerName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ContactNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SaleReturnBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label80 = New System.Windows.Forms.Label()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.fldPrRetQty = New System.Windows.Forms.TextBox()
        Me.Label118 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.fldPrRetVendor = New System.Windows.Forms.TextBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.comboBoxPrRetMonth = New System.Windows.Forms.ComboBox()
        Me.comboBoxPrRetYear = New System.Windows.Forms.ComboBox()
        Me.fldPrRetPurDate = New System.Windows.Forms.DateTimePicker()
        Me.fldPrRetRetDate = New System.Windows.Forms.DateTimePicker()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.fldPrRetCompany = New System.Windows.Forms.TextBox()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.fldPrRetProdId = New System.Windows.Forms.TextBox()
        Me.fldPrRetModel = New System.Windows.Forms.TextBox()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.fldPrRetPurPrice = New System.Windows.Forms.TextBox()
        Me.fldPrRetRetAmount = New System.Windows.Forms.TextBox()
        Me.fldPrRetSerial = New System.Windows.Forms.TextBox()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.fldPrRetPurInv = New System.Windows.Forms.TextBox()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.fldPrRetProd = New System.Windows.Forms.TextBox()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.Label115 = New System.Windows.Forms.Label()
        Me.Label116 = New System.Windows.Forms.Label()
        Me.dgvPurchaseRetProd = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn44 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn45 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn46 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn47 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn49 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PurchasePriceDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ReturnDateDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AmountReturnedDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VendorInvoiceNoDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CompanyNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn50 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SerialNoDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PurchaseReturnBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label117 = New System.Windows.Forms.Label()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.fldWrQty = New System.Windows.Forms.TextBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.comboBoxWrntyMonth = New System.Windows.Forms.ComboBox()
        Me.comboBoxWrntyYear = New System.Windows.Forms.ComboBox()
        Me.comboBoxInvNum = New System.Windows.Forms.ComboBox()
        Me.SaleInvoiceIDBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.fldWrBarcode = New System.Windows.Forms.ComboBox()
        Me.fldWrClaimDate = New System.Windows.Forms.DateTimePicker()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.fldWrVendInv = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.fldWrProdId = New System.Windows.Forms.TextBox()
        Me.fldWrPurchsDate = New System.Windows.Forms.TextBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.fldWrInvoiceId = New System.Windows.Forms.TextBox()
        Me.fldWrCustCont = New System.Windows.Forms.TextBox()
        Me.fldWrCustCity = New System.Windows.Forms.TextBox()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.fldWrCustName = New System.Windows.Forms.TextBox()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.fldWrDelDate = New System.Windows.Forms.DateTimePicker()
        Me.fldWrRcvdDate = New System.Windows.Forms.DateTimePicker()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.rbtnStatNotSent = New System.Windows.Forms.RadioButton()
        Me.rbtnStatRecvd = New System.Windows.Forms.RadioButton()
        Me.rbtnStatDelvrd = New System.Windows.Forms.RadioButton()
        Me.rbtnStatSent = New System.Windows.Forms.RadioButton()
        Me.fldWrSaleDate = New System.Windows.Forms.TextBox()
        Me.fldWrVendor = New System.Windows.Forms.ComboBox()
        Me.dgvWrntyProd = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Warrenty = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.SaleDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BridgeID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BindingSource3 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.chkRecvdDate = New System.Windows.Forms.Label()
        Me.chkDelDate = New System.Windows.Forms.Label()
        Me.chkSentDate = New System.Windows.Forms.Label()
        Me.btnUpdateWarranty = New System.Windows.Forms.Button()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.VendorIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VenderInvoiceNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SalesInvoiceNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProductDetailsTableAdapter = New RalviNex.dbRalviNexDataSetTableAdapters.ProductDetailsTableAdapter()
        Me.ProductNameTableAdapter = New RalviNex.dbRalviNexDataSetTableAdapters.ProductNameTableAdapter()
        Me.ProductCompanyTableAdapter = New RalviNex.dbRalviNexDataSetTableAdapters.ProductCompanyTableAdapter()
        Me.ProductModelsTableAdapter = New RalviNex.dbRalviNexDataSetTableAdapters.ProductModelsTableAdapter()
        Me.ProductWarrantyTableAdapter = New RalviNex.dbRalviNexDataSetTableAdapters.ProductWarrantyTableAdapter()
        Me.TableAdapterManager = New RalviNex.dbRalviNexDataSetTableAdapters.TableAdapterManager()
        Me.SoldProductsTableAdapter = New RalviNex.dbRalviNexDataSetTableAdapters.SoldProductsTableAdapter()
        Me.SaleInvoiceIDTableAdapter1 = New RalviNex.dbRalviNexDataSetTableAdapters.SaleInvoiceIDTableAdapter()
        Me.ProductDetails2TableAdapter = New RalviNex.dbRalviNexDataSetTableAdapters.ProductDetails2TableAdapter()
        Me.SoldInvoiceIDTableAdapter = New RalviNex.dbRalviNexDataSetTableAdapters.SoldInvoiceIDTableAdapter()
        Me.SaleReturnTableAdapter = New RalviNex.dbRalviNexDataSetTableAdapters.SaleReturnTableAdapter()
        Me.ReturnedInvoiceIDTableAdapter = New RalviNex.dbRalviNexDataSetTableAdapters.ReturnedInvoiceIDTableAdapter()
        Me.GetYearsTableAdapter = New RalviNex.dbRalviNexDataSetTableAdapters.GetYearsTableAdapter()
        Me.CustomersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CustomersTableAdapter = New RalviNex.dbRalviNexDataSetTableAdapters.CustomersTableAdapter()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.PurchaseReturnTableAdapter = New RalviNex.dbRalviNexDataSetTableAdapters.PurchaseReturnTableAdapter()
        Me.InvoiceProductIDTableAdapter = New RalviNex.dbRalviNexDataSetTableAdapters.InvoiceProductIDTableAdapter()
        Me.VendorInfoTableAdapter = New RalviNex.dbRalviNexDataSetTableAdapters.VendorInfoTableAdapter()
        Me.Panel2.SuspendLayout()
        Me.pnlSearchProd.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.pnlInvoice.SuspendLayout()
        CType(Me.InvoiceProductIDBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DbRalviNexDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvProdDetails, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProductDetails2BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvProducts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DbRalviNexDataSetBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.SoldInvoiceIDBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GetYearsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvSoldProd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SoldProductsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.ReturnedInvoiceIDBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvSaleReturnProd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SaleReturnBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.dgvPurchaseRetProd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PurchaseReturnBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.SaleInvoiceIDBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.dgvWrntyProd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel2.BackColor = System.Drawing.Color.SteelBlue
        Me.Panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel2.Controls.Add(Me.Label64)
        Me.Panel2.Controls.Add(Me.btnAddVendor)
        Me.Panel2.Controls.Add(Me.Label55)
        Me.Panel2.Controls.Add(Me.Label56)
        Me.Panel2.Controls.Add(Me.Label62)
        Me.Panel2.Controls.Add(Me.btnDeposit)
        Me.Panel2.Controls.Add(Me.pnlSearchProd)
        Me.Panel2.Controls.Add(Me.btnClose)
        Me.Panel2.Controls.Add(Me.btnReset)
        Me.Panel2.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(995, 78)
        Me.Panel2.TabIndex = 75
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.Location = New System.Drawing.Point(118, 58)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(73, 17)
        Me.Label64.TabIndex = 157
        Me.Label64.Text = "Add Vendor"
        '
        'btnAddVendor
        '
        Me.btnAddVendor.BackgroundImage = My.Resources.Resources._2_0021
        Me.btnAddVendor.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnAddVendor.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAddVendor.FlatAppearance.BorderSize = 0
        Me.btnAddVendor.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Lavender
        Me.btnAddVendor.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAddVendor.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAddVendor.Location = New System.Drawing.Point(125, 3)
        Me.btnAddVendor.Name = "btnAddVendor"
        Me.btnAddVendor.Size = New System.Drawing.Size(55, 55)
        Me.btnAddVendor.TabIndex = 22
        Me.btnAddVendor.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnAddVendor.UseVisualStyleBackColor = True
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(13, 58)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(99, 17)
        Me.Label55.TabIndex = 155
        Me.Label55.Text = "Vendor Deposits"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.Location = New System.Drawing.Point(216, 58)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(51, 17)
        Me.Label56.TabIndex = 154
        Me.Label56.Text = "Refresh"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.Location = New System.Drawing.Point(294, 58)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(37, 17)
        Me.Label62.TabIndex = 153
        Me.Label62.Text = "Close"
        '
        'btnDeposit
        '
        Me.btnDeposit.BackgroundImage = My.Resources.Resources.cash_icon
        Me.btnDeposit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnDeposit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnDeposit.FlatAppearance.BorderSize = 0
        Me.btnDeposit.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Lavender
        Me.btnDeposit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDeposit.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDeposit.Location = New System.Drawing.Point(36, 3)
        Me.btnDeposit.Name = "btnDeposit"
        Me.btnDeposit.Size = New System.Drawing.Size(55, 55)
        Me.btnDeposit.TabIndex = 21
        Me.btnDeposit.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnDeposit.UseVisualStyleBackColor = True
        '
        'pnlSearchProd
        '
        Me.pnlSearchProd.Controls.Add(Me.fldProdSearch)
        Me.pnlSearchProd.Controls.Add(Me.Label12)
        Me.pnlSearchProd.Controls.Add(Me.btnSearchProd)
        Me.pnlSearchProd.Location = New System.Drawing.Point(590, 35)
        Me.pnlSearchProd.Name = "pnlSearchProd"
        Me.pnlSearchProd.Size = New System.Drawing.Size(400, 39)
        Me.pnlSearchProd.TabIndex = 24
        '
        'fldProdSearch
        '
        Me.fldProdSearch.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.fldProdSearch.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.fldProdSearch.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.fldProdSearch.Location = New System.Drawing.Point(127, 11)
        Me.fldProdSearch.Name = "fldProdSearch"
        Me.fldProdSearch.Size = New System.Drawing.Size(185, 22)
        Me.fldProdSearch.TabIndex = 1
        '
        'Label12
        '
        Me.Label12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(10, 16)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(91, 14)
        Me.Label12.TabIndex = 23
        Me.Label12.Text = "Search Product"
        '
        'btnSearchProd
        '
        Me.btnSearchProd.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSearchProd.BackColor = System.Drawing.Color.LightGray
        Me.btnSearchProd.FlatAppearance.BorderSize = 0
        Me.btnSearchProd.FlatAppearance.MouseDownBackColor = System.Drawing.Color.WhiteSmoke
        Me.btnSearchProd.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.btnSearchProd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSearchProd.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSearchProd.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.btnSearchProd.Location = New System.Drawing.Point(318, 8)
        Me.btnSearchProd.Name = "btnSearchProd"
        Me.btnSearchProd.Size = New System.Drawing.Size(75, 25)
        Me.btnSearchProd.TabIndex = 2
        Me.btnSearchProd.Text = "Search"
        Me.btnSearchProd.UseVisualStyleBackColor = False
        '
        'btnClose
        '
        Me.btnClose.BackgroundImage = CType(resources.GetObject("btnClose.BackgroundImage"), System.Drawing.Image)
        Me.btnClose.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnClose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnClose.FlatAppearance.BorderSize = 0
        Me.btnClose.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Lavender
        Me.btnClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClose.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClose.Location = New System.Drawing.Point(283, 3)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(55, 55)
        Me.btnClose.TabIndex = 24
        Me.btnClose.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'btnReset
        '
        Me.btnReset.BackgroundImage = CType(resources.GetObject("btnReset.BackgroundImage"), System.Drawing.Image)
        Me.btnReset.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnReset.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnReset.FlatAppearance.BorderSize = 0
        Me.btnReset.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Lavender
        Me.btnReset.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnReset.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReset.Location = New System.Drawing.Point(211, 3)
        Me.btnReset.Name = "btnReset"
        Me.btnReset.Size = New System.Drawing.Size(55, 55)
        Me.btnReset.TabIndex = 23
        Me.btnReset.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnReset.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.ImageList = Me.ImageList1
        Me.TabControl1.ItemSize = New System.Drawing.Size(140, 25)
        Me.TabControl1.Location = New System.Drawing.Point(0, 80)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(994, 590)
        Me.TabControl1.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.TabControl1.TabIndex = 3
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.fldDatetime)
        Me.TabPage1.Controls.Add(Me.fldPurchasePrice)
        Me.TabPage1.Controls.Add(Me.fldQuantity)
        Me.TabPage1.Controls.Add(Me.fldVendorInvoiceNo)
        Me.TabPage1.Controls.Add(Me.pnlInvoice)
        Me.TabPage1.Controls.Add(Me.comboBoxProdMode)
        Me.TabPage1.Controls.Add(Me.Label67)
        Me.TabPage1.Controls.Add(Me.Label72)
        Me.TabPage1.Controls.Add(Me.Label68)
        Me.TabPage1.Controls.Add(Me.Label16)
        Me.TabPage1.Controls.Add(Me.rbtnSerial2)
        Me.TabPage1.Controls.Add(Me.rbtnSerial)
        Me.TabPage1.Controls.Add(Me.Label10)
        Me.TabPage1.Controls.Add(Me.Label65)
        Me.TabPage1.Controls.Add(Me.dgvProdDetails)
        Me.TabPage1.Controls.Add(Me.fldBarcode)
        Me.TabPage1.Controls.Add(Me.Label50)
        Me.TabPage1.Controls.Add(Me.dgvProducts)
        Me.TabPage1.Controls.Add(Me.Label63)
        Me.TabPage1.Controls.Add(Me.comboBoxWrntyType)
        Me.TabPage1.Controls.Add(Me.comboBoxWrnty)
        Me.TabPage1.Controls.Add(Me.Label61)
        Me.TabPage1.Controls.Add(Me.Label23)
        Me.TabPage1.Controls.Add(Me.Label19)
        Me.TabPage1.Controls.Add(Me.Label21)
        Me.TabPage1.Controls.Add(Me.Label17)
        Me.TabPage1.Controls.Add(Me.lblChkSerial)
        Me.TabPage1.Controls.Add(Me.Label14)
        Me.TabPage1.Controls.Add(Me.Label13)
        Me.TabPage1.Controls.Add(Me.Label15)
        Me.TabPage1.Controls.Add(Me.lblValidation)
        Me.TabPage1.Controls.Add(Me.fldOtherDetails)
        Me.TabPage1.Controls.Add(Me.addRecord)
        Me.TabPage1.Controls.Add(Me.fldProductModel)
        Me.TabPage1.Controls.Add(Me.fldProductCompany)
        Me.TabPage1.Controls.Add(Me.fldProductName)
        Me.TabPage1.Controls.Add(Me.fldSerialNo)
        Me.TabPage1.Controls.Add(Me.fldVendorID)
        Me.TabPage1.Controls.Add(Me.fldProductID)
        Me.TabPage1.Controls.Add(Me.Label11)
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(Me.Label9)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.Label8)
        Me.TabPage1.Controls.Add(Me.Label7)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.lblVendor)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.lblHead)
        Me.TabPage1.ImageIndex = 0
        Me.TabPage1.Location = New System.Drawing.Point(4, 29)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(986, 557)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "  Add Items"
        Me.TabPage1.ToolTipText = "Add products, Update products, Add product orders, Add Sale return"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'fldDatetime
        '
        Me.fldDatetime.CalendarMonthBackground = System.Drawing.SystemColors.InactiveBorder
        Me.fldDatetime.CustomFormat = "dd/MM/yyyy"
        Me.fldDatetime.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fldDatetime.Location = New System.Drawing.Point(777, 44)
        Me.fldDatetime.Name = "fldDatetime"
        Me.fldDatetime.Size = New System.Drawing.Size(180, 24)
        Me.fldDatetime.TabIndex = 18
        '
        'fldPurchasePrice
        '
        Me.fldPurchasePrice.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.fldPurchasePrice.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.fldPurchasePrice.Location = New System.Drawing.Point(436, 152)
        Me.fldPurchasePrice.MaxLength = 12
        Me.fldPurchasePrice.Name = "fldPurchasePrice"
        Me.fldPurchasePrice.Size = New System.Drawing.Size(180, 22)
        Me.fldPurchasePrice.TabIndex = 17
        '
        'fldQuantity
        '
        Me.fldQuantity.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.fldQuantity.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.fldQuantity.Location = New System.Drawing.Point(436, 68)
        Me.fldQuantity.MaxLength = 8
        Me.fldQuantity.Name = "fldQuantity"
        Me.fldQuantity.Size = New System.Drawing.Size(180, 22)
        Me.fldQuantity.TabIndex = 14
        '
        'fldVendorInvoiceNo
        '
        Me.fldVendorInvoiceNo.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.fldVendorInvoiceNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.fldVendorInvoiceNo.Enabled = False
        Me.fldVendorInvoiceNo.Location = New System.Drawing.Point(777, 98)
        Me.fldVendorInvoiceNo.MaxLength = 30
        Me.fldVendorInvoiceNo.Name = "fldVendorInvoiceNo"
        Me.fldVendorInvoiceNo.Size = New System.Drawing.Size(180, 22)
        Me.fldVendorInvoiceNo.TabIndex = 20
        '
        'pnlInvoice
        '
        Me.pnlInvoice.Controls.Add(Me.Label120)
        Me.pnlInvoice.Controls.Add(Me.fldSalePrice)
        Me.pnlInvoice.Controls.Add(Me.Label119)
        Me.pnlInvoice.Controls.Add(Me.Label20)
        Me.pnlInvoice.Controls.Add(Me.comboBoxProdID)
        Me.pnlInvoice.Controls.Add(Me.fldInvoiceNum)
        Me.pnlInvoice.Controls.Add(Me.Label100)
        Me.pnlInvoice.Location = New System.Drawing.Point(328, 8)
        Me.pnlInvoice.Name = "pnlInvoice"
        Me.pnlInvoice.Size = New System.Drawing.Size(651, 32)
        Me.pnlInvoice.TabIndex = 6
        Me.pnlInvoice.Visible = False
        '
        'Label120
        '
        Me.Label120.AutoSize = True
        Me.Label120.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label120.Location = New System.Drawing.Point(165, 11)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(141, 13)
        Me.Label120.TabIndex = 185
        Me.Label120.Text = "insert inv # and press Enter"
        '
        'fldSalePrice
        '
        Me.fldSalePrice.AutoSize = True
        Me.fldSalePrice.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fldSalePrice.Location = New System.Drawing.Point(567, 9)
        Me.fldSalePrice.Name = "fldSalePrice"
        Me.fldSalePrice.Size = New System.Drawing.Size(0, 14)
        Me.fldSalePrice.TabIndex = 184
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label119.Location = New System.Drawing.Point(511, 9)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(50, 14)
        Me.Label119.TabIndex = 183
        Me.Label119.Text = "Sold Rs."
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(326, 9)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(66, 14)
        Me.Label20.TabIndex = 182
        Me.Label20.Text = "Product ID"
        '
        'comboBoxProdID
        '
        Me.comboBoxProdID.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.comboBoxProdID.DataSource = Me.InvoiceProductIDBindingSource
        Me.comboBoxProdID.DisplayMember = "ProductID"
        Me.comboBoxProdID.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboBoxProdID.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.comboBoxProdID.FormattingEnabled = True
        Me.comboBoxProdID.Location = New System.Drawing.Point(449, 5)
        Me.comboBoxProdID.MaxLength = 255
        Me.comboBoxProdID.Name = "comboBoxProdID"
        Me.comboBoxProdID.Size = New System.Drawing.Size(56, 22)
        Me.comboBoxProdID.TabIndex = 181
        Me.comboBoxProdID.ValueMember = "ProductID"
        '
        'InvoiceProductIDBindingSource
        '
        Me.InvoiceProductIDBindingSource.DataMember = "InvoiceProductID"
        Me.InvoiceProductIDBindingSource.DataSource = Me.DbRalviNexDataSet
        '
        'DbRalviNexDataSet
        '
        Me.DbRalviNexDataSet.DataSetName = "dbRalviNexDataSet"
        Me.DbRalviNexDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'fldInvoiceNum
        '
        Me.fldInvoiceNum.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.fldInvoiceNum.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.fldInvoiceNum.Location = New System.Drawing.Point(107, 6)
        Me.fldInvoiceNum.MaxLength = 255
        Me.fldInvoiceNum.Name = "fldInvoiceNum"
        Me.fldInvoiceNum.Size = New System.Drawing.Size(52, 22)
        Me.fldInvoiceNum.TabIndex = 6
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label100.Location = New System.Drawing.Point(1, 10)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(59, 14)
        Me.Label100.TabIndex = 180
        Me.Label100.Text = "Invoice #"
        '
        'comboBoxProdMode
        '
        Me.comboBoxProdMode.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.comboBoxProdMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboBoxProdMode.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.comboBoxProdMode.FormattingEnabled = True
        Me.comboBoxProdMode.Items.AddRange(New Object() {"Purchase", "Sale Return"})
        Me.comboBoxProdMode.Location = New System.Drawing.Point(184, 14)
        Me.comboBoxProdMode.MaxLength = 255
        Me.comboBoxProdMode.Name = "comboBoxProdMode"
        Me.comboBoxProdMode.Size = New System.Drawing.Size(108, 22)
        Me.comboBoxProdMode.TabIndex = 5
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label67.Location = New System.Drawing.Point(295, 155)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(13, 17)
        Me.Label67.TabIndex = 175
        Me.Label67.Text = "*"
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Font = New System.Drawing.Font("Segoe UI Semibold", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.Label72.Location = New System.Drawing.Point(111, 395)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(280, 19)
        Me.Label72.TabIndex = 174
        Me.Label72.Text = "- Click to view/update Product information"
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Font = New System.Drawing.Font("Segoe UI Semibold", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.Label68.Location = New System.Drawing.Point(101, 185)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(189, 19)
        Me.Label68.TabIndex = 173
        Me.Label68.Text = "- Click to Add product Order"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label16.Location = New System.Drawing.Point(620, 71)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(13, 17)
        Me.Label16.TabIndex = 172
        Me.Label16.Text = "*"
        '
        'rbtnSerial2
        '
        Me.rbtnSerial2.AutoSize = True
        Me.rbtnSerial2.Location = New System.Drawing.Point(436, 45)
        Me.rbtnSerial2.Name = "rbtnSerial2"
        Me.rbtnSerial2.Size = New System.Drawing.Size(100, 18)
        Me.rbtnSerial2.TabIndex = 12
        Me.rbtnSerial2.TabStop = True
        Me.rbtnSerial2.Text = "Non Serialized"
        Me.rbtnSerial2.UseVisualStyleBackColor = True
        '
        'rbtnSerial
        '
        Me.rbtnSerial.AutoSize = True
        Me.rbtnSerial.Location = New System.Drawing.Point(542, 45)
        Me.rbtnSerial.Name = "rbtnSerial"
        Me.rbtnSerial.Size = New System.Drawing.Size(74, 18)
        Me.rbtnSerial.TabIndex = 13
        Me.rbtnSerial.TabStop = True
        Me.rbtnSerial.Text = "Serialized"
        Me.rbtnSerial.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(620, 46)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(13, 17)
        Me.Label10.TabIndex = 171
        Me.Label10.Text = "*"
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.Label65.Location = New System.Drawing.Point(8, 393)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(106, 21)
        Me.Label65.TabIndex = 168
        Me.Label65.Text = "Order Details"
        '
        'dgvProdDetails
        '
        Me.dgvProdDetails.AllowUserToAddRows = False
        Me.dgvProdDetails.AllowUserToDeleteRows = False
        Me.dgvProdDetails.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvProdDetails.AutoGenerateColumns = False
        Me.dgvProdDetails.BackgroundColor = System.Drawing.SystemColors.ButtonHighlight
        Me.dgvProdDetails.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dgvProdDetails.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.dgvProdDetails.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.CornflowerBlue
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvProdDetails.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvProdDetails.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvProdDetails.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn22, Me.OrderIDDataGridViewTextBoxColumn, Me.VendorIDDataGridViewTextBoxColumn1, Me.VendorInvoiceNoDataGridViewTextBoxColumn, Me.DataGridViewTextBoxColumn14, Me.PurchasePriceDataGridViewTextBoxColumn, Me.DataGridViewTextBoxColumn15, Me.WarrantyDataGridViewCheckBoxColumn, Me.WarrantyTypeDataGridViewTextBoxColumn})
        Me.dgvProdDetails.DataSource = Me.ProductDetails2BindingSource
        Me.dgvProdDetails.Location = New System.Drawing.Point(7, 419)
        Me.dgvProdDetails.Name = "dgvProdDetails"
        Me.dgvProdDetails.ReadOnly = True
        Me.dgvProdDetails.RowHeadersVisible = False
        Me.dgvProdDetails.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvProdDetails.Size = New System.Drawing.Size(973, 134)
        Me.dgvProdDetails.TabIndex = 167
        Me.dgvProdDetails.TabStop = False
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "ProductID"
        Me.DataGridViewTextBoxColumn22.HeaderText = "Product ID"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.ReadOnly = True
        '
        'OrderIDDataGridViewTextBoxColumn
        '
        Me.OrderIDDataGridViewTextBoxColumn.DataPropertyName = "OrderID"
        Me.OrderIDDataGridViewTextBoxColumn.HeaderText = "Order #"
        Me.OrderIDDataGridViewTextBoxColumn.Name = "OrderIDDataGridViewTextBoxColumn"
        Me.OrderIDDataGridViewTextBoxColumn.ReadOnly = True
        '
        'VendorIDDataGridViewTextBoxColumn1
        '
        Me.VendorIDDataGridViewTextBoxColumn1.DataPropertyName = "VendorID"
        Me.VendorIDDataGridViewTextBoxColumn1.HeaderText = "Vendor"
        Me.VendorIDDataGridViewTextBoxColumn1.Name = "VendorIDDataGridViewTextBoxColumn1"
        Me.VendorIDDataGridViewTextBoxColumn1.ReadOnly = True
        Me.VendorIDDataGridViewTextBoxColumn1.Width = 130
        '
        'VendorInvoiceNoDataGridViewTextBoxColumn
        '
        Me.VendorInvoiceNoDataGridViewTextBoxColumn.DataPropertyName = "VendorInvoiceNo"
        Me.VendorInvoiceNoDataGridViewTextBoxColumn.HeaderText = "Vndr. Inv #"
        Me.VendorInvoiceNoDataGridViewTextBoxColumn.Name = "VendorInvoiceNoDataGridViewTextBoxColumn"
        Me.VendorInvoiceNoDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "PurchaseDate"
        Me.DataGridViewTextBoxColumn14.HeaderText = "Purchased on"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        Me.DataGridViewTextBoxColumn14.Width = 120
        '
        'PurchasePriceDataGridViewTextBoxColumn
        '
        Me.PurchasePriceDataGridViewTextBoxColumn.DataPropertyName = "PurchasePrice"
        Me.PurchasePriceDataGridViewTextBoxColumn.HeaderText = "Price"
        Me.PurchasePriceDataGridViewTextBoxColumn.Name = "PurchasePriceDataGridViewTextBoxColumn"
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
    End Sub
End Class

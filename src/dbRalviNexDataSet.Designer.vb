Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dbRalviNexDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dbRalviNexDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableProductCompany As ProductCompanyDataTable
    
    Private tableProductModels As ProductModelsDataTable
    
    Private tableProductName As ProductNameDataTable
    
    Private tableSaleInvoice As SaleInvoiceDataTable
    
    Private tabletemProductDetails As temProductDetailsDataTable
    
    Private tableInvoiceLeftJoin As InvoiceLeftJoinDataTable
    
    Private tableBarcode As BarcodeDataTable
    
    Private tableCompanyInfo As CompanyInfoDataTable
    
    Private tableInvoiceBridge As InvoiceBridgeDataTable
    
    Private tableSalesAndCredit As SalesAndCreditDataTable
    
    Private tableGetYears As GetYearsDataTable
    
    Private tableCreditMonthly As CreditMonthlyDataTable
    
    Private tableSalesMonthly As SalesMonthlyDataTable
    
    Private tableSalesHourly As SalesHourlyDataTable
    
    Private tableCreditHourly As CreditHourlyDataTable
    
    Private tableProductWarranty As ProductWarrantyDataTable
    
    Private tableProductDetails As ProductDetailsDataTable
    
    Private tableExpenseType As ExpenseTypeDataTable
    
    Private tableProductIdentity As ProductIdentityDataTable
    
    Private tablePayble As PaybleDataTable
    
    Private tableRecieveable As RecieveableDataTable
    
    Private tableVendorInfo As VendorInfoDataTable
    
    Private tableCustomers As CustomersDataTable
    
    Private tableProductID As ProductIDDataTable
    
    Private tableSaleInvoiceID As SaleInvoiceIDDataTable
    
    Private tableProfitLoss As ProfitLossDataTable
    
    Private tableTempProdDetail2 As TempProdDetail2DataTable
    
    Private tableSoldInvoiceID As SoldInvoiceIDDataTable
    
    Private tableSoldProducts As SoldProductsDataTable
    
    Private tableSaleReturn As SaleReturnDataTable
    
    Private tableReturnedInvoiceID As ReturnedInvoiceIDDataTable
    
    Private tableProductSpecs As ProductSpecsDataTable
    
    Private tablePurchaseReturn As PurchaseReturnDataTable
    
    Private tableProductDetails2 As ProductDetails2DataTable
    
    Private tableInvoiceProductID As InvoiceProductIDDataTable
    
    Private tableTempSaleLedger As TempSaleLedgerDataTable
    
    Private tableTempLedger As TempLedgerDataTable
    
    Private tableInventory As InventoryDataTable
    
    Private tableSaleCreditInvoiceDaily As SaleCreditInvoiceDailyDataTable
    
    Private tableStockbyProduct As StockbyProductDataTable
    
    Private tableCashCustomerName As CashCustomerNameDataTable
    
    Private tableInvoiceReceipt As InvoiceReceiptDataTable
    
    Private tableUserInfo As UserInfoDataTable
    
    Private tableTempPayRec As TempPayRecDataTable
    
    Private tableExpenses As ExpensesDataTable
    
    Private tableExpenseYearly As ExpenseYearlyDataTable
    
    Private tableGetExpenseYears As GetExpenseYearsDataTable
    
    Private tableProdWrnty As ProdWrntyDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("ProductCompany")) Is Nothing) Then
                MyBase.Tables.Add(New ProductCompanyDataTable(ds.Tables("ProductCompany")))
            End If
            If (Not (ds.Tables("ProductModels")) Is Nothing) Then
                MyBase.Tables.Add(New ProductModelsDataTable(ds.Tables("ProductModels")))
            End If
            If (Not (ds.Tables("ProductName")) Is Nothing) Then
                MyBase.Tables.Add(New ProductNameDataTable(ds.Tables("ProductName")))
            End If
            If (Not (ds.Tables("SaleInvoice")) Is Nothing) Then
                MyBase.Tables.Add(New SaleInvoiceDataTable(ds.Tables("SaleInvoice")))
            End If
            If (Not (ds.Tables("temProductDetails")) Is Nothing) Then
                MyBase.Tables.Add(New temProductDetailsDataTable(ds.Tables("temProductDetails")))
            End If
            If (Not (ds.Tables("InvoiceLeftJoin")) Is Nothing) Then
                MyBase.Tables.Add(New InvoiceLeftJoinDataTable(ds.Tables("InvoiceLeftJoin")))
            End If
            If (Not (ds.Tables("Barcode")) Is Nothing) Then
                MyBase.Tables.Add(New BarcodeDataTable(ds.Tables("Barcode")))
            End If
            If (Not (ds.Tables("CompanyInfo")) Is Nothing) Then
                MyBase.Tables.Add(New CompanyInfoDataTable(ds.Tables("CompanyInfo")))
            End If
            If (Not (ds.Tables("InvoiceBridge")) Is Nothing) Then
                MyBase.Tables.Add(New InvoiceBridgeDataTable(ds.Tables("InvoiceBridge")))
            End If
            If (Not (ds.Tables("SalesAndCredit")) Is Nothing) Then
                MyBase.Tables.Add(New SalesAndCreditDataTable(ds.Tables("SalesAndCredit")))
            End If
            If (Not (ds.Tables("GetYears")) Is Nothing) Then
                MyBase.Tables.Add(New GetYearsDataTable(ds.Tables("GetYears")))
            End If
            If (Not (ds.Tables("CreditMonthly")) Is Nothing) Then
                MyBase.Tables.Add(New CreditMonthlyDataTable(ds.Tables("CreditMonthly")))
            End If
            If (Not (ds.Tables("SalesMonthly")) Is Nothing) Then
                MyBase.Tables.Add(New SalesMonthlyDataTable(ds.Tables("SalesMonthly")))
            End If
            If (Not (ds.Tables("SalesHourly")) Is Nothing) Then
                MyBase.Tables.Add(New SalesHourlyDataTable(ds.Tables("SalesHourly")))
            End If
            If (Not (ds.Tables("CreditHourly")) Is Nothing) Then
                MyBase.Tables.Add(New CreditHourlyDataTable(ds.Tables("CreditHourly")))
            End If
            If (Not (ds.Tables("ProductWarranty")) Is Nothing) Then
                MyBase.Tables.Add(New ProductWarrantyDataTable(ds.Tables("ProductWarranty")))
            End If
            If (Not (ds.Tables("ProductDetails")) Is Nothing) Then
                MyBase.Tables.Add(New ProductDetailsDataTable(ds.Tables("ProductDetails")))
            End If
            If (Not (ds.Tables("ExpenseType")) Is Nothing) Then
                MyBase.Tables.Add(New ExpenseTypeDataTable(ds.Tables("ExpenseType")))
            End If
            If (Not (ds.Tables("ProductIdentity")) Is Nothing) Then
                MyBase.Tables.Add(New ProductIdentityDataTable(ds.Tables("ProductIdentity")))
            End If
            If (Not (ds.Tables("Payble")) Is Nothing) Then
                MyBase.Tables.Add(New PaybleDataTable(ds.Tables("Payble")))
            End If
            If (Not (ds.Tables("Recieveable")) Is Nothing) Then
                MyBase.Tables.Add(New RecieveableDataTable(ds.Tables("Recieveable")))
            End If
            If (Not (ds.Tables("VendorInfo")) Is Nothing) Then
                MyBase.Tables.Add(New VendorInfoDataTable(ds.Tables("VendorInfo")))
            End If
            If (Not (ds.Tables("Customers")) Is Nothing) Then
                MyBase.Tables.Add(New CustomersDataTable(ds.Tables("Customers")))
            End If
            If (Not (ds.Tables("ProductID")) Is Nothing) Then
                MyBase.Tables.Add(New ProductIDDataTable(ds.Tables("ProductID")))
            End If
            If (Not (ds.Tables("SaleInvoiceID")) Is Nothing) Then
                MyBase.Tables.Add(New SaleInvoiceIDDataTable(ds.Tables("SaleInvoiceID")))
            End If
            If (Not (ds.Tables("ProfitLoss")) Is Nothing) Then
                MyBase.Tables.Add(New ProfitLossDataTable(ds.Tables("ProfitLoss")))
            End If
            If (Not (ds.Tables("TempProdDetail2")) Is Nothing) Then
                MyBase.Tables.Add(New TempProdDetail2DataTable(ds.Tables("TempProdDetail2")))
            End If
            If (Not (ds.Tables("SoldInvoiceID")) Is Nothing) Then
                MyBase.Tables.Add(New SoldInvoiceIDDataTable(ds.Tables("SoldInvoiceID")))
            End If
            If (Not (ds.Tables("SoldProducts")) Is Nothing) Then
                MyBase.Tables.Add(New SoldProductsDataTable(ds.Tables("SoldProducts")))
            End If
            If (Not (ds.Tables("SaleReturn")) Is Nothing) Then
                MyBase.Tables.Add(New SaleReturnDataTable(ds.Tables("SaleReturn")))
            End If
            If (Not (ds.Tables("ReturnedInvoiceID")) Is Nothing) Then
                MyBase.Tables.Add(New ReturnedInvoiceIDDataTable(ds.Tables("ReturnedInvoiceID")))
            End If
            If (Not (ds.Tables("ProductSpecs")) Is Nothing) Then
                MyBase.Tables.Add(New ProductSpecsDataTable(ds.Tables("ProductSpecs")))
            End If
            If (Not (ds.Tables("PurchaseReturn")) Is Nothing) Then
                MyBase.Tables.Add(New PurchaseReturnDataTable(ds.Tables("PurchaseReturn")))
            End If
            If (Not (ds.Tables("ProductDetails2")) Is Nothing) Then
                MyBase.Tables.Add(New ProductDetails2DataTable(ds.Tables("ProductDetails2")))
            End If
            If (Not (ds.Tables("InvoiceProductID")) Is Nothing) Then
                MyBase.Tables.Add(New InvoiceProductIDDataTable(ds.Tables("InvoiceProductID")))
            End If
            If (Not (ds.Tables("TempSaleLedger")) Is Nothing) Then
                MyBase.Tables.Add(New TempSaleLedgerDataTable(ds.Tables("TempSaleLedger")))
            End If
            If (Not (ds.Tables("TempLedger")) Is Nothing) Then
                MyBase.Tables.Add(New TempLedgerDataTable(ds.Tables("TempLedger")))
            End If
            If (Not (ds.Tables("Inventory")) Is Nothing) Then
                MyBase.Tables.Add(New InventoryDataTable(ds.Tables("Inventory")))
            End If
            If (Not (ds.Tables("SaleCreditInvoiceDaily")) Is Nothing) Then
                MyBase.Tables.Add(New SaleCreditInvoiceDailyDataTable(ds.Tables("SaleCreditInvoiceDaily")))
            End If
            If (Not (ds.Tables("StockbyProduct")) Is Nothing) Then
                MyBase.Tables.Add(New StockbyProductDataTable(ds.Tables("StockbyProduct")))
            End If
            If (Not (ds.Tables("CashCustomerName")) Is Nothing) Then
                MyBase.Tables.Add(New CashCustomerNameDataTable(ds.Tables("CashCustomerName")))
            End If
            If (Not (ds.Tables("InvoiceReceipt")) Is Nothing) Then
                MyBase.Tables.Add(New InvoiceReceiptDataTable(ds.Tables("InvoiceReceipt")))
            End If
            If (Not (ds.Tables("UserInfo")) Is Nothing) Then
                MyBase.Tables.Add(New UserInfoDataTable(ds.Tables("UserInfo")))
            End If
            If (Not (ds.Tables("TempPayRec")) Is Nothing) Then
                MyBase.Tables.Add(New TempPayRecDataTable(ds.Tables("TempPayRec")))
            End If
            If (Not (ds.Tables("Expenses")) Is Nothing) Then
                MyBase.Tables.Add(New ExpensesDataTable(ds.Tables("Expenses")))
            End If
            If (Not (ds.Tables("ExpenseYearly")) Is Nothing) Then
                MyBase.Tables.Add(New ExpenseYearlyDataTable(ds.Tables("ExpenseYearly")))
            End If
            If (Not (ds.Tables("GetExpenseYears")) Is Nothing) Then
                MyBase.Tables.Add(New GetExpenseYearsDataTable(ds.Tables("GetExpenseYears")))
            End If
            If (Not (ds.Tables("ProdWrnty")) Is Nothing) Then
                MyBase.Tables.Add(New ProdWrntyDataTable(ds.Tables("ProdWrnty")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ProductCompany() As ProductCompanyDataTable
        Get
            Return Me.tableProductCompany
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ProductModels() As ProductModelsDataTable
        Get
            Return Me.tableProductModels
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ProductName() As ProductNameDataTable
        Get
            Return Me.tableProductName
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SaleInvoice() As SaleInvoiceDataTable
        Get
            Return Me.tableSaleInvoice
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property temProductDetails() As temProductDetailsDataTable
        Get
            Return Me.tabletemProductDetails
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property InvoiceLeftJoin() As InvoiceLeftJoinDataTable
        Get
            Return Me.tableInvoiceLeftJoin
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Barcode() As BarcodeDataTable
        Get
            Return Me.tableBarcode
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CompanyInfo() As CompanyInfoDataTable
        Get
            Return Me.tableCompanyInfo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property InvoiceBridge() As InvoiceBridgeDataTable
        Get
            Return Me.tableInvoiceBridge
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SalesAndCredit() As SalesAndCreditDataTable
        Get
            Return Me.tableSalesAndCredit
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetYears() As GetYearsDataTable
        Get
            Return Me.tableGetYears
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CreditMonthly() As CreditMonthlyDataTable
        Get
            Return Me.tableCreditMonthly
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SalesMonthly() As SalesMonthlyDataTable
        Get
            Return Me.tableSalesMonthly
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SalesHourly() As SalesHourlyDataTable
        Get
            Return Me.tableSalesHourly
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CreditHourly() As CreditHourlyDataTable
        Get
            Return Me.tableCreditHourly
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ProductWarranty() As ProductWarrantyDataTable
        Get
            Return Me.tableProductWarranty
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ProductDetails() As ProductDetailsDataTable
        Get
            Return Me.tableProductDetails
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ExpenseType() As ExpenseTypeDataTable
        Get
            Return Me.tableExpenseType
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ProductIdentity() As ProductIdentityDataTable
        Get
            Return Me.tableProductIdentity
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Payble() As PaybleDataTable
        Get
            Return Me.tablePayble
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Recieveable() As RecieveableDataTable
        Get
            Return Me.tableRecieveable
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property VendorInfo() As VendorInfoDataTable
        Get
            Return Me.tableVendorInfo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Customers() As CustomersDataTable
        Get
            Return Me.tableCustomers
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ProductID() As ProductIDDataTable
        Get
            Return Me.tableProductID
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SaleInvoiceID() As SaleInvoiceIDDataTable
        Get
            Return Me.tableSaleInvoiceID
        End Get
    End Property
    
End Class

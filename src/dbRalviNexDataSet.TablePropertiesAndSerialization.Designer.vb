Partial Public Class dbRalviNexDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ProfitLoss() As ProfitLossDataTable
        Get
            Return Me.tableProfitLoss
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TempProdDetail2() As TempProdDetail2DataTable
        Get
            Return Me.tableTempProdDetail2
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SoldInvoiceID() As SoldInvoiceIDDataTable
        Get
            Return Me.tableSoldInvoiceID
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SoldProducts() As SoldProductsDataTable
        Get
            Return Me.tableSoldProducts
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SaleReturn() As SaleReturnDataTable
        Get
            Return Me.tableSaleReturn
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ReturnedInvoiceID() As ReturnedInvoiceIDDataTable
        Get
            Return Me.tableReturnedInvoiceID
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ProductSpecs() As ProductSpecsDataTable
        Get
            Return Me.tableProductSpecs
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PurchaseReturn() As PurchaseReturnDataTable
        Get
            Return Me.tablePurchaseReturn
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ProductDetails2() As ProductDetails2DataTable
        Get
            Return Me.tableProductDetails2
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property InvoiceProductID() As InvoiceProductIDDataTable
        Get
            Return Me.tableInvoiceProductID
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TempSaleLedger() As TempSaleLedgerDataTable
        Get
            Return Me.tableTempSaleLedger
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TempLedger() As TempLedgerDataTable
        Get
            Return Me.tableTempLedger
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Inventory() As InventoryDataTable
        Get
            Return Me.tableInventory
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SaleCreditInvoiceDaily() As SaleCreditInvoiceDailyDataTable
        Get
            Return Me.tableSaleCreditInvoiceDaily
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property StockbyProduct() As StockbyProductDataTable
        Get
            Return Me.tableStockbyProduct
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CashCustomerName() As CashCustomerNameDataTable
        Get
            Return Me.tableCashCustomerName
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property InvoiceReceipt() As InvoiceReceiptDataTable
        Get
            Return Me.tableInvoiceReceipt
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property UserInfo() As UserInfoDataTable
        Get
            Return Me.tableUserInfo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TempPayRec() As TempPayRecDataTable
        Get
            Return Me.tableTempPayRec
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Expenses() As ExpensesDataTable
        Get
            Return Me.tableExpenses
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ExpenseYearly() As ExpenseYearlyDataTable
        Get
            Return Me.tableExpenseYearly
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetExpenseYears() As GetExpenseYearsDataTable
        Get
            Return Me.tableGetExpenseYears
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ProdWrnty() As ProdWrntyDataTable
        Get
            Return Me.tableProdWrnty
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        BeginInit
        Me.InitClass
        EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dbRalviNexDataSet = CType(MyBase.Clone,dbRalviNexDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXml(reader)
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
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
End Class

Option Strict Off
Option Explicit On

Partial Public Class dbRalviNexDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableProductCompany = CType(MyBase.Tables("ProductCompany"),ProductCompanyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProductCompany) Is Nothing) Then
                Me.tableProductCompany.InitVars
            End If
        End If
        Me.tableProductModels = CType(MyBase.Tables("ProductModels"),ProductModelsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProductModels) Is Nothing) Then
                Me.tableProductModels.InitVars
            End If
        End If
        Me.tableProductName = CType(MyBase.Tables("ProductName"),ProductNameDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProductName) Is Nothing) Then
                Me.tableProductName.InitVars
            End If
        End If
        Me.tableSaleInvoice = CType(MyBase.Tables("SaleInvoice"),SaleInvoiceDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSaleInvoice) Is Nothing) Then
                Me.tableSaleInvoice.InitVars
            End If
        End If
        Me.tabletemProductDetails = CType(MyBase.Tables("temProductDetails"),temProductDetailsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletemProductDetails) Is Nothing) Then
                Me.tabletemProductDetails.InitVars
            End If
        End If
        Me.tableInvoiceLeftJoin = CType(MyBase.Tables("InvoiceLeftJoin"),InvoiceLeftJoinDataTable)
        If (initTable = true) Then
            If (Not (Me.tableInvoiceLeftJoin) Is Nothing) Then
                Me.tableInvoiceLeftJoin.InitVars
            End If
        End If
        Me.tableBarcode = CType(MyBase.Tables("Barcode"),BarcodeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBarcode) Is Nothing) Then
                Me.tableBarcode.InitVars
            End If
        End If
        Me.tableCompanyInfo = CType(MyBase.Tables("CompanyInfo"),CompanyInfoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCompanyInfo) Is Nothing) Then
                Me.tableCompanyInfo.InitVars
            End If
        End If
        Me.tableInvoiceBridge = CType(MyBase.Tables("InvoiceBridge"),InvoiceBridgeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableInvoiceBridge) Is Nothing) Then
                Me.tableInvoiceBridge.InitVars
            End If
        End If
        Me.tableSalesAndCredit = CType(MyBase.Tables("SalesAndCredit"),SalesAndCreditDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSalesAndCredit) Is Nothing) Then
                Me.tableSalesAndCredit.InitVars
            End If
        End If
        Me.tableGetYears = CType(MyBase.Tables("GetYears"),GetYearsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetYears) Is Nothing) Then
                Me.tableGetYears.InitVars
            End If
        End If
        Me.tableCreditMonthly = CType(MyBase.Tables("CreditMonthly"),CreditMonthlyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCreditMonthly) Is Nothing) Then
                Me.tableCreditMonthly.InitVars
            End If
        End If
        Me.tableSalesMonthly = CType(MyBase.Tables("SalesMonthly"),SalesMonthlyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSalesMonthly) Is Nothing) Then
                Me.tableSalesMonthly.InitVars
            End If
        End If
        Me.tableSalesHourly = CType(MyBase.Tables("SalesHourly"),SalesHourlyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSalesHourly) Is Nothing) Then
                Me.tableSalesHourly.InitVars
            End If
        End If
        Me.tableCreditHourly = CType(MyBase.Tables("CreditHourly"),CreditHourlyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCreditHourly) Is Nothing) Then
                Me.tableCreditHourly.InitVars
            End If
        End If
        Me.tableProductWarranty = CType(MyBase.Tables("ProductWarranty"),ProductWarrantyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProductWarranty) Is Nothing) Then
                Me.tableProductWarranty.InitVars
            End If
        End If
        Me.tableProductDetails = CType(MyBase.Tables("ProductDetails"),ProductDetailsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProductDetails) Is Nothing) Then
                Me.tableProductDetails.InitVars
            End If
        End If
        Me.tableExpenseType = CType(MyBase.Tables("ExpenseType"),ExpenseTypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableExpenseType) Is Nothing) Then
                Me.tableExpenseType.InitVars
            End If
        End If
        Me.tableProductIdentity = CType(MyBase.Tables("ProductIdentity"),ProductIdentityDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProductIdentity) Is Nothing) Then
                Me.tableProductIdentity.InitVars
            End If
        End If
        Me.tablePayble = CType(MyBase.Tables("Payble"),PaybleDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePayble) Is Nothing) Then
                Me.tablePayble.InitVars
            End If
        End If
        Me.tableRecieveable = CType(MyBase.Tables("Recieveable"),RecieveableDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRecieveable) Is Nothing) Then
                Me.tableRecieveable.InitVars
            End If
        End If
        Me.tableVendorInfo = CType(MyBase.Tables("VendorInfo"),VendorInfoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVendorInfo) Is Nothing) Then
                Me.tableVendorInfo.InitVars
            End If
        End If
        Me.tableCustomers = CType(MyBase.Tables("Customers"),CustomersDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCustomers) Is Nothing) Then
                Me.tableCustomers.InitVars
            End If
        End If
        Me.tableProductID = CType(MyBase.Tables("ProductID"),ProductIDDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProductID) Is Nothing) Then
                Me.tableProductID.InitVars
            End If
        End If
        Me.tableSaleInvoiceID = CType(MyBase.Tables("SaleInvoiceID"),SaleInvoiceIDDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSaleInvoiceID) Is Nothing) Then
                Me.tableSaleInvoiceID.InitVars
            End If
        End If
        Me.tableProfitLoss = CType(MyBase.Tables("ProfitLoss"),ProfitLossDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProfitLoss) Is Nothing) Then
                Me.tableProfitLoss.InitVars
            End If
        End If
        Me.tableTempProdDetail2 = CType(MyBase.Tables("TempProdDetail2"),TempProdDetail2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableTempProdDetail2) Is Nothing) Then
                Me.tableTempProdDetail2.InitVars
            End If
        End If
        Me.tableSoldInvoiceID = CType(MyBase.Tables("SoldInvoiceID"),SoldInvoiceIDDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSoldInvoiceID) Is Nothing) Then
                Me.tableSoldInvoiceID.InitVars
            End If
        End If
        Me.tableSoldProducts = CType(MyBase.Tables("SoldProducts"),SoldProductsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSoldProducts) Is Nothing) Then
                Me.tableSoldProducts.InitVars
            End If
        End If
        Me.tableSaleReturn = CType(MyBase.Tables("SaleReturn"),SaleReturnDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSaleReturn) Is Nothing) Then
                Me.tableSaleReturn.InitVars
            End If
        End If
        Me.tableReturnedInvoiceID = CType(MyBase.Tables("ReturnedInvoiceID"),ReturnedInvoiceIDDataTable)
        If (initTable = true) Then
            If (Not (Me.tableReturnedInvoiceID) Is Nothing) Then
                Me.tableReturnedInvoiceID.InitVars
            End If
        End If
        Me.tableProductSpecs = CType(MyBase.Tables("ProductSpecs"),ProductSpecsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProductSpecs) Is Nothing) Then
                Me.tableProductSpecs.InitVars
            End If
        End If
        Me.tablePurchaseReturn = CType(MyBase.Tables("PurchaseReturn"),PurchaseReturnDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePurchaseReturn) Is Nothing) Then
                Me.tablePurchaseReturn.InitVars
            End If
        End If
        Me.tableProductDetails2 = CType(MyBase.Tables("ProductDetails2"),ProductDetails2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableProductDetails2) Is Nothing) Then
                Me.tableProductDetails2.InitVars
            End If
        End If
        Me.tableInvoiceProductID = CType(MyBase.Tables("InvoiceProductID"),InvoiceProductIDDataTable)
        If (initTable = true) Then
            If (Not (Me.tableInvoiceProductID) Is Nothing) Then
                Me.tableInvoiceProductID.InitVars
            End If
        End If
        Me.tableTempSaleLedger = CType(MyBase.Tables("TempSaleLedger"),TempSaleLedgerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTempSaleLedger) Is Nothing) Then
                Me.tableTempSaleLedger.InitVars
            End If
        End If
        Me.tableTempLedger = CType(MyBase.Tables("TempLedger"),TempLedgerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTempLedger) Is Nothing) Then
                Me.tableTempLedger.InitVars
            End If
        End If
        Me.tableInventory = CType(MyBase.Tables("Inventory"),InventoryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableInventory) Is Nothing) Then
                Me.tableInventory.InitVars
            End If
        End If
        Me.tableSaleCreditInvoiceDaily = CType(MyBase.Tables("SaleCreditInvoiceDaily"),SaleCreditInvoiceDailyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSaleCreditInvoiceDaily) Is Nothing) Then
                Me.tableSaleCreditInvoiceDaily.InitVars
            End If
        End If
        Me.tableStockbyProduct = CType(MyBase.Tables("StockbyProduct"),StockbyProductDataTable)
        If (initTable = true) Then
            If (Not (Me.tableStockbyProduct) Is Nothing) Then
                Me.tableStockbyProduct.InitVars
            End If
        End If
        Me.tableCashCustomerName = CType(MyBase.Tables("CashCustomerName"),CashCustomerNameDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCashCustomerName) Is Nothing) Then
                Me.tableCashCustomerName.InitVars
            End If
        End If
        Me.tableInvoiceReceipt = CType(MyBase.Tables("InvoiceReceipt"),InvoiceReceiptDataTable)
        If (initTable = true) Then
            If (Not (Me.tableInvoiceReceipt) Is Nothing) Then
                Me.tableInvoiceReceipt.InitVars
            End If
        End If
        Me.tableUserInfo = CType(MyBase.Tables("UserInfo"),UserInfoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUserInfo) Is Nothing) Then
                Me.tableUserInfo.InitVars
            End If
        End If
        Me.tableTempPayRec = CType(MyBase.Tables("TempPayRec"),TempPayRecDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTempPayRec) Is Nothing) Then
                Me.tableTempPayRec.InitVars
            End If
        End If
        Me.tableExpenses = CType(MyBase.Tables("Expenses"),ExpensesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableExpenses) Is Nothing) Then
                Me.tableExpenses.InitVars
            End If
        End If
        Me.tableExpenseYearly = CType(MyBase.Tables("ExpenseYearly"),ExpenseYearlyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableExpenseYearly) Is Nothing) Then
                Me.tableExpenseYearly.InitVars
            End If
        End If
        Me.tableGetExpenseYears = CType(MyBase.Tables("GetExpenseYears"),GetExpenseYearsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetExpenseYears) Is Nothing) Then
                Me.tableGetExpenseYears.InitVars
            End If
        End If
        Me.tableProdWrnty = CType(MyBase.Tables("ProdWrnty"),ProdWrntyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProdWrnty) Is Nothing) Then
                Me.tableProdWrnty.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "dbRalviNexDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dbRalviNexDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableProductCompany = New ProductCompanyDataTable()
        MyBase.Tables.Add(Me.tableProductCompany)
        Me.tableProductModels = New ProductModelsDataTable()
        MyBase.Tables.Add(Me.tableProductModels)
        Me.tableProductName = New ProductNameDataTable()
        MyBase.Tables.Add(Me.tableProductName)
        Me.tableSaleInvoice = New SaleInvoiceDataTable()
        MyBase.Tables.Add(Me.tableSaleInvoice)
        Me.tabletemProductDetails = New temProductDetailsDataTable()
        MyBase.Tables.Add(Me.tabletemProductDetails)
        Me.tableInvoiceLeftJoin = New InvoiceLeftJoinDataTable()
        MyBase.Tables.Add(Me.tableInvoiceLeftJoin)
        Me.tableBarcode = New BarcodeDataTable()
        MyBase.Tables.Add(Me.tableBarcode)
        Me.tableCompanyInfo = New CompanyInfoDataTable()
        MyBase.Tables.Add(Me.tableCompanyInfo)
        Me.tableInvoiceBridge = New InvoiceBridgeDataTable()
        MyBase.Tables.Add(Me.tableInvoiceBridge)
        Me.tableSalesAndCredit = New SalesAndCreditDataTable()
        MyBase.Tables.Add(Me.tableSalesAndCredit)
        Me.tableGetYears = New GetYearsDataTable()
        MyBase.Tables.Add(Me.tableGetYears)
        Me.tableCreditMonthly = New CreditMonthlyDataTable()
        MyBase.Tables.Add(Me.tableCreditMonthly)
        Me.tableSalesMonthly = New SalesMonthlyDataTable()
        MyBase.Tables.Add(Me.tableSalesMonthly)
        Me.tableSalesHourly = New SalesHourlyDataTable()
        MyBase.Tables.Add(Me.tableSalesHourly)
        Me.tableCreditHourly = New CreditHourlyDataTable()
        MyBase.Tables.Add(Me.tableCreditHourly)
        Me.tableProductWarranty = New ProductWarrantyDataTable()
        MyBase.Tables.Add(Me.tableProductWarranty)
        Me.tableProductDetails = New ProductDetailsDataTable()
        MyBase.Tables.Add(Me.tableProductDetails)
        Me.tableExpenseType = New ExpenseTypeDataTable()
        MyBase.Tables.Add(Me.tableExpenseType)
        Me.tableProductIdentity = New ProductIdentityDataTable()
        MyBase.Tables.Add(Me.tableProductIdentity)
        Me.tablePayble = New PaybleDataTable()
        MyBase.Tables.Add(Me.tablePayble)
        Me.tableRecieveable = New RecieveableDataTable()
        MyBase.Tables.Add(Me.tableRecieveable)
        Me.tableVendorInfo = New VendorInfoDataTable()
        MyBase.Tables.Add(Me.tableVendorInfo)
        Me.tableCustomers = New CustomersDataTable()
        MyBase.Tables.Add(Me.tableCustomers)
        Me.tableProductID = New ProductIDDataTable()
        MyBase.Tables.Add(Me.tableProductID)
        Me.tableSaleInvoiceID = New SaleInvoiceIDDataTable()
        MyBase.Tables.Add(Me.tableSaleInvoiceID)
        Me.tableProfitLoss = New ProfitLossDataTable()
        MyBase.Tables.Add(Me.tableProfitLoss)
        Me.tableTempProdDetail2 = New TempProdDetail2DataTable()
        MyBase.Tables.Add(Me.tableTempProdDetail2)
        Me.tableSoldInvoiceID = New SoldInvoiceIDDataTable()
        MyBase.Tables.Add(Me.tableSoldInvoiceID)
        Me.tableSoldProducts = New SoldProductsDataTable()
        MyBase.Tables.Add(Me.tableSoldProducts)
        Me.tableSaleReturn = New SaleReturnDataTable()
        MyBase.Tables.Add(Me.tableSaleReturn)
        Me.tableReturnedInvoiceID = New ReturnedInvoiceIDDataTable()
        MyBase.Tables.Add(Me.tableReturnedInvoiceID)
        Me.tableProductSpecs = New ProductSpecsDataTable()
        MyBase.Tables.Add(Me.tableProductSpecs)
        Me.tablePurchaseReturn = New PurchaseReturnDataTable()
        MyBase.Tables.Add(Me.tablePurchaseReturn)
        Me.tableProductDetails2 = New ProductDetails2DataTable()
        MyBase.Tables.Add(Me.tableProductDetails2)
        Me.tableInvoiceProductID = New InvoiceProductIDDataTable()
        MyBase.Tables.Add(Me.tableInvoiceProductID)
        Me.tableTempSaleLedger = New TempSaleLedgerDataTable()
        MyBase.Tables.Add(Me.tableTempSaleLedger)
        Me.tableTempLedger = New TempLedgerDataTable()
        MyBase.Tables.Add(Me.tableTempLedger)
        Me.tableInventory = New InventoryDataTable()
        MyBase.Tables.Add(Me.tableInventory)
        Me.tableSaleCreditInvoiceDaily = New SaleCreditInvoiceDailyDataTable()
        MyBase.Tables.Add(Me.tableSaleCreditInvoiceDaily)
        Me.tableStockbyProduct = New StockbyProductDataTable()
        MyBase.Tables.Add(Me.tableStockbyProduct)
        Me.tableCashCustomerName = New CashCustomerNameDataTable()
        MyBase.Tables.Add(Me.tableCashCustomerName)
        Me.tableInvoiceReceipt = New InvoiceReceiptDataTable()
        MyBase.Tables.Add(Me.tableInvoiceReceipt)
        Me.tableUserInfo = New UserInfoDataTable()
        MyBase.Tables.Add(Me.tableUserInfo)
        Me.tableTempPayRec = New TempPayRecDataTable()
        MyBase.Tables.Add(Me.tableTempPayRec)
        Me.tableExpenses = New ExpensesDataTable()
        MyBase.Tables.Add(Me.tableExpenses)
        Me.tableExpenseYearly = New ExpenseYearlyDataTable()
        MyBase.Tables.Add(Me.tableExpenseYearly)
        Me.tableGetExpenseYears = New GetExpenseYearsDataTable()
        MyBase.Tables.Add(Me.tableGetExpenseYears)
        Me.tableProdWrnty = New ProdWrntyDataTable()
        MyBase.Tables.Add(Me.tableProdWrnty)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeProductCompany() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeProductModels() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeProductName() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeSaleInvoice() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetemProductDetails() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeInvoiceLeftJoin() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeBarcode() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeCompanyInfo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeInvoiceBridge() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeSalesAndCredit() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGetYears() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeCreditMonthly() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeSalesMonthly() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeSalesHourly() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeCreditHourly() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeProductWarranty() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeProductDetails() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeExpenseType() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeProductIdentity() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializePayble() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeRecieveable() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeVendorInfo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeCustomers() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeProductID() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeSaleInvoiceID() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeProfitLoss() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTempProdDetail2() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeSoldInvoiceID() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeSoldProducts() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeSaleReturn() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeReturnedInvoiceID() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeProductSpecs() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializePurchaseReturn() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeProductDetails2() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeInvoiceProductID() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTempSaleLedger() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTempLedger() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeInventory() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeSaleCreditInvoiceDaily() As Boolean
        Return false
    End Function
    
End Class

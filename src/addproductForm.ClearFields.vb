' Reset helpers for the product form's data-entry areas: new product, sold-item lookup, customer
' returns, purchase returns and warranty claims. Each routine blanks text boxes, sets date pickers
' to the current time and puts combo boxes back to their first entry. ClearFields also clears the
' editProd and prodOrder flags and restores the Add captions, so calling it puts the form back
' into add mode. The three small warranty helpers can be combined to lock the claim dates, reset
' them to today and hide their check boxes.
Imports System.Net.Mail
Imports System.Management
Imports System.Data.OleDb

Partial Public Class addproductForm
    Inherits System.Windows.Forms.Form

    Sub New()
        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.SetStyle(ControlStyles.SupportsTransparentBackColor, True)
    End Sub

#Region "Methods"
    Private Sub ClearFields()
        fldDatetime.Value = Date.Now
        ' The product ID is refilled from ReturnProductId instead of being blanked, so the form is
        ' ready for the next entry.
        fldProductID.Text = ReturnProductId()
        rbtnSerial.Checked = False
        rbtnSerial2.Checked = False
        rbtnSerial.Enabled = True
        rbtnSerial2.Enabled = True
        Me.lblValidation.Visible = False
        ' These flags, the button text and the heading are reset together so that the next save is
        ' treated as a new record and not an edit or an order.
        editProd = False
        prodOrder = False
        addRecord.Text = "Add"
        Me.lblHead.Text = "Add Product"
        lblValidation.Visible = False
        ' Quantity defaults to 1 rather than empty.
        Me.fldQuantity.Text = "1"

        fldBarcode.Text = ""
        fldProductName.Text = ""
        fldProductCompany.Text = ""
        fldProductModel.Text = ""
        fldVendorID.Text = ""
        fldOtherDetails.Text = ""
        fldProductCompany.Text = ""
        fldProductModel.Text = ""
        fldProductName.Text = ""
        fldPurchasePrice.Text = ""
        fldSerialNo.Text = ""
        fldVendorInvoiceNo.Text = ""
        fldInvoiceNum.Text = ""
        ' SelectedIndex 0 throws if a combo box has no items, so each of these lists must already
        ' be filled.
        fldVendorID.SelectedIndex = 0
        comboBoxProdMode.SelectedIndex = 0
        comboBoxWrntyType.SelectedIndex = 0
        comboBoxWrnty.SelectedIndex = 0
        ' Detaches the model list so choices from the previous product do not carry over.
        fldProductModel.DataSource = Nothing
    End Sub

    Private Sub ClearSoldFields()
        txtBarcode.Text = ""
        txtInvCust.Text = ""
        txtInvCustCity.Text = ""
        txtInvCustCont.Text = ""
        txtInvDate.Text = ""
        txtInvNum.Text = ""
        txtInvNum.Text = ""
        txtInvProdSalePrice.Text = ""
        txtInvTotal.Text = ""
        txtProdComp.Text = ""
        txtProdId.Text = ""
        txtProdModel.Text = ""
        txtProdName.Text = ""
        txtProdPurchsDate.Text = ""
        txtProdPurchsPrice.Text = ""
        fldProdSerial.Text = ""
        txtVendor.Text = ""
        txtVendorCity.Text = ""
        txtVendorContact.Text = ""
        txtVendorFax.Text = ""
        txtVendorInvNum.Text = ""
        txtVendorOwner.Text = ""
        txtVendorTel.Text = ""
        txtVendorWebsite.Text = ""
        ' The month combo is cleared through Text, which leaves its item list in place.
        comboBoxMonthSold.Text = ""

    End Sub
    Private Sub ClearRetFields()
        txtRetAmount.Text = ""
        txtRetComp.Text = ""
        txtRetInvNum.Text = ""
        txtRetModel.Text = ""
        txtRetProd.Text = ""
        txtRetProdID.Text = ""
        txtRetQty.Text = ""
        txtRetSerial.Text = ""
        txtRetRetDate.Text = ""
        txtRetSaleDate.Text = ""
        txtRetSalePrice.Text = ""
        comboBoxRetMonth.Text = ""
    End Sub
    Private Sub ClearPrRetFields()
        fldPrRetCompany.Text = ""
        fldPrRetModel.Text = ""
        fldPrRetProd.Text = ""
        fldPrRetProdId.Text = ""
        ' A DateTimePicker cannot be empty, so its cleared state is the current time.
        fldPrRetPurDate.Value = Date.Now
        fldPrRetPurInv.Text = ""
        fldPrRetPurPrice.Text = ""
        fldPrRetQty.Text = ""
        fldPrRetRetAmount.Text = ""
        fldPrRetRetDate.Value = Date.Now
        fldPrRetSerial.Text = ""
        fldPrRetVendor.Text = ""
    End Sub

    Private Sub ClearWarrantyFields()
        fldWrBarcode.Text = ""
        fldWrCustCity.Text = ""
        fldWrCustCont.Text = ""
        fldWrCustName.Text = ""
        fldWrDelDate.Text = ""
        fldWrInvoiceId.Text = ""
        fldWrProdId.Text = ""
        fldWrPurchsDate.Text = ""
        fldWrVendInv.Text = ""
        fldWrVendor.Text = ""
        fldWrSaleDate.Text = ""
        comboBoxWrntyMonth.Text = ""
        ' Warranty quantity starts at 1, like the product quantity in ClearFields.
        fldWrQty.Text = "1"
        fldWrRcvdDate.Value = Date.Now
        fldWrDelDate.Value = Date.Now
        fldWrClaimDate.Value = Date.Now
        ' All four status buttons are unchecked, so after a reset no claim status is selected.
        Me.rbtnStatNotSent.Checked = False
        Me.rbtnStatDelvrd.Checked = False
        Me.rbtnStatRecvd.Checked = False
        Me.rbtnStatSent.Checked = False

    End Sub
    Private Sub DisableDateFields()
        Me.fldWrDelDate.Enabled = False
        Me.fldWrRcvdDate.Enabled = False
        Me.fldWrClaimDate.Enabled = False
    End Sub
    Private Sub DefaultDate()
        fldWrDelDate.Value = Date.Now
        fldWrRcvdDate.Value = Date.Now
        fldWrClaimDate.Value = Date.Now
    End Sub
    Private Sub DisableDateChecks()
        chkDelDate.Visible = False
        chkRecvdDate.Visible = False
        chkSentDate.Visible = False
    End Sub
#End Region
End Class

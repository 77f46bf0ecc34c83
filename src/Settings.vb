Imports System.IO
Imports System.Data.OleDb

''' <summary>
''' Handles the Settings window's tabs: company details and logo, user accounts, and invoice
''' options. Each save writes straight to the database through OleDb, so every save runs on its own
''' connection and does not use the table adapters filled on load.
''' </summary>
Public Class Settings
    ''' <summary>
    ''' isNewInfo chooses INSERT or UPDATE when company info is saved. fieldsEnabled records whether
    ''' the company fields are unlocked. editUser chooses INSERT or UPDATE when a user is saved.
    ''' </summary>
    Private isNewInfo, fieldsEnabled, editUser As Boolean
    ''' <summary>
    ''' Holds the invoice size read from PubVar.GetInvoiceSize. It is compared against four literal
    ''' size names to pick a radio button.
    ''' </summary>
    Dim reportSize As String
#Region "BASIC SETUP"

    ''' <summary>
    ''' Unlocks the company fields and sets fieldsEnabled, which btnSave_Click and btnReset_Click
    ''' both check. The Save button is labelled "Update" whenever the fields are unlocked, even for
    ''' a first-time entry.
    ''' </summary>
    Private Sub EnableTextBoxes()
        txtAddress.Enabled = True
        txtCity.Enabled = True
        txtContact1.Enabled = True
        txtContact2.Enabled = True
        txtEmail.Enabled = True
        txtFax.Enabled = True
        txtName.Enabled = True
        txtWebsite.Enabled = True
        picBoxCompLogo.Enabled = True

        fieldsEnabled = True

        btnSave.Enabled = True
        btnSave.Text = "Update"
    End Sub
    ''' <summary>
    ''' Locks the company fields again and clears fieldsEnabled. Because of that, btnSave_Click
    ''' refuses to save until btnEdit_Click unlocks them.
    ''' </summary>
    Private Sub DisableTextBoxes()
        txtAddress.Enabled = False
        txtCity.Enabled = False
        txtContact1.Enabled = False
        txtContact2.Enabled = False
        txtEmail.Enabled = False
        txtFax.Enabled = False
        txtName.Enabled = False
        txtWebsite.Enabled = False
        picBoxCompLogo.Enabled = False

        fieldsEnabled = False

        btnSave.Enabled = False
        btnSave.Text = "Save"
    End Sub
    ''' <summary>
    ''' Blanks the company fields on screen only; nothing is written to the database until Save is
    ''' pressed.
    ''' </summary>
    Private Sub ClearCompInfoFields()
        txtName.Text = ""
        txtAddress.Text = ""
        txtCity.Text = ""
        txtContact1.Text = ""
        txtContact2.Text = ""
        txtEmail.Text = ""
        txtFax.Text = ""
        txtWebsite.Text = ""
        picBoxCompLogo.ImageLocation = ""
    End Sub
    ''' <summary>
    ''' Puts the user tab back into add mode: empty inputs, "Save" caption, the next predicted user
    ''' ID and a hidden mismatch label. comboBoxRole is not reset.
    ''' </summary>
    Private Sub ClearUserInfoFields()
        ' Clearing editUser makes the next btnSaveUser_Click run an INSERT instead of an UPDATE.
        editUser = False

        txtUsername.Text = ""
        txtUsrConfPwd.Text = ""
        txtUsrEmail.Text = ""
        txtUsrLoginId.Text = ""
        txtUsrMobile.Text = ""
        txtUsrPwd.Text = ""
        btnSaveUser.Text = "Save"
        lblHeadUser.Text = "Add New User"

        ' Shows the ID the next user is expected to get. Each call runs a fresh database query
        ' through ReturnNewUserID.
        lblUserID.Text = ReturnNewUserID.ToString

        ' lblStatus doubles as the password-mismatch flag that btnSaveUser_Click checks, so it is
        ' hidden here to allow a save.
        lblStatus.Visible = False
    End Sub
    ''' <summary>
    ''' Predicts the next user ID as one more than the highest existing UserID, and returns 1 when
    ''' the table is empty. For example, with UserIDs 1, 2 and 5 the scalar query gives 5+1 = 6.
    ''' </summary>
    Private Function ReturnNewUserID() As Integer
        ' Starts at 1, so an empty table, or an error before the scalar query runs, leaves the
        ' result at 1.
        ReturnNewUserID = 1

        Try
            Dim MyConnection As OleDbConnection
            Dim MyCommand As OleDbCommand
            Dim MyReader As OleDbDataReader
            Dim strSQL As String

            MyConnection = New OleDbConnection(My.Settings.dbRalviNexConnectionString)
            Using MyConnection

            MyConnection.Open()
            ' This first query only tells whether UserInfo has any row at all. The actual value
            ' comes from the MAX query inside the loop.
            strSQL = "SELECT UserID FROM UserInfo"
            MyCommand = New OleDbCommand(strSQL, MyConnection)
            MyReader = MyCommand.ExecuteReader
            ' The loop body runs at most once. The first row read triggers the MAX query and then
            ' Exit While ends the loop.
            While MyReader.Read
                If MyReader.HasRows Then
                    ' returns max(UserID)+1 
                    strSQL = "SELECT MAX(UserID)+1 FROM UserInfo"
                    MyCommand = New OleDbCommand(strSQL, MyConnection)
                    ' return only 1 value from table 
                    ReturnNewUserID = MyCommand.ExecuteScalar()
                    Exit While
                End If
            End While

            MyReader.Close()
            MyConnection.Close()
            End Using

        Catch ex As Exception
            ' Any failure is reported to the user and swallowed, so callers still receive an ID,
            ' usually 1.
            MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "Ixrodor - Point of Sale")
        End Try
    End Function

#End Region

#Region "COMPANY INFO"

    ' receipt logo initial back and validation
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picBoxCompLogo.Click
        ' Lets the user pick a logo and applies three checks in order: extension, file size, then
        ' pixel size. The file is only decoded into a Bitmap once the cheap checks pass.
        Try

            Dim theDialog As New OpenFileDialog()
            ' Bmp still appears in the filter, but it is rejected just below.
            theDialog.Filter = "Image Files(*.jpg, *.jpeg, *.bmp, *.png) | *.jpg; *.jpeg; *.bmp; *.png"
            theDialog.Title = "Select your Company Logo"
            theDialog.Multiselect = False

            If theDialog.ShowDialog = Windows.Forms.DialogResult.OK Then

                ' bmp file can be 1 or 4 MB, no matter 
                If theDialog.FileName.ToLower.EndsWith(".bmp") Then
                    ' The extension test is case-insensitive because of ToLower, so "LOGO.BMP" is
                    ' rejected too.
                    MsgBox("Bmp files are not allowed", MsgBoxStyle.Exclamation, "Ixrodor - Point of Sale")
                    Exit Sub
                End If

                ' check file size
                Using fs As FileStream = File.OpenRead(theDialog.FileName)
                    ' The length is read before decoding, so an oversized file never gets loaded
                    ' into the picture box.
                    If fs.Length > 512000 Then '500 kb = 512000 bytes   bytes = kb * 1024
                        MsgBox("Logo size must not exceed 500 kb!", MsgBoxStyle.Exclamation, "Ixrodor - Point of Sale")
                        Exit Sub
                    End If
                End Using

                ' The image is placed in the picture box before its dimensions are checked. On
                ' rejection it must be disposed and cleared, as done below.
                picBoxCompLogo.Image = New Bitmap(theDialog.FileName)
                Dim intWidth, intHeight As Integer
                intWidth = picBoxCompLogo.Image.Width()
                intHeight = picBoxCompLogo.Image.Height()
                ' Either dimension alone can fail the check. For example, 800 x 200 is rejected
                ' because 800 > 600, while 600 x 300 passes.
                If intWidth > 600 Or intHeight > 300 Then
                    MsgBox("Logo resolution must not exceed 600 x 300 pixels!", MsgBoxStyle.Exclamation, "Ixrodor - Point of Sale")
                    ' Disposing the rejected image before clearing the reference frees its GDI
                    ' resources, and leaves the picture box with no logo.
                    picBoxCompLogo.Image.Dispose()
                    picBoxCompLogo.Image = Nothing
                    Exit Sub
                End If
            Else
                ' On Cancel the dialog is disposed and the current logo is left unchanged.
                theDialog.Dispose()
            End If
        Catch ex As Exception
            ' Any failure while opening or decoding the file, such as an unreadable or non-image
            ' file, ends up here with a generic message.
            MsgBox("Image loading failed...!", MsgBoxStyle.Exclamation, "Ixrodor - Point of Sale")
        End Try
    End Sub

    ' variables to check if viewing company info is allowed
    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        ' PubVar.viewCompInfo is the only gate on editing company details. When it is False the
        ' fields stay locked.
        If PubVar.viewCompInfo = True Then ' if allowed to edit info

            EnableTextBoxes()
        Else
            MsgBox("You can't change your Company information!", MsgBoxStyle.Exclamation, "Ixrodor - Point of Sale")
        End If
    End Sub
    ' save and update company info
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' Saves company details as either a first insert or an update of the row with CompanyID 1,
        ' then locks the fields again.
        Try
            ' `And` evaluates every operand. A name that is empty or exactly one space is refused,
            ' but a name of two spaces passes.
            If fieldsEnabled And txtName.Text <> "" And txtName.Text <> " " Then

                Dim func As New MyFunctions
                Dim MyConnection As OleDbConnection
                Dim MyCommand As OleDbCommand
                Dim strSQL As String

                MyConnection = New OleDbConnection(My.Settings.dbRalviNexConnectionString)
                Using MyConnection
                MyConnection.Open()

                ' isNewInfo comes from Settings_Load, which sets it when CompanyInfo has no rows,
                ' and it becomes False after the first insert.
                If isNewInfo Then ' check if it's new
                    ' OleDb binds parameters by position, not by name. The AddWithValue calls
                    ' below must therefore stay in the same order as the placeholders in this
                    ' statement.
                    strSQL = "INSERT INTO CompanyInfo (CompanyName, City, Address, Contact1, Contact2, FaxNumber, Email, Logo, Website, InvoiceSize) VALUES (@CompanyName, @City, @Address, @Contact1, @Contact2, @FaxNumber, @Email, @Logo, @Website, @InvoiceSize)"
                    MyCommand = New OleDbCommand(strSQL, MyConnection)
                    MyCommand.Parameters.AddWithValue("@CompanyName", txtName.Text)
                    MyCommand.Parameters.AddWithValue("@City", txtCity.Text)
                    MyCommand.Parameters.AddWithValue("@Address", txtAddress.Text)
                    MyCommand.Parameters.AddWithValue("@Contact1", txtContact1.Text)
                    MyCommand.Parameters.AddWithValue("@Contact2", txtContact2.Text)
                    MyCommand.Parameters.AddWithValue("@FaxNumber", txtFax.Text)
                    MyCommand.Parameters.AddWithValue("@Email", txtEmail.Text)
                    ' Whatever func.creatLogoFile returns for the current picture box image is
                    ' what gets stored in the Logo column.
                    MyCommand.Parameters.AddWithValue("@Logo", func.creatLogoFile(picBoxCompLogo.Image, "CompanyLogo"))
                    MyCommand.Parameters.AddWithValue("@Website", txtWebsite.Text)
                    ' New company rows start with the "Half Page" invoice size. The UPDATE branch
                    ' never touches InvoiceSize, which is changed only by btnSaveOptions_Click.
                    MyCommand.Parameters.AddWithValue("@InvoiceSize", "Half Page")
                    MyCommand.ExecuteNonQuery()
                    MsgBox("Company Information saved!", MsgBoxStyle.Information, "Ixrodor - Point of Sale")
                    ' From here on, pressing Save again updates the row instead of inserting a
                    ' second one.
                    isNewInfo = False
                Else

                    ' This update only affects the row whose CompanyID is 1, so the company row is
                    ' expected to carry that ID. The parameter order below again matches the
                    ' placeholders.
                    strSQL = "UPDATE CompanyInfo SET CompanyName = @CompanyName, City = @City, Address = @Address, Contact1 = @Contact1, Contact2 = @Contact2, FaxNumber = @FaxNumber, Email = @Email, Logo = @Logo, Website = @Website WHERE CompanyID = 1"
                    MyCommand = New OleDbCommand(strSQL, MyConnection)
                    MyCommand.Parameters.AddWithValue("@CompanyName", txtName.Text)
                    MyCommand.Parameters.AddWithValue("@City", txtCity.Text)
                    MyCommand.Parameters.AddWithValue("@Address", txtAddress.Text)
                    MyCommand.Parameters.AddWithValue("@Contact1", txtContact1.Text)
                    MyCommand.Parameters.AddWithValue("@Contact2", txtContact2.Text)
                    MyCommand.Parameters.AddWithValue("@FaxNumber", txtFax.Text)
                    MyCommand.Parameters.AddWithValue("@Email", txtEmail.Text)
                    MyCommand.Parameters.AddWithValue("@Logo", func.creatLogoFile(picBoxCompLogo.Image, "CompanyLogo"))
                    MyCommand.Parameters.AddWithValue("@Website", txtWebsite.Text)
                    MyCommand.ExecuteNonQuery()
                    MsgBox("Company Information updated!", MsgBoxStyle.Information, "Ixrodor - Point of Sale")
                End If

                MyConnection.Close()
                End Using

                ' This is reached only after a successful save. If an exception occurs, the Catch
                ' skips it and the fields stay editable.
                DisableTextBoxes()
            Else
                ' Reached when the fields are locked or the name is blank, so pressing Save
                ' without first pressing Edit shows this message.
                MsgBox("Please enter information to save!", MsgBoxStyle.Information, "Ixrodor - Point of Sale")
            End If
        Catch ex As Exception
            MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "Ixrodor - Point of Sale")
        End Try
    End Sub

#End Region

#Region "USER INFO"

    ''' <summary>
    ''' Fills the data set, opens the tab requested through PubVar, chooses new or update mode for
    ''' company info, and points the picture box at the saved logo. It then restores the invoice
    ''' size and note, and finally resets the user tab.
    ''' </summary>
    Private Sub Settings_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.UserInfoTableAdapter.Fill(Me.DbRalviNexDataSet.UserInfo)
        Me.CompanyInfoTableAdapter.Fill(Me.DbRalviNexDataSet.CompanyInfo)

        ' When both flags are set, the setInvSize check below runs second, so tab 2 wins.
        If PubVar.addEmail = True Then
            TabControl1.SelectedIndex = 1
        End If

        If PubVar.setInvSize Then
            TabControl1.SelectedIndex = 2
        End If

        ' enable edit and show previously saved peronal information
        If DbRalviNexDataSet.CompanyInfo.Rows.Count > 0 Then
            ' An existing company row means the fields open locked and Save performs an UPDATE.
            isNewInfo = False
            lblHead.Text = "Update Company Info"
            DisableTextBoxes()
        Else
            isNewInfo = True
            lblHead.Text = "Enter Company Info"
            EnableTextBoxes()
        End If

        ' display company logo
        Dim pic As String
        ' Under the debugger, the logo is read from an img folder next to the executable.
        ' Otherwise it is read from a folder under the machine-wide application data directory.
        If System.Diagnostics.Debugger.IsAttached Then
            pic = Path.GetDirectoryName(Windows.Forms.Application.ExecutablePath) & "\img\"
        Else
            pic = Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData)    ' "C:\Documents and Settings\All Users\Application Data\
            pic = Path.Combine(pic, "Ixrodor IT Solution\Ixrodor Point of Sale\Data\")
        End If
        ' ImageLocation loads the file by path, so the picture box shows whatever CompanyLogo.png
        ' is currently in that folder.
        picBoxCompLogo.ImageLocation = pic & "CompanyLogo.png"

        ' invoice size selection
        reportSize = PubVar.GetInvoiceSize

        ' The match is exact and case-sensitive. A stored value other than these four names leaves
        ' the radio buttons as the designer set them.
        If reportSize = "Full Page" Then
            rbtnFullPage.Checked = True
        ElseIf reportSize = "Half Page" Then
            rbtnHalfPage.Checked = True
        ElseIf reportSize = "Receipt" Then
            rbtnReceipt.Checked = True
        ElseIf reportSize = "Blank Half Page" Then
            rbtnBlankHalfPage.Checked = True
        End If

        ' getting invoice note
        txtInvoiceNote.Text = New MyFunctions().GetInvoiceNote

        ' Resets the user tab to add mode, which also fills lblUserID with the next predicted ID.
        ClearUserInfoFields()
        lblUserID.Text = ReturnNewUserID.ToString

    End Sub
    ''' <summary>
    ''' Reloads the user list and the invoice-size choice each time the window regains focus, so
    ''' changes made elsewhere show up. Only three of the four sizes are reapplied here; "Blank Half
    ''' Page" leaves the radios as they are.
    ''' </summary>
    Private Sub Settings_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        Me.UserInfoTableAdapter.Fill(Me.DbRalviNexDataSet.UserInfo)
 
        ' invoice size selection
        reportSize = PubVar.GetInvoiceSize

        If reportSize = "Full Page" Then
            rbtnFullPage.Checked = True
        ElseIf reportSize = "Half Page" Then
            rbtnHalfPage.Checked = True
        ElseIf reportSize = "Receipt" Then
            rbtnReceipt.Checked = True
        End If

    End Sub

#End Region

#Region "FORM BUTTON CLICK EVENTS"

    Private Sub btnReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReset.Click
        ' Index 0 is company info, 1 is users and 2 is invoice options. Reset does nothing on the
        ' options tab.
        If TabControl1.SelectedIndex = 0 Then
            ' Locked company fields are left untouched, so Reset cannot blank saved details
            ' without Edit being pressed first.
            If fieldsEnabled Then
                ClearCompInfoFields()
            End If
        ElseIf TabControl1.SelectedIndex = 1 Then
            ClearUserInfoFields()
        ElseIf TabControl1.SelectedIndex = 2 Then
        End If
    End Sub
    ''' <summary>
    ''' Clears the PubVar flags that Settings_Load uses to pick a starting tab, so the next opening
    ''' starts on the default tab.
    ''' </summary>
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        PubVar.setInvSize = False
        PubVar.addEmail = False
        ' Disposing the form also closes it.
        Dispose()
    End Sub
    ''' <summary>
    ''' Once the form is visible, the LoginInfo window is shown on top of it and given focus.
    ''' </summary>
    Private Sub Settings_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        LoginInfo.Show()
        LoginInfo.Select()
    End Sub
    ''' <summary>
    ''' While this form is disabled, clicking it brings LoginInfo back to the front instead.
    ''' </summary>
    Private Sub Settings_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Click
        If Me.Enabled = False Then
            LoginInfo.BringToFront()
            LoginInfo.Select()
        End If
    End Sub

    ''' <summary>
    ''' Every switch to the user tab resets it to add mode, so a half-entered or loaded user is lost
    ''' on leaving the tab and returning.
    ''' </summary>
    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        If TabControl1.SelectedIndex = 1 Then
            ClearUserInfoFields()
        End If
    End Sub

#End Region

#Region "RECORD DATA IN DATABASE"

    ''' <summary>
    ''' Saves a user as an INSERT, or as an UPDATE of the loaded UserID when editUser is set.
    ''' Afterwards the inputs and editUser are left as they are.
    ''' </summary>
    Private Sub btnSaveUser_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveUser.Click
        Try
            ' Saving needs the mismatch label hidden plus a non-empty value in username, login ID,
            ' password and confirmation; none of these may be a single space. Mobile and email are
            ' optional.
            If Not lblStatus.Visible And txtUsername.Text <> "" And txtUsrLoginId.Text <> "" And txtUsrPwd.Text <> "" And txtUsrConfPwd.Text <> "" And txtUsername.Text <> " " And txtUsrLoginId.Text <> " " And txtUsrPwd.Text <> " " And txtUsrConfPwd.Text <> " " Then

                Dim MyConnection As New OleDbConnection
                Dim MyCommand As New OleDbCommand
                Dim strSQL As String

                MyConnection.ConnectionString = My.Settings.dbRalviNexConnectionString
                MyCommand.Connection = MyConnection
                MyConnection.Open()
                ' editUser is set by comboBoxUsrList_SelectedIndexChanged and cleared by
                ' ClearUserInfoFields.
                If Not editUser Then

                    ' New users always start with Status set to true. UserID is not supplied in
                    ' this statement.
                    strSQL = _
                    "INSERT INTO [UserInfo]([UserName], LoginID, [Password], [Role], MobileNo, Email, [Status]) " & _
                        "VALUES(@UserName, @LoginID, @Password, @Role, @MobileNo, @Email, true)"
                    MyCommand.CommandText = strSQL
                    ' Positional binding means these calls must follow the placeholder order of
                    ' the statement above.
                    MyCommand.Parameters.AddWithValue("@UserName", txtUsername.Text)
                    MyCommand.Parameters.AddWithValue("@LoginID", txtUsrLoginId.Text)
                    MyCommand.Parameters.AddWithValue("@Password", txtUsrPwd.Text)
                    MyCommand.Parameters.AddWithValue("@Role", comboBoxRole.Text)
                    MyCommand.Parameters.AddWithValue("@MobileNo", txtUsrMobile.Text)
                    MyCommand.Parameters.AddWithValue("@Email", txtUsrEmail.Text)
                    MyCommand.ExecuteNonQuery()
                    MsgBox("User Information saved!", MsgBoxStyle.Information, "Ixrodor - Point of Sale")
                Else

                    strSQL = _
                       "UPDATE [UserInfo] SET [UserName] = @UserName, LoginID = @LoginID, " & _
                       "[Password] = @Password, [Role] = @Role, MobileNo = @MobileNo, " & _
                       "Email = @Email WHERE UserID = @UserID"
                    MyCommand.CommandText = strSQL
                    MyCommand.Parameters.AddWithValue("@UserName", txtUsername.Text)
                    MyCommand.Parameters.AddWithValue("@LoginID", txtUsrLoginId.Text)
                    MyCommand.Parameters.AddWithValue("@Password", txtUsrPwd.Text)
                    MyCommand.Parameters.AddWithValue("@Role", comboBoxRole.Text)
                    MyCommand.Parameters.AddWithValue("@MobileNo", txtUsrMobile.Text)
                    MyCommand.Parameters.AddWithValue("@Email", txtUsrEmail.Text)
                    ' @UserID is added last because its placeholder is last in the UPDATE. If the
                    ' label text is not a number, Convert.ToInt32 throws and the Catch reports the
                    ' error.
                    MyCommand.Parameters.AddWithValue("@UserID", Convert.ToInt32(lblUserID.Text))
                    MyCommand.ExecuteNonQuery()
                    MsgBox("User Information updated!", MsgBoxStyle.Information, "Ixrodor - Point of Sale")
                End If


                MyConnection.Close()
            Else
                MsgBox("Please enter information to save!", MsgBoxStyle.Information, "Ixrodor - Point of Sale")
            End If

        Catch ex As Exception
            MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "Ixrodor - Point of Sale")
        End Try
    End Sub

    ''' <summary>
    ''' Loads the chosen user into the inputs and switches the tab to update mode. It does nothing
    ''' while the list is empty.
    ''' </summary>
    Private Sub comboBoxUsrList_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles comboBoxUsrList.SelectedIndexChanged
        Try
            If comboBoxUsrList.Items.Count > 0 Then
                Dim intSelUserID As Integer
                ' SelectedValue is the bound value of the chosen list item, converted to the
                ' integer used in the query.
                intSelUserID = Convert.ToInt32(comboBoxUsrList.SelectedValue)

                Dim MyConnection As New OleDbConnection
                Dim MyCommand As New OleDbCommand
                Dim MyReader As OleDbDataReader
                Dim strSQL As String

                MyConnection.ConnectionString = My.Settings.dbRalviNexConnectionString
                MyCommand.Connection = MyConnection
                Using MyConnection
                MyConnection.Open()

                ' The ID is joined into the SQL as an Integer value rather than passed as a
                ' parameter.
                strSQL = "SELECT * FROM UserInfo WHERE UserID = " & intSelUserID

                MyCommand.CommandText = strSQL
                MyReader = MyCommand.ExecuteReader

                ' If no row matches, the inputs keep their old values, yet the tab still switches
                ' to update mode below.
                While MyReader.Read()
                    lblUserID.Text = MyReader("UserID").ToString
                    txtUsername.Text = MyReader("UserName").ToString
                    txtUsrEmail.Text = MyReader("Email").ToString
                    txtUsrLoginId.Text = MyReader("LoginID").ToString
                    txtUsrMobile.Text = MyReader("MobileNo").ToString
                    comboBoxRole.SelectedItem = MyReader("Role").ToString
                    ' The password is set before its confirmation. When the confirmation then
                    ' changes, txtUsrConfPwd_TextChanged sees matching text and hides lblStatus,
                    ' which allows a save.
                    txtUsrPwd.Text = MyReader("Password").ToString
                    txtUsrConfPwd.Text = MyReader("Password").ToString
                End While

                MyReader.Close()
                MyConnection.Close()
                End Using

                ' Only after loading does Save become an UPDATE of the UserID shown in lblUserID.
                btnSaveUser.Text = "Update"
                lblHeadUser.Text = "Update User Info"
                editUser = True
            End If
        Catch ex As Exception
            ' On failure the user tab drops back to add mode, so a stale UserID is not reused for
            ' an update.
            MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "Ixrodor - Point of Sale")
            ClearUserInfoFields()
        End Try
    End Sub

    ''' <summary>
    ''' Shows lblStatus while the two password boxes differ; btnSaveUser_Click treats the visible
    ''' label as a block.
    ''' </summary>
    Private Sub txtUsrConfPwd_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtUsrConfPwd.TextChanged
        ' Errors in this handler are skipped silently.
        On Error Resume Next
        ' The check runs only when the confirmation box changes. Editing the password box
        ' afterwards does not update lblStatus until the confirmation is touched again.
        If txtUsrConfPwd.Text <> txtUsrPwd.Text Then
            lblStatus.Visible = True
        Else
            lblStatus.Visible = False
        End If

    End Sub
    ' UPDATING OPTIONS
    Private Sub btnSaveOptions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveOptions.Click
        ' Stores the chosen invoice size in CompanyInfo. The radio buttons' captions are the
        ' stored values, so they must match the names that Settings_Load compares against.
        Try
            ' Stays Nothing when no radio button is checked.
            Dim size As String = Nothing
            If rbtnFullPage.Checked Then
                size = rbtnFullPage.Text
            ElseIf rbtnHalfPage.Checked Then
                size = rbtnHalfPage.Text
            ElseIf rbtnReceipt.Checked Then
                size = rbtnReceipt.Text
            ElseIf rbtnBlankHalfPage.Checked Then
                size = rbtnBlankHalfPage.Text
            End If
            Dim MyConnection As New OleDbConnection
            Dim MyCommand As New OleDbCommand
            Dim strSQL As String

            MyConnection.ConnectionString = My.Settings.dbRalviNexConnectionString
            MyCommand.Connection = MyConnection
            Using MyConnection
            MyConnection.Open()

            ' save invoice size in database table
            strSQL = "UPDATE CompanyInfo SET InvoiceSize = @InvoiceSize WHERE CompanyID = 1"
            MyCommand.CommandText = strSQL
            ' With no size chosen, an empty string is stored instead of Nothing.
            MyCommand.Parameters.AddWithValue("@InvoiceSize", If(size, ""))
            MyCommand.ExecuteNonQuery()
            MyConnection.Close()
            End Using

            ' In VB, joining Nothing with + gives an empty string, so the message still appears
            ' when no size was chosen.
            MsgBox("Invoice size changed to " + size, MsgBoxStyle.Information, "Ixrodor - Point of Sale")
        Catch ex As Exception
            MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "Ixrodor - Point of Sale")
        End Try
    End Sub

    ''' <summary>
    ''' Stores the invoice note for the company row with CompanyID 1. Finally disposes the
    ''' connection whether or not the update succeeds.
    ''' </summary>
    Private Sub btnSaveNote_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveNote.Click
        Dim MyConnection As New OleDbConnection
        Dim MyCommand As New OleDbCommand
        Dim strSQL As String
        Try
        MyConnection.ConnectionString = My.Settings.dbRalviNexConnectionString
        MyCommand.Connection = MyConnection
        MyConnection.Open()

        ' save note in database table
        strSQL = "UPDATE CompanyInfo SET InvoiceNote = @InvoiceNote WHERE CompanyID = 1"
        MyCommand.CommandText = strSQL
        MyCommand.Parameters.AddWithValue("@InvoiceNote", txtInvoiceNote.Text)
        MyCommand.ExecuteNonQuery()
        MyConnection.Close()

        MsgBox("Invoice note changed", MsgBoxStyle.Information, "Ixrodor - Point of Sale")
        Catch ex As Exception
            MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "Ixrodor - Point of Sale")
        Finally
            MyConnection.Dispose()
        End Try

    End Sub

#End Region

#Region "KEY_DOWN EVENTS"
    ''' <summary>
    ''' The KeyDown handlers below make Enter move forward and Up move back through the company
    ''' fields. Up on the first field jumps to the Save button.
    ''' </summary>
    Private Sub txtName_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtName.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtAddress.Select()
        ElseIf e.KeyCode = Keys.Up Then
            btnSave.Select()
        End If
    End Sub
    Private Sub txtAddress_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtAddress.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtCity.Select()
        ElseIf e.KeyCode = Keys.Up Then
            txtName.Select()
        End If
    End Sub
    Private Sub txtCity_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtCity.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtContact1.Select()
        ElseIf e.KeyCode = Keys.Up Then
            txtAddress.Select()
        End If
    End Sub
    Private Sub txtContact1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtContact1.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtContact2.Select()
        ElseIf e.KeyCode = Keys.Up Then
            txtCity.Select()
        End If
    End Sub
    Private Sub txtContact2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtContact2.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtFax.Select()
        ElseIf e.KeyCode = Keys.Up Then
            txtContact1.Select()
        End If
    End Sub
    Private Sub txtFax_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtFax.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtEmail.Select()
        ElseIf e.KeyCode = Keys.Up Then
            txtContact2.Select()
        End If
    End Sub
    Private Sub txtEmail_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtEmail.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtWebsite.Select()
        ElseIf e.KeyCode = Keys.Up Then
            txtFax.Select()
        End If
    End Sub
    Private Sub txtWebsite_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtWebsite.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' The last company field uses a Tab keystroke to move to the next control in tab
            ' order.
            SendKeys.Send("{tab}")
        ElseIf e.KeyCode = Keys.Up Then
            txtEmail.Select()
        End If
    End Sub
    ''' <summary>
    ''' Down moves on in tab order and Up returns to the last company field.
    ''' </summary>
    Private Sub btnSave_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles btnSave.KeyDown
        If e.KeyCode = Keys.Down Then
            SendKeys.Send("{tab}")
        ElseIf e.KeyCode = Keys.Up Then
            txtWebsite.Select()
        End If
    End Sub
    ''' <summary>
    ''' Down from Edit enters the first company field.
    ''' </summary>
    Private Sub btnEdit_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles btnEdit.KeyDown
        If e.KeyCode = Keys.Down Then
            txtName.Select()
        End If
    End Sub

    ''' <summary>
    ''' In the user tab, Enter moves to the next input and Down opens the drop-down list.
    ''' </summary>
    Private Sub comboBoxUsrList_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles comboBoxUsrList.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtUsername.Select()
        ElseIf e.KeyCode = Keys.Down Then
            comboBoxUsrList.DroppedDown = True
        End If
    End Sub
    Private Sub txtUsername_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtUsername.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtUsrLoginId.Select()
        ElseIf e.KeyCode = Keys.Up Then
            comboBoxUsrList.Select()
        End If
    End Sub
    Private Sub txtUsrLoginId_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtUsrLoginId.KeyDown
        If e.KeyCode = Keys.Enter Then
            comboBoxRole.Select()
        ElseIf e.KeyCode = Keys.Up Then
            txtUsername.Select()
        End If
    End Sub
    ''' <summary>
    ''' Up and Down already change a combo box's selection, so Left steps back here instead, and
    ''' Down opens the list.
    ''' </summary>
    Private Sub comboBoxRole_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles comboBoxRole.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtUsrMobile.Select()
        ElseIf e.KeyCode = Keys.Down Then
            comboBoxRole.DroppedDown = True
        ElseIf e.KeyCode = Keys.Left Then
            txtUsrLoginId.Select()
        End If
    End Sub
    Private Sub txtUsrMobile_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtUsrMobile.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtUsrEmail.Select()
        ElseIf e.KeyCode = Keys.Up Then
            comboBoxRole.Select()
        End If
    End Sub
    Private Sub txtUsrEmail_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtUsrEmail.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtUsrPwd.Select()
        ElseIf e.KeyCode = Keys.Up Then
            txtUsrMobile.Select()
        End If
    End Sub
    Private Sub txtUsrPwd_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtUsrPwd.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtUsrConfPwd.Select()
        ElseIf e.KeyCode = Keys.Up Then
            txtUsrEmail.Select()
        End If
    End Sub
    ''' <summary>
    ''' Enter on the confirmation box moves on in tab order.
    ''' </summary>
    Private Sub txtUsrConfPwd_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtUsrConfPwd.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        ElseIf e.KeyCode = Keys.Up Then
            txtUsrPwd.Select()
        End If
    End Sub
    ''' <summary>
    ''' Up from the Save button returns to the confirmation box.
    ''' </summary>
    Private Sub btnSaveUser_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles btnSaveUser.KeyDown
        If e.KeyCode = Keys.Up Then
            txtUsrConfPwd.Select()
        End If
    End Sub

#End Region

End Class

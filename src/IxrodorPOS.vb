Imports System.Security.Cryptography
Imports System.IO
Imports System.Threading
Imports System.Security.AccessControl
Imports System.Data.OleDb
Imports System.Drawing.Drawing2D
Imports System.Security.Principal
Partial Public NotInheritable Class IxrodorPOS

    ''' <summary>
    ''' Sets the shared PubVar license flags. A stored key equal to the MD5 hash of the hardware IDs
    ''' means the product is activated; otherwise a 30-day trial is counted from a stored start
    ''' date.
    ''' </summary>
    Public Sub VerifyMe()

        Dim computerInfo As New clsComputerInfo

        Dim cpu_id As String = computerInfo.GetProcessorId
        Dim device_id As String = computerInfo.GetVolumeSerial("C")
        Dim motherboard_id As String = computerInfo.GetMotherBoardID
        Dim mac_address As String = computerInfo.GetMACAddress

        Dim key As String = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Ixrodor", "isrkr", Nothing)
        ' Concatenates the CPU, C-drive volume, motherboard and MAC identifiers and upper-cases
        ' the hash, so the comparison below ignores case.
        Dim keyencrypt As String = UCase(computerInfo.getMD5Hash(cpu_id & device_id & motherboard_id & mac_address))
        Dim days As Integer

        If UCase(key) = keyencrypt Then
            ' When activated, only the activation key box is disabled and no trial flag is set.
            registerproduct.txtActivationKey.Enabled = False
        Else
            Dim keyDateText As String = New MyFunctions().GetDate()

            If Not keyDateText.Equals("") Then
                ' The stored text is a DateTime binary value, so Val and FromBinary turn it back
                ' into a date.
                Dim keyDate As DateTime = DateTime.FromBinary(Val(keyDateText))
                days = DateDiff(DateInterval.Day, keyDate.Date, Date.Now.Date)

                ' A start date later than now means the clock was moved back. The method flags
                ' this and exits before any trial flag is set.
                If keyDate > Date.Now Then
                    PubVar.trialDateChanged = True
                    Exit Sub
                End If

                ' For example, a start date 5 days ago gives 30-(5+1)=24 days remaining. After 29
                ' days the result is 0, which marks the trial as expired.
                days = 30 - (days + 1)
            End If

            ' With no stored start date, the current time is written to CompanyInfo row 1 and read
            ' back, so the first run counts as day 0 with 29 days remaining.
            If keyDateText.Equals("") Then

                Dim ConDateNow As New OleDbConnection(My.Settings.dbRalviNexConnectionString)
                Dim keyUpdate As String = Date.Now.ToBinary.ToString
                Dim sql As String = "UPDATE CompanyInfo SET KeyUpdate = ? WHERE CompanyID = 1"
                ConDateNow.Open()
                Using commandDateNow As OleDbCommand = New OleDbCommand(sql, ConDateNow)
                    commandDateNow.Parameters.AddWithValue("@KeyUpdate", keyUpdate)
                    commandDateNow.ExecuteNonQuery()
                End Using
                ConDateNow.Close()

                Dim keyDate2 As DateTime = DateTime.FromBinary(Val(New MyFunctions().GetDate()))
                days = DateDiff(DateInterval.Day, keyDate2.Date, Date.Now.Date)

                If keyDate2 > Date.Now Then
                    PubVar.trialDateChanged = True
                    Exit Sub
                End If

                days = 30 - (days + 1)
            End If

            If days < 1 Then
                PubVar.trialExpired = True
            Else
                PubVar.trialVersion = True
                PubVar.trialPeriod = days & " days remaining in trail version."
            End If
        End If

    End Sub

    ''' <summary>
    ''' When not debugging, the form points DataDirectory at the shared Data folder and grants the
    ''' current user Modify on it. It then sets the edition label and checks the license.
    ''' </summary>
    Private Sub IxrodorPOS_Load(sender As Object, e As EventArgs) Handles Me.Load
        'Create company app data folder for Data and Backup
        If Not Debugger.IsAttached Then
            Dim AppFolder As String = Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData)
            Dim AppDataPath = Path.Combine(AppFolder, "Ixrodor IT Solution\Ixrodor Point of Sale\Data")
            ' Connection strings that use the DataDirectory placeholder resolve to this folder for
            ' the rest of the process.
            AppDomain.CurrentDomain.SetData("DataDirectory", AppDataPath)

            Dim folder As String = AppDataPath
            Dim user As String = Environment.UserDomainName + "\" + Environment.UserName

            ' Same as DirectorySecurity sec = Directory.GetAccessControl(folder) on .NET 2
            Dim dirInfo As New DirectoryInfo(folder)
            Dim sec As DirectorySecurity = dirInfo.GetAccessControl()

            ' Two separate rules give the Modify right inheritance by both subfolders and files.
            sec.AddAccessRule(New FileSystemAccessRule(user, FileSystemRights.Modify, InheritanceFlags.ContainerInherit, PropagationFlags.None, AccessControlType.Allow))
            sec.AddAccessRule(New FileSystemAccessRule(user, FileSystemRights.Modify, InheritanceFlags.ObjectInherit, PropagationFlags.None, AccessControlType.Allow))

            dirInfo.SetAccessControl(sec)
        End If


        PubVar.code = New MyFunctions().GetCode()

        ' A code that matches none of these values leaves the Version label text unchanged.
        If PubVar.code = "2354211" Then
            Version.Text = "Lite"
        ElseIf PubVar.code = "2654211" Then
            Version.Text = "Standard"
        ElseIf PubVar.code = "2954211" Then
            Version.Text = "Premium"
        End If

        ' Runs after the edition is known, so PubVar's trial flags are set before the form is
        ' shown.
        VerifyMe()

        Copyright.Text = My.Application.Info.Copyright

    End Sub

End Class

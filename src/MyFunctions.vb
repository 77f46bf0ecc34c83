Imports System.Data.OleDb
Imports System.IO

Public Class MyFunctions

    'Read one value of company 1, "" when none
    Private Function GetCompanyValue(ByVal column As String) As String
        Dim s As String = ""
        Dim cnRalviNex As New OleDbConnection(My.Settings.dbRalviNexConnectionString)
        cnRalviNex.Open()

        Dim cmd As New OleDbCommand("SELECT " & column & " FROM CompanyInfo WHERE CompanyID = 1", cnRalviNex)
        Dim dr As OleDbDataReader = cmd.ExecuteReader
        While dr.Read
            s = dr.Item(0).ToString
        End While
        dr.Close()
        cnRalviNex.Close()

        Return s
    End Function

    'Get the trial start date stored by the splash (CompanyInfo.KeyUpdate of company 1), "" when none
    Function GetDate() As String
        Return GetCompanyValue("KeyUpdate")
    End Function

    Function GetCompanyName() As String
        Return GetCompanyValue("CompanyName")
    End Function

    Function GetInvoiceNote() As String
        Return GetCompanyValue("InvoiceNote")
    End Function

    'E-mail of the admin user, "" when none
    Function GetAdminEmail() As String
        Dim s As String = ""
        Dim cnRalviNex As New OleDbConnection(My.Settings.dbRalviNexConnectionString)
        cnRalviNex.Open()

        Dim cmd As New OleDbCommand("SELECT Email FROM UserInfo WHERE Role = 'Admin' AND Email <> ''", cnRalviNex)
        Dim dr As OleDbDataReader = cmd.ExecuteReader
        If dr.Read Then
            s = dr.Item(0).ToString
        End If
        dr.Close()
        cnRalviNex.Close()

        Return s
    End Function

    'True when at least one invoice (not a deposit) has been saved
    Function CheckInvoice() As Boolean
        Dim cnRalviNex As New OleDbConnection(My.Settings.dbRalviNexConnectionString)
        cnRalviNex.Open()

        Dim cmd As New OleDbCommand("SELECT COUNT(*) FROM SaleInvoice WHERE IsDeposit = false", cnRalviNex)
        Dim count As Integer = CInt(cmd.ExecuteScalar())
        cnRalviNex.Close()

        Return count > 0
    End Function

    'Save the logo as <name>.png in the Data folder, where Settings and the invoice preview read it;
    'returns the file's path for CompanyInfo.Logo ("" when there is no logo)
    Function creatLogoFile(ByVal logo As Image, ByVal name As String) As String
        If logo Is Nothing Then
            Return ""
        End If

        Dim folder As String
        If Debugger.IsAttached Then
            folder = Path.GetDirectoryName(Application.ExecutablePath) & "\img\"
        Else
            folder = Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData)
            folder = Path.Combine(folder, "Ixrodor IT Solution\Ixrodor Point of Sale\Data\")
        End If
        Directory.CreateDirectory(folder)

        Dim file As String = folder & name & ".png"
        'saved through a FileStream: GDI+ given a path would not map its backslashes (MONO_IOMAP)
        Using copy As New Bitmap(logo), fs As New FileStream(file, FileMode.Create)
            copy.Save(fs, Imaging.ImageFormat.Png)
        End Using
        Return file
    End Function

    'Get the edition code stored with the activation key, "" when the product is not activated
    Function GetCode() As String
        Dim code As Object = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Ixrodor", "code", Nothing)
        If code Is Nothing Then
            Return ""
        End If
        Return code.ToString
    End Function

    'Draw a barcode label: the caption (company name) on top, the bars of code (Code 128, drawn by ZXing.Net)
    'in the given colour and height, then the code text when showCode is set, and the description below
    Function createBarCodeWithDescription(ByVal caption As String, ByVal code As String, ByVal description As String, ByVal color As Color, ByVal height As Integer, ByVal showCode As Boolean) As Image
        Dim writer As New ZXing.BarcodeWriter()
        writer.Format = ZXing.BarcodeFormat.CODE_128
        writer.Options = New ZXing.Common.EncodingOptions With {.Width = 180, .Height = height, .Margin = 0, .PureBarcode = True}
        writer.Renderer = New ZXing.Rendering.BitmapRenderer With {.Foreground = color, .Background = Color.White}

        Using bars As Bitmap = writer.Write(code)
            Dim lines As New List(Of String)
            If showCode Then
                lines.Add(code)
            End If
            lines.Add(description)

            Dim label As New Bitmap(Math.Max(bars.Width, 180) + 20, bars.Height + 22 + lines.Count * 16)
            Using g As Graphics = Graphics.FromImage(label), captionFont As New Font("Arial", 9, FontStyle.Bold), textFont As New Font("Arial", 8), brush As New SolidBrush(color)
                Dim centre As New StringFormat With {.Alignment = StringAlignment.Center}
                g.Clear(Color.White)
                g.DrawString(caption, captionFont, brush, New RectangleF(0, 2, label.Width, 18), centre)
                g.DrawImage(bars, (label.Width - bars.Width) \ 2, 20)
                For i As Integer = 0 To lines.Count - 1
                    g.DrawString(lines(i), textFont, brush, New RectangleF(0, 22 + bars.Height + i * 16, label.Width, 16), centre)
                Next
            End Using
            Return label
        End Using
    End Function

    'Save a barcode label as <name>.png in the Temp folder and return the file's path for Barcode.imgs;
    'the path is kept in PubVar.listBarcodePath so that the barcode form deletes the file when it closes
    Function createBarcodeImage(ByVal label As Image, ByVal name As String) As String
        Dim folder As String
        If Debugger.IsAttached Then
            folder = Path.Combine(Path.GetDirectoryName(Application.ExecutablePath), "temp")
        Else
            folder = Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData)
            folder = Path.Combine(folder, "Ixrodor IT Solution", "Ixrodor Point of Sale", "Temp")
        End If
        Directory.CreateDirectory(folder)

        For Each c As Char In Path.GetInvalidFileNameChars()
            name = name.Replace(c, "_"c)
        Next
        Dim file As String = Path.Combine(folder, "Barcode " & name & ".png")
        label.Save(file, Imaging.ImageFormat.Png)
        If Not PubVar.listBarcodePath.Contains(file) Then
            PubVar.listBarcodePath.Add(file)
        End If
        Return file
    End Function

End Class

Imports System.Data.OleDb

Module Share_Module

    Public getdet(20) As String
    Public y_n As String
    Public cnString As String
    Public cnSqlString As String
    Public DefaultQty As Integer = 1
    Public gbpath, dbFileName, xlsPath, DefaultJob, DefaultXls, XlsConstantName, firstScreen As String
    Public printerName, NumeratorPrefix, Personal, descStr As String
    Public AutoPrint, QtyPrint, GetPrinterBeforFormat, printAfterNewOne As Boolean
    Public HHH, hhhBarcode, idf, hasDel, AutoBarcode, Has2D, HasExpert, hasData, UserAllowUpd, at As Boolean
    Public BarcodeFiled As Integer = 1
    Public dbSqlName, ServerName, Uid, Pwd As String
    Public DefaultPrinterNameStr As String
    Public AdminPass As String
    Dim lblArr As New Dictionary(Of String, String)

    Public Enum CellDoubleClickAction
        EditRec
        GetRec
        Other
    End Enum

    Public Sub CMsgBox(ByVal msg As String)
        Dim f As New frmMsgbox
        f.msg.Text = msg
        f.Image2.Visible = False
        f.ShowDialog()
    End Sub

    Public Sub IMsgBox(ByVal msg As String)
        Dim f As New frmMsgbox
        f.msg.Text = msg
        f.Image1.Visible = False
        f.ShowDialog()
    End Sub

    ''' <summary>
    ''' Shows msg and closes it after ms milliseconds.
    ''' </summary>
    Public Sub MyFlashBox(ByVal msg As String, ByVal ms As Integer)
        Dim f As New frmFlashBox
        f.lblCounter.Text = msg
        f.Timer1.Interval = ms
        f.Timer1.Enabled = True
        f.ShowDialog()
    End Sub

    ''' <summary>
    ''' Runs sql, with values for its ? parameters, on cnStr, or on cnString when cnStr is empty. A failure is shown and gives False.
    ''' </summary>
    Public Function ExecuteData(ByVal sql As String, ByVal cnStr As String, ByVal ParamArray values() As Object) As Boolean
        If cnStr = "" Then cnStr = cnString
        Try
            Using cn As New OleDbConnection(cnStr)
                cn.Open()
                Dim cmd As New OleDbCommand(sql, cn)
                For Each v As Object In values
                    cmd.Parameters.AddWithValue("@p" & cmd.Parameters.Count, v)
                Next
                cmd.ExecuteNonQuery()
            End Using
            Return True
        Catch ex As Exception
            CMsgBox("התקלה הבאה אירעה" & vbCrLf & ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' The admin password as Configurations keeps it: "salt:hash" in base64, the hash PBKDF2
    ''' (SHA-256). With the salt of a kept value, the same password gives that value again.
    ''' </summary>
    Public Function HashPass(ByVal pass As String, Optional ByVal kept As String = "") As String
        Dim salt(15) As Byte
        If InStr(kept, ":") > 0 Then salt = Convert.FromBase64String(Split(kept, ":")(0)) Else Security.Cryptography.RandomNumberGenerator.Create.GetBytes(salt)
        Using kdf As New Security.Cryptography.Rfc2898DeriveBytes(pass, salt, 10000, Security.Cryptography.HashAlgorithmName.SHA256)
            Return Convert.ToBase64String(salt) & ":" & Convert.ToBase64String(kdf.GetBytes(32))
        End Using
    End Function

    Public Function FileExists(ByVal path As String) As Boolean
        Return IO.File.Exists(path)
    End Function

    Public Function str_date() As String
        Return Format(Now, "dd/MM/yyyy")
    End Function

    ''' <summary>
    ''' The licence password prompt. No password is kept for it, so no entry passes.
    ''' </summary>
    Public Function get_pass() As Boolean
        y_n = ""
        Dim f As New frmInputBox
        f.Text1.PasswordChar = Chr(42)
        f.Label1.Text = "הקש סיסמה"
        f.ShowDialog()
        If y_n <> "" Then CMsgBox("סיסמה שגויה")
        Return False
    End Function

    ''' <summary>
    ''' The customer's caption for a screen's placeholder caption (LblConf), or the caption itself.
    ''' </summary>
    Public Function Getlbl(ByVal s As String) As String
        If lblArr.ContainsKey(s) Then Return lblArr(s)
        Return s
    End Function

    Public Sub LoadLblConf()
        Try
            Dim da As New OleDbDataAdapter("select * from LblConf", cnString)
            Dim ds As New DataSet
            da.Fill(ds)
            lblArr.Clear()
            For Each r As DataRow In ds.Tables(0).Rows
                If r("custLbl").ToString <> "" Then lblArr(r("prgLbl").ToString) = r("custLbl").ToString
            Next
        Catch ex As Exception
            CMsgBox("התקלה הבאה אירעה" & vbCrLf & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The program flags from PrgConf and the admin and ERP settings from Configurations.
    ''' </summary>
    Public Sub GetPrgConf()
        Try
            Dim da As New OleDbDataAdapter("select * from PrgConf", cnString)
            Dim ds As New DataSet
            da.Fill(ds)
            Dim r As DataRow = ds.Tables(0).Rows(0)
            HasExpert = r("HasExpert") : Has2D = r("Has2D") : hasData = r("hasData")
            AutoBarcode = r("AutoBarcode") : DeleteXls = r("DeleteXls") : HHH = r("HHH")
            hhhBarcode = r("hhhBarcode") : hasDel = r("hasDel") : idf = r("idf")
            BarcodeFiled = Val(r("BarcodeFiled").ToString)
            da = New OleDbDataAdapter("select * from Configurations", cnString)
            ds = New DataSet
            da.Fill(ds)
            r = ds.Tables(0).Rows(0)
            AdminPass = r("AdminPass").ToString
            ServerName = r("ServerName").ToString
            dbSqlName = r("dbSqlName").ToString
            Uid = r("Uid").ToString
            Pwd = r("Pwd").ToString
            If Pwd = "" Then
                cnSqlString = "server=" & ServerName & ";integrated security=sspi;database=" & dbSqlName
            Else
                cnSqlString = "server=" & ServerName & ";Database=" & dbSqlName & "; Uid=" & Uid & "; Pwd=" & Pwd & ";"
            End If
        Catch ex As Exception
            CMsgBox("התקלה הבאה אירעה" & vbCrLf & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Conf.DAT beside the program: the database file, then the settings of frmEditConf.
    ''' </summary>
    Public Sub writeConfFile()
        Dim fil As New IO.StreamWriter(Application.StartupPath & "\Conf.DAT", False, System.Text.Encoding.Default)
        Try
            For Each s As Object In New Object() {dbPath & "\" & dbFileName, gbpath, xlsPath, printerName, CustName, BarcodeSug, DefaultJob, DefaultXls, _
                Logo2Name, Logo3Name, XlsConstantName, firstScreen, NumeratorPrefix, barcode90d, SpieceilFields, _
                AutoPrint, Personal, QtyPrint, GetPrinterBeforFormat, printAfterNewOne, descStr}
                fil.WriteLine(s)
            Next
        Finally
            fil.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Reads back the settings that writeConfFile puts after the database line.
    ''' </summary>
    Public Sub readConfFile(ByVal fil As IO.StreamReader)
        gbpath = fil.ReadLine : xlsPath = fil.ReadLine : printerName = fil.ReadLine : CustName = fil.ReadLine
        BarcodeSug = fil.ReadLine : DefaultJob = fil.ReadLine : DefaultXls = fil.ReadLine
        Logo2Name = fil.ReadLine : Logo3Name = fil.ReadLine : XlsConstantName = fil.ReadLine
        firstScreen = fil.ReadLine : NumeratorPrefix = fil.ReadLine : barcode90d = fil.ReadLine
        SpieceilFields = (fil.ReadLine = "True") : AutoPrint = (fil.ReadLine = "True")
        Personal = fil.ReadLine : QtyPrint = (fil.ReadLine = "True")
        GetPrinterBeforFormat = (fil.ReadLine = "True") : printAfterNewOne = (fil.ReadLine = "True")
        descStr = fil.ReadLine
    End Sub

    ''' <summary>
    ''' Shows the main window's entries by the program flags.
    ''' </summary>
    Public Sub SetMainMenu()
        If MainForm Is Nothing Then Exit Sub
        With MainForm
            .MenuDataList.Visible = hasData : .MenuDataFind.Visible = hasData
            .MenuDataAdd.Visible = hasData : .MenuDataXls.Visible = hasData
            .MenuPrint2D.Visible = Has2D
            .MenuHHH.Visible = HHH
        End With
    End Sub

    ''' <summary>
    ''' The EAN-13 check digit of the first 12 digits of s12.
    ''' </summary>
    Public Function CalcCheckSumEan13(ByVal s12 As String) As String
        Dim sum As Integer = 0
        For i As Integer = 1 To 12
            sum += Val(Mid(s12, i, 1)) * If(i Mod 2 = 0, 3, 1)
        Next
        Return CStr((10 - sum Mod 10) Mod 10)
    End Function

    ''' <summary>
    ''' The number after the highest numeric barcode in DataXls (without NumeratorPrefix).
    ''' </summary>
    Public Function GetNextBarcode() As String
        Dim n As Long = 0
        Dim da As New OleDbDataAdapter("select Barcode1 from DataXls", cnString)
        Dim ds As New DataSet
        da.Fill(ds)
        For Each r As DataRow In ds.Tables(0).Rows
            Dim b As String = r("Barcode1").ToString
            If NumeratorPrefix <> "" And b.StartsWith(NumeratorPrefix) Then b = b.Substring(NumeratorPrefix.Length)
            If IsNumeric(b) AndAlso CLng(b) > n Then n = CLng(b)
        Next
        Return CStr(n + 1)
    End Function

    ''' <summary>
    ''' Prints the record of barcode b.
    ''' </summary>
    Public Sub printOne(ByVal b As String)
        PrintSticks("select * from SeeDataXls where Barcode1='" & Replace(b, "'", "''") & "'", DefaultQty, "SeeDataXls", True, "")
    End Sub

    ''' <summary>
    ''' Draws a QR image of data into pic\name.jpg, and shows it when show is True.
    ''' </summary>
    Public Sub MakeOneQR(ByVal data As String, ByVal show As Boolean, ByVal name As String)
        Dim qrBar As New OnBarcode.Barcode.QRCode
        qrBar.Data = data
        qrBar.ImageFormat = System.Drawing.Imaging.ImageFormat.Jpeg
        IO.Directory.CreateDirectory(Application.StartupPath & "\pic")
        Dim fileName As String = Application.StartupPath & "\pic\" & name & ".jpg"
        IO.File.WriteAllBytes(fileName, qrBar.drawBarcodeAsBytes())
        If show Then IMsgBox(fileName)
    End Sub

    Public Function getIDbyDT(ByVal dt As String) As String
        Dim da As New OleDbDataAdapter("select LineID from numerator where datetimestr=?", cnString)
        da.SelectCommand.Parameters.AddWithValue("@datetimestr", dt)
        Dim ds As New DataSet
        da.Fill(ds)
        If ds.Tables(0).Rows.Count = 0 Then Return ""
        Return ds.Tables(0).Rows(0)("LineID").ToString
    End Function

    Public Function getLasrNumerator() As Long
        Dim da As New OleDbDataAdapter("select max(LineID) as maxID from numerator", cnString)
        Dim ds As New DataSet
        da.Fill(ds)
        Return Val(ds.Tables(0).Rows(0)("maxID").ToString)
    End Function

    ''' <summary>
    ''' The VAT percent (Configurations.Maam).
    ''' </summary>
    Public Function GetMaam() As Double
        Dim da As New OleDbDataAdapter("select Maam from Configurations", cnString)
        Dim ds As New DataSet
        da.Fill(ds)
        Return Val(ds.Tables(0).Rows(0)("Maam").ToString)
    End Function

    ''' <summary>
    ''' False, with a message, when the program's database file is missing.
    ''' </summary>
    Public Function checkMdb() As Boolean
        If FileExists(dbPath & "\" & dbFileName) Then Return True
        CMsgBox("קובץ הנתונים חסר" & vbCrLf & dbPath & "\" & dbFileName)
        Return False
    End Function

    Public Function DefaultPrinterName() As String
        Return New System.Drawing.Printing.PrinterSettings().PrinterName
    End Function

    ''' <summary>
    ''' Makes printer the system's default (CUPS lpoptions).
    ''' </summary>
    Public Sub SetDefaultSystemPrinter(ByVal printer As String)
        Try
            Process.Start("lpoptions", "-d """ & printer & """").WaitForExit()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' True when the label program that prints data.dbf is installed.
    ''' </summary>
    Public Function Brl() As Boolean
        Return FileExists("C:\expert\brl2.exe")
    End Function

End Module

''' <summary>
''' Drives frmPrint2D through its buttons and reads the written label images back with ZXing's
''' BarcodeReader, so each check is on what a scanner would see. Run finds the folder a click made
''' as the one directory under pic that is new after the click. The tests assert on the Messages
''' list both for success (empty) and for refusals.
''' </summary>
Public Class BarcodeTests
    ''' <summary>
    ''' Fills frmPrint2D and clicks cmdOK (or cmdExpert); returns the run folder it made under pic\.
    ''' </summary>
    Private Function Run(ByVal start As String, ByVal type As String, Optional ByVal expert As Boolean = False) As String
        Dim pic As String = Path.Combine(Dir, "pic")
        Directory.CreateDirectory(pic)
        ' The listing taken after the click is compared with this one. SingleOrDefault gives
        ' Nothing when the form made no folder, as for refused input.
        Dim before = Directory.GetDirectories(pic)
        Dim f As New frmPrint2D
        f.Show()
        f.BarcodeSug.Text = type : f.Barcode.Text = start : f.Qty.Text = "3"
        If expert Then f.cmdExpert.PerformClick() Else f.cmdOK.PerformClick()
        Return Directory.GetDirectories(pic).Except(before).SingleOrDefault
    End Function

    Private Function Scan(ByVal file As String) As String
        Using b As New Bitmap(file)
            ' Decode gives Nothing when it finds no code, so reading Text then throws and the test
            ' fails.
            Return New ZXing.BarcodeReader().Decode(b).Text
        End Using
    End Function

    ''' <summary>
    ''' Runs cmdOK and scans the image named file in the run folder, which is then deleted.
    ''' </summary>
    Private Function RunAndScan(ByVal start As String, ByVal type As String, ByVal file As String) As String
        Dim folder As String = Run(start, type)
        Try
            Return Scan(Path.Combine(folder, file))
        Finally
            Directory.Delete(folder, True)
        End Try
    End Function

    <Theory>
    <InlineData("CODE-128")>
    <InlineData("QRCode")>
    Public Sub SeriesOfImagesScansBackToItsNumbers(ByVal type As String)
        Start()
        printerName = "Label" ' a configured printer that this system can't make its default
        Dim folder As String = Run("1000", type)
        Try
            Assert.Empty(Messages)
            ' Start 1000 with Qty 3 must give three images, which, sorted by file name, scan as
            ' 1000, 1001 and 1002.
            Assert.Equal({"1000", "1001", "1002"}, Directory.GetFiles(folder).OrderBy(Function(s) s).Select(AddressOf Scan))
        Finally
            printerName = Nothing : Directory.Delete(folder, True)
        End Try
    End Sub

    <Fact>
    Public Sub Ean13TakesTwelveDigitsAndAddsTheCheckDigit()
        Assert.Equal("1", CalcCheckSumEan13("400638133393"))
        Start()
        ' The 13-digit start is cut to 12 digits for the file name and checked again.
        ' CalcCheckSumEan13 gives 1, so the scan reads 400638133393 followed by 1.
        Assert.Equal("4006381333931", RunAndScan("4006381333931", "EAN-13", "400638133393.JPG"))
        ' Leading zeros stay in each number of the series.
        Assert.Equal("0123456789043", RunAndScan("012345678902", "EAN-13", "012345678904.JPG").PadLeft(13, "0"c))
        Assert.Empty(Messages)
    End Sub

    <Fact>
    Public Sub UpcaImageIsWritten()
        Start()
        ' Eleven digits go in and twelve are scanned: 2 is the UPC-A check digit added to
        ' 03600029145.
        Assert.Equal("036000291452", RunAndScan("03600029145", "UPCA", "03600029145.JPG"))
    End Sub

    <Fact>
    Public Sub MissingStartTypeOrEan13LengthIsRefused()
        Start()
        Assert.Null(Run("", "QRCode"))
        Assert.Null(Run("40063813339", "EAN-13"))
        Assert.Null(Run("1000", ""))
        Assert.Equal({"הקש ברקוד התחלתי", "אורך 12 ספרות בלבד", "בחר סוג ברקוד"}, Messages)
    End Sub

    <Fact>
    Public Sub ExpertWritesDataTxtAndOneDbfRecordPerLabel()
        Start("update PrgConf set HasExpert=1;")
        Dim conv As String = Path.Combine(Dir, "txt2dbf.exe")
        Dim txt As String = Path.Combine(Dir, "data.txt"), dbf As String = Path.Combine(Dir, "data.dbf")
        File.Delete(conv) : File.Delete(txt) : File.Delete(dbf)
        Run("1000", "CODE-39", True)
        Assert.Equal("חסר הקובץ txt2dbf.exe", Messages.Single)
        Assert.False(File.Exists(txt))
        File.Copy(FindUp("src/bin/Debug/net48/txt2dbf.exe"), conv)
        Try
            ' A run that fails on the way leaves data.txt closed for the next one.
            Run("99999999999999999999", "CODE-39", True)
            Run("1000", "CODE-39", True)
            ' These are the missing-converter message plus one from the failing run; the good run
            ' adds none.
            Assert.Equal(2, Messages.Count)
            ' The file holds a first row that types the fields, then one row for each of the three
            ' labels.
            Assert.Equal(4, File.ReadAllLines(txt).Length)
            ' Offset 4 of a dBASE header holds the record count as a 32-bit little-endian integer.
            Assert.Equal(3, BitConverter.ToInt32(File.ReadAllBytes(dbf), 4))
            Assert.Equal("1001", Scan(Path.Combine(Dir, "pic", "2.JPG")))
        Finally
            For Each s As String In {conv, txt, dbf, "pic/1.JPG", "pic/2.JPG", "pic/3.JPG"}
                File.Delete(Path.Combine(Dir, s))
            Next
        End Try
    End Sub
End Class

''' <summary>
''' Drives the main window's Excel import and the record list's export end to end, then checks the
''' DataXls rows, the messages and the files left on disk. Every import test goes through Import. It
''' seeds the xlsConf layouts plus any extra SQL, copies the book.xlsx fixture into the working
''' folder, sets the default layout and barcode kind, clicks the import menu and returns the rows as
''' f2/f3 pairs. Each test closes the main window at its end. The export test starts twice, first
''' with no records and then with two.
''' </summary>
Public Class ExcelTests
    ''' <summary>
    ''' Five layouts keyed by hebName: two and ean map only columns 1 and 2 (ean lists them out of
    ''' order), cnt adds a third column with doubleRow=1 and doubleCol=3, and fix has doubleRow=1
    ''' with doubleFix=2; the copy test shows cnt taking each row's count from column 3 and fix
    ''' making two copies of every row.
    ''' </summary>
    Const Layouts As String = "INSERT INTO xlsConf (hebName, colNum, filedName, doubleRow, doubleCol, doubleFix) VALUES " &
        "('two',1,'f1',0,0,0),('two',2,'f2',0,0,0),('cnt',1,'f1',1,3,0),('cnt',2,'f2',1,3,0),('cnt',3,'f3',1,3,0)," &
        "('fix',1,'f1',1,0,2),('fix',2,'f2',1,0,2),('fix',3,'f3',1,0,2),('ean',2,'f2',0,0,0),('ean',1,'f1',0,0,0);"

    ''' <summary>The main window's Excel import of book.xlsx (barcode, name, copies) with a layout.</summary>
    Private Function Import(ByVal layout As String, Optional ByVal sql As String = "", Optional ByVal sug As String = "CODE-128") As String
        ' The extra SQL follows the layout inserts, so a test can change PrgConf flags such as
        ' DeleteXls in the same call.
        Start(Layouts & sql)
        XlsConstantName = Path.Combine(Dir, "book.xlsx")
        ' The fixture is copied fresh each time because an import with DeleteXls=1 moves the
        ' workbook out of the folder.
        File.Copy(FindUp("tests/Tavit64.Tests/book.xlsx"), XlsConstantName, True)
        DefaultXls = layout
        BarcodeSug = sug
        MainForm.Show()
        MainForm.MenuDataXls.PerformClick()
        Pump()
        ' Each record becomes f2/f3 and the records are joined by commas, so a layout with no
        ' third column yields names with an empty count, such as Apple/.
        Return String.Join(",", Rows("select * from DataXls order by LineID").Cast(Of DataRow).Select(Function(r) r("f2") & "/" & r("f3").ToString))
    End Function

    <Fact>
    Public Sub ImportWritesOneRecordPerRowAndMovesTheWorkbook()
        ' The folder is made first so the before count can be taken; the failure test deletes it.
        Directory.CreateDirectory(Path.Combine(Dir, "PrevXls"))
        Dim before As Integer = Directory.GetFiles(Path.Combine(Dir, "PrevXls")).Length
        Assert.Equal("Apple/,תפוח/,Pear 1kg/", Import("two", "UPDATE PrgConf SET DeleteXls=1;"))
        Dim r = Rows("select * from DataXls order by LineID")
        Assert.Equal({"7290000000017", "7290000000024", "123456"}, r.Cast(Of DataRow).Select(Function(x) x("Barcode1").ToString))
        Assert.Equal({"7290000000017", "7290000000024", "123456"}, r.Cast(Of DataRow).Select(Function(x) x("f1").ToString))
        ' Every record gets a rendered barcode image, checked only as being more than 100 bytes.
        Assert.All(r.Cast(Of DataRow), Sub(x) Assert.True(CType(x("barcodePic"), Byte()).Length > 100))
        Assert.Equal(3, MainForm.MdiChildren.OfType(Of FrmDataGet).Single.DataGridView1.Rows.Count)
        Assert.False(File.Exists(XlsConstantName))
        ' The moved workbook lands in PrevXls, so the count there grows by exactly one.
        Assert.Equal(before + 1, Directory.GetFiles(Path.Combine(Dir, "PrevXls")).Length)
        Assert.Empty(Messages)
        MainForm.Close()
    End Sub

    <Fact>
    Public Sub CopiesComeFromTheCountColumnOrTheFixedNumberEachNumbered()
        Assert.Equal("Apple/1,Apple/2,תפוח/1,Pear 1kg/1,Pear 1kg/2,Pear 1kg/3", Import("cnt"))
        Assert.Equal("Apple/1,Apple/2,תפוח/1,תפוח/2,Pear 1kg/1,Pear 1kg/2", Import("fix"))
        Assert.Empty(Messages)
        MainForm.Close()
    End Sub

    <Fact>
    Public Sub Ean13CodeGoesToTheFieldOfTheBarcodeColumn()
        Assert.Equal("Apple/,תפוח/,Pear 1kg/", Import("ean", "", "Ean-13"))
        ' Ean-13 computes a check digit from the first twelve digits of column 1: 7290000000017 is
        ' stored as 7290000000015, and 123456 is left-padded to 000000123456 and becomes
        ' 0000001234565.
        Assert.Equal({"7290000000015", "7290000000022", "0000001234565"}, Rows("select f1 from DataXls order by LineID").Cast(Of DataRow).Select(Function(x) x("f1").ToString))
        Assert.Empty(Messages)
        MainForm.Close()
    End Sub

    <Fact>
    Public Sub AFailedImportClosesItsWaitWindow()
        ' Without PrevXls the workbook cannot be moved, so the import fails; it must leave one
        ' message and no wait window open.
        If Directory.Exists(Path.Combine(Dir, "PrevXls")) Then Directory.Delete(Path.Combine(Dir, "PrevXls"), True)
        Import("two", "UPDATE PrgConf SET DeleteXls=1;")
        Assert.Single(Messages)
        Assert.Empty(Application.OpenForms.OfType(Of frmFlashBox))
        MainForm.Close()
    End Sub

    <Fact>
    Public Sub UnknownLayoutImportsNothingAndSaysSo()
        ' No xlsConf row has hebName none, so nothing is imported and exactly one message is
        ' shown.
        Assert.Equal("", Import("none"))
        Assert.Equal({"תקלה בתצורת אקסל"}, Messages)
        MainForm.Close()
    End Sub

    <Fact>
    Public Sub ExportWritesTheListAsShownAndRefusesAnEmptyOne()
        ' Old exports are removed so the empty-list check can assert that no Data_*.xls file
        ' appears.
        For Each f In Directory.GetFiles(Dir, "Data_*.xls")
            File.Delete(f)
        Next
        Start()
        MainForm.Show()
        MainForm.MenuDataList_Click(MainForm, EventArgs.Empty)
        MainForm.MdiChildren.OfType(Of FrmDataGet).Single.cmdXLS.PerformClick()
        Assert.Equal({"אין שורות ליצוא"}, Messages)
        Assert.Empty(Directory.GetFiles(Dir, "Data_*.xls"))
        MainForm.Close()

        Start("INSERT INTO DataXls (Barcode1, f1, f2) VALUES ('111', '111', 'Apple'), ('222', '222', 'Pear');")
        MainForm.Show()
        MainForm.MenuDataList_Click(MainForm, EventArgs.Empty)
        Dim frm As FrmDataGet = MainForm.MdiChildren.OfType(Of FrmDataGet).Single
        frm.cmdXLS.PerformClick()
        Dim cols = frm.DataGridView1.Columns.Cast(Of DataGridViewColumn)
        ' The export is named by today's date as dd_MM_yy, so this read relies on the date not
        ' changing since the click.
        Dim lines = File.ReadAllLines(Path.Combine(Dir, "Data_" & Format(Now, "dd_MM_yy") & ".xls"))
        Assert.Equal(frm.Text, lines(0))
        Assert.Equal(frm.Label1.Text, lines(2))
        Assert.Equal(String.Join(vbTab, cols.Select(Function(c) If(c.Visible, c.HeaderText, ""))), lines(4))
        For i = 0 To 1
            Assert.Equal(String.Join(vbTab, cols.Select(Function(c) If(c.Visible, frm.DataGridView1.Rows(i).Cells(c.Index).Value.ToString, ""))), lines(5 + i))
        Next
        Assert.Equal("סה""כ שורות 2", lines(8))
        Assert.Equal({"הפעולה הסתיימה"}, Messages)
        MainForm.Close()
    End Sub
End Class

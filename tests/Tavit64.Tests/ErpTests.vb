''' <summary>
''' The ERP ("HHH") entries of the main window against the local MariaDB (db hhh, user hhh/hhhpw on
''' 127.0.0.1), which each test fills anew from stubs/hhh.sql.
''' </summary>
Public Class ErpTests
    Private Sub StartErp(Optional ByVal sql As String = "")
        Start(sql)
        ' This runs after Start and reloads the whole script as one multi-statement command, so
        ' every test begins from the same ERP rows.
        Using cn As New MySqlConnector.MySqlConnection("Server=127.0.0.1;Database=hhh;User ID=hhh;Password=hhhpw")
            cn.Open()
            Call New MySqlConnector.MySqlCommand(File.ReadAllText(FindUp("stubs/hhh.sql")), cn).ExecuteNonQuery()
        End Using
        ' These are set before MainForm is shown, so its entries run with AutoPrint on and
        ' QtyPrint off unless a test turns it on, as the purchase test does.
        AutoPrint = True : DefaultJob = jobArr(4, 1) : QtyPrint = False
        MainForm.Show()
    End Sub

    ''' <summary>Raises a control's protected On... event as a user's action would.</summary>
    Private Sub Raise(ByVal c As Control, ByVal name As String, ByVal e As EventArgs)
        ' The binding flags reach the protected On... methods a control inherits. The argument
        ' must be of the type the method takes, or Invoke throws.
        c.GetType.GetMethod(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, {e})
    End Sub

    Private Sub DoubleClickRow(ByVal grid As DataGridView, ByVal row As Integer)
        ' A DataGridView refuses a hidden cell as CurrentCell, so the first visible cell of the
        ' row is taken.
        grid.CurrentCell = grid.Rows(row).Cells.Cast(Of DataGridViewCell).First(Function(c) c.Visible)
        Raise(grid, "OnCellDoubleClick", New DataGridViewCellEventArgs(0, row))
        Pump()
    End Sub

    ''' <summary>The headers of document type docType, picked in frmGridTwoFsql.</summary>
    Private Function OpenDocs(ByVal docType As Integer) As frmDataHHH
        ' The action is queued before the menu click. It gets the picker form as f and chooses the
        ' row whose COL1 is docType, such as 12 for purchases.
        Acts.Enqueue(Sub(f)
                         Dim g As frmGridTwoFsql = f
                         DoubleClickRow(g.DataGridView1, g.DataGridView1.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("COL1").Value = docType).Index)
                     End Sub)
        MainForm.MenuHHHDocs.PerformClick()
        Pump()
        ' The headers window is the one frmDataHHH with DocHead set; Single fails if there is none
        ' or more than one.
        Return MainForm.MdiChildren.OfType(Of frmDataHHH).Single(Function(f) f.DocHead)
    End Function

    Private Function PrintedPages() As Integer
        ' This gives zero while the printed folder does not exist yet, so pages + 1 also holds for
        ' a first print.
        Return If(Directory.Exists(Path.Combine(Dir, "printed")), Directory.GetFiles(Path.Combine(Dir, "printed")).Length, 0)
    End Function

    <Fact>
    Public Sub ItemFoundByBarcodePrintsItsLabelWithVatAndPriceLists()
        StartErp()
        Acts.Enqueue(Sub(f)
                         Dim find As frmFindDataHHH = f
                         find.barcode1.Text = "7290000000015"
                         find.cmdOk.PerformClick()
                     End Sub)
        MainForm.MenuHHHItems.PerformClick()
        Pump()
        Dim items As frmDataHHH = MainForm.MdiChildren.OfType(Of frmDataHHH).Single
        Assert.Equal(1, items.DataGridView1.RowCount)
        Dim pages As Integer = PrintedPages()
        items.cmdPrintOne.PerformClick()
        ' One item gives one DataXls row. f11 and f12 hold prices with the currency text, and f13
        ' stays empty.
        Dim r = Rows("select * from DataXls")
        Assert.Equal(1, r.Count)
        Assert.Equal("1001", r(0)("f2"))
        Assert.Equal("5.90", r(0)("f3"))
        Assert.Equal("6.90", r(0)("f5"))
        Assert.Equal("5.40 ש""ח", r(0)("f11"))
        Assert.Equal("5.20 ש""ח", r(0)("f12"))
        Assert.Equal("", r(0)("f13"))
        Assert.Equal(pages + 1, PrintedPages())
        Assert.Empty(Messages)
    End Sub

    <Fact>
    Public Sub DocumentLinesPrintOneRecordPerUnitByQuantity()
        StartErp()
        Dim heads As frmDataHHH = OpenDocs(1)
        DoubleClickRow(heads.DataGridView1, 0)
        Dim lines As frmDataHHH = MainForm.MdiChildren.OfType(Of frmDataHHH).Single(Function(f) Not f.DocHead)
        Assert.Equal(2, lines.DataGridView1.RowCount)
        lines.cmdSelectAll.PerformClick()
        lines.cmdPrintByQty.PerformClick()
        Dim r = Rows("select f2, f6, f7, f11 from DataXls order by LineID")
        ' There is one record per unit: the first line counts three of 1001 and the second two of
        ' 1002, in LineID order.
        Assert.Equal({"1001", "1001", "1001", "1002", "1002"}, r.Cast(Of DataRow).Select(Function(x) x("f2").ToString))
        Assert.Equal("5001", r(0)("f7"))
        ' The latest price of list 1, not its highest.
        Assert.Equal("5.40 ש""ח", r(0)("f11"))
        Assert.Equal("ש""ח", r(0)("f6"))
        Assert.Empty(Messages)
    End Sub

    ''' <summary>Purchase documents (12 to 17) count PurchQuantity; a double-click on a line prints as QtyPrint says.</summary>
    <Fact>
    Public Sub PurchaseLineDoubleClickPrintsItsPurchaseQuantity()
        StartErp()
        QtyPrint = True
        DoubleClickRow(OpenDocs(12).DataGridView1, 0)
        Dim lines As frmDataHHH = MainForm.MdiChildren.OfType(Of frmDataHHH).Single(Function(f) Not f.DocHead)
        DoubleClickRow(lines.DataGridView1, 0)
        ' With QtyPrint on, the double-click prints the line's purchase quantity, which is four
        ' records of item 1003.
        Assert.Equal(4, Rows("select * from DataXls where f2='1003'").Count)
        Assert.Empty(Messages)
    End Sub

    <Fact>
    Public Sub NumberAndDateFiltersNarrowTheHeaders()
        StartErp()
        Dim heads As frmDataHHH = OpenDocs(1)
        Assert.Equal(2, heads.DataGridView1.RowCount)
        Inputs.Enqueue("5002")
        heads.cmdByNum.PerformClick()
        Assert.Equal(1, heads.DataGridView1.RowCount)
        Assert.Equal(5002, CInt(heads.DataGridView1.Rows(0).Cells("DocNumber").Value))
        Acts.Enqueue(Sub(f)
                         Dim c As frmCalendar = f
                         ' SetDate followed by a raised double-click picks 1 May 2024 in the
                         ' calendar that the filter opens.
                         c.MonthCalendar1.SetDate(#5/1/2024#)
                         Raise(c.MonthCalendar1, "OnDoubleClick", EventArgs.Empty)
                     End Sub)
        heads.cmdFilter.PerformClick()
        Assert.Equal(1, heads.DataGridView1.RowCount)
        ' The date filter ends with 5001, not 5002, so it does not keep the number filter set
        ' before it.
        Assert.Equal(5001, CInt(heads.DataGridView1.Rows(0).Cells("DocNumber").Value))
        Assert.Empty(Messages)
    End Sub

    <Fact>
    Public Sub DocumentTypePickerReadsTheConnectionItIsGiven()
        StartErp()
        Dim g As New frmGridTwoFsql(0, "DocumentTypes", "DocumentID", "descr", "", "DocumentID")
        g.FrmCnString = cnSqlString
        ' The global string now names a database that does not exist, so rows can only come from
        ' the form's own FrmCnString.
        cnSqlString = "server=127.0.0.1;Database=nosuchdb; Uid=hhh; Pwd=hhhpw;"
        g.subrefresh()
        Assert.True(g.DataGridView1.RowCount > 0)
    End Sub

    <Fact>
    Public Sub DateIsPickedByAQuickDoubleClickAfterALatePress()
        Start()
        Dim d As Date = Today
        Acts.Enqueue(Sub(f)
                         Dim cal As ExtendedMonthCalendar = CType(f, frmCalendar).MonthCalendar1
                         ' The same press and selection are sent each time. The sleep past the
                         ' double-click time keeps the first pair from counting as half of a
                         ' double-click, so only the two quick pairs after it do.
                         Dim press As New MouseEventArgs(MouseButtons.Left, 1, 1000, 1000, 0)
                         Dim sel As New DateRangeEventArgs(#5/1/2024#, #5/1/2024#)
                         Raise(cal, "OnMouseDown", press) : Raise(cal, "OnDateSelected", sel)
                         Threading.Thread.Sleep(SystemInformation.DoubleClickTime + 100)
                         For i = 1 To 2
                             Raise(cal, "OnMouseDown", press) : Raise(cal, "OnDateSelected", sel)
                         Next
                     End Sub)
        ' GetDate is expected to return True once the quick double-click picks the date.
        Assert.True(New frmCalendar().GetDate(d))
    End Sub

    <Fact>
    Public Sub WrongErpPasswordGivesAMessage()
        StartErp("UPDATE Configurations SET Pwd='wrong';")
        Acts.Enqueue(Sub(f) CType(f, frmFindDataHHH).Button1.PerformClick())
        MainForm.MenuHHHItems.PerformClick()
        Pump()
        ' The server's refusal text reaches Messages, and the items grid stays empty.
        Assert.Contains(Messages, Function(m) m.Contains("Access denied"))
        Assert.Equal(0, MainForm.MdiChildren.OfType(Of frmDataHHH).Single.DataGridView1.RowCount)
    End Sub
End Class

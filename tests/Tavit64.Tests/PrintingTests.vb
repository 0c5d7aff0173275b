''' <summary>
''' Checks label printing from the record view, the list, the numerator, personal reports, the job
''' pickers and a new record by reading the page files written to the printed folder. The
''' constructor seeds one record with barcode B100 and 3 in f7. It also turns on automatic printing
''' to printer P1 with jobArr(2, 1) as the default job and clears the printed and Personal folders.
''' Dispose removes Personal again and disposes every open form. Pages returns the printed files'
''' text in path order, or none when nothing was printed.
''' </summary>
Public Class PrintingTests
    Implements IDisposable

    ''' <summary>
    ''' Prints to the printed folder with the second layout as the default job, so no picker opens.
    ''' </summary>
    Public Sub New()
        Start("insert into DataXls (Barcode1, f1, f7) values ('B100', 'B100', '3');")
        AutoPrint = True : printerName = "P1" : DefaultJob = jobArr(2, 1)
        If Directory.Exists(Path.Combine(Dir, "printed")) Then Directory.Delete(Path.Combine(Dir, "printed"), True)
        If Directory.Exists(Path.Combine(Dir, "Personal")) Then Directory.Delete(Path.Combine(Dir, "Personal"), True)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If Directory.Exists(Path.Combine(Dir, "Personal")) Then Directory.Delete(Path.Combine(Dir, "Personal"), True)
        ' ToList copies OpenForms first, because disposing a form removes it from that collection
        ' during the loop.
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList
            f.Dispose()
        Next
    End Sub

    Private Function Pages() As String()
        Dim d As String = Path.Combine(Dir, "printed")
        If Not Directory.Exists(d) Then Return {}
        ' Ordering by path keeps the page order stable for the assertions.
        Return Directory.GetFiles(d).OrderBy(Function(f) f).Select(Function(f) File.ReadAllText(f)).ToArray
    End Function

    Private Function SeeRecord() As frmSeeData
        Dim frm As New frmSeeData
        frm.databind("1")
        MainForm.Show()
        MainForm.OpenInTab(frm, frm.Barcode1.Text)
        Return frm
    End Function

    <Fact>
    Public Sub RecordViewPrintsItsLabelAsManyTimesAsTheQuantity()
        gm = True
        SeeRecord().cmdPrint.PerformClick()
        Dim p As String() = Pages()
        ' The 3 stored in f7 gives three pages, each naming the record's barcode, the report and
        ' printer P1.
        Assert.Equal(3, p.Length)
        Assert.All(p, Sub(t) Assert.Contains("Barcode1=B100", t))
        Assert.All(p, Sub(t) Assert.Contains("Report: Label_TAVIT_10" & vbLf & "Printer: P1", t))
        Assert.Empty(Messages)
    End Sub

    <Fact>
    Public Sub PrintingAnEmptyListPrintsNothingAndSaysSo()
        MainForm.Show()
        MainForm.MenuDataList_Click(MainForm, EventArgs.Empty)
        Dim list As FrmDataGet = MainForm.MdiChildren.OfType(Of FrmDataGet).Single
        ' The rows are deleted after the list is open, so printing finds none and shows one
        ' message.
        ExecuteData("delete from DataXls", "")
        list.cmdPrint_Click(Nothing, Nothing)
        Assert.Empty(Pages())
        Assert.Equal({"לא נמצאו שורות להדפסה"}, Messages)
    End Sub

    <Fact>
    Public Sub NumeratorPrintsConsecutiveNumbersWithThePrefix()
        NumeratorPrefix = "N"
        Dim frm As New frmPrintNumerator
        frm.Show()
        Assert.Equal("N", frm.PreBar.Text)
        frm.cmdPrint.PerformClick()
        frm.cmdPrint.PerformClick()
        ' Each print stores a numbered record under the prefix, and the next number shown in
        ' Barcode advances to 3.
        Assert.Equal({"N1", "N2"}, Rows("select Barcode1 from DataAutoNum order by LineID").Cast(Of DataRow).Select(Function(r) r(0).ToString))
        Assert.Equal("3", frm.Barcode.Text)
        Dim p As String() = Pages()
        Assert.Equal(2, p.Length)
        Assert.Contains(p, Function(t) t.StartsWith("Report: Label_1000_1000I") And t.Contains("Barcode1=N1"))
        Assert.Contains(p, Function(t) t.Contains("Barcode1=N2"))
        ' Free print: "0" cancels, a typed barcode prints without using a number.
        Inputs.Enqueue("0") : Inputs.Enqueue("5555")
        frm.cmdFreePrint.PerformClick()
        frm.cmdFreePrint.PerformClick()
        Assert.Equal({"הפעולה בוטלה"}, Messages)
        ' Only the typed 5555 adds a page, and the stored numerator stays at 2 after free
        ' printing.
        Assert.Equal(3, Pages().Length)
        Assert.Equal(2L, getLasrNumerator())
    End Sub

    <Fact>
    Public Sub AGonePersonalReportIsReportedNotPrinted()
        Directory.CreateDirectory(Path.Combine(Dir, "Personal"))
        File.WriteAllText(Path.Combine(Dir, "Personal", "Mine.rpt"), "")
        ' Two personal reports are listed but only Mine.rpt exists on disk, so one page prints and
        ' the single message names Gone.rpt.
        ExecuteData("insert into rpt (name) values (?), (?)", "", "Mine.rpt", "Gone.rpt")
        SeeRecord().cmdPrintJobs.PerformClick()
        Assert.Equal(1, Pages().Length)
        Assert.StartsWith("Report: Mine.rpt", Pages()(0))
        Assert.Single(Messages)
        Assert.Contains("Gone.rpt", Messages(0))
    End Sub

    <Fact>
    Public Sub PersonalPickerListsReportFilesWhateverTheirCase()
        Directory.CreateDirectory(Path.Combine(Dir, "Personal"))
        For Each n As String In {"Mine.rpt", "AUTO.RPT", "notes.txt"}
            File.WriteAllText(Path.Combine(Dir, "Personal", n), "")
        Next
        Dim frm As New frmChosseJobFile
        frm.filllist1()
        ' Report files match in any letter case and notes.txt is left out; the ordinal sort fixes
        ' the expected order.
        Assert.Equal({"AUTO.RPT", "Mine.rpt"}, frm.lstJobs.Items.Cast(Of String).OrderBy(Function(s) s, StringComparer.Ordinal))
    End Sub

    <Fact>
    Public Sub PickersTakeTheDefaultForAQuantityThatIsNoNumber()
        DefaultQty = 2
        Dim frm As New frmChosseJobFile With {.todo = "get"}
        frm.lstJobs.Items.Add("Mine.rpt")
        frm.Show()
        ' A quantity that is not a number falls back to DefaultQty, read through getdet(2) once a
        ' job is selected.
        frm.Qty.Text = "x"
        frm.lstJobs.SelectedIndex = 0
        Assert.Equal({"Mine.rpt", "2"}, {getdet(0), getdet(2)})
        Dim rdp As New frmChosseJobRDP With {.todo = "get"}
        rdp.filllist()
        rdp.Show()
        rdp.Qty.Text = "y"
        rdp.lstJobs.SelectedIndex = 1
        ' Index 1 of the RDP list is the same job that the constructor set as default.
        Assert.Equal({jobArr(2, 1), "2"}, {getdet(0), getdet(2)})
    End Sub

    <Fact>
    Public Sub ANewRecordIsPrintedUnderItsPrefixedBarcode()
        printAfterNewOne = True : NumeratorPrefix = "P"
        Dim frm As New frmAddData
        frm.Show()
        ' The queued 0007 answers the serial prompt, so with printAfterNewOne the saved record
        ' prints as P0007 with its zeros kept.
        Inputs.Enqueue("0007")
        frm.cmdSN.PerformClick()
        frm.cmdOk.PerformClick()
        Assert.Equal(1, Pages().Length)
        Assert.Contains("Barcode1=P0007", Pages()(0))
        Assert.Empty(Messages)
    End Sub
End Class

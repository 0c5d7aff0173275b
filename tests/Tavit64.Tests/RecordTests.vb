''' <summary>
''' Exercises adding, viewing, editing, searching, deleting and copying records through the main
''' window's list and dialogs, checking the DataXls table, the grids and the messages. WhenShown
''' drives modal dialogs by queuing an action on Acts before the click that opens them. OpenList
''' opens the list from the menu, and OpenRecord also double-clicks the list's first row to open the
''' record view. Scan decodes a stored barcode image with ZXing, so a test checks what the picture
''' really encodes. Barcodes reads Barcode1 in insert order.
''' </summary>
Public Class RecordTests
    ''' <summary>
    ''' Runs act on the form of type T once it is shown (a modal dialog holds its caller), then
    ''' closes it if act left it open.
    ''' </summary>
    Private Sub WhenShown(Of T As Form)(ByVal act As Action(Of T))
        ' The action is only queued and runs when the matching dialog opens, so it must be queued
        ' before the click that shows that dialog.
        Acts.Enqueue(Sub(f) act(CType(f, T)))
    End Sub

    Private Function OpenList() As FrmDataGet
        MainForm.Show()
        MainForm.MenuDataList_Click(MainForm, EventArgs.Empty)
        ' Last picks the newest list when more than one is open.
        Return MainForm.MdiChildren.OfType(Of FrmDataGet).Last
    End Function

    Private Function OpenRecord() As frmSeeData
        Dim list As FrmDataGet = OpenList()
        ' The current cell and the event arguments both point at row 0, column 1.
        list.DataGridView1.CurrentCell = list.DataGridView1.Rows(0).Cells(1)
        list.DataGridView_CellDoubleClick(list.DataGridView1, New DataGridViewCellEventArgs(1, 0))
        Pump()
        Return MainForm.MdiChildren.OfType(Of frmSeeData).Single
    End Function

    Private Function Scan(ByVal pic As Byte()) As String
        ' ZXing's Decode returns Nothing for an image it cannot read, so reading Text then throws
        ' and the test fails.
        Return New ZXing.BarcodeReader().Decode(New Bitmap(New MemoryStream(pic))).Text
    End Function

    Private Function Barcodes() As String()
        Return Rows("select Barcode1 from DataXls order by LineID").Cast(Of DataRow).Select(Function(r) r(0).ToString).ToArray
    End Function

    <Fact>
    Public Sub RecordAddedFromTheListIsShownWithABarcodeThatScans()
        ' Setting custLbl renames the f2 column header, which is checked before adding.
        Start("UPDATE LblConf SET custLbl = 'Title' WHERE prgLbl = 'נתון2';")
        BarcodeSug = "CODE-128"
        Dim list As FrmDataGet = OpenList()
        WhenShown(Of frmAddData)(Sub(f)
                                     f.Barcode1.Text = "A100" : f.f2.Text = "Title"
                                     f.cmdOk.PerformClick()
                                 End Sub)
        Assert.Equal("Title", list.DataGridView1.Columns("f2").HeaderText)
        list.cmdAdd.PerformClick()
        ' The new record shows first with f1 copied from Barcode1, and its stored picture scans
        ' back as A100.
        Assert.Equal("A100", list.DataGridView1.Rows(0).Cells("f1").Value)
        Assert.Equal("Title", list.DataGridView1.Rows(0).Cells("f2").Value)
        Assert.Equal("A100", Scan(Rows("select barcodePic from DataXls")(0)(0)))
        Assert.Empty(Messages)
        MainForm.Close()
    End Sub

    <Fact>
    Public Sub SeriesFromTheNumeratorDialogKeepsZerosAndSkipsAnExistingBarcode()
        Start("INSERT INTO DataXls (Barcode1, f1) VALUES ('B0099', 'B0099');")
        NumeratorPrefix = "B"
        MainForm.Show()
        ' The queued 0098 answers the serial prompt, and Qty 3 asks for three numbers from it.
        Inputs.Enqueue("0098")
        WhenShown(Of frmAddData)(Sub(f)
                                     f.cmdSN.PerformClick()
                                     f.Qty.Text = "3"
                                     f.cmdOk.PerformClick()
                                 End Sub)
        MainForm.MenuDataAdd.PerformClick()
        ' Of B0098, B0099 and B0100, B0099 already exists and is skipped, so only two records are
        ' added with their zeros kept; the list then shows three rows.
        Assert.Equal({"B0099", "B0098", "B0100"}, Barcodes())
        Assert.Equal(3, MainForm.MdiChildren.OfType(Of FrmDataGet).Single.DataGridView1.RowCount)
        MainForm.Close()
    End Sub

    <Fact>
    Public Sub Ean13NeedsTwelveOrThirteenDigitsAndGetsItsCheckDigit()
        Start()
        BarcodeSug = "Ean-13"
        Dim f As New frmAddData
        f.Show()
        f.Barcode1.Text = "12345678901"
        f.cmdOk.PerformClick()
        Assert.Empty(Barcodes())
        ' Eleven digits are refused with one message and nothing is stored.
        Assert.Equal("הקש ברקוד בארוך 12 או 13", Messages.Single)
        ' Thirteen digits get their last digit recomputed: 590123412345 has check digit 7, so the
        ' value is stored as 5901234123457.
        f.Barcode1.Text = "5901234123450"
        f.cmdOk.PerformClick()
        Assert.Equal({"5901234123457"}, Barcodes())
        Assert.Equal("5901234123457", Scan(Rows("select barcodePic from DataXls")(0)(0)))
        f.Close()
        ' A series counts on the twelve digits, each with its own check digit.
        f = New frmAddData
        f.Show()
        ' Twelve digits with Qty 3 count on from 590123412346 to 590123412348, adding check digits
        ' 4, 1 and 8 after the existing record.
        f.Barcode1.Text = "590123412346" : f.Qty.Text = "3"
        f.cmdOk.PerformClick()
        Assert.Equal({"5901234123457", "5901234123464", "5901234123471", "5901234123488"}, Barcodes())
        Assert.Equal("5901234123488", Scan(Rows("select barcodePic from DataXls order by LineID")(3)(0)))
        ' Messages still holds only the earlier refusal.
        Assert.Single(Messages)
        MainForm.Close()
    End Sub

    <Fact>
    Public Sub ASingleRecordThatExistsIsRefusedAndKeptInTheForm()
        Start("INSERT INTO DataXls (Barcode1, f1) VALUES ('D1', 'D1');")
        Dim f As New frmAddData
        f.Show()
        f.Barcode1.Text = "D1" : f.f2.Text = "two"
        f.cmdOk.PerformClick()
        ' A duplicate barcode is refused with one message; the typed values stay in the form and
        ' no record is added.
        Assert.Equal({"ברקוד קיים"}, Messages)
        Assert.Equal({"D1", "two"}, {f.Barcode1.Text, f.f2.Text})
        Assert.Equal({"D1"}, Barcodes())
        f.Close()
    End Sub

    <Fact>
    Public Sub SearchOnAFieldListsOnlyTheMatchingRowsAndAnEmptySearchStaysOpen()
        Start("INSERT INTO DataXls (Barcode1, f1, f3) VALUES ('1', '1', 'red apple'), ('2', '2', 'green'), ('3', '3', 'apple pie');")
        MainForm.Show()
        Dim stayed As Boolean
        WhenShown(Of frmFindDataXls)(Sub(f)
                                         ' The first OK has no search text, and the dialog must
                                         ' still be visible after it.
                                         f.cmdOk.PerformClick()
                                         stayed = f.Visible
                                         f.f3.Text = "apple"
                                         f.cmdOk.PerformClick()
                                     End Sub)
        MainForm.MenuDataFind.PerformClick()
        Assert.True(stayed)
        Dim grid As DataGridView = MainForm.MdiChildren.OfType(Of FrmDataGet).Single.DataGridView1
        ' Only the two f3 values containing apple are listed, in insert order.
        Assert.Equal({"red apple", "apple pie"}, grid.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells("f3").Value.ToString).ToArray)
        MainForm.Close()
    End Sub

    <Fact>
    Public Sub DeleteAllBacksUpFirstAndNeedsTheCode1234()
        Start("INSERT INTO DataXls (Barcode1, f1) VALUES ('1', '1'), ('2', '2');")
        ' gbpath is emptied so the backup files can be counted.
        gbpath = Dir & "\gb"
        If Directory.Exists(gbpath) Then Directory.Delete(gbpath, True)
        Directory.CreateDirectory(gbpath)
        Dim list As FrmDataGet = OpenList()
        ' The wrong code 1233 deletes nothing and writes no backup.
        Inputs.Enqueue("1233")
        list.cmdDelete.PerformClick()
        Assert.Equal(2, Barcodes.Length)
        Assert.Empty(Directory.GetFiles(gbpath))
        Inputs.Enqueue("1234")
        list.cmdDelete.PerformClick()
        Assert.Empty(Barcodes())
        Assert.Equal(0, list.DataGridView1.RowCount)
        ' The right code backs up before deleting: one file starting with data and one monthly
        ' backup_MM_yyyy.mdb.
        Dim month As String = "backup_" & Format(Now, "MM_yyyy")
        Dim files As String() = Directory.GetFiles(gbpath).Select(Function(p) Path.GetFileName(p)).ToArray
        Assert.Single(files, Function(n) n.StartsWith("data"))
        Assert.Single(files, month & ".mdb")
        Inputs.Enqueue("1234")
        list.cmdDelete.PerformClick()
        ' A second delete in the same month adds another file starting with the month name, giving
        ' two.
        Assert.Equal(2, Directory.GetFiles(gbpath, month & "*").Length)
        MainForm.Close()
    End Sub

    <Fact>
    Public Sub EditSavedInTheEditDialogShowsInTheRecordView()
        Start("INSERT INTO DataXls (Barcode1, f1, f2) VALUES ('7', '7', 'old');")
        Dim see As frmSeeData = OpenRecord()
        Assert.Equal("old", see.f2.Text)
        Dim shown As String() = Nothing
        WhenShown(Of frmEditDataRecXls)(Sub(f)
                                            ' The visible column names are captured so the test
                                            ' can check that Barcode1 comes first and LineID is
                                            ' hidden.
                                            shown = f.DataGridView1.Columns.Cast(Of DataGridViewColumn).Where(Function(c) c.Visible).Select(Function(c) c.Name).ToArray
                                            f.DataGridView1.Rows(0).Cells("f2").Value = "new"
                                            f.cmdOk.PerformClick()
                                        End Sub)
        see.cmdUpdate.PerformClick()
        Assert.Equal("Barcode1", shown(0))
        Assert.DoesNotContain("LineID", shown)
        ' After OK both the record view and the table show the new f2.
        Assert.Equal("new", see.f2.Text)
        Assert.Equal("new", Rows("select f2 from DataXls")(0)(0))
        Assert.Empty(Messages)
        MainForm.Close()
    End Sub

    <Fact>
    Public Sub WithIdfTheFirstFourFieldsAreNeededAndEachGetsItsImage()
        Start("UPDATE PrgConf SET idf = 1;")
        Dim f As New frmAddData
        f.Show()
        f.Barcode1.Text = "b1" : f.f2.Text = "ab" : f.f4.Text = "cd"
        ' With idf on, the empty f3 blocks saving with one message.
        f.cmdOk.PerformClick()
        Assert.Equal("חסר נתון3", Messages.Single)
        Assert.Empty(Barcodes())
        f.f3.Text = "x9"
        f.cmdOk.PerformClick()
        Dim r As DataRow = Rows("select * from DataXls")(0)
        ' The barcode is stored in upper case, and f2, f3 and f4 each get a picture that scans as
        ' its upper-cased text.
        Assert.Equal("B1", r("Barcode1"))
        Assert.Equal({"AB", "X9", "CD"}, {Scan(r("Pic2")), Scan(r("Pic3")), Scan(r("Pic4"))})
        f.Close()
    End Sub

    <Fact>
    Public Sub AutoBarcodeOffersTheNumberAfterTheHighestWithoutThePrefix()
        Start("UPDATE PrgConf SET AutoBarcode = 1; INSERT INTO DataXls (Barcode1) VALUES ('B0041'), ('X-7');")
        NumeratorPrefix = "B"
        Dim f As New frmAddData
        f.Show()
        ' B0041 is the highest number under prefix B, so 42 is offered without the prefix, and 43
        ' after saving.
        Assert.Equal("42", f.Barcode1.Text)
        f.cmdOk.PerformClick()
        Assert.Equal("43", f.Barcode1.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub RecordViewCopiesIntoANewRecordAndDeletes()
        Start("INSERT INTO DataXls (Barcode1, f1, f2, f3) VALUES ('5', '5', 'two', 'three');")
        Dim see As frmSeeData = OpenRecord()
        ' cmCopy on the view and then on a new add form carries f2 and f3 across.
        see.cmCopy.PerformClick()
        Dim f As New frmAddData
        f.Show()
        f.cmCopy.PerformClick()
        Assert.Equal({"two", "three"}, {f.f2.Text, f.f3.Text})
        f.Close()
        ' Deleting from the view removes the record and closes its tab.
        see.cmdDelete.PerformClick()
        Assert.Empty(Barcodes())
        Assert.Empty(MainForm.MdiChildren.OfType(Of frmSeeData))
        MainForm.Close()
    End Sub

    <Fact>
    Public Sub QRLabelOfARecordHoldsItsBarcodeAndFields()
        Start("INSERT INTO DataXls (Barcode1, f1, f2, f4) VALUES ('Q1', 'Q1', 'two', 'four');")
        ' The old picture is removed so the scan reads the file that cmdQR writes.
        File.Delete(Dir & "/pic/Q1.jpg")
        OpenRecord().cmdQR.PerformClick()
        ' The QR text is the barcode, f2 and f4 joined by CRLF; f3 was not seeded and does not
        ' appear.
        Assert.Equal("Q1" & vbCrLf & "two" & vbCrLf & "four", Scan(File.ReadAllBytes(Dir & "/pic/Q1.jpg")))
        MainForm.Close()
    End Sub

    <Fact>
    Public Sub BookCopiesAreShownWhenTheProgramStarts()
        Start("INSERT INTO new_copy VALUES ('12', '3', '12-3', 'Author', '123', 'Book', 'Subject');")
        Dim shown As Object() = Nothing
        ' The timer reads the first FrmData row and closes the window while the click is running,
        ' and shown is checked once the click returns.
        Dim tm As New Timer With {.Interval = 50, .Enabled = True}
        AddHandler tm.Tick, Sub()
                                tm.Stop()
                                Dim row As DataGridViewRow = MainForm.MdiChildren.OfType(Of FrmData).Single.DataGridView1.Rows(0)
                                shown = {row.Cells("title").Value, row.Cells("Author").Value}
                                MainForm.Close()
                            End Sub
        MainForm.MenuDataData_Click(MainForm.MenuDataData, EventArgs.Empty)
        Assert.Equal({"Book", "Author"}, shown)
    End Sub
End Class

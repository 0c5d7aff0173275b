' Lists stock documents or items in a grid, lets the user tick rows and prints barcode stickers
' for them. Each instance is an MDI child tied to its own page in the main form's tab control:
' activating the form selects that page, and closing it disposes the page and returns to
' ParentTabPage. DataBind fills dt and the grid, and the filter and by-number buttons show
' DataViews over dt. In header mode a double-click opens a second instance listing one document's
' lines. Otherwise the print paths clear DataXls, query SQL Server for each chosen row, fill a
' field array and call Save_Rec once per sticker before handing SeeDataXls to PrintSticks.
Option Explicit On

Imports Tavit64.Module1
Imports Tavit64.Share_Module
Imports System.Data.SqlClient
Imports System.Data.OleDb

Imports System.Drawing.Imaging

Imports OnBarcode.Barcode

Friend Class frmDataHHH
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' The tab control that holds tabPag. It and tabPag must be set before the form is first
    ''' activated, as SeeDocHHH does, because Activated and FormClosing use them without checking
    ''' for Nothing.
    ''' </summary>
    Public tabCtrl As TabControl
    Public tabPag As TabPage
    ''' <summary>
    ''' The page selected again when this form closes, so the user lands back on the form that
    ''' opened it.
    ''' </summary>
    Public ParentTabPage As TabPage
    ''' <summary>
    ''' The full result of the last DataBind. The filter and by-number views are built over this
    ''' table rather than over the grid's current source, so a new filter replaces an earlier one
    ''' instead of narrowing it.
    ''' </summary>
    Dim dt As DataTable
    ''' <summary>
    ''' Held as text but compared with numbers, which VB converts. 0 selects the item printing path,
    ''' and any other value selects the document-line path, where 12 to 17 read PurchQuantity and
    ''' other values read BaseQuantity.
    ''' </summary>
    Public Doc As String
    ''' <summary>
    ''' True when the grid lists document headers, so a double-click opens that document's lines.
    ''' False when it lists lines or items, so a double-click prints the row.
    ''' </summary>
    Public DocHead As Boolean = False

    ''' <summary>
    ''' The control's children are its pages, so once the last page is disposed the empty tab strip
    ''' is hidden. frm_Activated shows it again when another form becomes active.
    ''' </summary>
    Sub tabPagDispose()
        tabPag.Dispose()
        If tabCtrl.HasChildren = False Then
            tabCtrl.Visible = False
        End If
        MainForm.TabControl1.SelectedTab = ParentTabPage
    End Sub
    ''' <summary>
    ''' Keeps the tab strip in step with MDI activation. The strip may have been hidden when the
    ''' last page was disposed, so it is made visible again here.
    ''' </summary>
    Private Sub frm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        tabCtrl.SelectedTab = tabPag
        If tabCtrl.Visible = False Then
            tabCtrl.Visible = True
        End If
    End Sub
    Private Sub frm_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        tabPagDispose()
    End Sub
    ''' <summary>
    ''' Escape goes through Close, so FormClosing still disposes the tab page.
    ''' </summary>
    Private Sub frm_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape
                Me.Close()
        End Select
    End Sub

    Private Sub frm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.MdiParent = MainForm
        If at = True Then
            cmdPrintByQty.Enabled = False
        End If

    End Sub
    ''' <summary>
    ''' Loads the query result into dt and shows it. On failure the message is shown and the grid
    ''' keeps its previous source. values fill the parameters @p0, @p1 ... of str.
    ''' </summary>
    Public Function DataBind(ByVal str As String, ByVal tbl As String, ByVal ParamArray values() As Object) As Boolean
        ' The command has no parameters yet when the loop starts, so the running Count names each
        ' one. For example, DataBind("... where a=@p0 and b=@p1", "Stock", 5, "x") binds 5 to @p0
        ' and "x" to @p1. An exception is shown in a message and is not raised to the caller.
        Dim cn As SqlConnection
        cn = New SqlConnection(cnSqlString)
        Dim cmd As New SqlCommand(str, cn)
        For Each v As Object In values
            cmd.Parameters.AddWithValue("@p" & cmd.Parameters.Count, v)
        Next
        Try
            cn.Open()
            Dim rd As SqlDataReader = cmd.ExecuteReader()
            ' A new table is made on each call, so views built from an earlier load keep the old
            ' data.
            dt = New DataTable(tbl)
            dt.Load(rd)
            DataGridView1.DataSource = dt
            rd.Close()
            ' A result of exactly one row is ticked at once, so it can be printed without
            ' selecting it first.
            If DataGridView1.Rows.Count = 1 Then
                cmdSelectAll_Click(Me, New System.EventArgs)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' Runs on both paths. On success the reader was already closed above, and on failure
            ' the message has already been shown.
            cn.Close()
        End Try
    End Function
    Private Sub cmdClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Asks for a date starting from today. If a date is confirmed, the grid shows only rows whose
    ''' ValueDate matches it. A cancelled calendar leaves the grid unchanged.
    ''' </summary>
    Private Sub cmdFilter_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdFilter.Click
        Try
            Dim colName As String
            colName = DataGridView1.Columns(6).DataPropertyName
            Dim d As Date
            d = Today
            If (frmCalendar.GetDate(d)) Then
                Dim dv As DataView
                ' The # delimiters with the yyyy-MM-dd pattern give the DataView expression a date
                ' literal that does not depend on the user's regional settings. Both bounds are
                ' the same day.
                dv = New DataView(dt, "ValueDate>=#" & Format(d, "yyyy-MM-dd") & "# AND ValueDate<=#" & Format(d, "yyyy-MM-dd") & "#", "", DataViewRowState.CurrentRows)
                DataGridView1.DataSource = dv
            End If
        Catch ex As Exception
            MsgBox("התקלה הבאה אירעה" & vbCr & ex.Message, MsgBoxStyle.MsgBoxRtlReading + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Critical, "שים לב")
        End Try
    End Sub
    ''' <summary>
    ''' Not private because DataBind calls it directly to tick a single-row result. It sets the
    ''' checkbox column Column1 on every grid row.
    ''' </summary>
    Sub cmdSelectAll_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdSelectAll.Click
        For i As Integer = 0 To DataGridView1.RowCount - 1
            DataGridView1.Rows(i).Cells("Column1").Value = True
        Next
    End Sub
    Private Sub cmdClear_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdClear.Click
        For i As Integer = 0 To DataGridView1.RowCount - 1
            DataGridView1.Rows(i).Cells("Column1").Value = False
        Next
    End Sub
    ''' <summary>
    ''' Prints one sticker per ticked row. It refuses to start when nothing is ticked, and Doc
    ''' chooses between the item path and the document-line path.
    ''' </summary>
    Private Sub cmdPrintOne_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdPrintOne.Click
        Try
            Dim CntCheck As Long = 0
            For i As Integer = 0 To DataGridView1.RowCount - 1
                If DataGridView1.Rows(i).Cells("Column1").Value = True Then CntCheck += 1
            Next
            If CntCheck = 0 Then
                CMsgBox("בחר נתונים להדפסה")
                Exit Sub
            End If
            If Doc = 0 Then
                PrintMarkItems(0, 0)
            Else
                ' "1" means one copy per line, whatever the line's quantity.
                PrintMarkDoc(0, 0, "1")
            End If
        Catch ex As Exception
            MsgBox("התקלה הבאה אירעה" & vbCr & ex.Message, MsgBoxStyle.MsgBoxRtlReading + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Critical, "שים לב")
        End Try
    End Sub
    ''' <summary>
    ''' mode 2 prints only the grid row RowNum, whether or not it is ticked. mode 0 prints the
    ''' ticked rows of the whole grid. Any other positive mode prints every row in the range,
    ''' because mode &gt; 0 bypasses the tick check.
    ''' </summary>
    Sub PrintMarkItems(ByVal mode As Integer, ByVal RowNum As Integer)
        Dim cn As New SqlConnection(cnSqlString)
        Dim cn3 As SqlConnection = Nothing
        Try
            ' Leaves before the cursor changes or DataXls is emptied, so a failed check changes
            ' nothing.
            If Not checkMdb() Then Exit Sub
            Me.Cursor = Cursors.WaitCursor
            Dim DocNumberHHH As String = ""
            Dim SumVat As Double = 0
            SumVat = GetMaam()
            ' DataXls collects one row per sticker for this run only. Save_Rec appends to it, and
            ' PrintSticks reads it through SeeDataXls at the end.
            ExecuteData("Delete From DataXls", "")
            ' Indices 0 to 40 exist. Slots 1 to 30 are written to f1 to f30, and slot 0 is never
            ' used.
            Dim printArr(40) As String

            cn.Open()

            Dim startindx, endindx As Integer
            If mode = 2 Then
                startindx = RowNum
                endindx = RowNum
            Else
                startindx = 0
                endindx = DataGridView1.RowCount - 1
            End If

            Dim cnt As Long = 0

            Dim CmdStr As String = ""
            For j As Integer = startindx To endindx
                ' The tick is ignored when mode is positive, which is how a single double-clicked
                ' row prints without being ticked.
                If DataGridView1.Rows(j).Cells("Column1").Value = True Or mode > 0 Then
                    CmdStr = "SELECT * from items where itemKey=@itemKey"
                    Dim cmdr As New SqlCommand(CmdStr, cn)
                    cmdr.Parameters.AddWithValue("@itemKey", Convert.ToString(DataGridView1.Rows(j).Cells("itemKey").Value))
                    Dim rdr As SqlDataReader = cmdr.ExecuteReader()
                    If rdr.HasRows Then

                        cnt += 1

                        ' Each row is one item with its own sticker, printed with one copy in this
                        ' path.
                        While (rdr.Read())

                            DocNumberHHH = "פריט " & rdr("itemKey").ToString
                            Dim cnt1 As Integer
                            ' The array is reused across items, so it is cleared first. Otherwise
                            ' a list price from an earlier item would stay in a slot this item has
                            ' no price for.
                            For cnt1 = 1 To 30
                                printArr(cnt1) = ""
                            Next
                            printArr(1) = rdr("BarCode").ToString
                            printArr(2) = rdr("ItemKey").ToString
                            ' Slot 1 supplies the main barcode picture in Save_Rec. It falls back
                            ' to the item key when hhhBarcode is off or the item has no barcode.
                            If Not hhhBarcode Or (printArr(1) = "") Then printArr(1) = printArr(2)
                            printArr(4) = Mid(rdr("itemname").ToString, 1, 200)
                            printArr(3) = Format(rdr("Price"), "0.00")
                            ' Price including VAT, rounded to one decimal. For example, Price 9.99
                            ' with SumVat 17 gives 9.99 × 1.17 = 11.6883, which rounds to 11.7 and
                            ' prints as "11.70". Slot 3 keeps the net price.
                            printArr(5) = Format((Math.Round(CDbl(rdr("Price") * ((100 + SumVat) / 100)), 1)), "0.00")
                            printArr(6) = "1"
                            printArr(10) = rdr("Localization").ToString
                            printArr(29) = rdr("ForignName").ToString

                            ' cn still has rdr open, and without multiple active result sets a
                            ' SqlConnection serves one reader at a time, so the price lists are
                            ' read on a second connection.
                            cn3 = New SqlConnection(cnSqlString)
                            cn3.Open()
                            ' The CTE finds the highest ID for each item and list, and the join
                            ' keeps only that row. Each price list therefore contributes only its
                            ' latest price.
                            Dim cmd2 As New SqlCommand("WITH CTE AS (    SELECT ItemKey, PriceListNumber, MAX(ID) AS MaxSubkey    FROM PriceLists GROUP BY ItemKey, PriceListNumber) SELECT a.ItemKey, a.PriceListNumber, a.price FROM PriceLists a    INNER JOIN CTE ON a.ItemKey = CTE.ItemKey AND a.PriceListNumber = CTE.PriceListNumber AND a.ID = CTE.MaxSubkey " & _
                                                     "                     where a.itemkey=@itemKey", cn3)
                            cmd2.Parameters.AddWithValue("@itemKey", rdr("ItemKey").ToString)

                            Dim rd3 As SqlDataReader = cmd2.ExecuteReader()
                            If rd3.HasRows Then
                                While (rd3.Read())
                                    ' Lists 1 to 15 fill slots 11 to 25, so list 3 goes to
                                    ' printArr(13). Other list numbers are skipped, and each price
                                    ' gets a fixed text suffix.
                                    If rd3("PriceListNumber") <= 15 And rd3("PriceListNumber") > 0 Then
                                        printArr(10 + rd3("PriceListNumber")) = Format(rd3("price"), "0.00") & " ש""ח"
                                    End If
                                End While
                            End If
                            rd3.Close()
                            cn3.Close()

                            ' Writes one sticker row to DataXls for this item.
                            Save_Rec(printArr, 30)
                        End While
                    End If
                    rdr.Close()
                End If
            Next
            cn.Close()
            Me.Cursor = Cursors.Default
            ' Runs only after every chosen row has been saved. On failure the catch below skips
            ' printing, and any rows already saved stay in DataXls until the next run clears them.
            PrintSticks("select * from SeeDataXls", DefaultQty, "SeeDataXls", True, "")
        Catch ex As Exception
            ' Closes both connections and restores the cursor before reporting. The error is not
            ' raised further.
            cn.Close()
            If cn3 IsNot Nothing Then cn3.Close()
            Me.Cursor = Cursors.Default
            MsgBox("אירעה התקלה הבאה" & vbCrLf & ex.Message, MsgBoxStyle.Critical, "selrotia - שים לב")
        End Try
    End Sub


    ''' <summary>
    ''' Has the same range and mode rules as PrintMarkItems, but reads stock-document lines by
    ''' StockMovesID. A QtyToPrint of "qty" prints one sticker per unit of the line's quantity. Any
    ''' other value prints one sticker per line.
    ''' </summary>
    Sub PrintMarkDoc(ByVal mode As Integer, ByVal RowNum As Integer, ByVal QtyToPrint As String)
        Dim cn As New SqlConnection(cnSqlString)
        Dim cn3 As SqlConnection = Nothing
        Try
            If Not checkMdb() Then Exit Sub
            Me.Cursor = Cursors.WaitCursor
            Dim DocNumberHHH As String = ""
            Dim SumVat As Double = 0
            SumVat = GetMaam()
            ExecuteData("Delete From DataXls", "")
            Dim printArr(40) As String
            cn.Open()


            Dim startindx, endindx As Integer
            If mode = 2 Then
                startindx = RowNum
                endindx = RowNum
            Else
                startindx = 0
                endindx = DataGridView1.RowCount - 1
            End If

            Dim cnt As Long = 0

            Dim CmdStr As String = ""
            Dim fieldQty As String = ""
            For j As Integer = startindx To endindx
                If DataGridView1.Rows(j).Cells("Column1").Value = True Or mode > 0 Then
                    ' Document types 12 to 17 take their quantity from PurchQuantity, and the
                    ' others from BaseQuantity. Lines whose quantity is not positive return no row
                    ' and print nothing.
                    If Doc >= 12 And Doc <= 17 Then
                        CmdStr = "SELECT Items.ForignName, Stock.AccountName, Stock.ID as StockID, Stock.DocumentID, Stock.DocNumber, Stock.AccountKey, StockMoves.ID as StockMovesID, StockMoves.PurchQuantity, StockMoves.ItemKey, StockMoves.LineNoForSorting, StockMoves.CurrencyCode, Items.Price, StockMoves.Quantity, StockMoves.TftalVat, StockMoves.DiscountPrc, Stock.VatPrc, Items.BarCode, Items.itemname, Items.Localization,  Stock.ValueDate FROM StockMoves LEFT OUTER JOIN Items ON StockMoves.ItemKey = Items.ItemKey RIGHT OUTER JOIN " & _
                        "Stock ON StockMoves.DocumentID = Stock.DocumentID AND StockMoves.StockID = Stock.ID where PurchQuantity>0 and StockMoves.ID=@StockMovesID"
                        fieldQty = "PurchQuantity"
                    Else
                        CmdStr = "SELECT Items.ForignName, Stock.AccountName, Stock.ID as StockID, Stock.DocumentID, Stock.DocNumber, Stock.AccountKey, StockMoves.ID as StockMovesID, StockMoves.BaseQuantity, " & _
                        " StockMoves.ItemKey, StockMoves.LineNoForSorting, StockMoves.CurrencyCode, Items.Price, StockMoves.Quantity, StockMoves.TftalVat, StockMoves.DiscountPrc, Stock.VatPrc, Items.BarCode, Items.itemname, Items.Localization,  Stock.ValueDate FROM StockMoves LEFT OUTER JOIN Items ON StockMoves.ItemKey = Items.ItemKey RIGHT OUTER JOIN " & _
                        "Stock ON StockMoves.DocumentID = Stock.DocumentID AND StockMoves.StockID = Stock.ID where BaseQuantity>0  and StockMoves.ID=@StockMovesID"
                        fieldQty = "BaseQuantity"
                    End If
                    Dim cmd As New SqlCommand(CmdStr, cn)
                    ' The grid must have a StockMovesID column, which the lines query built in
                    ' DataGridView1_CellDoubleClick provides.
                    cmd.Parameters.AddWithValue("@StockMovesID", DataGridView1.Rows(j).Cells("StockMovesID").Value)
                    Dim rd As SqlDataReader = cmd.ExecuteReader()
                    If rd.HasRows Then
                        cnt += 1
                        While (rd.Read())
                            DocNumberHHH = "תעודה " & rd("DocNumber").ToString
                            Dim cnt1 As Integer
                            For cnt1 = 1 To 30
                                printArr(cnt1) = ""
                            Next
                            printArr(1) = rd("BarCode").ToString
                            printArr(2) = rd("ItemKey").ToString
                            ' Same fallback as in PrintMarkItems: the item key replaces the
                            ' barcode text when hhhBarcode is off or the barcode is empty.
                            If Not hhhBarcode Or (printArr(1) = "") Then printArr(1) = printArr(2)
                            printArr(4) = rd("itemname").ToString
                            printArr(3) = Format(rd("Price"), "0.00")
                            printArr(5) = Format((Math.Round(CDbl(rd("Price") * ((100 + SumVat) / 100)), 1)), "0.00")
                            ' Slot 6 holds the currency code with every "|" removed. In the item
                            ' path this slot holds a fixed "1".
                            printArr(6) = Replace(rd("CurrencyCode").ToString, "|", "")
                            printArr(7) = rd("DocNumber").ToString
                            printArr(8) = rd("AccountName").ToString
                            ' Slots 7 to 9 carry the document number, account name and value date,
                            ' which the item path leaves empty.
                            printArr(9) = Format(rd("ValueDate"), "dd/MM/yyyy")
                            printArr(10) = rd("Localization").ToString
                            printArr(29) = rd("ForignName").ToString

                            ' A separate connection is needed because rd is still open on cn.
                            cn3 = New SqlConnection(cnSqlString)
                            cn3.Open()

                            ' As in PrintMarkItems, each list contributes the price on its highest
                            ' ID, its most recent entry.
                            Dim cmd2 As New SqlCommand("SELECT a.ItemKey, a.PriceListNumber, a.Price FROM PriceLists a WHERE a.ItemKey = @ItemKey " & _
                               " AND a.ID = (SELECT MAX(b.ID) FROM PriceLists b WHERE b.ItemKey = a.ItemKey AND b.PriceListNumber = a.PriceListNumber)", cn3)
                            cmd2.Parameters.AddWithValue("@ItemKey", rd("ItemKey").ToString)

                            Dim rd3 As SqlDataReader = cmd2.ExecuteReader()
                            If rd3.HasRows Then
                                While (rd3.Read())
                                    If rd3("PriceListNumber") <= 15 And rd3("PriceListNumber") > 0 Then
                                        printArr(10 + rd3("PriceListNumber")) = Format(rd3("price"), "0.00") & " ש""ח"
                                    End If
                                End While
                            End If
                            rd3.Close()
                            cn3.Close()

                            Dim CntQtyxls As Integer = 1
                            ' The quantity field is converted to Integer, so 3 gives three
                            ' identical rows. A fractional quantity is rounded to even, so 2.5
                            ' gives 2, and a quantity below 0.5 gives 0 and saves nothing.
                            If QtyToPrint = "qty" Then CntQtyxls = rd(fieldQty)
                            For xlsQty As Integer = 1 To CntQtyxls
                                Save_Rec(printArr, 30)
                            Next
                        End While
                    End If
                    rd.Close()
                End If
            Next
            cn.Close()
            Me.Cursor = Cursors.Default
            PrintSticks("select * from SeeDataXls", DefaultQty, "SeeDataXls", True, "")
        Catch ex As Exception
            cn.Close()
            If cn3 IsNot Nothing Then cn3.Close()
            Me.Cursor = Cursors.Default
            MsgBox("אירעה התקלה הבאה" & vbCrLf & ex.Message, MsgBoxStyle.Critical, "selrotia - שים לב")
        End Try
    End Sub
    ''' <summary>
    ''' Adds one sticker row to the Access-side DataXls table. Barcode1 and f1 to fN come from
    ''' printArr, barcodePic is drawn from slot 1, Pic3 is drawn from slot 2, and LogoPic, PIC and
    ''' PIC2 come from image files. Errors are shown and swallowed, so a caller's loop goes on with
    ''' the next row.
    ''' </summary>
    Sub Save_Rec(ByVal printArr() As String, ByVal FiledsNum As Integer)
        Dim cn As OleDbConnection = Nothing
        Try
            Dim a As Linear
            Dim Barcodestr As String
            Dim d As OleDbCommandBuilder
            Dim da As OleDbDataAdapter
            Dim ds As DataSet
            Dim dr As DataRow
            Dim sele As String
            Dim i As Integer
            cn = New OleDbConnection
            ds = New DataSet
            cn.ConnectionString = cnString
            cn.Open()
            sele = "select * from DataXls"
            da = New OleDbDataAdapter(sele, cn)
            ' The whole table is loaded only to get a DataTable with the right schema for NewRow.
            ' The Update call inserts only the row added here.
            da.Fill(ds, "DataXls")
            ' The command builder generates the INSERT that da.Update runs, using the adapter's
            ' select statement.
            d = New OleDbCommandBuilder(da)

            Barcodestr = printArr(1)
            Dim bcQrDM As DataMatrix
            Dim bcQrQR As QRCode
            ' DataMatrix codes are also saved as JPEG files in a folder named after today's date
            ' under the startup path. The folder is created here once, before either barcode is
            ' drawn.
            If BarcodeSug = "DataMatrix" Then
                If System.IO.Directory.Exists(Application.StartupPath & "\" & Format(Now, "ddMMyy")) = False Then
                    System.IO.Directory.CreateDirectory(Application.StartupPath & "\" & Format(Now, "ddMMyy"))
                End If
            End If
            dr = ds.Tables("DataXls").NewRow
            dr.Item("Barcode1") = Barcodestr
            ' With FiledsNum 30, columns f1 to f30 get slots 1 to 30.
            For i = 1 To FiledsNum
                dr.Item("f" & i) = printArr(i)
            Next i

            a = New Linear
            ' Picks the symbology named in BarcodeSug. A value that matches no Case leaves
            ' barcodePic unset, and the row is still saved. The No-Text variants hide the
            ' human-readable text.
            Select Case BarcodeSug
                Case "CODE-39"
                    a.Type = BarcodeType.CODE39
                    a.Data = Barcodestr
                    a.X = 1
                    a.Y = 25
                    If barcode90d = "yes" Then a.Rotate = Rotate.Rotate90
                    dr.Item("barcodePic") = a.drawBarcodeAsBytes()
                Case "CODE-39-No-Text"
                    a.Type = BarcodeType.CODE39
                    a.ShowText = False
                    a.Data = Barcodestr
                    a.X = 3
                    a.AutoResize = False
                    If barcode90d = "yes" Then a.Rotate = Rotate.Rotate90
                    dr.Item("barcodePic") = a.drawBarcodeAsBytes()
                Case "CODE-128"
                    a.Type = BarcodeType.CODE128B
                    a.Data = Barcodestr
                    a.X = 1
                    a.Y = 25
                    If barcode90d = "yes" Then a.Rotate = Rotate.Rotate90
                    a.TextFont = New Font("Arial", 10, FontStyle.Bold)
                    dr.Item("barcodePic") = a.drawBarcodeAsBytes()

                Case "CODE-128-No-Text"
                    a.Type = BarcodeType.CODE128B
                    a.ShowText = False
                    a.Data = Barcodestr
                    a.X = 3
                    a.AutoResize = False
                    If barcode90d = "yes" Then a.Rotate = Rotate.Rotate90
                    a.TextFont = New Font("Arial", 10, FontStyle.Bold)
                    dr.Item("barcodePic") = a.drawBarcodeAsBytes()

                Case "Ean-13"
                    a.Type = BarcodeType.EAN13
                    ' EAN-13 encodes 12 data digits plus a check digit, so only the first 12
                    ' characters are passed. For example, "7290001234567" becomes "729000123456".
                    a.Data = Mid(Barcodestr, 1, 12)
                    a.X = 2
                    If barcode90d = "yes" Then a.Rotate = Rotate.Rotate90
                    a.TextFont = New Font("Arial", 12, FontStyle.Bold)
                    a.AutoResize = False
                    dr.Item("barcodePic") = a.drawBarcodeAsBytes()

                Case "Ean-13-No-Text"
                    a.Type = BarcodeType.EAN13
                    a.ShowText = False
                    a.Data = Mid(Barcodestr, 1, 12)
                    a.X = 2
                    If barcode90d = "yes" Then a.Rotate = Rotate.Rotate90
                    a.TextFont = New Font("Arial", 12, FontStyle.Bold)
                    a.AutoResize = False
                    dr.Item("barcodePic") = a.drawBarcodeAsBytes()

                Case "DataMatrix"
                    bcQrDM = New DataMatrix
                    bcQrDM.DataMode = DataMatrixDataMode.Auto
                    bcQrDM.ProcessTilde = True
                    bcQrDM.Data = Barcodestr
                    bcQrDM.ImageFormat = ImageFormat.Jpeg
                    ' The barcode text becomes part of the file name, and any older file of the
                    ' same name is replaced. Characters not allowed in a file name raise an error,
                    ' and the catch then drops the whole row.
                    If System.IO.File.Exists(Application.StartupPath & "\" & Format(Now, "ddMMyy") & "\" & Barcodestr & ".JPG") Then
                        System.IO.File.Delete(Application.StartupPath & "\" & Format(Now, "ddMMyy") & "\" & Barcodestr & ".JPG")
                    End If
                    System.IO.File.WriteAllBytes(Application.StartupPath & "\" & Format(Now, "ddMMyy") & "\" & Barcodestr & ".JPG", bcQrDM.drawBarcodeAsBytes())

                    ' A fresh DataMatrix without the JPEG setting draws the bytes stored in the
                    ' row, so the picture kept in the row is not the JPEG file written above.
                    bcQrDM = New DataMatrix
                    bcQrDM.DataMode = DataMatrixDataMode.Auto
                    bcQrDM.ProcessTilde = True
                    bcQrDM.Data = Barcodestr
                    dr.Item("barcodePic") = bcQrDM.drawBarcodeAsBytes()

                Case "QR"
                    bcQrQR = New QRCode
                    bcQrQR.DataMode = QRCode.DefaultDataMode
                    bcQrQR.ProcessTilde = True
                    bcQrQR.Data = Barcodestr
                    dr.Item("barcodePic") = bcQrQR.drawBarcodeAsBytes()

                Case "UPCA"
                    a.Type = BarcodeType.UPCA
                    ' UPC-A encodes 11 data digits plus a check digit, so only the first 11
                    ' characters are passed.
                    a.Data = Mid(Barcodestr, 1, 11)
                    If barcode90d = "yes" Then a.Rotate = Rotate.Rotate90
                    a.TextFont = New Font("Arial", 9, FontStyle.Bold)
                    a.TextMargin = 4
                    dr.Item("barcodePic") = a.drawBarcodeAsBytes()

                Case "UPCA-No-Text"
                    a.Type = BarcodeType.UPCA
                    a.ShowText = False
                    a.Data = Mid(Barcodestr, 1, 11)
                    If barcode90d = "yes" Then a.Rotate = Rotate.Rotate90
                    dr.Item("barcodePic") = a.drawBarcodeAsBytes()

            End Select

            ' The second picture, Pic3, encodes slot 2, the item key. It uses the same symbology
            ' and settings as the first picture.
            Barcodestr = printArr(2)

            Dim a1 As Linear
            a1 = New Linear
            Select Case BarcodeSug
                Case "CODE-39"
                    a1.Type = BarcodeType.CODE39
                    a1.Data = Barcodestr
                    a1.X = 1
                    a1.Y = 25
                    If barcode90d = "yes" Then a1.Rotate = Rotate.Rotate90
                    dr.Item("Pic3") = a1.drawBarcodeAsBytes()
                Case "CODE-39-No-Text"
                    a1.Type = BarcodeType.CODE39
                    a1.ShowText = False
                    a1.Data = Barcodestr
                    a1.X = 3
                    a1.AutoResize = False
                    If barcode90d = "yes" Then a1.Rotate = Rotate.Rotate90
                    dr.Item("Pic3") = a1.drawBarcodeAsBytes()
                Case "CODE-128"
                    a1.Type = BarcodeType.CODE128B
                    a1.Data = Barcodestr
                    a1.X = 1
                    a1.Y = 25
                    If barcode90d = "yes" Then a1.Rotate = Rotate.Rotate90
                    a1.TextFont = New Font("Arial", 10, FontStyle.Bold)
                    dr.Item("Pic3") = a1.drawBarcodeAsBytes()
                Case "CODE-128-No-Text"
                    a1.Type = BarcodeType.CODE128B
                    a1.ShowText = False
                    a1.Data = Barcodestr
                    a1.X = 3
                    a1.AutoResize = False
                    If barcode90d = "yes" Then a1.Rotate = Rotate.Rotate90
                    a1.TextFont = New Font("Arial", 10, FontStyle.Bold)
                    dr.Item("Pic3") = a1.drawBarcodeAsBytes()
                Case "Ean-13"
                    a1.Type = BarcodeType.EAN13
                    a1.Data = Mid(Barcodestr, 1, 12)
                    a1.X = 2
                    If barcode90d = "yes" Then a1.Rotate = Rotate.Rotate90
                    a1.TextFont = New Font("Arial", 12, FontStyle.Bold)
                    a1.AutoResize = False
                    dr.Item("Pic3") = a1.drawBarcodeAsBytes()
                Case "Ean-13-No-Text"
                    a1.Type = BarcodeType.EAN13
                    a1.ShowText = False
                    a1.Data = Mid(Barcodestr, 1, 12)
                    a1.X = 2
                    If barcode90d = "yes" Then a1.Rotate = Rotate.Rotate90
                    a1.TextFont = New Font("Arial", 12, FontStyle.Bold)
                    a1.AutoResize = False
                    dr.Item("Pic3") = a1.drawBarcodeAsBytes()
                Case "DataMatrix"
                    bcQrDM = New DataMatrix
                    bcQrDM.DataMode = DataMatrixDataMode.Auto
                    bcQrDM.ProcessTilde = True
                    bcQrDM.Data = Barcodestr
                    bcQrDM.ImageFormat = ImageFormat.Jpeg
                    If System.IO.File.Exists(Application.StartupPath & "\" & Format(Now, "ddMMyy") & "\" & Barcodestr & ".JPG") Then
                        System.IO.File.Delete(Application.StartupPath & "\" & Format(Now, "ddMMyy") & "\" & Barcodestr & ".JPG")
                    End If

                    System.IO.File.WriteAllBytes(Application.StartupPath & "\" & Format(Now, "ddMMyy") & "\" & Barcodestr & ".JPG", bcQrDM.drawBarcodeAsBytes())

                    bcQrDM = New DataMatrix
                    bcQrDM.DataMode = DataMatrixDataMode.Auto
                    bcQrDM.ProcessTilde = True
                    bcQrDM.Data = Barcodestr
                    dr.Item("Pic3") = bcQrDM.drawBarcodeAsBytes()
                Case "QR"
                    bcQrQR = New QRCode
                    bcQrQR.DataMode = QRCode.DefaultDataMode
                    bcQrQR.ProcessTilde = True
                    bcQrQR.Data = Barcodestr
                    dr.Item("Pic3") = bcQrQR.drawBarcodeAsBytes()

                Case "UPCA"
                    a1.Type = BarcodeType.UPCA
                    a1.Data = Mid(Barcodestr, 1, 11)
                    If barcode90d = "yes" Then a1.Rotate = Rotate.Rotate90
                    a1.TextFont = New Font("Arial", 9, FontStyle.Bold)
                    a1.TextMargin = 4
                    dr.Item("Pic3") = a1.drawBarcodeAsBytes()

                Case "UPCA-No-Text"
                    a1.Type = BarcodeType.UPCA
                    a1.ShowText = False
                    a1.Data = Mid(Barcodestr, 1, 11)
                    If barcode90d = "yes" Then a1.Rotate = Rotate.Rotate90
                    dr.Item("Pic3") = a1.drawBarcodeAsBytes()
            End Select

            ' logo.jpg is used if it exists, then whdot.jpg. If neither exists, LogoPic stays
            ' empty.
            If System.IO.File.Exists(Application.StartupPath & "\logo.jpg") Then
                Dim fileArray() As Byte
                fileArray = System.IO.File.ReadAllBytes(Application.StartupPath & "\logo.jpg")
                dr.Item("LogoPic") = fileArray
            ElseIf System.IO.File.Exists(Application.StartupPath & "\whdot.jpg") Then
                Dim fileArray() As Byte
                fileArray = System.IO.File.ReadAllBytes(Application.StartupPath & "\whdot.jpg")
                dr.Item("LogoPic") = fileArray
            End If

            ' PIC uses the file named by Logo2Name if that file exists. Otherwise, whether the
            ' name is empty or the file is missing, it falls back to whdot.jpg when that exists.
            If Logo2Name <> "" Then
                If System.IO.File.Exists(Logo2Name) Then
                    Dim fileArray() As Byte
                    fileArray = System.IO.File.ReadAllBytes(Logo2Name)
                    dr.Item("PIC") = fileArray
                ElseIf System.IO.File.Exists(Application.StartupPath & "\whdot.jpg") Then
                    Dim fileArray() As Byte
                    fileArray = System.IO.File.ReadAllBytes(Application.StartupPath & "\whdot.jpg")
                    dr.Item("PIC") = fileArray
                End If
            ElseIf System.IO.File.Exists(Application.StartupPath & "\whdot.jpg") Then
                Dim fileArray() As Byte
                fileArray = System.IO.File.ReadAllBytes(Application.StartupPath & "\whdot.jpg")
                dr.Item("PIC") = fileArray
            End If

            ' PIC2 follows the same rule with Logo3Name.
            If Logo3Name <> "" Then
                If System.IO.File.Exists(Logo3Name) Then
                    Dim fileArray() As Byte
                    fileArray = System.IO.File.ReadAllBytes(Logo3Name)
                    dr.Item("PIC2") = fileArray
                ElseIf System.IO.File.Exists(Application.StartupPath & "\whdot.jpg") Then
                    Dim fileArray() As Byte
                    fileArray = System.IO.File.ReadAllBytes(Application.StartupPath & "\whdot.jpg")
                    dr.Item("PIC2") = fileArray
                End If
            ElseIf System.IO.File.Exists(Application.StartupPath & "\whdot.jpg") Then
                Dim fileArray() As Byte
                fileArray = System.IO.File.ReadAllBytes(Application.StartupPath & "\whdot.jpg")
                dr.Item("PIC2") = fileArray
            End If

            ds.Tables("DataXls").Rows.Add(dr)
            ' Inserts the single new row, and it stays in DataXls until the next print run clears
            ' it.
            da.Update(ds, "DataXls")
            cn.Close()
        Catch ex As Exception
            ' cn stays Nothing only if the OleDbConnection constructor fails, hence the check.
            If cn IsNot Nothing Then cn.Close()
            CMsgBox("התקלה הבאה אירעה" & vbCrLf & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Asks for a document number and shows only the rows of dt with that DocNumber. y_n is cleared
    ''' first and read after the dialog closes, so a dialog closed without a value leaves the grid
    ''' as it was.
    ''' </summary>
    Private Sub cmdByNum_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdByNum.Click
        Try
            y_n = ""
            getdet(0) = ""
            Dim frmInputBox1 As New frmInputBox
            frmInputBox1.Label1.Text = vbCrLf & "מספר תעודה"
            frmInputBox1.TextNum = True
            If frmInputBox1.ShowDialog() = System.Windows.Forms.DialogResult.Yes Then
                If y_n = "" Then Exit Sub
                Dim dv As DataView
                ' The value is placed in the expression without quotes, so DocNumber is compared
                ' as a number.
                dv = New DataView(dt, "DocNumber=" & y_n, "", DataViewRowState.CurrentRows)
                DataGridView1.DataSource = dv
            End If

        Catch ex As Exception
            MsgBox("התקלה הבאה אירעה" & vbCr & ex.Message, MsgBoxStyle.MsgBoxRtlReading + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Critical, "שים לב")
        End Try
    End Sub

    ''' <summary>
    ''' Opens a second instance of this form listing one document's lines, on a new tab page of the
    ''' main form. DocHead is False there, so a double-click prints instead of drilling down
    ''' further. The checkbox column and the selection and print buttons are shown, and the filter
    ''' and by-number buttons are disabled.
    ''' </summary>
    Sub SeeDocHHH(ByVal Sql As String, ByVal DocNumber As String)
        Try
            Dim frm As New frmDataHHH
            ' The lines form shares this form's Doc, so its print path and quantity field match
            ' the header list.
            frm.Doc = Doc
            frm.DocHead = False
            frm.Label1.Text = "בחירת שורות להדפסה" & " - תעודה " & DocNumber
            frm.DataGridView1.Columns(0).Visible = True
            frm.cmdFilter.Enabled = False
            frm.cmdByNum.Enabled = False
            frm.cmdClear.Visible = True
            frm.cmdSelectAll.Visible = True
            frm.cmdPrintOne.Visible = True
            frm.cmdPrintByQty.Visible = True
            frm.tabCtrl = MainForm.TabControl1
            Dim myTabPag As New TabPage
            myTabPag.Parent = MainForm.TabControl1
            myTabPag.Text = "תעודה " & DocNumber
            myTabPag.Show()
            frm.tabPag = myTabPag
            ' Closing the lines goes back to this form's page.
            frm.ParentTabPage = tabPag
            frm.Show()
            ' Data is bound after Show: showing the form binds the grid anew, which drops a tick
            ' set before.
            frm.DataBind(Sql, "Stock")
            MainForm.TabControl1.SelectedTab = myTabPag
        Catch ex As Exception
            CMsgBox("התקלה הבאה אירעה" & vbCrLf & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' In header mode it opens the lines of the clicked document. Otherwise it prints the clicked
    ''' row alone through mode 2.
    ''' </summary>
    Private Sub DataGridView1_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellDoubleClick
        Dim CmdStr As String
        ' A double-click on a header picks no row.
        If e.RowIndex < 0 Then Exit Sub
        If DocHead Then
            ' Both queries take the lines of the current Stock.ID with a positive quantity and
            ' leave out lines whose Tree is 2. StockMovesID is returned because PrintMarkDoc looks
            ' lines up by that column.
            If Doc >= 12 And Doc <= 17 Then
                CmdStr = "SELECT StockMoves.ID AS StockMovesID,  Stock.AccountKey, Stock.AccountName, StockMoves.ItemKey, StockMoves.ItemName, Items.BarCode, StockMoves.PurchQuantity, StockMoves.Price, StockMoves.Quantity, " & _
                " StockMoves.Packs, StockMoves.TFtal, StockMoves.DiscountPrc, Stock.VatPrc, Stock.Currency, StockMoves.CurrencyCode, Stock.ValueDate, Accounts.DistLine FROM  Accounts RIGHT OUTER JOIN " & _
                " Stock ON Accounts.AccountKey = Stock.AccountKey LEFT OUTER JOIN StockMoves LEFT OUTER JOIN Items ON StockMoves.ItemKey = Items.ItemKey ON Stock.DocumentID = StockMoves.DocumentID AND Stock.ID = StockMoves.StockID WHERE StockMoves.PurchQuantity > 0 AND StockMoves.Tree<>2 AND Stock.ID=" & DataGridView1.CurrentRow.Cells("ID").Value
            Else
                CmdStr = "SELECT StockMoves.ID AS StockMovesID,  Stock.AccountKey, Stock.AccountName, StockMoves.ItemKey, StockMoves.ItemName, Items.BarCode, StockMoves.BaseQuantity,  StockMoves.Price, StockMoves.Quantity, " & _
           " StockMoves.Packs, StockMoves.TFtal, StockMoves.DiscountPrc, Stock.VatPrc, Stock.Currency, StockMoves.CurrencyCode, Stock.ValueDate, Accounts.DistLine FROM  Accounts RIGHT OUTER JOIN " & _
           " Stock ON Accounts.AccountKey = Stock.AccountKey LEFT OUTER JOIN StockMoves LEFT OUTER JOIN Items ON StockMoves.ItemKey = Items.ItemKey ON Stock.DocumentID = StockMoves.DocumentID AND Stock.ID = StockMoves.StockID WHERE StockMoves.BaseQuantity > 0  AND StockMoves.Tree<>2 AND Stock.ID=" & DataGridView1.CurrentRow.Cells("ID").Value
            End If
            SeeDocHHH(CmdStr, DataGridView1.CurrentRow.Cells("DocNumber").Value)
        Else
            If Doc = 0 Then
                PrintMarkItems(2, DataGridView1.CurrentRow.Index)
            Else
                ' QtyPrint decides how many copies a double-click prints. The two print buttons
                ' make that choice themselves.
                If QtyPrint Then
                    PrintMarkDoc(2, DataGridView1.CurrentRow.Index, "qty")
                Else
                    PrintMarkDoc(2, DataGridView1.CurrentRow.Index, "1")
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Does the same check as cmdPrintOne_Click but prints one sticker per unit of each line's
    ''' quantity. In item mode there is no quantity, so it prints one sticker per ticked item, as
    ''' cmdPrintOne_Click does.
    ''' </summary>
    Private Sub cmdPrintByQty_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdPrintByQty.Click
        Try
            Dim CntCheck As Long = 0
            For i As Integer = 0 To DataGridView1.RowCount - 1
                If DataGridView1.Rows(i).Cells("Column1").Value = True Then CntCheck += 1
            Next
            If CntCheck = 0 Then
                CMsgBox("בחר נתונים להדפסה")
                Exit Sub
            End If
            If Doc = 0 Then
                PrintMarkItems(0, 0)
            Else
                PrintMarkDoc(0, 0, "qty")
            End If
        Catch ex As Exception
            MsgBox("התקלה הבאה אירעה" & vbCr & ex.Message, MsgBoxStyle.MsgBoxRtlReading + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Critical, "שים לב")
        End Try
    End Sub

End Class

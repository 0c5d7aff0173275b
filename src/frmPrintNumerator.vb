' Records a sequential number, stores a barcode image for it and prints it as a label from a
' Crystal Reports report. cmdPrint_Click inserts a numerator row keyed by a millisecond timestamp
' string and builds the barcode text from PreBar plus the returned id. addBarcode and printBarcode
' then use that same timestamp to write and re-read the DataAutoNum row. cmdFreePrint_Click skips
' the numerator and prints whatever text the user enters. Shared module-level values (getdet, y_n,
' BarcodeSug, printerName and others) steer the barcode type, the report file and the printer.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports System.Data.OleDb
Imports System.Drawing

Friend Class frmPrintNumerator
    Inherits System.Windows.Forms.Form

    Private Sub Barcode_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Barcode.GotFocus
        Barcode.SelectAll()
    End Sub
    Private Sub Barcode_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Barcode.KeyPress
        Dim KeyAscii As Integer = Asc(e.KeyChar)

        ' Printable characters other than digits are swallowed, while control characters below 32
        ' still pass. For example, "A" (65) is blocked but Backspace (8) still edits the box.
        If (KeyAscii < 48 Or KeyAscii > 57) And KeyAscii >= 32 Then
            e.Handled = True
        End If
        ' Enter arrives as character 13, which equals Keys.Return, so pressing it moves focus to
        ' the print button rather than being typed.
        If KeyAscii = Keys.Return Then
            Me.cmdPrint.Focus()
        End If
    End Sub

    Private Sub cmdPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrint.Click
        If Barcode.Text = "" Then
            CMsgBox("הקש ברקוד")
            Exit Sub
        End If
        Try
            ' This timestamp string is the only key tying together the numerator row, the
            ' DataAutoNum row and the print query. All three steps below must receive the same
            ' value.
            Dim str As String = Format(Now, "ddMMyyhhmmss.fff")
            Dim cmdstr As String = "insert into numerator (datetimestr) VALUES ('" & str & "')"
            ExecuteData(cmdstr, "")


            Dim getid As String = getIDbyDT(str)
            ' If getIDbyDT returns an empty string, the label falls back to number 1.
            If getid = "" Then getid = "1"
            Barcode.Text = getid
            ' The barcode text is the prefix followed by the id. For example, prefix "AB" with id
            ' "57" gives "AB57".
            Dim mBarcode As String = Me.PreBar.Text + getid

            addBarcode(mBarcode, str)
            printBarcode(str)
            ' The next suggested number is computed after printing. It relies on implicit
            ' conversion for the numeric "+ 1".
            Barcode.Text = getLasrNumerator() + 1
        Catch wException As Exception
            Me.Cursor = System.Windows.Forms.Cursors.Arrow
            CMsgBox("התקלה הבאה אירעה" + vbCrLf + wException.Message)
        End Try

    End Sub


    Private Sub frm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Barcode.Text = getLasrNumerator() + 1
        PreBar.Text = NumeratorPrefix

    End Sub
    ''' <summary>
    ''' Errors here are shown and swallowed, not rethrown. A failed insert therefore still lets the
    ''' caller go on to printBarcode, which then finds no row and reports a print error.
    ''' </summary>
    Sub addBarcode(ByVal barcodeValue As String, ByVal dt As String)
        Dim cn = New System.Data.OleDb.OleDbConnection
        Try


            Dim ds = New DataSet
            cn.ConnectionString = cnString
            cn.Open()
            ' The whole table is loaded so that OleDbCommandBuilder can derive an INSERT command
            ' from the adapter's select. Only the new row is added and sent by Update.
            Dim sql As String = "select * from DataAutoNum"

            Dim da As OleDbDataAdapter = New OleDbDataAdapter(sql, cn)
            da.Fill(ds, "DataAutoNum")

            Dim cb = New OleDbCommandBuilder(da)
            Dim NewRecord As DataRow = ds.Tables("DataAutoNum").NewRow()
            NewRecord("Barcode1") = barcodeValue

            NewRecord("datetimestr") = dt

            ' logo.jpg takes priority over whdot.jpg. If neither file exists, LogoPic is left
            ' unset on the new row.
            If System.IO.File.Exists(Application.StartupPath + "\logo.jpg") Then
                Dim bytes() As Byte = System.IO.File.ReadAllBytes(Application.StartupPath + "\logo.jpg")
                NewRecord("LogoPic") = bytes
            Else

                If System.IO.File.Exists(Application.StartupPath + "\whdot.jpg") Then
                    Dim bytes() As Byte = System.IO.File.ReadAllBytes(Application.StartupPath + "\whdot.jpg")
                    NewRecord("LogoPic") = bytes
                End If
            End If
            Dim barcode3 As New OnBarcode.Barcode.Linear
            ' If BarcodeSug matches none of these cases, no barcodePic is stored and the row is
            ' saved without an image.
            Select Case BarcodeSug

                Case "CODE-39"
                    barcode3.Type = OnBarcode.Barcode.BarcodeType.CODE39
                    barcode3.ShowText = True
                    barcode3.Data = barcodeValue
                    barcode3.X = 1
                    barcode3.Y = 25
                    If barcode90d = "yes" Then barcode3.Rotate = OnBarcode.Barcode.Rotate.Rotate90
                    barcode3.TextFont = New Font("Arial", 10, FontStyle.Bold)

                    'CODE-39 translation
                    NewRecord("barcodePic") = barcode3.drawBarcodeAsBytes
                Case "CODE-39-No-Text"

                    barcode3.Type = OnBarcode.Barcode.BarcodeType.CODE39
                    barcode3.ShowText = False
                    barcode3.Data = barcodeValue
                    barcode3.X = 1
                    barcode3.Y = 25
                    If barcode90d = "yes" Then barcode3.Rotate = OnBarcode.Barcode.Rotate.Rotate90
                    barcode3.TextFont = New Font("Arial", 10, FontStyle.Bold)

                    'CODE-39 translation
                    NewRecord("barcodePic") = barcode3.drawBarcodeAsBytes

                ' Ean-13 and UPCA settings are drawn as CODE128 with the raw value. No EAN or UPC
                ' symbology is produced.
                Case "CODE-128", "Ean-13", "UPCA"


                    barcode3.Type = OnBarcode.Barcode.BarcodeType.CODE128
                    barcode3.ShowText = True
                    barcode3.Data = barcodeValue
                    barcode3.X = 1
                    barcode3.Y = 25
                    If barcode90d = "yes" Then barcode3.Rotate = OnBarcode.Barcode.Rotate.Rotate90
                    barcode3.TextFont = New Font("Arial", 10, FontStyle.Bold)

                    NewRecord("barcodePic") = barcode3.drawBarcodeAsBytes

                Case "CODE-128-No-Text", "Ean-13-No-Text", "UPCA-No-Text"


                    barcode3.Type = OnBarcode.Barcode.BarcodeType.CODE128
                    barcode3.ShowText = False
                    barcode3.Data = barcodeValue
                    ' The no-text CODE128 variant uses wider modules and a taller bar (X 3.2, Y
                    ' 120) than the texted variant (X 1, Y 25).
                    barcode3.X = 3.2
                    barcode3.Y = 120
                    If barcode90d = "yes" Then barcode3.Rotate = OnBarcode.Barcode.Rotate.Rotate90
                    barcode3.TextFont = New Font("Arial", 10, FontStyle.Bold)

                    NewRecord("barcodePic") = barcode3.drawBarcodeAsBytes


                Case "DataMatrix"
                    Dim datamatrix1 As New OnBarcode.Barcode.DataMatrix
                    datamatrix1.DataMode = OnBarcode.Barcode.DataMatrixDataMode.ASCII
                    datamatrix1.ProcessTilde = True
                    datamatrix1.Data = barcodeValue
                    NewRecord("barcodePic") = datamatrix1.drawBarcodeAsBytes

                Case "QR"
                    Dim qr1 As New OnBarcode.Barcode.QRCode

                    qr1.DataMode = OnBarcode.Barcode.QRCode.DefaultDataMode
                    qr1.ProcessTilde = True
                    qr1.Data = barcodeValue
                    NewRecord("barcodePic") = qr1.drawBarcodeAsBytes


            End Select
            ds.Tables("DataAutoNum").Rows.Add(NewRecord)
            da.Update(ds, "DataAutoNum")
            cn.Close()
        Catch wException As Exception
            cn.Close()
            CMsgBox("התקלה הבאה אירעה" + vbCrLf + wException.Message)
        End Try
    End Sub


    ''' <summary>
    ''' The row is queried twice. The first query only checks that the row exists before the flash
    ''' box is shown. The second query supplies the data bound to the report.
    ''' </summary>
    Sub printBarcode(ByVal dt As String)
        Dim MsgForm As New frmFlashBox
        Try
            Dim str As String = "select * from DataAutoNum where datetimestr=?"
            Dim da2 As OleDbDataAdapter = New OleDbDataAdapter(str, cnString)
            da2.SelectCommand.Parameters.AddWithValue("@datetimestr", dt)
            Dim ds2 As New DataSet
            da2.Fill(ds2, "DataAutoNum")
            If ds2.Tables(0).Rows.Count <= 0 Then
                CMsgBox("תקלה בהדפסה")
                da2.Dispose()
                ds2.Dispose()
                Exit Sub
            End If
            da2.Dispose()
            ds2.Dispose()

            ' getdet is shared state. Index 1 is cleared here so that a value left from an earlier
            ' call cannot select the custom report.
            getdet(1) = ""

            ' A custom AutoNumber.rpt in the Personal folder overrides the built-in label report.
            ' Its name goes into getdet(0) and the default quantity into getdet(2).
            If System.IO.File.Exists(Application.StartupPath & "\Personal\AutoNumber.rpt") = True Then
                getdet(2) = DefaultQty

                getdet(1) = "Personal"
                getdet(0) = "AutoNumber.rpt"
            End If

            ' The flash box is shown with its timer off, so it stays open until this method closes
            ' it on each exit path.
            MsgForm.Timer1.Enabled = False
            MsgForm.Show()
            MsgForm.Refresh()
            Dim da As OleDbDataAdapter = New OleDbDataAdapter(str, cnString)
            da.SelectCommand.Parameters.AddWithValue("@datetimestr", dt)
            Dim ds As New DataSet
            da.Fill(ds, "DataAutoNum")

            If ds.Tables(0).Rows.Count <= 0 Then
                MsgForm.Close()
                CMsgBox("תקלה בהדפסה")
                da.Dispose()
                ds.Dispose()
                Exit Sub
            End If
            Dim rep

            If getdet(1) = "Personal" Then
                Dim SSRptPath = Application.StartupPath + "\Personal\" & getdet(0)
                If Not System.IO.File.Exists(SSRptPath) Then
                    MsgForm.Close()
                    SetDefaultSystemPrinter(DefaultPrinterNameStr)
                    CMsgBox("לא ניתן לטעון את הקובץ" + vbCrLf + SSRptPath)
                    Exit Sub
                End If
                rep = New ReportDocument
                rep.Load(SSRptPath)
                rep.SetDataSource(ds.Tables("DataAutoNum"))

                ' Overriding the report heading with CustName is best effort. If the report has no
                ' lblHead1 text object, the failure is ignored and printing goes on.
                Try
                    If CustName <> "" Then
                        Dim tb As TextObject = rep.ReportDefinition.ReportObjects.Item("lblHead1")
                        tb.Text = CustName

                    End If
                Catch ex As Exception
                End Try
            Else


                ' Without a custom report, the compiled Label_1000_1000I report is used and bound
                ' to the first table of the dataset.
                rep = New Label_1000_1000I
                rep.SetDataSource(ds.Tables(0))
            End If

            rep.PrintOptions.PrinterName = printerName

            MsgForm.Close()

            ' This prints one collated copy. Passing 0 as both start and end page prints all
            ' pages.
            rep.PrintToPrinter(1, True, 0, 0)
            da.Dispose()
            ds.Dispose()


        Catch wException As Exception
            MsgForm.Close()
            CMsgBox("התקלה הבאה אירעה" + vbCrLf + wException.Message)
        End Try
    End Sub

    Private Sub cmdFreePrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFreePrint.Click

        ' y_n is cleared before the dialog opens, so an old value cannot be printed if the dialog
        ' is closed without input.
        y_n = ""
        Dim ib As New frmInputBox
        ib.Label1.Text = "הכנס ברקוד להדפסה"
        ib.ShowDialog()

        ' After the dialog, getdet(0) = "yes" is read as confirmation and y_n as the entered text.
        ' Empty text and "0" are both treated as cancelled.
        If getdet(0) = "yes" Then
            If y_n <> "" And y_n <> "0" Then
                Dim str As String = Format(Now, "ddMMyyhhmmss.fff")
                ' Free text is printed exactly as entered, without PreBar and without a numerator
                ' row, but still under a fresh timestamp key.
                Dim mBarcode As String = y_n

                addBarcode(mBarcode, str)

                printBarcode(str)
            Else
                IMsgBox("הפעולה בוטלה")
            End If
        Else
            IMsgBox("הפעולה בוטלה")
        End If
    End Sub


End Class

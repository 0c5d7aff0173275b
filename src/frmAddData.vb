' Lets the user enter one record, or a numbered series of records, into the DataXls table of an
' OLE DB database. On load, the labels take their text from Getlbl. OK then checks the fields,
' picks the barcode text, checks its length for EAN-13 and UPC-A, and runs once per unit of Qty.
' Each pass skips or refuses a duplicate, builds a row of text, logo images and OnBarcode-rendered
' images, and saves it. The last saved values are kept in getdet so cmCopy can refill the form.
' cmdSN sets up a series through frmInputBox, which hands its answer back through y_n and
' getdet(0), and can first back up and empty the table.
Imports System.Data.OleDb
Imports System.IO
Imports System.Convert
Imports OnBarcode.Barcode
Public Class frmAddData
    ''' <summary>
    ''' Holds the highest stored barcode from GetLast. It is reset on each cmdSN click and shown as
    ''' a hint in the start-barcode prompt.
    ''' </summary>
    Dim lastBarcode As String = ""
    ''' <summary>
    ''' Each label's current text is passed through Getlbl and replaced by the result. The "missing"
    ''' messages in cmdOk_Click use these label texts, so this must run before any save (it runs at
    ''' load).
    ''' </summary>
    Sub SetLbl()
        ln1.Text = Getlbl(ln1.Text)
        ln2.Text = Getlbl(ln2.Text)
        ln3.Text = Getlbl(ln3.Text)
        ln4.Text = Getlbl(ln4.Text)
        ln5.Text = Getlbl(ln5.Text)
        ln6.Text = Getlbl(ln6.Text)
        ln7.Text = Getlbl(ln7.Text)
        ln8.Text = Getlbl(ln8.Text)
        ln9.Text = Getlbl(ln9.Text)
        ln10.Text = Getlbl(ln10.Text)
        ln11.Text = Getlbl(ln11.Text)
        ln12.Text = Getlbl(ln12.Text)
    End Sub
    ''' <summary>
    ''' When AutoBarcode is on, the barcode box starts filled with GetNextBarcode, so the user can
    ''' go straight to the other fields.
    ''' </summary>
    Private Sub frmAddData_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Barcode1.Focus()
        If AutoBarcode Then Barcode1.Text = GetNextBarcode()
        SetLbl()
    End Sub
    Private Sub cmdClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Empties the barcode, text and Qty boxes and hides the serial panel. The pref box and
    ''' CheckBoxSF keep their values, so the next record or series reuses the same prefix and flag.
    ''' </summary>
    Private Sub ClearAll()
        cmdClose.Focus()
        f2.Text = ""
        f4.Text = ""
        f3.Text = ""
        Barcode1.Text = ""
        f5.Text = ""
        f6.Text = ""
        f7.Text = ""
        f8.Text = ""
        f9.Text = ""
        f10.Text = ""
        f11.Text = ""
        f12.Text = ""
        f13.Text = ""
        f14.Text = ""
        Qty.Text = ""

        SNPanel.Visible = False
        Barcode1.Focus()
    End Sub
    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        ' Only a Yes answer clears the form; No leaves every entry as typed.
        If MsgBox("האם לבטל?", MsgBoxStyle.YesNo + MsgBoxStyle.Question + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "ביטול") = MsgBoxResult.Yes Then
            ClearAll()
        Else
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Steps run in a fixed order: required fields, choice of barcode source, length checks per
    ''' symbology, then a loop of Qty passes that each check for a duplicate, insert one row and
    ''' advance the number. Every failure shows a message and leaves the sub, and rows already
    ''' inserted in this click stay saved.
    ''' </summary>
    Private Sub cmdOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOk.Click
        Try
            ' When idf is set, Barcode1 and f2–f4 are required. The first empty one is reported
            ' with its label text and gets focus. The first six values are then upper-cased, so
            ' both the stored text and the drawn barcodes use capitals.
            If idf Then
                If Barcode1.Text = "" Then CMsgBox("חסר " & ln1.Text) : Barcode1.Focus() : Exit Sub
                If f2.Text = "" Then CMsgBox("חסר " & ln2.Text) : f2.Focus() : Exit Sub
                If f3.Text = "" Then CMsgBox("חסר " & ln3.Text) : f3.Focus() : Exit Sub
                If f4.Text = "" Then CMsgBox("חסר " & ln4.Text) : f4.Focus() : Exit Sub
                Barcode1.Text = Barcode1.Text.ToUpper
                f2.Text = f2.Text.ToUpper
                f3.Text = f3.Text.ToUpper
                f4.Text = f4.Text.ToUpper
                f5.Text = f5.Text.ToUpper
                f6.Text = f6.Text.ToUpper

            End If
            If AutoBarcode = True And Barcode1.Text = "" Then
                Barcode1.Text = GetNextBarcode()
            End If
            ' Qty_KeyPress blocks only typed non-digits, so an empty or pasted non-numeric value
            ' falls back here to a single record. For example, an empty Qty gives "1".
            If Not IsNumeric(Qty.Text) Then
                Qty.Text = "1"
            End If
            ' filed decides whether the readable text is drawn under the text variants of the
            ' linear symbologies. Only the gm branch below turns it off.
            Dim filed As Boolean = True
            Dim barcode As String = ""
            ' BarcodeFiled value 3 takes the barcode from f3, and any other value takes it from
            ' Barcode1. The same rule picks which box gets focus on the errors below.
            If BarcodeFiled = 1 Then
                barcode = Barcode1.Text
            ElseIf BarcodeFiled = 3 Then
                barcode = f3.Text
            Else
                barcode = Barcode1.Text
            End If
            ' With gm set and both f2 and f6 filled, the barcode is built as f2, a hyphen, f6 and
            ' shown in Barcode1. For example, "AB" and "7" give "AB-7". If either is empty, the
            ' chosen barcode stays but its text is hidden.
            If gm Then
                If f2.Text <> "" And f6.Text <> "" Then
                    barcode = f2.Text & "-" & f6.Text
                    Barcode1.Text = barcode
                Else
                    filed = False
                End If
            End If
            If barcode = "" Then
                CMsgBox("חסר נתון")
                If BarcodeFiled = 1 Then
                    Barcode1.Focus()
                ElseIf BarcodeFiled = 3 Then
                    f3.Focus()
                Else
                    Barcode1.Focus()
                End If
                Exit Sub
            End If
            ' Mid on the first six characters matches both "Ean-13" and "Ean-13-No-Text", so both
            ' variants need 12 or 13 characters.
            If Mid(BarcodeSug, 1, 6) = "Ean-13" Then
                If Len(barcode) <> 13 And Len(barcode) <> 12 Then
                    CMsgBox("הקש ברקוד בארוך 12 או 13")
                    If BarcodeFiled = 1 Then
                        Barcode1.Focus()
                    ElseIf BarcodeFiled = 3 Then
                        f3.Focus()
                    Else
                        Barcode1.Focus()
                    End If
                    Exit Sub
                End If
            End If


            ' Barcode1 is cut to 12 characters and CalcCheckSumEan13 appends the check digit. A
            ' 12-character entry gains a 13th character, and a 13-character entry has its last
            ' character replaced by the computed one.
            If Mid(BarcodeSug, 1, 6) = "Ean-13" Then
                Barcode1.Text = Mid(Barcode1.Text, 1, 12)
                Barcode1.Text = Barcode1.Text & CalcCheckSumEan13(Barcode1.Text)
            End If
            ' Exact comparisons here, so only "UPCA" and "UPCA-No-Text" need 11 or 12 characters.
            If BarcodeSug = "UPCA" Or BarcodeSug = "UPCA-No-Text" Then
                If Len(barcode) <> 11 And Len(barcode) <> 12 Then
                    CMsgBox("הקש ברקוד בארוך 12 או 11")
                    If BarcodeFiled = 1 Then
                        Barcode1.Focus()
                    ElseIf BarcodeFiled = 3 Then
                        f3.Focus()
                    Else
                        Barcode1.Focus()
                    End If
                    Exit Sub
                End If
            End If


            If AutoBarcode And Barcode1.Text = "" Then
                Barcode1.Text = GetNextBarcode()

            End If
            Dim l As Integer
            ' l keeps the starting length so an incremented number can be padded back. For
            ' example, "0099" plus 1 becomes 100 through CLng, then PadLeft turns it into "0100".
            l = Len(Barcode1.Text)
            Dim i As Integer
            Dim q As Integer = CInt(Qty.Text)
            ' A series advances Barcode1 with CLng on every pass, so a non-numeric start is
            ' refused before anything is written.
            If q > 1 And Not IsNumeric(Barcode1.Text) Then
                CMsgBox("הקש ברקוד מספרי")
                Barcode1.Focus()
                Exit Sub

            End If
            ' A barcode that already exists still uses up one pass of the loop, so a series of q
            ' may insert fewer than q rows. A single record that already exists is refused.
            For i = 1 To q
                ' In a series, the drawn barcode is the prefix plus the current number. For
                ' example, pref "A" and "0100" give "A0100". A single record draws the barcode
                ' chosen above, without the prefix, while the stored key always carries the
                ' prefix.
                If q > 1 Then
                    barcode = pref.Text & Barcode1.Text
                End If
                Try
                    ' The lookup uses the same prefix-plus-Barcode1 text that is stored below. OLE
                    ' DB binds "?" placeholders by position, so the parameter name is only a
                    ' label.
                    Dim da As New OleDbDataAdapter("select * from DataXls where barcode1=?", cnString)
                    da.SelectCommand.Parameters.AddWithValue("@barcode1", pref.Text & Barcode1.Text)
                    Dim ds As New DataSet
                    da.Fill(ds)
                    If ds.Tables(0).Rows.Count = 0 Then
                        ds.Dispose()
                        da.Dispose()
                    Else
                        ds.Dispose()
                        da.Dispose()
                        If q > 1 Then
                            ' An EAN-13 series counts on the 12 digits and gets a new check digit.
                            If Mid(BarcodeSug, 1, 6) = "Ean-13" Then Barcode1.Text = Mid(Barcode1.Text, 1, 12) : l = 12
                            ' EAN-13 example: "5901234123457" is cut to "590123412345", becomes
                            ' "590123412346", and then gets a fresh check digit from
                            ' CalcCheckSumEan13.
                            Barcode1.Text = CLng(Barcode1.Text) + 1
                            If Len(Barcode1.Text) < l Then
                                Barcode1.Text = Barcode1.Text.PadLeft(l, "0")
                            End If
                            If Mid(BarcodeSug, 1, 6) = "Ean-13" Then Barcode1.Text = Barcode1.Text & CalcCheckSumEan13(Barcode1.Text)
                            Continue For

                        End If
                        CMsgBox("ברקוד קיים")
                        Barcode1.Focus()
                        Exit Sub
                    End If
                Catch ex As Exception
                    ' A failed lookup ends the whole series. Rows inserted in earlier passes of
                    ' this click remain in the table.
                    Cursor = Cursors.Default
                    CMsgBox("התקלה הבאה אירעה" & vbCrLf & ex.Message)
                    Exit Sub
                End Try


                ' Each pass opens its own connection and fills the whole DataXls table only to get
                ' a row with its schema. OleDbCommandBuilder generates the INSERT that da.Update
                ' runs, so the cost of each pass grows with the table size.
                Dim cn As New OleDbConnection
                Try

                    Cursor = Cursors.WaitCursor
                    Dim ds As New DataSet
                    cn.ConnectionString = cnString
                    cn.Open()
                    Dim sqlstr As String = "select * from DataXls"
                    Dim da As New OleDbDataAdapter(sqlstr, cn)
                    Dim dsbuild As New OleDbCommandBuilder(da)
                    da.Fill(ds, "DataXls")
                    Dim dr As DataRow = ds.Tables("DataXls").NewRow
                    ' The key column and f1 both receive the prefixed barcode.
                    dr("Barcode1") = pref.Text & Barcode1.Text
                    dr("f1") = pref.Text & Barcode1.Text
                    dr("f2") = f2.Text
                    dr("f4") = f4.Text
                    dr("f3") = f3.Text
                    dr("f5") = f5.Text
                    dr("f6") = f6.Text
                    dr("f7") = f7.Text
                    dr("f8") = f8.Text
                    dr("f9") = f9.Text
                    dr("f10") = f10.Text
                    dr("f11") = f11.Text
                    dr("f12") = f12.Text
                    dr("f13") = f13.Text
                    dr("f14") = f14.Text
                    dr("sf") = CheckBoxSF.Checked
                    ' LogoPic comes from logo.jpg in the startup folder, else from whdot.jpg. If
                    ' neither file exists, the column is left unset.
                    If File.Exists(Application.StartupPath & "\logo.jpg") Then
                        Dim bytLogo As Byte() = File.ReadAllBytes(Application.StartupPath & "\logo.jpg")
                        dr("LogoPic") = bytLogo
                    ElseIf File.Exists(Application.StartupPath & "\whdot.jpg") Then
                        Dim bytLogo As Byte() = File.ReadAllBytes(Application.StartupPath & "\whdot.jpg")
                        dr("LogoPic") = bytLogo
                    End If
                    ' PIC comes from the Logo2Name file when that name is set and the file exists,
                    ' otherwise from whdot.jpg. PIC2 below follows the same rule with Logo3Name.
                    If Logo2Name <> "" Then
                        If File.Exists(Logo2Name) Then
                            Dim bytLogo As Byte() = File.ReadAllBytes(Logo2Name)

                            dr("PIC") = bytLogo
                        ElseIf File.Exists(Application.StartupPath & "\whdot.jpg") Then
                            Dim bytLogo As Byte() = File.ReadAllBytes(Application.StartupPath & "\whdot.jpg")
                            dr("PIC") = bytLogo
                        End If
                    ElseIf File.Exists(Application.StartupPath & "\whdot.jpg") Then
                        Dim bytLogo As Byte() = File.ReadAllBytes(Application.StartupPath & "\whdot.jpg")
                        dr("PIC") = bytLogo
                    End If
                    If Logo3Name <> "" Then
                        If File.Exists(Logo3Name) Then
                            Dim bytLogo As Byte() = File.ReadAllBytes(Logo3Name)

                            dr("PIC2") = bytLogo
                        ElseIf File.Exists(Application.StartupPath & "\whdot.jpg") Then
                            Dim bytLogo As Byte() = File.ReadAllBytes(Application.StartupPath & "\whdot.jpg")
                            dr("PIC2") = bytLogo
                        End If
                    ElseIf File.Exists(Application.StartupPath & "\whdot.jpg") Then
                        Dim bytLogo As Byte() = File.ReadAllBytes(Application.StartupPath & "\whdot.jpg")
                        dr("PIC2") = bytLogo
                    End If

                    ' A BarcodeSug value that matches no case leaves barcodePic unset, and the row
                    ' is still saved.
                    Dim bar As New Linear
                    Select Case BarcodeSug
                        Case "CODE-39"
                            bar.Type = BarcodeType.CODE39
                            bar.ShowText = filed
                            bar.Data = barcode
                            bar.X = 1
                            bar.Y = 25

                            If barcode90d = "yes" Then bar.Rotate = Rotate.Rotate90
                            bar.TextFont = New Font("Arial", 10, FontStyle.Bold)

                            dr("barcodePic") = bar.drawBarcodeAsBytes()
                        Case "CODE-39-No-Text"
                            bar.Type = BarcodeType.CODE39
                            bar.ShowText = False
                            bar.Data = barcode
                            bar.X = 3
                            bar.AutoResize = False
                            If barcode90d = "yes" Then bar.Rotate = Rotate.Rotate90
                            bar.TextFont = New Font("Arial", 10, FontStyle.Bold)

                            dr("barcodePic") = bar.drawBarcodeAsBytes()

                        Case "CODE-128"
                            bar.Type = BarcodeType.CODE128
                            bar.ShowText = filed
                            bar.Data = barcode
                            bar.X = 1
                            bar.Y = 25
                            If barcode90d = "yes" Then bar.Rotate = Rotate.Rotate90
                            bar.TextFont = New Font("Arial", 10, FontStyle.Bold)

                            dr("barcodePic") = bar.drawBarcodeAsBytes()
                        Case "CODE-128-No-Text"
                            bar.Type = BarcodeType.CODE128
                            bar.ShowText = False
                            bar.Data = barcode
                            bar.X = 3
                            bar.Resolution = 72
                            bar.AutoResize = False
                            ' For a rotated CODE-128 without text, barcodePic gets the rotated
                            ' image and Pic5 an unrotated one. In the idf branch, Pic5 is replaced
                            ' again when f5 or whdot.jpg is available.
                            If barcode90d = "yes" Then
                                bar.Rotate = Rotate.Rotate90

                                dr("barcodePic") = bar.drawBarcodeAsBytes()

                                bar.Rotate = Rotate.Rotate0

                                dr("Pic5") = bar.drawBarcodeAsBytes()

                            Else

                                dr("barcodePic") = bar.drawBarcodeAsBytes()

                            End If

                        Case "Ean-13"
                            bar.Type = BarcodeType.EAN13
                            bar.ShowText = filed
                            ' Only the first 12 characters go to the EAN-13 encoder, and the UPC-A
                            ' cases below pass only the first 11.
                            bar.Data = Mid(barcode, 1, 12)
                            bar.X = 2
                            If barcode90d = "yes" Then bar.Rotate = Rotate.Rotate90
                            bar.TextFont = New Font("Arial", 16, FontStyle.Bold)
                            bar.AutoResize = False

                            dr("barcodePic") = bar.drawBarcodeAsBytes()
                        Case "Ean-13-No-Text"
                            bar.Type = BarcodeType.EAN13
                            bar.ShowText = False
                            bar.Data = Mid(barcode, 1, 12)
                            bar.X = 2
                            If barcode90d = "yes" Then bar.Rotate = Rotate.Rotate90
                            bar.TextFont = New Font("Arial", 16, FontStyle.Bold)
                            bar.AutoResize = False

                            dr("barcodePic") = bar.drawBarcodeAsBytes()
                        ' DataMatrix and QR encode the barcode text unchanged, with ProcessTilde
                        ' on and no rotation.
                        Case "DataMatrix"
                            Dim Bar2 As New DataMatrix
                            Bar2.DataMode = DataMatrixDataMode.Auto
                            Bar2.ProcessTilde = True
                            Bar2.Data = barcode
                            dr("barcodePic") = Bar2.drawBarcodeAsBytes()

                        Case "QR"
                            Dim Bar2 As New QRCode
                            Bar2.DataMode = QRCode.DefaultDataMode
                            Bar2.ProcessTilde = True
                            Bar2.Data = barcode
                            dr("barcodePic") = Bar2.drawBarcodeAsBytes()
                        Case "UPCA"
                            bar.Type = BarcodeType.UPCA
                            bar.ShowText = filed
                            bar.Data = Mid(barcode, 1, 11)

                            If barcode90d = "yes" Then bar.Rotate = Rotate.Rotate90
                            bar.TextFont = New Font("Arial", 9, FontStyle.Bold)
                            bar.TextMargin = 4

                            dr("barcodePic") = bar.drawBarcodeAsBytes()
                        Case "UPCA-No-Text"
                            bar.Type = BarcodeType.UPCA
                            bar.ShowText = False
                            bar.Data = Mid(barcode, 1, 11)

                            If barcode90d = "yes" Then bar.Rotate = Rotate.Rotate90

                            dr("barcodePic") = bar.drawBarcodeAsBytes()

                    End Select
                    ' Under idf, f2, f3 and f4 are each drawn as a textless CODE39 image into
                    ' Pic2–Pic4. f5 and f6 are drawn only when filled, otherwise whdot.jpg is
                    ' stored, or nothing if it is missing. DataTable column lookups ignore case
                    ' when only one column matches, so Pic2 then replaces the PIC2 image set from
                    ' Logo3Name.
                    If idf Then
                        Dim bar2 As New Linear
                        bar2.Type = BarcodeType.CODE39
                        bar2.ShowText = False
                        bar2.Data = f2.Text
                        bar2.X = 1
                        bar2.Y = 25
                        bar2.TextFont = New Font("Arial", 10, FontStyle.Bold)

                        dr("Pic2") = bar2.drawBarcodeAsBytes()
                        bar2.Data = f3.Text
                        dr("Pic3") = bar2.drawBarcodeAsBytes()
                        bar2.Data = f4.Text
                        dr("Pic4") = bar2.drawBarcodeAsBytes()
                        If f5.Text <> "" Then

                            bar2.Data = f5.Text
                            dr("Pic5") = bar2.drawBarcodeAsBytes()
                        ElseIf File.Exists(Application.StartupPath & "\whdot.jpg") Then
                            Dim bytLogo As Byte() = File.ReadAllBytes(Application.StartupPath & "\whdot.jpg")
                            dr("Pic5") = bytLogo
                        End If
                        If f6.Text <> "" Then

                            bar2.Data = f6.Text
                            dr("Pic6") = bar2.drawBarcodeAsBytes()
                        ElseIf File.Exists(Application.StartupPath & "\whdot.jpg") Then
                            Dim bytLogo As Byte() = File.ReadAllBytes(Application.StartupPath & "\whdot.jpg")
                            dr("Pic6") = bytLogo
                        End If
                    End If
                    ' Only the added row is new in the DataSet, so Update sends a single INSERT.
                    ds.Tables("DataXls").Rows.Add(dr)
                    da.Update(ds, "DataXls")
                    cn.Close()
                    ' getdet slots 1 to 14 keep the last saved values for cmCopy_Click. Slot 1
                    ' holds Barcode1 without the prefix.
                    getdet(1) = Barcode1.Text
                    getdet(2) = f2.Text
                    getdet(3) = f3.Text
                    getdet(4) = f4.Text
                    getdet(5) = f5.Text
                    getdet(6) = f6.Text
                    getdet(7) = f7.Text
                    getdet(8) = f8.Text
                    getdet(9) = f9.Text
                    getdet(10) = f10.Text
                    getdet(11) = f11.Text
                    getdet(12) = f12.Text
                    getdet(13) = f13.Text
                    getdet(14) = f14.Text
                    ' After a successful insert, a series advances the number the same way as
                    ' after a duplicate. When the loop ends, Barcode1 holds the next number not
                    ' yet tried.
                    If q > 1 Then
                        If Mid(BarcodeSug, 1, 6) = "Ean-13" Then Barcode1.Text = Mid(Barcode1.Text, 1, 12) : l = 12
                        Barcode1.Text = CLng(Barcode1.Text) + 1
                        If Len(Barcode1.Text) < l Then
                            Barcode1.Text = Barcode1.Text.PadLeft(l, "0")
                        End If
                        If Mid(BarcodeSug, 1, 6) = "Ean-13" Then Barcode1.Text = Barcode1.Text & CalcCheckSumEan13(Barcode1.Text)
                    End If
                Catch ex As Exception
                    ' A failed insert stops the series, and the wait cursor set for this pass is
                    ' reset here.
                    cn.Close()
                    Cursor = Cursors.Default
                    CMsgBox("התקלה הבאה אירעה" & vbCrLf & ex.Message)
                    Exit Sub
                End Try
            Next
            ' Printing happens only for a single record. The form closes first, and the barcode is
            ' read afterwards from the still-existing controls, with the prefix it was saved with.
            If printAfterNewOne And q = 1 Then

                Me.Close()
                Dim b As String
                b = pref.Text & Barcode1.Text
                Cursor = Cursors.Default
                printOne(b)
            Else
                ' After a series, the form closes and MainForm's data-list handler runs. After a
                ' single record, the form stays open, and with AutoBarcode a new barcode is filled
                ' in.
                MyFlashBox("הנתונים נשמרו", 1000)
                ClearAll()
                Cursor = Cursors.Default
                If q > 1 Then
                    Me.Close()
                    MainForm.MenuDataList_Click(Me, e)
                Else
                    If AutoBarcode = True Then
                        Barcode1.Text = GetNextBarcode()

                    End If
                End If
            End If
        Catch ex As Exception
            CMsgBox("התקלה הבאה אירעה" & vbCrLf & ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Keys.Return equals 13, the code of the Enter character, so Enter in the barcode box moves on
    ''' to f2.
    ''' </summary>
    Private Sub Barcode1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Barcode1.KeyPress
        Dim KeyAscii As Integer = Asc(e.KeyChar)
        If KeyAscii = Keys.Return Then
            f2.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Copies the last saved values from getdet into f2–f14. The barcode is not copied, so the next
    ''' record needs its own.
    ''' </summary>
    Private Sub cmCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmCopy.Click
        f2.Text = getdet(2)
        f3.Text = getdet(3)
        f4.Text = getdet(4)
        f5.Text = getdet(5)
        f6.Text = getdet(6)
        f7.Text = getdet(7)
        f8.Text = getdet(8)
        f9.Text = getdet(9)
        f10.Text = getdet(10)
        f11.Text = getdet(11)
        f12.Text = getdet(12)
        f13.Text = getdet(13)
        f14.Text = getdet(14)

    End Sub

    ''' <summary>
    ''' Selects the whole text when f2–f6 get focus, so typing replaces the old value. SelectAll is
    ''' called late-bound on sender.
    ''' </summary>
    Private Sub f5_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles f4.GotFocus, f5.GotFocus, f6.GotFocus, f3.GotFocus, f2.GotFocus
        sender.SelectAll()
    End Sub


    ''' <summary>
    ''' Fetches the last barcode, then may empty the table. That needs a Yes answer and then "1234"
    ''' returned through y_n. A dated data copy and a monthly backup are made first, and the delete
    ''' runs only if the backup file exists. The series prompt follows in every case.
    ''' </summary>
    Private Sub cmdSN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSN.Click
        Try
            lastBarcode = ""
            lastBarcode = GetLast()

            If hasDel Then

                If MsgBox("האם למחוק את כל הרשימה?", MsgBoxStyle.YesNo + MsgBoxStyle.Question + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "מחיקה") = MsgBoxResult.Yes Then
                    y_n = ""
                    Dim bb As New frmInputBox
                    bb.Label1.Text = "הקש 1234 לאישור"

                    bb.ShowDialog()

                    If y_n = "1234" Then
                        Dim s, s2 As String
                        s = gbpath & "\data" & Format(Now, "ddMMyyyyHHmmss") & ".mdb"
                        FileCopy(dbPath & "\" & dbFileName, s)
                        ' The monthly backup name holds only month and year. If it already exists,
                        ' a day-and-time stamp is added, so File.Copy does not hit an existing
                        ' name.
                        s2 = gbpath & "\backup_" & Format(Now, "MM_yyyy") & ".mdb"
                        If File.Exists(s2) Then
                            s2 = gbpath & "\backup_" & Format(Now, "MM_yyyy") & Format(Now, "ddMMyyHHmmss") & ".mdb"
                        End If
                        File.Copy(dbPath & "\" & dbFileName, s2)
                        If Not File.Exists(s2) Then
                            CMsgBox("תקלה במחיקה" & vbCrLf & "אנא פנה לחברת דוגמה")
                            Exit Sub
                        Else

                            Dim sqlstr As String = "delete * from DataXls"
                            ExecuteData(sqlstr, "")
                            IMsgBox("הפעולה הסתיימה")
                        End If
                    Else
                        CMsgBox("הפעולה בוטלה")
                    End If

                End If
            End If

            ' A fixed word is put before the last barcode in the prompt. An empty result shows no
            ' hint.
            If lastBarcode <> "" Then
                lastBarcode = "קודם " & lastBarcode
            End If
            SNPanel.Visible = True
            ' The series prefix is reset to NumeratorPrefix each time, replacing any prefix typed
            ' earlier.
            pref.Text = NumeratorPrefix

            y_n = ""
            Dim bb1 As New frmInputBox
            bb1.Label1.Text = lastBarcode & vbCrLf & vbCrLf & "הזן ברקוד התחלתי"
            bb1.Text1.MaxLength = 20
            bb1.ShowDialog()


            ' The entered start barcode is used only when getdet(0) holds "yes" after the dialog
            ' closes. Otherwise Barcode1 is left unchanged.
            If getdet(0) = "yes" Then
                Barcode1.Text = y_n
                Qty.Focus()
            End If


        Catch ex As Exception
            CMsgBox("התקלה הבאה אירעה" & vbCrLf & ex.Message)
        End Try


    End Sub

    ''' <summary>
    ''' Returns the largest Barcode1 value in the table, or an empty string. MAX over an empty table
    ''' returns one row with a NULL value, and converting DBNull to String throws, so that case,
    ''' like any query error, ends in the catch with "".
    ''' </summary>
    Private Function GetLast() As String
        Dim s As String = ""
        Try
            Dim da As New OleDbDataAdapter("select max(Barcode1) as maxBarcode1 from DataXls", cnString)
            Dim ds As New DataSet
            da.Fill(ds)
            If ds.Tables(0).Rows.Count > 0 Then
                s = ds.Tables(0).Rows(0)("maxBarcode1")
                ds.Dispose()
                da.Dispose()
            Else
                s = ""
                ds.Dispose()
                da.Dispose()
            End If
        Catch ex As Exception
            s = ""
        End Try
        Return s

    End Function
    ''' <summary>
    ''' Enter moves to f2. Any character with a code of 32 or more outside 48–57 (the digits) is
    ''' blocked, while control keys such as Backspace, code 8, still work.
    ''' </summary>
    Private Sub Qty_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Qty.KeyPress
        Dim KeyAscii As Integer = Asc(e.KeyChar)
        If KeyAscii = Keys.Return Then
            f2.Focus()
        End If
        If (KeyAscii < 48 Or KeyAscii > 57) And (KeyAscii >= 32) Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Enter in f2–f10 sends a Tab, so focus follows the tab order. f11–f14 are not hooked, so
    ''' Enter there does not move on.
    ''' </summary>
    Private Sub f_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles f5.KeyPress, f7.KeyPress, f6.KeyPress, f4.KeyPress, f3.KeyPress, f10.KeyPress, f9.KeyPress, f8.KeyPress, f2.KeyPress
        If Asc(e.KeyChar) = Keys.Return Then
            SendKeys.Send("{TAB}")
        End If
    End Sub

End Class

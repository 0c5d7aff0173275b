' Turns a starting number and a quantity into a run of barcode images, one per consecutive number,
' in the symbology picked in BarcodeSug. The key handlers keep the number and quantity fields to
' digits, and Enter in the number field moves focus to the quantity. OK draws the images into a
' new time-stamped folder under pic and opens it. The expert button instead writes a delimited
' text table plus images straight into pic, converts the table with txt2dbf.exe and may start a
' label program. Both runs switch to printerName when it is set and put the saved printer name
' back in their Finally block.
Option Strict Off
Option Explicit On
Friend Class frmPrint2D
	Inherits System.Windows.Forms.Form
	Private Sub cmdCancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCancel.Click
		Me.Close()
	End Sub
	
	
	''' <summary>
	''' Selecting all on focus lets a newly typed start code replace the old one instead of
	''' appending to it.
	''' </summary>
	Private Sub Barcode_GotFocus(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Barcode.GotFocus
		Barcode.SelectAll
	End Sub
	Private Sub Qty_GotFocus(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Qty.GotFocus
		Qty.SelectAll()
	End Sub
    ''' <summary>
    ''' Digits 0-9 (codes 48-57) pass, and so do control keys below 32 such as Backspace (8) and
    ''' Enter (13). Any other printable key is swallowed, so typing "a" (97) does nothing.
    ''' </summary>
    Private Sub Qty_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Qty.KeyPress
        Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)

        If (KeyAscii < 48 Or KeyAscii > 57) And KeyAscii >= 32 Then
            eventArgs.Handled = True
        End If
    End Sub
    Private Sub txtStr_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs)
        Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)

        If KeyAscii = Keys.Return Then
            Barcode.Focus()
        End If

    End Sub
	
	''' <summary>
	''' Uses the same digit filter as Qty. Enter (13) is below 32 so it gets through the filter and
	''' then moves focus to Qty, letting the user type the code, press Enter and type the count.
	''' </summary>
	Private Sub Barcode_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Barcode.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		
		If (KeyAscii < 48 Or KeyAscii > 57) And KeyAscii >= 32 Then
			eventArgs.Handled = True
		End If
		
		If KeyAscii = Keys.Return Then
			Qty.Focus()
		End If
	End Sub
    ''' <summary>
    ''' Validates the inputs, then loops once per unit of Qty and renders one image per consecutive
    ''' number into a folder made for this run. It finishes by opening that folder and closing the
    ''' form.
    ''' </summary>
    Private Sub cmdOK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOK.Click
        Dim folder As String
        Dim i As Integer
        Dim qrBar As OnBarcode.Barcode.QRCode
        Dim dmBar As OnBarcode.Barcode.DataMatrix
        Dim linBar As OnBarcode.Barcode.Linear
        Dim eanBar As OnBarcode.Barcode.Linear
        Dim upcaBar As OnBarcode.Barcode.Linear
        Dim upcaPlainBar As OnBarcode.Barcode.Linear
        ' An empty start code stops the run before any printer change or folder is made.
        If Barcode.Text = "" Then
            CMsgBox("הקש ברקוד התחלתי")
            Exit Sub

        End If
        ' For EAN-13, a 13-character entry has its last character dropped, so "7290000000017"
        ' becomes "729000000001". Any length other than 12 after that step stops the run.
        If BarcodeSug.Text = "EAN-13" Then
            If Barcode.Text.Length = 13 Then
                Barcode.Text = Mid(Barcode.Text, 1, 12)
            End If
            If Barcode.Text.Length <> 12 Then
                CMsgBox("אורך 12 ספרות בלבד")
                Exit Sub
            End If

        End If

        If BarcodeSug.Text = "" Then
            CMsgBox("בחר סוג ברקוד")
            Exit Sub
        End If

        ' An empty or "0" quantity becomes one image. Text that CInt cannot convert, or that
        ' overflows it, throws inside the Try and ends in the Catch message.
        If Qty.Text = "" Or Qty.Text = "0" Then
            Qty.Text = "1"
        End If
        Try

            ' The current name is saved before any switch, so the Finally block has something to
            ' restore.
            DefaultPrinterNameStr = DefaultPrinterName()
            If printerName <> "" Then
                Call SetDefaultSystemPrinter(printerName)
            End If
            Cursor = Cursors.WaitCursor
            ' Each run gets its own folder under pic, named from the current 24-hour time to the
            ' second. Two runs in the same second share a folder.
            folder = Application.StartupPath & "\pic\" & Format(Now, "ddMMyyyyHHmmss") & "\"
            IO.Directory.CreateDirectory(folder)
            Refresh()


            ' Each pass encodes the start number plus i-1, so start 1000 with Qty 3 gives 1000,
            ' 1001 and 1002. A start code too long for a Long makes CLng throw into the Catch.
            For i = 1 To CInt(Qty.Text)
                Select Case BarcodeSug.Text
                    Case "QRCode"
                        qrBar = New OnBarcode.Barcode.QRCode
                        qrBar.DataMode = OnBarcode.Barcode.QRCodeDataMode.Auto
                        qrBar.X = 9
                        qrBar.ProcessTilde = True
                        qrBar.Data = CLng(Barcode.Text) + i - 1
                        qrBar.ImageFormat = System.Drawing.Imaging.ImageFormat.Jpeg
                        ' The file is named after the encoded number, e.g. 1001.JPG.
                        IO.File.WriteAllBytes(folder & CLng(Barcode.Text) + i - 1 & ".JPG", qrBar.drawBarcodeAsBytes)

                    Case "DataMatrix"
                        dmBar = New OnBarcode.Barcode.DataMatrix
                        dmBar.DataMode = OnBarcode.Barcode.DataMatrixDataMode.Auto
                        dmBar.ProcessTilde = True
                        dmBar.Data = CLng(Barcode.Text) + i - 1
                        dmBar.ImageFormat = System.Drawing.Imaging.ImageFormat.Jpeg
                        ' This file is named by loop position (1.JPG, 2.JPG ...), not by the
                        ' encoded number.
                        IO.File.WriteAllBytes(folder & i & ".JPG", dmBar.drawBarcodeAsBytes)

                    Case "CODE-39", "CODE-128"
                        linBar = New OnBarcode.Barcode.Linear
                        If BarcodeSug.Text = "CODE-39" Then
                            linBar.Type = OnBarcode.Barcode.BarcodeType.CODE39
                        Else
                            linBar.Type = OnBarcode.Barcode.BarcodeType.CODE128
                        End If


                        linBar.Data = CLng(Barcode.Text) + i - 1
                        linBar.ShowText = True
                        linBar.TextFont = New System.Drawing.Font("Cambria", 28, System.Drawing.FontStyle.Bold)
                        linBar.X = 3.2
                        linBar.Y = 120
                        linBar.Format = System.Drawing.Imaging.ImageFormat.Jpeg
                        ' The file name comes from the Data just set, so each number gets its own
                        ' image.
                        linBar.drawBarcode(folder & linBar.Data & ".JPG")

                    Case "EAN-13"
                        eanBar = New OnBarcode.Barcode.Linear
                        eanBar.Type = OnBarcode.Barcode.BarcodeType.EAN13
                        ' Padded back to 12 digits, so a start code with leading zeros keeps them.
                        eanBar.Data = (CLng(Barcode.Text) + i - 1).ToString.PadLeft(12, "0")
                        eanBar.ShowText = True
                        eanBar.TextFont = New System.Drawing.Font("Cambria", 20, System.Drawing.FontStyle.Bold)
                        eanBar.X = 3.2
                        eanBar.Y = 120
                        eanBar.Format = System.Drawing.Imaging.ImageFormat.Jpeg
                        ' With start "000000000123", pass 2 gives 124, padded to "000000000124",
                        ' and writes 000000000124.JPG.
                        eanBar.drawBarcode(folder & eanBar.Data & ".JPG")
                    Case "UPCA"
                        upcaBar = New OnBarcode.Barcode.Linear
                        upcaBar.Type = OnBarcode.Barcode.BarcodeType.UPCA
                        ' The data is the first 11 characters of the typed code as it stands, e.g.
                        ' "012345678905" gives "01234567890"; the loop counter is not added here.
                        upcaBar.Data = Mid(Barcode.Text, 1, 11)
                        upcaBar.TextFont = New System.Drawing.Font("Arial", 9, System.Drawing.FontStyle.Bold)
                        upcaBar.TextMargin = 4
                        upcaBar.drawBarcode(folder & upcaBar.Data & ".JPG")

                    Case "UPCA-No-Text"
                        upcaPlainBar = New OnBarcode.Barcode.Linear
                        upcaPlainBar.Type = OnBarcode.Barcode.BarcodeType.UPCA
                        upcaPlainBar.ShowText = False
                        upcaPlainBar.Data = Mid(Barcode.Text, 1, 11)
                        upcaPlainBar.drawBarcode(folder & upcaPlainBar.Data & ".JPG")
                End Select
            Next i

            Cursor = Cursors.Arrow
            ' Opening the folder path shows the new images in the desktop's file browser; where
            ' no desktop opens it, the images are still written.
            Try : Process.Start(folder) : Catch : End Try
            ' The form closes only after every image is written and the folder has been handed to
            ' the shell.
            Me.Close()

        Catch ex As Exception
            Cursor = Cursors.Arrow
            ' The exception text is shown and the form stays open. Images already written stay in
            ' the run folder.
            CMsgBox("התקלה הבאה אירעה" & vbCrLf & ex.Message)
        Finally
            ' The system's default printer is put back.
            If printerName <> "" And DefaultPrinterNameStr <> "" Then Call SetDefaultSystemPrinter(DefaultPrinterNameStr)
        End Try




    End Sub

    ''' <summary>
    ''' Every typed character is swallowed, so the type text changes only through list selection.
    ''' </summary>
    Private Sub BarcodeSug_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles BarcodeSug.KeyPress
        eventArgs.Handled = True
    End Sub
    ''' <summary>
    ''' EAN-13 and CODE-39 clear a non-numeric start code, and EAN-13 also caps typing at 12
    ''' characters. CODE-39 keeps whatever cap was set before, while every other type resets the cap
    ''' to 200.
    ''' </summary>
    Private Sub BarcodeSug_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BarcodeSug.SelectedIndexChanged
        If BarcodeSug.Text = "EAN-13" Or BarcodeSug.Text = "CODE-39" Then
            If Not IsNumeric(Barcode.Text) Then
                Barcode.Text = ""
            End If
            If BarcodeSug.Text = "EAN-13" Then
                Barcode.MaxLength = 12
            End If
        Else
            Barcode.MaxLength = 200
        End If

    End Sub

    ''' <summary>
    ''' The title field, expert button and its label appear only when HasExpert is set. Focus starts
    ''' on the title when it is visible, otherwise on the start code.
    ''' </summary>
    Private Sub frmPrint2D_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        title_txt.Visible = HasExpert
        cmdExpert.Visible = HasExpert
        lblexpert.Visible = HasExpert
        If title_txt.Visible = True Then
            title_txt.Focus()
        Else
            Barcode.Focus()
        End If

    End Sub

    ''' <summary>
    ''' Builds data.txt with one row per number and renders the matching images into pic as 1.JPG,
    ''' 2.JPG and so on. It then converts the table with txt2dbf.exe and, when Brl() allows, starts
    ''' brl2.exe on yaaf.job.
    ''' </summary>
    Private Sub cmdExpert_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdExpert.Click
        Dim i As Integer
        Dim dataLine As String
        Dim qrBar As OnBarcode.Barcode.QRCode
        Dim dmBar As OnBarcode.Barcode.DataMatrix
        Dim linBar As OnBarcode.Barcode.Linear
        Dim eanBar As OnBarcode.Barcode.Linear
        ' Without the converter the run stops before any file is touched.
        If Not IO.File.Exists(Application.StartupPath & "\txt2dbf.exe") Then
            CMsgBox("חסר הקובץ txt2dbf.exe")
            Exit Sub

        End If
        If Barcode.Text = "" Then
            CMsgBox("הקש ברקוד התחלתי")
            Exit Sub

        End If
        If BarcodeSug.Text = "" Then
            CMsgBox("בחר סוג ברקוד")
            Exit Sub
        End If

        If Qty.Text = "" Or Qty.Text = "0" Then
            Qty.Text = "1"
        End If
        Try
            DefaultPrinterNameStr = DefaultPrinterName()
            If printerName <> "" Then
                Call SetDefaultSystemPrinter(printerName)
            End If
            Cursor = Cursors.WaitCursor
            ' An old data.dbf is removed before the new table is written, so a leftover file is
            ' not there when the converter runs.
            If IO.File.Exists(Application.StartupPath & "\data.dbf") Then
                IO.File.Delete(Application.StartupPath & "\data.dbf")
            End If
            ' File number 1 is held until FileClose, on both the success path and the error path.
            FileOpen(1, Application.StartupPath & "\data.txt", OpenMode.Output)
            ' The header row uses Chr(179) between fields, and each entry pairs a width spec with
            ' a field name. The data rows below follow the same field order.
            PrintLine(1, Chr(179) & "C50;Title" & Chr(179) & "C40;Barcode" & Chr(179) & "C100;PIC" & Chr(179) & "C10;BR_CONTROL" & Chr(179))
            Refresh()

            For i = 1 To CInt(Qty.Text)

                dataLine = ""

                dataLine = dataLine & Chr(179) & title_txt.Text

                ' Row values for i = 2 and start 500 would be the title, then 501, then the path
                ' ...\pic\2.JPG, then FALSE.
                dataLine = dataLine & Chr(179) & CLng(Barcode.Text) + i - 1
                dataLine = dataLine & Chr(179) & Application.StartupPath & "\pic\" & i & ".JPG"

                dataLine = dataLine & Chr(179)

                PrintLine(1, dataLine & "FALSE" & Chr(179))
                If BarcodeSug.Text = "QRCode" Then

                    qrBar = New OnBarcode.Barcode.QRCode
                    qrBar.DataMode = OnBarcode.Barcode.QRCodeDataMode.Auto
                    qrBar.ProcessTilde = True
                    qrBar.Data = CLng(Barcode.Text) + i - 1
                    qrBar.ImageFormat = System.Drawing.Imaging.ImageFormat.Jpeg
                    ' The images go straight into pic, which this method does not create. If pic
                    ' is missing, the write throws into the Catch.
                    IO.File.WriteAllBytes(Application.StartupPath & "\pic\" & i & ".JPG", qrBar.drawBarcodeAsBytes)


                ElseIf BarcodeSug.Text = "DataMatrix" Then

                    dmBar = New OnBarcode.Barcode.DataMatrix
                    dmBar.DataMode = OnBarcode.Barcode.DataMatrixDataMode.Auto
                    dmBar.ProcessTilde = True
                    dmBar.Data = CLng(Barcode.Text) + i - 1

                    dmBar.ImageFormat = System.Drawing.Imaging.ImageFormat.Jpeg
                    IO.File.WriteAllBytes(Application.StartupPath & "\pic\" & i & ".JPG", dmBar.drawBarcodeAsBytes)

                ElseIf BarcodeSug.Text = "CODE-39" Or BarcodeSug.Text = "CODE-128" Then
                    linBar = New OnBarcode.Barcode.Linear
                    If BarcodeSug.Text = "CODE-39" Then
                        linBar.Type = OnBarcode.Barcode.BarcodeType.CODE39
                    Else
                        linBar.Type = OnBarcode.Barcode.BarcodeType.CODE128
                    End If

                    linBar.Data = CLng(Barcode.Text) + i - 1
                    linBar.ShowText = True
                    linBar.TextFont = New System.Drawing.Font("Cambria", 28, System.Drawing.FontStyle.Bold)
                    linBar.X = 3.2
                    linBar.Y = 120
                    linBar.Format = System.Drawing.Imaging.ImageFormat.Jpeg
                    linBar.drawBarcode(Application.StartupPath & "\pic\" & i & ".JPG")
                    linBar.drawBarcode()
                ElseIf BarcodeSug.Text = "EAN-13" Then
                    eanBar = New OnBarcode.Barcode.Linear
                    eanBar.Type = OnBarcode.Barcode.BarcodeType.EAN13

                    eanBar.Data = (CLng(Barcode.Text) + i - 1).ToString.PadLeft(12, "0")
                    eanBar.ShowText = True
                    eanBar.TextFont = New System.Drawing.Font("Cambria", 28, System.Drawing.FontStyle.Bold)
                    eanBar.X = 3.2
                    eanBar.Y = 120
                    eanBar.Format = System.Drawing.Imaging.ImageFormat.Jpeg
                    eanBar.drawBarcode(Application.StartupPath & "\pic\" & i & ".JPG")
                    eanBar.drawBarcode()
                End If

            Next i
            ' The table is closed before the converter runs, so every row is flushed to disk.
            FileClose(1)

            Cursor = Cursors.Arrow

            ' The last argument True makes Shell wait for the converter, so data.dbf is complete
            ' before the label program starts. The paths are quoted, as they may hold spaces.
            Shell("""" & Application.StartupPath & "\txt2dbf.exe"" """ & Application.StartupPath & "\data.txt"" /W0 /R0 /N0 /Y0 /M0", 1, True)
            Refresh()
            ' The label program starts only when Brl() returns True; otherwise the form just
            ' closes after the conversion.
            If Brl() Then
                ' This also waits, so the default printer is restored only after the label program
                ' exits.
                Shell("C:\expert\brl2.exe """ & Application.StartupPath & "\yaaf.job""", 3, True)
            End If
            Me.Close()
        Catch ex As Exception
            Cursor = Cursors.Arrow
            ' Closing file 1 here releases data.txt when the loop fails partway.
            FileClose(1)
            CMsgBox("התקלה הבאה אירעה" & vbCrLf & ex.Message)
        Finally
            ' The system's default printer is put back however the run ended.
            If printerName <> "" And DefaultPrinterNameStr <> "" Then Call SetDefaultSystemPrinter(DefaultPrinterNameStr)
        End Try

    End Sub
End Class

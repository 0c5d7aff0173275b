' Imports an Excel sheet into the DataXls table, one record per row and copy, each with a barcode
' image and logo pictures. ReadXlsToMdb loads the column-to-field mapping for a named
' configuration from xlsConf into the module fields. It then drives Excel over interop to read the
' active sheet row by row and calls Save_Rec once per copy of each row. Save_Rec needs those
' module fields filled first, because it uses the mapping to name the DataXls columns and to find
' the barcode field. Both subs catch their own errors and show them in a message box, so one
' failed record does not end the import.
Imports OnBarcode.Barcode
Imports System.Drawing.Printing
Imports System.Drawing.Imaging
Imports System.IO
Imports System.Data.OleDb
Imports System.Data.OleDb.OleDbDataAdapter
Module ModuleXls
    ''' <summary>
    ''' Field map shared by both subs, indexed from 1: column 1 holds the sheet column number and
    ''' column 2 the DataXls field name for each configured field; row 0 and columns 0 and 3 stay
    ''' empty.
    ''' </summary>
    Dim excel(,) As String
    ''' <summary>
    ''' Sheet column whose text becomes the barcode. Save_Rec compares mapped columns against it, so
    ''' it must be set by ReadXlsToMdb before any record is saved.
    ''' </summary>
    Dim barcodeCol As Integer
    Dim fileds_num As Integer
    ''' <summary>
    ''' Reads every data row of the sheet until five blank rows in a row are met, and saves each row
    ''' one or more times.
    ''' </summary>
    Public Sub ReadXlsToMdb(ByVal fileName As String, ByVal hebName As String)
        Dim frmWait As frmFlashBox = Nothing
        Dim excelProcess As Microsoft.Office.Interop.Excel.Application = Nothing
        Try
            Dim i As Long = 0
            Dim defCol As Integer = 0
            Dim Str As String = "SELECT * FROM xlsConf where hebName=?"
            Dim Da As OleDbDataAdapter = New OleDbDataAdapter(Str, cnString)
            ' A Nothing name is sent as an empty string, so the query runs but finds no rows and
            ' the sub stops with the configuration message.
            Da.SelectCommand.Parameters.AddWithValue("hebName", If(hebName, ""))
            Dim Ds As DataSet = New DataSet()
            Da.Fill(Ds)
            If Ds.Tables(0).Rows.Count = 0 Then
                Ds.Dispose()
                Da.Dispose()
                CMsgBox("תקלה בתצורת אקסל")
                Exit Sub
            End If
            fileds_num = Ds.Tables(0).Rows.Count
            ' The start row, barcode column and copy settings come only from the first
            ' configuration row; later rows add only field mappings.
            Dim StartRow As Integer = Ds.Tables(0).Rows(0)("startRow")
            barcodeCol = Ds.Tables(0).Rows(0)("barcodeCol")
            ' With doubleRow, defCol 1 reads the copy count from sheet column i (doubleCol) and
            ' defCol 2 makes i (doubleFix) copies. Both stay 0 otherwise.
            If Ds.Tables(0).Rows(0)("doubleRow") = True Then
                ' if there are double items
                If Ds.Tables(0).Rows(0)("doubleCol") > 0 Then
                    ' the amount of cols is in the xls
                    i = Ds.Tables(0).Rows(0)("doubleCol")
                    defCol = 1
                Else
                    ' the amount of cols is constant
                    If Ds.Tables(0).Rows(0)("doubleFix") > 0 Then
                        i = Ds.Tables(0).Rows(0)("doubleFix")
                        defCol = 2
                    End If
                End If
            End If
            ' Sized count+1 so that rows 1 to count can be used directly as field numbers.
            ReDim excel(Ds.Tables(0).Rows.Count, 3)
            For row As Long = 0 To Ds.Tables(0).Rows.Count - 1
                excel(row + 1, 1) = Ds.Tables(0).Rows(row)("colNum")
                excel(row + 1, 2) = Ds.Tables(0).Rows(row)("filedName")
            Next
            Ds.Dispose()
            Da.Dispose()
            ' Indexed like excel, from 1 to fileds_num, and reused for every sheet row; each row
            ' overwrites all mapped entries.
            Dim print() As String = New String(fileds_num + 2) {}
            frmWait = New frmFlashBox()
            Dim intX As Long
            frmWait.Timer1.Enabled = False
            frmWait.Show()
            frmWait.Refresh()
            excelProcess = New Microsoft.Office.Interop.Excel.Application
            excelProcess.Visible = True
            excelProcess.Workbooks.Open(fileName)
            excelProcess.Visible = False
            Dim ItemNum As Short = 0
            ' Only the sheet that is active when the workbook opens is read.
            Dim ActiveSheet = excelProcess.ActiveSheet
            ' The loop ends on five blank rows, or after row 100000.
            For intX = StartRow To 100000
                ' Shows the row number minus one, so the counter lags the row being read.
                frmWait.lblCounter.Text = intX - 1
                frmWait.Refresh()
                Dim j As Integer
                Dim checkEmpty As Integer = 0
                For j = 1 To fileds_num
                    With ActiveSheet
                        ' A row counts as blank only when every mapped cell shows empty text;
                        ' unmapped columns are ignored.
                        If .Cells(intX, CInt(excel(j, 1))).Text = "" Then
                            checkEmpty = checkEmpty + 1
                        End If
                    End With
                Next
                ' For a blank row, the next four rows are checked too. ItemNum reaches 5 only if
                ' all four are also blank, e.g. rows 10 to 14 all blank ends the import before row
                ' 10 is saved. A lone blank row with data after it is still read and saved with
                ' empty fields.
                If checkEmpty = fileds_num Then
                    ItemNum = 1
                    For cc As Integer = intX + 1 To intX + 4
                        checkEmpty = 0
                        For j = 1 To fileds_num
                            With ActiveSheet
                                If .Cells(cc, CInt(excel(j, 1))).Text = "" Then
                                    checkEmpty = checkEmpty + 1
                                End If
                            End With
                        Next
                        If checkEmpty = fileds_num Then
                            ItemNum = ItemNum + 1
                        End If
                    Next
                End If
                If ItemNum = 5 Then Exit For
                Dim str1 As String = ""
                For j = 1 To fileds_num
                    With ActiveSheet
                        Dim field As String = .Cells(intX, CInt(excel(j, 1))).Text
                        print(j) = field
                        ' If barcodeCol is not among the mapped columns, str1 stays empty for this
                        ' row.
                        If CInt(excel(j, 1)) = barcodeCol Then str1 = field
                    End With
                Next
                Dim intXtimes As Long
                If defCol = 0 Then
                    intXtimes = 1
                ElseIf defCol = 1 Then
                    With ActiveSheet
                        ' The copy count is taken only when the cell is numeric and at most 999:
                        ' "3" gives three records, while "1500" or "abc" gives one. A value of 0
                        ' or below leaves the save loop with nothing to do, so the row is not
                        ' saved.
                        If IsNumeric(.Cells(intX, i).Text) Then
                            If CLng(.Cells(intX, i).Text) <= 999 Then
                                intXtimes = CInt(.Cells(intX, i).Text)
                            Else
                                intXtimes = 1
                            End If
                        Else
                            intXtimes = 1
                        End If
                    End With
                Else
                    intXtimes = i
                End If
                ' With gm set, the barcode is built from fields 2 and 6 instead, e.g. "A12" and
                ' "7" give "A12-7", or just "A12" when field 6 is empty.
                If Module1.gm = True Then
                    If print(6) = "" Then
                        str1 = print(2)
                    Else
                        str1 = print(2) & "-" & print(6)
                    End If
                End If
                For j = 1 To intXtimes
                    ' j is passed as the copy number, so copies are numbered 1, 2, 3 and so on.
                    Save_Rec(str1, print, fileds_num, defCol, j)
                Next
            Next
            ActiveSheet = Nothing
            excelProcess.Workbooks.Close()
            excelProcess.Quit()
            ' Cleared after Quit so that the handler below does not close Excel a second time if
            ' the file move fails.
            excelProcess = Nothing
            If Module1.DeleteXls = True Then
                ' The PrevXls folder must already exist. If it does not, File.Move throws and the
                ' handler below shows the message.
                File.Move(fileName, Application.StartupPath & "\PrevXls\xls" & Format(Now, "ddMMyyHHmmss") & ".bak")
            End If
            frmWait.unload_s()
        Catch ex As Exception
            ' Excel and the wait window are closed whatever step failed.
            If excelProcess IsNot Nothing Then
                ' Excel is shut only if it was started. When the failure comes from the move step,
                ' excelProcess is already Nothing and this is skipped.
                excelProcess.Workbooks.Close()
                excelProcess.Quit()
            End If
            If frmWait IsNot Nothing Then frmWait.unload_s()
            CMsgBox("התקלה הבאה אירעה" & vbCrLf & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Saves one DataXls record for a sheet row. CopyL is the copy mode (0 for a single record) and
    ''' lineNum the copy number. Errors are shown, not thrown, so the caller goes on to the next
    ''' copy or row.
    ''' </summary>
    Public Sub Save_Rec(ByVal BarStr As String, ByVal printArr() As String, ByVal FiledsNum As Integer, ByVal CopyL As Long, ByVal lineNum As Integer)
        Dim Db As New OleDbConnection
        Try
            Dim Ds As New DataSet
            Dim CommandBuilder As OleDbCommandBuilder
            Db.ConnectionString = Share_Module.cnString
            Db.Open()
            Dim Str As String
            Str = "select * from DataXls"
            Dim Da As OleDbDataAdapter = New OleDbDataAdapter(Str, Db)
            ' The whole DataXls table is filled on each call only so that the command builder can
            ' derive the insert command that Update uses.
            Da.Fill(Ds, "DataXls")
            CommandBuilder = New OleDbCommandBuilder(Da)
            If Module1.BarcodeSug = "DataMatrix" Then
                ' The day folder, named by the date as ddMMyy, receives the DataMatrix JPEG files
                ' written further down.
                If System.IO.Directory.Exists(Application.StartupPath & "\" & Format(Now, "ddMMyy")) = False Then
                    IO.Directory.CreateDirectory(Application.StartupPath & "\" & Format(Now, "ddMMyy"))
                End If
            End If
            If Module1.BarcodeSug = "Ean-13" Or Module1.BarcodeSug = "Ean-13-No-Text" Then
                ' The code is cut to 12 characters, padded with leading zeros and given the result
                ' of CalcCheckSumEan13, e.g. "12345" becomes "000000012345" followed by that
                ' result.
                BarStr = Mid(BarStr, 1, 12)
                BarStr = BarStr.PadLeft(12, "0")
                BarStr = BarStr & CalcCheckSumEan13(BarStr)
                ' The field read from the barcode column gets the full code.
                For j As Integer = 1 To FiledsNum
                    ' This changes the caller's array, so the barcode field stored in the record
                    ' matches the full code and not the raw cell text.
                    If CInt(excel(j, 1)) = barcodeCol Then printArr(j) = BarStr
                Next
            End If
            Dim print1 As DataRow
            print1 = Ds.Tables("DataXls").NewRow
            print1("Barcode1") = BarStr
            Dim i As Integer
            For i = 1 To FiledsNum
                ' The first 15 fields keep up to 100 characters; any field after the 15th keeps up
                ' to 50.
                If i <= 15 Then
                    print1(excel(i, 2)) = Mid(printArr(i), 1, 100)
                Else
                    print1(excel(i, 2)) = Mid(printArr(i), 1, 50)
                End If
            Next
            ' With copies, the last mapped field holds the copy's number.
            If CopyL > 0 Then
                print1(excel(FiledsNum, 2)) = lineNum
            End If
            ' Each case sets barcodePic from its own settings. If BarcodeSug matches no case,
            ' barcodePic is left unset.
            Dim barcode_image As Linear = New Linear
            Select Case Module1.BarcodeSug
                Case "CODE-39"
                    barcode_image.Type = BarcodeType.CODE39
                    barcode_image.Data = BarStr
                    barcode_image.X = 1
                    barcode_image.Y = 25
                    If Module1.barcode90d = "yes" Then
                        barcode_image.Rotate = Rotate.Rotate90
                    End If
                    print1("barcodePic") = barcode_image.drawBarcodeAsBytes()
                Case "CODE-39-No-Text"
                    barcode_image.Type = BarcodeType.CODE39
                    barcode_image.ShowText = False
                    barcode_image.Data = BarStr
                    barcode_image.X = 1
                    barcode_image.Y = 25
                    If Module1.barcode90d = "yes" Then
                        barcode_image.Rotate = Rotate.Rotate90
                    End If
                    print1("barcodePic") = barcode_image.drawBarcodeAsBytes()
                Case "CODE-128"
                    barcode_image.Type = BarcodeType.CODE128
                    barcode_image.Data = BarStr
                    barcode_image.X = 1
                    barcode_image.Y = 25
                    If Module1.barcode90d = "yes" Then
                        barcode_image.Rotate = Rotate.Rotate90
                    End If
                    barcode_image.TextFont = New Font("Arial", 10, FontStyle.Bold)
                    print1("barcodePic") = barcode_image.drawBarcodeAsBytes()
                Case "CODE-128-No-Text"
                    barcode_image.Type = BarcodeType.CODE128
                    barcode_image.ShowText = False
                    barcode_image.Data = BarStr
                    ' This type uses a wider bar and taller image than the other linear types.
                    ' When rotated, barcodePic gets the rotated image and Pic5 an unrotated one
                    ' from the same settings.
                    barcode_image.X = 3.2
                    barcode_image.Y = 120
                    If Module1.barcode90d = "yes" Then
                        barcode_image.Rotate = Rotate.Rotate90
                        print1("barcodePic") = barcode_image.drawBarcodeAsBytes()
                        barcode_image.Rotate = Rotate.Rotate0
                        print1("Pic5") = barcode_image.drawBarcodeAsBytes()
                    Else
                        print1("barcodePic") = barcode_image.drawBarcodeAsBytes()
                    End If
                Case "Ean-13"
                    barcode_image.Type = BarcodeType.EAN13
                    ' Only the first 12 characters are passed as data, although BarStr holds 13
                    ' after the padding step above.
                    barcode_image.Data = Mid(BarStr, 1, 12)
                    barcode_image.X = 2
                    If Module1.barcode90d = "yes" Then
                        barcode_image.Rotate = Rotate.Rotate90
                    End If
                    barcode_image.TextFont = New Font("Arial", 12, FontStyle.Bold)
                    barcode_image.AutoResize = False
                    print1("barcodePic") = barcode_image.drawBarcodeAsBytes()
                Case "Ean-13-No-Text"
                    barcode_image.Type = BarcodeType.EAN13
                    barcode_image.ShowText = False
                    barcode_image.Data = Mid(BarStr, 1, 12)
                    barcode_image.X = 2
                    If Module1.barcode90d = "yes" Then
                        barcode_image.Rotate = Rotate.Rotate90
                    End If
                    barcode_image.TextFont = New Font("Arial", 12, FontStyle.Bold)
                    barcode_image.AutoResize = False
                    print1("barcodePic") = barcode_image.drawBarcodeAsBytes()
                Case "DataMatrix"
                    Dim dm As OnBarcode.Barcode.DataMatrix = New OnBarcode.Barcode.DataMatrix()
                    dm.DataMode = OnBarcode.Barcode.DataMatrix.DefaultDataMode
                    dm.ProcessTilde = True
                    dm.Data = BarStr
                    dm.ImageFormat = System.Drawing.Imaging.ImageFormat.Jpeg
                    ' The JPEG is written to the day folder created above and named after the
                    ' barcode text.
                    Dim dayDir As String = Path.GetFullPath(Application.StartupPath & "\" & Format(Now, "ddMMyy"))
                    Dim jpgPath As String = Path.GetFullPath(Path.Combine(dayDir, BarStr & ".JPG"))
                    ' A barcode whose text would resolve to a path outside the day folder throws
                    ' here, so no record is saved for it and the message is shown.
                    If Not jpgPath.StartsWith(dayDir.TrimEnd(Path.DirectorySeparatorChar) & Path.DirectorySeparatorChar, StringComparison.OrdinalIgnoreCase) Then
                        Throw New IOException("Invalid barcode file name: " & BarStr)
                    End If
                    ' An earlier file for the same barcode is replaced.
                    If File.Exists(jpgPath) Then
                        File.Delete(jpgPath)
                    End If
                    File.WriteAllBytes(jpgPath, dm.drawBarcodeAsBytes())
                    ' A second symbol with its default image format supplies the bytes stored in
                    ' the record; the JPEG above goes only to disk.
                    Dim dm2 As OnBarcode.Barcode.DataMatrix = New OnBarcode.Barcode.DataMatrix()
                    dm2.DataMode = OnBarcode.Barcode.DataMatrix.DefaultDataMode
                    dm2.ProcessTilde = True
                    dm2.Data = BarStr
                    print1("barcodePic") = dm2.drawBarcodeAsBytes()
                Case "QR"
                    ' create a qr code
                    Dim barcode As OnBarcode.Barcode.QRCode = New OnBarcode.Barcode.QRCode()
                    barcode.DataMode = OnBarcode.Barcode.QRCode.DefaultDataMode
                    barcode.ProcessTilde = True
                    barcode.Data = BarStr
                    print1("barcodePic") = barcode.drawBarcodeAsBytes()
                Case "UPCA"
                    barcode_image.Type = BarcodeType.UPCA
                    ' Only the first 11 characters are passed as data for UPC-A.
                    barcode_image.Data = Mid(BarStr, 1, 11)
                    If Module1.barcode90d = "yes" Then
                        barcode_image.Rotate = Rotate.Rotate90
                    End If
                    barcode_image.TextFont = New Font("Arial", 9, FontStyle.Bold)
                    barcode_image.TextMargin = 4
                    print1("barcodePic") = barcode_image.drawBarcodeAsBytes()
                Case "UPCA-No-Text"
                    barcode_image.Type = BarcodeType.UPCA
                    barcode_image.ShowText = False
                    barcode_image.Data = Mid(BarStr, 1, 11)
                    If Module1.barcode90d = "yes" Then
                        barcode_image.Rotate = Rotate.Rotate90
                    End If
                    print1("barcodePic") = barcode_image.drawBarcodeAsBytes()
            End Select

            ' logo.jpg is preferred for LogoPic, with whdot.jpg as the fallback. If neither file
            ' exists, LogoPic is left unset.
            If File.Exists(Application.StartupPath & "\logo.jpg") Then
                Dim picB() As Byte = File.ReadAllBytes(Application.StartupPath & "\logo.jpg")
                print1("LogoPic") = picB
            ElseIf File.Exists(Application.StartupPath & "\whdot.jpg") Then
                Dim picB() As Byte = File.ReadAllBytes(Application.StartupPath & "\whdot.jpg")
                print1("LogoPic") = picB
            End If

            ' With special fields on, this block replaces LogoPic: field 3 equal to "R" or
            ' starting with "R-" sets sf and uses R.jpg. Any other value uses whdot.jpg, which
            ' replaces logo.jpg when whdot.jpg exists.
            If Module1.SpieceilFields = True Then
                If printArr(3) = "R" Or Mid(printArr(3), 1, 2) = "R-" Then
                    print1("sf") = True

                    If File.Exists(Application.StartupPath & "\R.jpg") Then
                        Dim picB() As Byte = File.ReadAllBytes(Application.StartupPath & "\R.jpg")
                        print1("LogoPic") = picB
                    ElseIf File.Exists(Application.StartupPath & "\whdot.jpg") Then
                        Dim picB() As Byte = File.ReadAllBytes(Application.StartupPath & "\whdot.jpg")
                        print1("LogoPic") = picB
                    End If
                ElseIf File.Exists(Application.StartupPath & "\whdot.jpg") Then
                    Dim picB() As Byte = File.ReadAllBytes(Application.StartupPath & "\whdot.jpg")
                    print1("LogoPic") = picB
                End If
            End If

            ' PIC comes from the file named by Logo2Name, falling back to whdot.jpg when no name
            ' is set or the file is missing; PIC2 below follows the same rule with Logo3Name.
            If Module1.Logo2Name <> "" Then
                If File.Exists(Module1.Logo2Name) Then
                    Dim picB() As Byte = File.ReadAllBytes(Module1.Logo2Name)
                    print1("PIC") = picB
                ElseIf File.Exists(Application.StartupPath & "\whdot.jpg") Then
                    Dim picB() As Byte = File.ReadAllBytes(Application.StartupPath & "\whdot.jpg")
                    print1("PIC") = picB
                End If
            Else
                If File.Exists(Application.StartupPath & "\whdot.jpg") Then
                    Dim picB() As Byte = File.ReadAllBytes(Application.StartupPath & "\whdot.jpg")
                    print1("PIC") = picB
                End If
            End If

            If Module1.Logo3Name <> "" Then
                If File.Exists(Module1.Logo3Name) Then
                    Dim picB() As Byte = File.ReadAllBytes(Module1.Logo3Name)
                    print1("PIC2") = picB
                ElseIf File.Exists(Application.StartupPath & "\whdot.jpg") Then
                    Dim picB() As Byte = File.ReadAllBytes(Application.StartupPath & "\whdot.jpg")
                    print1("PIC2") = picB
                End If
            Else
                If File.Exists(Application.StartupPath & "\whdot.jpg") Then
                    Dim picB() As Byte = File.ReadAllBytes(Application.StartupPath & "\whdot.jpg")
                    print1("PIC2") = picB
                End If
            End If

            Ds.Tables("DataXls").Rows.Add(print1)

            ' Update writes only the row just added, as an insert.
            Da.Update(Ds, "DataXls")
            Db.Close()
        Catch ex As Exception
            ' Close also covers the case where Open itself failed.
            Db.Close()
            CMsgBox("התקלה הבאה אירעה" & vbCrLf & ex.Message)
        End Try
    End Sub
End Module

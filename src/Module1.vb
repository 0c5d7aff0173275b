' Starts the program and prints its labels. Main checks two marker files in the Windows folder and
' may call get_pass, reads Conf.DAT, builds cnString, refreshes NewCopyTmp from new_copy and opens
' the main form. PrintSticks turns query rows into Crystal Reports labels using the layouts in
' jobArr. writexls copies a DataGridView into a new Excel workbook. LoadJobArr and the connection
' setup in Main must run before any printing or data routine uses jobArr or cnString.
Imports System.Data
Imports System.Data.OleDb
Imports System.IO
Imports System.Text

Module Module1

    Public MainForm As frmMainNew

    Public dbPath As String
    Public CustName As String
    ''' <summary>
    ''' LoadJobArr resizes this table; for rows 1 to JobNum it fills column 1 with the layout name
    ''' the user sees and column 2 with the report class name.
    ''' </summary>
    Public jobArr(10, 3) As String
    ''' <summary>
    ''' This is the number of layouts LoadJobArr fills and the upper bound of the lookup loop in the
    ''' second PrintSticks overload.
    ''' </summary>
    Public JobNum As Integer = 7
    Public gm, DeleteXls, SpieceilFields As Boolean
    Public BarcodeSug, barcode90d, Logo2Name, Logo3Name As String
    Sub Main()
        Dim conv1 As String = ""
        Dim fil As IO.StreamReader
        ' get_pass is skipped only when both files exist and the first value in conv1.sys equals
        ' the fixed marker. A mismatch shows a message and then falls through to get_pass, as does
        ' a missing file.
        If FileExists(Environment.GetEnvironmentVariable("windir") & "\dyfs.sys") And FileExists(Environment.GetEnvironmentVariable("windir") & "\conv1.sys") Then
            FileOpen(1, Environment.GetEnvironmentVariable("windir") & "\conv1.sys", OpenMode.Input)
            Input(1, conv1)
            FileClose(1)
            If conv1 <> "_ _jyj_ 8986 ddrt ____ּbjhcj8768r7jh   jyd  _" Then CMsgBox("עותק לא חוקי") Else GoTo nextt

        End If

        ' End stops the whole process, so nothing below runs after a failed get_pass.
        If get_pass() = False Then
            End
        End If
        ' Once get_pass succeeds, dyfs.sys and the marker file are rewritten. The next start then
        ' finds both files and jumps to nextt. Windows file names ignore case, so Conv1.sys here
        ' is the same file read above.
        FileOpen(1, Environment.GetEnvironmentVariable("windir") & "\dyfs.sys", OpenMode.Output)
        WriteLine(1, str_date() & " vk")
        FileClose(1)
        FileOpen(2, Environment.GetEnvironmentVariable("windir") & "\Conv1.sys", OpenMode.Output)
        PrintLine(2, "_ _jyj_ 8986 ddrt ____ּbjhcj8768r7jh   jyd  _")
        FileClose(2)


nextt:
        ' The gb folder is checked and created on every start, before the backup path default
        ' below relies on it.
        If System.IO.Directory.Exists(Application.StartupPath & "\gb") = False Then
            System.IO.Directory.CreateDirectory(Application.StartupPath & "\gb")
        End If


        dbPath = ""
        ' Without Conf.DAT, dbPath stays empty, so the default database in the program folder is
        ' used below.
        If FileExists(Application.StartupPath & "\Conf.DAT") = False Then CMsgBox("חסר קובץ הגדרות") : GoTo next0

        ' Encoding.Default is the system code page, so the values in Conf.DAT must be saved in
        ' that encoding to read back correctly.
        fil = New IO.StreamReader(Application.StartupPath & "\Conf.DAT", System.Text.Encoding.Default)
        Try
            ' The first line of Conf.DAT is the database path; the other settings follow it.
            dbPath = fil.ReadLine
            readConfFile(fil)
            fil.Close()
        Catch ex As Exception
            ' After a read error, dbPath may already hold the first line, and startup continues
            ' with it.
            fil.Close()
            CMsgBox("תקלה בקריאת קובץ הגדרות")
        End Try
next0:
        ' Backups go to the gb folder made above unless the settings name another.
        If gbpath = "" Then gbpath = Application.StartupPath & "\gb"
        ' jobArr is filled before any form can call PrintSticks.
        LoadJobArr()
        Try
            If dbPath = "" Then
                dbPath = My.Application.Info.DirectoryPath & "\ValrebexBooks.mdb"
            End If
            ' dbPath is kept as the folder and dbFileName as the file, as frmEditConf and the backups read them.
            dbFileName = Mid(dbPath, InStrRev(dbPath, "\") + 1) : dbPath = Left(dbPath, Math.Max(InStrRev(dbPath, "\") - 1, 0))

            ' Every OleDb routine in this module connects through this string, so it must be built
            ' before UpdateNewCopyTbl runs.
            cnString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & dbPath & "\" & dbFileName & ";Jet OLEDB:Database Password=<DB_PASSWORD>;Persist Security Info=False"
            GetPrgConf()
            LoadLblConf()
            UpdateNewCopyTbl()
            MainForm = New frmMainNew
            ' The menu handler is called directly, and End runs as soon as it returns, so the
            ' program ends when that call returns.
            MainForm.MenuDataData_Click(MainForm.MenuDataData, New System.EventArgs)
            End
        Catch ex As Exception
            CMsgBox("התקלה הבאה אירעה" & vbCrLf & ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Rebuilds NewCopyTmp by deleting all its rows and then passing each row of new_copy to
    ''' InsertNewRow. If the database file is missing, it returns without any message.
    ''' </summary>
    Public Sub UpdateNewCopyTbl()
        Dim sqlq As String
        Dim dad As OleDbDataAdapter
        Dim det(10) As String

        'update Copy
        If FileExists(dbPath & "\" & dbFileName) = False Then
            Exit Sub
        End If
        Try
            ExecuteData("delete from NewCopyTmp", "")
            sqlq = "SELECT * FROM new_copy"

            dad = New OleDbDataAdapter(sqlq, cnString)
            Dim ds As New DataSet

            dad.Fill(ds)

            Dim dt1 As DataTable = ds.Tables(0)
            If ds.Tables(0).Rows.Count = 0 Then
                Exit Sub
            End If

            ' Column j of new_copy goes into det(j + 1), so det(1) to det(7) hold its first seven
            ' columns. InsertNewRow never reads det(4), so the fourth column is not copied. A
            ' table with fewer than seven columns throws, and the catch shows the error.
            For i = 0 To dt1.Rows.Count - 1
                For j = 0 To 6
                    det(j + 1) = dt1.Rows(i).Item(j).ToString
                Next
                InsertNewRow(det)

            Next

            dad.Dispose()

        Catch ex As Exception
            CMsgBox("התקלה הבאה אירעה" & vbCrLf & ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Each call opens its own connection and fills NewCopyTmp, so the table has its schema for
    ''' NewRow. The OleDbCommandBuilder then supplies the INSERT that Update runs for the one added
    ''' row.
    ''' </summary>
    Public Sub InsertNewRow(ByVal det() As String)
        Dim cn As New OleDbConnection
        Try
            Dim ds As DataSet = New DataSet
            cn.ConnectionString = cnString
            cn.Open()
            Dim sql As String = "select * from NewCopyTmp"
            Dim ada As OleDbDataAdapter

            ada = New OleDbDataAdapter(sql, cn)
            ada.Fill(ds, "NewCopyTmp")
            Dim cmdb As New OleDbCommandBuilder(ada)
            Dim row As DataRow = ds.Tables("NewCopyTmp").NewRow
            row.Item("first_num") = det(1)
            row.Item("second_num") = det(2)
            row.Item("united_num") = det(3)

            row.Item("barcode") = det(5)
            row.Item("name") = det(6)
            row.Item("subject") = det(7)

            ' The barcode image is drawn as CODE39EX from det(5) without text, and its bytes are
            ' stored in BarcodePic for the label reports.
            Dim bBar As OnBarcode.Barcode.Linear = New OnBarcode.Barcode.Linear
            bBar.Type = OnBarcode.Barcode.BarcodeType.CODE39EX
            bBar.Data = det(5)
            bBar.X = 1
            bBar.Y = 25
            bBar.ShowText = False

            row.Item("BarcodePic") = bBar.drawBarcodeAsBytes

            Dim ByLogImg() As Byte
            ' logo.jpg is used first and whdot.jpg second. If neither exists, LogoPic is left
            ' unset.
            If File.Exists(Application.StartupPath & "\logo.jpg") Then
                ByLogImg = File.ReadAllBytes(Application.StartupPath & "\logo.jpg")
                row.Item("LogoPic") = ByLogImg
            ElseIf File.Exists(Application.StartupPath & "\whdot.jpg") Then
                ByLogImg = File.ReadAllBytes(Application.StartupPath & "\whdot.jpg")
                row.Item("LogoPic") = ByLogImg
            End If

            ds.Tables("NewCopyTmp").Rows.Add(row)
            ada.Update(ds, "NewCopyTmp")
            cn.Close()
        Catch ex As Exception
            cn.Close()
            CMsgBox("התקלה הבאה אירעה" & vbCrLf & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Exports the visible columns of the grid to a new workbook in the program folder. sender is
    ''' late-bound and must expose Text and Label1, which become the title cells. With firstCol
    ''' False, grid column 0 is left out.
    ''' </summary>
    Public Sub writexls(ByRef DataGridView1 As DataGridView, ByVal sender As Object, ByVal firstCol As Boolean, Optional ByVal a As Integer = 0, Optional ByVal b As Integer = 0, Optional ByVal c As Integer = 0)
        Dim time As Integer
        Dim titr As String
        Dim shlast As Long

        If DataGridView1.Rows.Count = 0 Then CMsgBox("אין שורות ליצוא") : Exit Sub
        Try
            titr = Application.StartupPath & "\Data_" & Format(Now, "dd_MM_yy") & ".xls"

            ' Names are tried in order: Data_dd_MM_yy.xls, then _1 to _100. For example, if the
            ' base name and _1 exist, _2 is used. If all 100 exist, the loop leaves time at 101
            ' and the base file is deleted so its name can be reused. If the base name is free,
            ' time stays 0 and the check below is false.
            If FileExists(titr) Then
                For time = 1 To 100
                    titr = Application.StartupPath & "\Data_" & Format(Now, "dd_MM_yy") & "_" & time & ".xls"
                    If FileExists(titr) = False Then Exit For

                Next
            End If
            If time = 101 Then
                Dim fil As String

                fil = Application.StartupPath & "\Data_" & Format(Now, "dd_MM_yy") & ".xls"
                Kill(fil)
                titr = Application.StartupPath & "\Data_" & Format(Now, "dd_MM_yy") & ".xls"

            End If


            Dim xlApp As Microsoft.Office.Interop.Excel.Application
            Dim xlworkbook As Microsoft.Office.Interop.Excel.Workbook
            Dim xlworkbooks As Microsoft.Office.Interop.Excel.Workbooks
            Dim xlworksheet As Microsoft.Office.Interop.Excel.Worksheet

            Dim i As Integer
            Dim j As Short
            Dim j1 As Short

            Dim hiddencol As Integer
            Dim left As Integer


            xlApp = New Microsoft.Office.Interop.Excel.ApplicationClass()

            If xlApp Is Nothing Then

                CMsgBox("תקלה בטעינת Excel.exe")

                Exit Sub

            End If
            ' Excel is shown and left open after the save, so the user sees the finished sheet.
            xlApp.Visible = True

            xlworkbooks = xlApp.Workbooks
            xlworkbook = xlworkbooks.Add
            xlworksheet = xlworkbook.Sheets(1)


            'EXCEL

            xlworksheet.Cells(1, 1) = sender.Text
            xlworksheet.Cells(1, 1).Font.Bold = True
            xlworksheet.Cells(1, 1).Font.Size = 12

            xlworksheet.Cells(3, 1) = sender.Label1.Text
            xlworksheet.Cells(3, 1).Font.Bold = True
            xlworksheet.Cells(3, 1).Font.Size = 11


            i = 0
            hiddencol = 0

            j1 = 0
            ' Grid column j is written to sheet column j + 1 - j1. Hidden columns still use up
            ' their index, so they leave empty sheet columns rather than shifting the later ones
            ' left.
            If firstCol = False Then
                j1 = 1
            End If

            For j = j1 To DataGridView1.Columns.Count - 1
                If DataGridView1.Columns(j).Visible Then
                    xlworksheet.Cells(5, j + 1 - j1) = DataGridView1.Columns(j).HeaderText

                    xlworksheet.Cells(5, j + 1 - j1).Font.Size = 11
                    xlworksheet.Cells(5, j + 1 - j1).Font.Bold = True
                    xlworksheet.Columns(j + 1 - j1).ColumnWidth = 15


                    xlworksheet.Columns(j + 1 - j1).HorizontalAlignment = Microsoft.Office.Interop.Excel.Constants.xlRight

                Else
                    hiddencol += 1
                End If
            Next


            ' After the loop, j equals Columns.Count. With 5 columns, firstCol True and 1 hidden,
            ' this reads the left edge of sheet column 5, which is where the header lines end.
            left = xlworksheet.Cells(6, j + 1 - j1 - hiddencol).Left


            xlworksheet.Shapes.AddLine(0, xlworksheet.Cells(6, 1).Top, left, xlworksheet.Cells(6, 1).Top).Select()
            xlApp.Selection.ShapeRange.Line.Weight = 1


            shlast = 6

            For i = 0 To DataGridView1.Rows.Count - 1
                For j = j1 To DataGridView1.Columns.Count - 1

                    If DataGridView1.Columns(j).Visible Then xlworksheet.Cells(shlast, j + 1 - j1) = DataGridView1.Rows(i).Cells(j).Value
                Next j
                shlast += 1

                ' Every 34th sheet row only moves the selection four rows down; nothing is
                ' written.
                If shlast Mod 34 = 0 Then
                    xlworksheet.Range("A" & shlast + 4).Select()

                End If
            Next
            shlast += 1
            ' Data starts at row 6, so N rows leave shlast at 6 + N, and the increment makes it 7
            ' + N. For example, 10 rows put a total of 10 in row 17.
            xlworksheet.Cells(shlast, 1) = "סה""כ שורות " & shlast - 7

            xlworksheet.Cells(shlast, 1).Font.Bold = True
            xlworksheet.Cells(shlast, 1).Font.Size = 11
            shlast += 1
            xlworksheet.Shapes.AddLine(0, xlworksheet.Cells(shlast, 1).Top, left, xlworksheet.Cells(shlast, 1).Top).Select()
            xlApp.Selection.ShapeRange.Line.Weight = 1


            xlworksheet.Cells(shlast + 1, 1) = "הופק ע""י ""מערכת ניהול הזמנות"" חברת דוגמה בע""מ " & " " & "טלפון: 000-0000000"
            xlworksheet.Cells(shlast + 1, 1).Font.Bold = True
            ' i equals Rows.Count here, so the selection lands on column A, Rows.Count + 4.
            xlworksheet.Range("A" & i + 4).Select()

            xlworkbook.SaveAs(titr)

            DataGridView1.Focus()
            IMsgBox("הפעולה הסתיימה")

        Catch ex As Exception
            CMsgBox("התקלה הבאה אירעה" & vbCrLf & ex.Message)
        End Try


    End Sub

    ''' <summary>
    ''' getdet(0) is cleared first, so if frmChosseJob returns OK without setting a layout name,
    ''' nothing is printed. The chosen name is matched against jobArr column 1, and any other name
    ''' falls back to the 410 stamp layout.
    ''' </summary>
    Public Sub PrintSticks(ByVal sql As String)
        Try
            Dim dad As New OleDbDataAdapter(sql, cnString)
            Dim ds As New DataSet
            dad.Fill(ds, "SeeNewCopy")

            If ds.Tables(0).Rows.Count <= 0 Then
                CMsgBox("לא נמצאו שורות להדפסה")
                dad.Dispose()
                ds.Dispose()

                Exit Sub
            End If


            getdet(0) = ""
            Dim frmJob As frmChosseJob = New frmChosseJob
            frmJob.todo = "get"
            frmJob.filllist()
            Dim dialogres As DialogResult = frmJob.ShowDialog


            If dialogres = Windows.Forms.DialogResult.OK Then ' call form
                If getdet(0) <> "" Then
                    Dim obj As Object


                    Select Case getdet(0)

                        Case jobArr(1, 1)
                            obj = New Label_TAVIT_410_stamp
                        Case jobArr(2, 1)
                            obj = New Label_TAVIT_10
                        Case jobArr(3, 1)
                            obj = New Label_TAVIT_10_1
                        Case jobArr(4, 1)
                            obj = New Label_TAVIT_410
                        Case jobArr(5, 1)
                            obj = New Label_TAVIT_70_38
                        Case jobArr(6, 1)
                            obj = New Label_TAVIT_70_38_3_in_1
                        Case jobArr(7, 1)
                            obj = New Label_TAVIT_10_stamp
                        Case Else

                            obj = New Label_TAVIT_410_stamp


                    End Select
                    ' obj is late-bound, so SetDataSource and the viewer binding work for any of
                    ' the label classes.
                    obj.SetDataSource(ds.Tables(0))
                    Dim frm As New frmCRViewer
                    frm.CrystalReportViewer1.ReportSource = obj
                    frm.CrystalReportViewer1.Refresh()

                    frm.CrystalReportViewer1.ShowRefreshButton = False
                    frm.CrystalReportViewer1.ShowGroupTreeButton = False
                    frm.CrystalReportViewer1.DisplayGroupTree = False
                    frm.ShowDialog()

                    dad.Dispose()
                    ds.Dispose()
                End If


            Else
                MyFlashBox("הפעולה בוטלה", 1000)

                Exit Sub

            End If
        Catch ex As Exception
            CMsgBox("התקלה הבאה אירעה" & vbCrLf & ex.Message)

        End Try
    End Sub


    ''' <summary>
    ''' Prints the rows of sql with the report rpt, else DefaultJob, else the one picked in
    ''' frmChosseJobRDP (a layout of jobArr or a Personal file, with its quantity); qty copies.
    ''' </summary>
    Public Sub PrintSticks(ByVal sql As String, ByVal qty As Integer, ByVal tbl As String, ByVal showQty As Boolean, ByVal rpt As String)
        Try
            Dim dad As New OleDbDataAdapter(sql, cnString)
            Dim ds As New DataSet
            dad.Fill(ds, tbl)
            If ds.Tables(0).Rows.Count <= 0 Then
                CMsgBox("לא נמצאו שורות להדפסה")
                Exit Sub
            End If
            ' getdet carries the layout name, an empty slot and the quantity to frmChosseJobRDP,
            ' which may overwrite them. The dialog opens only when neither rpt nor DefaultJob
            ' names a layout.
            getdet(0) = rpt
            getdet(1) = ""
            getdet(2) = qty
            If getdet(0) = "" Then getdet(0) = DefaultJob
            If getdet(0) = "" Then
                Dim frmJob As New frmChosseJobRDP
                frmJob.todo = "get"
                frmJob.showQty = showQty
                frmJob.filllist()
                frmJob.Qty.Text = qty
                If frmJob.ShowDialog() <> DialogResult.OK Then
                    MyFlashBox("הפעולה בוטלה", 1000)
                    Exit Sub
                End If
            End If
            Dim obj As Object = Nothing
            ' A value matches either the display name or the class name. The class is looked up as
            ' Tavit64 plus that name, so a column 2 entry that names no such type makes
            ' CreateInstance throw, and the catch reports it.
            For n As Integer = 1 To JobNum
                If getdet(0) = jobArr(n, 1) Or getdet(0) = jobArr(n, 2) Then obj = Activator.CreateInstance(Type.GetType("Tavit64." & jobArr(n, 2)))
            Next
            ' A value that matches no layout is treated as a report file name inside the Personal
            ' folder.
            If obj Is Nothing Then
                Dim rptPath As String = Application.StartupPath & "\Personal\" & getdet(0)
                If Not File.Exists(rptPath) Then
                    CMsgBox("לא ניתן לטעון את הקובץ" & vbCrLf & rptPath)
                    Exit Sub
                End If
                obj = New CrystalDecisions.CrystalReports.Engine.ReportDocument
                obj.Load(rptPath)
            End If
            obj.SetDataSource(ds.Tables(0))
            ' With AutoPrint on, getdet(2) collated copies of all pages are sent to printerName,
            ' or to the printer chosen in the dialog when one is asked for. Cancelling that dialog
            ' returns without any message.
            If AutoPrint Then
                obj.PrintOptions.PrinterName = printerName
                If GetPrinterBeforFormat Then
                    Dim pd As New PrintDialog
                    If pd.ShowDialog() <> DialogResult.OK Then Exit Sub
                    obj.PrintOptions.PrinterName = pd.PrinterSettings.PrinterName
                End If
                obj.PrintToPrinter(CInt(getdet(2)), True, 0, 0)
            Else
                ' The viewer path ignores the quantity; copies are chosen in the viewer itself.
                Dim frm As New frmCRViewer
                frm.CrystalReportViewer1.ReportSource = obj
                frm.ShowDialog()
            End If
        Catch ex As Exception
            CMsgBox("התקלה הבאה אירעה" & vbCrLf & ex.Message)
        End Try
    End Sub

    Public Sub LoadJobArr()
        ' ReDim without Preserve clears the table before rows 1 to 7 are refilled. Each column 2
        ' value must be a report class name in Tavit64, or PrintSticks cannot create it.
        ReDim jobArr(JobNum + 1, 3)

        jobArr(1, 1) = "תוית 410 - כולל חותמת"
        jobArr(1, 2) = "Label_TAVIT_410_stamp"

        jobArr(2, 1) = "תוית 10"
        jobArr(2, 2) = "Label_TAVIT_10"

        jobArr(3, 1) = "תוית 10 עיגול"
        jobArr(3, 2) = "Label_TAVIT_10_1"

        jobArr(4, 1) = "תוית 410"
        jobArr(4, 2) = "Label_TAVIT_410"

        jobArr(5, 1) = "תוית 70-38"
        jobArr(5, 2) = "Label_TAVIT_70_38"

        jobArr(6, 1) = "תוית 70-38 - 2 מדבקת ספר ואחת גב"
        jobArr(6, 2) = "Label_TAVIT_70_38_3_in_1"

        jobArr(7, 1) = "תוית 10 חותמת"
        jobArr(7, 2) = "Label_TAVIT_10_stamp"

    End Sub



End Module

''' <summary>
''' A grid form that runs a stored query, shows its rows, and lets the user act on them. DataBind1
''' keeps the last query text in lastSqlStr. Refresh, add, the marking handlers, delete and form
''' activation all re-run that query, so the grid follows changes to the DataXls table. A
''' double-click on a row either returns its first cell through the shared getdet(0) and y_n or
''' opens a detail form in a new main-window tab, depending on GridAction. The marking handlers and
''' delete take their input from frmInputBox through y_n and getdet(0), so y_n is cleared before
''' each prompt.
''' </summary>
Friend Class FrmDataGet
    Dim lastSqlStr As String
    Public OrgLblHead As String
    Public lastlblHead As String
    Public Sub SetLbl()
        ' The loop assumes the grid has columns named f1 through f10. A missing name returns
        ' Nothing from Columns and throws on HeaderText. Each header's designer text is passed
        ' through Getlbl and replaced by the result.
        For i As Integer = 1 To 10
            DataGridView1.Columns("f" & i).HeaderText = Getlbl(DataGridView1.Columns("f" & i).HeaderText)
        Next
    End Sub
    Public GridAction As CellDoubleClickAction
    Private Sub FrmData_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' An empty lastSqlStr means nothing has bound yet or the last bind failed, since DataBind1
        ' clears it on error. This keeps a failing query from re-running every time the form gains
        ' focus.
        If lastSqlStr <> "" Then cmdRefresh_Click(Me, e)
    End Sub

    Private Sub FrmData_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape
                Me.Close()
        End Select
    End Sub
    Private Sub FrmData_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        SetLbl()
    End Sub

    Public Sub DataBind1(ByVal str As String)
        Try
            ' The query is stored before it runs, so the catch block must clear it again to keep a
            ' failed query from being retried.
            lastSqlStr = str
            Dim dataAdapter As New OleDb.OleDbDataAdapter(str, cnString)

            Dim ds As New DataSet()
            dataAdapter.Fill(ds)

            Dim dt As DataTable = ds.Tables(0)
            Dim bs As New BindingSource()
            bs.DataSource = dt
            BindingNavigator1.BindingSource = bs
            ' Auto-generation is off, so only the designer's columns appear and the f1 to f10
            ' headers set in SetLbl stay in place.
            DataGridView1.AutoGenerateColumns = False
            DataGridView1.DataSource = bs
        Catch ex As Exception
            ' The cursor is reset here in case a caller showed a wait cursor before binding.
            lastSqlStr = ""
            Me.Cursor = System.Windows.Forms.Cursors.Default
            CMsgBox("התקלה הבאה אירעה" & vbCrLf & ex.Message)
        End Try
    End Sub

    Private Sub cmdClose_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub
    Sub DataGridView_CellDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellDoubleClick
        ' A double-click on a header picks no row.
        If e.RowIndex < 0 Then Exit Sub
        Try
            ' In GetRec mode, the first cell of the current row goes into getdet(0) and y_n
            ' becomes "get" before the form closes, so those shared values carry the choice out.
            If GridAction = CellDoubleClickAction.GetRec Then
                getdet(0) = DataGridView1.CurrentRow.Cells(0).Value
                y_n = "get"
                Me.Close()
            Else
                Dim frm As New frmSeeData
                ' The detail form is filled from the first cell before the tab is created, because
                ' the tab title is read from its Barcode1 text.
                frm.databind(DataGridView1.CurrentRow.Cells(0).Value)
                frm.tabCtrl = MainForm.TabControl1

                Dim newTab As New TabPage
                newTab.Parent = MainForm.TabControl1
                newTab.Text = frm.Barcode1.Text
                newTab.Show()
                frm.tabPag = newTab
                frm.Show()
            End If
        Catch ex As Exception
            Me.Cursor = System.Windows.Forms.Cursors.Default
            CMsgBox("התקלה הבאה אירעה" & vbCrLf & ex.Message)
        End Try

    End Sub

    Sub paintCells()
    End Sub
    Private Sub DataGridView1_Sorted(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.Sorted
        paintCells()
    End Sub

    Private Sub cmdXLS_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdXLS.Click
        writexls(DataGridView1, Me, True, 0, 0, 0)
        Me.Focus()
    End Sub

    Private Sub cmdRefresh_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdRefresh.Click
        ' Re-running the stored query also resets the heading to OrgLblHead.
        DataBind1(lastSqlStr)
        Me.Label1.Text = OrgLblHead
    End Sub

    Private Sub cmdAdd_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdAdd.Click
        Try
            Dim frm As New frmAddData
            frm.ShowDialog()
            ' This runs only after the modal add dialog closes, so a newly added row shows at
            ' once.
            DataBind1(lastSqlStr)
            Me.Label1.Text = OrgLblHead
        Catch ex As Exception
            CMsgBox("התקלה הבאה אירעה" & vbCrLf & ex.Message)
        End Try
    End Sub

    Sub cmdPrint_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPrint.Click
        Try
            ' Printing uses the current query text, so it covers the rows in the grid, not just
            ' the selected one.
            PrintSticks(lastSqlStr, DefaultQty, "SeeDataXls", True, "")
        Catch ex As Exception
            CMsgBox("התקלה הבאה אירעה" & vbCrLf & ex.Message)
        End Try
    End Sub

    Private Sub cmdF7_Click(ByVal sender As Object, ByVal e As EventArgs)

        If MsgBox("לסמן " & DataGridView1.RowCount & " שרות בסימון1?", vbYesNo Or vbQuestion Or vbMsgBoxRight Or vbMsgBoxRtlReading, "ביטול") = vbYes Then
            y_n = ""
            Dim frm As New frmInputBox
            frm.Label1.Text = "הקש ערך לשדה סימון1"
            frm.ShowDialog()
            ' Continuing needs getdet(0) to be "yes"; the value typed into the input box comes
            ' back in y_n and is written into f7.
            If getdet(0) = "yes" Then
                ' The update reuses the grid query's filter. For "select * from DataXls where
                ' f1='a' order by f2", whr becomes "where f1='a' ". With no "where" found, every
                ' row of DataXls is updated.
                Dim n As Integer = InStr(lastSqlStr, "where")
                If n <= 0 Then
                    Dim sqlStr As String = "update DataXls Set f7='" & Replace(y_n, "'", "''") & "'"
                    ExecuteData(sqlStr, "")
                    DataBind1(lastSqlStr)
                    Me.Label1.Text = OrgLblHead
                Else
                    ' Up to 1000 characters are taken, starting at "where". Cutting at "order"
                    ' then drops the sort clause, which an update statement does not accept.
                    Dim whr As String = Mid(lastSqlStr, n, 1000)
                    n = InStr(whr, "order")
                    If n > 0 Then whr = Mid(whr, 1, n - 1)
                    Dim sqlStr As String = "update DataXls Set f7='" & Replace(y_n, "'", "''") & "' " & whr
                    ExecuteData(sqlStr, "")
                    DataBind1(lastSqlStr)
                    Me.Label1.Text = OrgLblHead
                End If
            Else
                IMsgBox("הפעולה בוטלה")
            End If
        End If


    End Sub


    Private Sub cmdF8_Click(ByVal sender As Object, ByVal e As EventArgs)

        If MsgBox("לסמן " & DataGridView1.RowCount & " שרות בסימון2?", vbYesNo Or vbQuestion Or vbMsgBoxRight Or vbMsgBoxRtlReading, "ביטול") = vbYes Then
            y_n = ""
            Dim frm As New frmInputBox
            frm.Label1.Text = "הקש ערך לשדה סימון2"
            frm.ShowDialog()
            ' This handler does the same as the f7 one, but writes the typed value into f8.
            If getdet(0) = "yes" Then
                Dim n As Integer = InStr(lastSqlStr, "where")
                If n <= 0 Then
                    Dim sqlStr As String = "update DataXls Set f8='" & Replace(y_n, "'", "''") & "'"
                    ExecuteData(sqlStr, "")
                    DataBind1(lastSqlStr)
                    Me.Label1.Text = OrgLblHead
                Else
                    Dim whr As String = Mid(lastSqlStr, n, 1000)
                    n = InStr(whr, "order")
                    If n > 0 Then whr = Mid(whr, 1, n - 1)
                    Dim sqlStr As String = "update DataXls Set f8='" & Replace(y_n, "'", "''") & "' " & whr
                    ExecuteData(sqlStr, "")
                    DataBind1(lastSqlStr)
                    Me.Label1.Text = OrgLblHead
                End If
            Else
                IMsgBox("הפעולה בוטלה")
            End If
        End If

    End Sub

    Private Sub cmdDelete_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdDelete.Click
        Try
            If MsgBox("למחוק את כל השורות?", vbYesNo Or vbQuestion Or vbMsgBoxRight Or vbMsgBoxRtlReading, "מחיקה") = vbYes Then
                y_n = ""
                Dim frm As New frmInputBox
                frm.Label1.Text = "הקש 1234 לאישור"
                frm.ShowDialog()
                ' The delete goes ahead only when the typed confirmation is exactly 1234; any
                ' other value cancels it.
                If y_n = "1234" Then
                    Dim bkDbPath As String
                    ' A timestamped full copy of the database is made first.
                    bkDbPath = gbpath & "\data" & Format(Now, "ddMMyyyyHHmmss") & ".mdb"
                    FileCopy(dbPath & "\" & dbFileName, bkDbPath)

                    ' A second, monthly backup follows. If backup_MM_yyyy.mdb already exists, a
                    ' ddMMyyHHmmss stamp is added to the name so it does not overwrite the earlier
                    ' copy.
                    Dim fileName As String = gbpath & "\backup_" & Format(Now(), "MM_yyyy") & ".mdb"
                    If IO.File.Exists(fileName) Then
                        fileName = gbpath & "\backup_" & Format(Now(), "MM_yyyy") & Format(Now, "ddMMyyHHmmss") & ".mdb"
                    End If

                    IO.File.Copy(dbPath & "\" & dbFileName, fileName)
                    ' The delete runs only if the monthly backup file can be found afterward.
                    If IO.File.Exists(fileName) = False Then
                        CMsgBox("תקלה במחיקה" & vbCrLf & "אנא פנה לחברת דוגמה")
                        Exit Sub
                    End If

                    Dim sqlStr As String = "delete * from DataXls"

                    ExecuteData(sqlStr, "")

                    ' Refreshing re-runs the stored query, so the grid shows the table is now
                    ' empty.
                    cmdRefresh_Click(Me, eventArgs)
                    IMsgBox("הפעולה הסתיימה")
                Else
                    CMsgBox("הפעולה בוטלה")
                End If
            End If
        Catch ex As Exception
            CMsgBox("התקלה הבאה אירעה" & vbCrLf & ex.Message)
        End Try
    End Sub
End Class

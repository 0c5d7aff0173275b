' Shows one DataXls record, chosen by LineID, as an MDI child form that has its own tab page in a
' shared tab control, and offers print, QR, edit, delete and copy actions on that record. The tab
' page and tab control are public fields that must be assigned before the form is activated or
' closed, because both events use them without checks. Activation selects the form's tab and
' reloads the record, so changes made in the edit dialog or elsewhere show up when the user
' returns. Closing disposes the tab page and hides the tab control once no pages are left.
Imports System.Data.OleDb
Public Class frmSeeData
    Public tabCtrl As TabControl
    Public tabPag As TabPage
    ''' <summary>
    ''' Swaps the designer placeholder captions for the ones from Getlbl. Only ln1 to ln12 are
    ''' mapped; the captions for fields 13 and 14 keep their designer text.
    ''' </summary>
    Public Sub SetLbl()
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
    ''' Disposing the page removes it from the tab control, so HasChildren turns false only after
    ''' the last open record form has closed.
    ''' </summary>
    Public Sub tabPagDispose()
        tabPag.Dispose()
        If Not tabCtrl.HasChildren Then
            tabCtrl.Visible = False
        End If
    End Sub
    Private Sub frmSeeData_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        tabCtrl.SelectedTab = tabPag
        If Not tabCtrl.Visible Then
            tabCtrl.Visible = True
        End If
        ' An empty LineID means no record has been bound yet, and the form is left unchanged;
        ' otherwise the fields are refreshed from the database.
        If LineID.Text <> "" Then
            databind(LineID.Text)
        End If
    End Sub
    Private Sub frmSeeData_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        tabPagDispose()
    End Sub
    Private Sub frmSeeData_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        SetLbl()
        ' The QR button depends on the global Has2D flag, which is read only once, when the form
        ' loads.
        cmdQR.Enabled = Has2D
        Me.MdiParent = MainForm
        Me.Top = 25

        cmdClose.Focus()
    End Sub

    ''' <summary>
    ''' CLng throws on a non-numeric Num, and the Catch turns that into a message box. If no row
    ''' matches, a message is shown and every field keeps its previous text. Only the first matching
    ''' row is used.
    ''' </summary>
    Public Sub databind(ByVal Num As String)
        Try
            Dim SQLString As String = "select * from DataXls where LineID=?"

            Dim adp As OleDbDataAdapter = New OleDbDataAdapter(SQLString, cnString)
            ' OleDb binds parameters by position, so this value fills the single ? placeholder;
            ' the name is only a label.
            adp.SelectCommand.Parameters.AddWithValue("@LineID", CLng(Num))
            Dim ds As DataSet = New DataSet
            adp.Fill(ds)

            If ds.Tables(0).Rows.Count = 0 Then
                CMsgBox("תקלה באיתור רשומה")
                adp.Dispose()
                Exit Sub
            End If
            Dim tbl As DataTable = ds.Tables(0)

            f1.Text = tbl.Rows(0).Item("f1").ToString()
            f2.Text = tbl.Rows(0).Item("f2").ToString()
            f3.Text = tbl.Rows(0).Item("f3").ToString()
            f4.Text = tbl.Rows(0).Item("f4").ToString()
            Barcode1.Text = tbl.Rows(0).Item("Barcode1").ToString()
            f5.Text = tbl.Rows(0).Item("f5").ToString()
            f6.Text = tbl.Rows(0).Item("f6").ToString()
            f7.Text = tbl.Rows(0).Item("f7").ToString()
            f8.Text = tbl.Rows(0).Item("f8").ToString()
            f9.Text = tbl.Rows(0).Item("f9").ToString()
            f10.Text = tbl.Rows(0).Item("f10").ToString()
            f11.Text = tbl.Rows(0).Item("f11").ToString()
            f12.Text = tbl.Rows(0).Item("f12").ToString()
            f13.Text = tbl.Rows(0).Item("f13").ToString()
            f14.Text = tbl.Rows(0).Item("f14").ToString()
            LineID.Text = tbl.Rows(0).Item("LineID").ToString()
            adp.Dispose()

        Catch ex As System.Exception
            CMsgBox("התקלה הבאה אירעה" & vbCrLf & ex.Message)
        End Try
    End Sub

    Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub
    Sub cmdPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrint.Click
        Try
            Dim DefaultQty As Long = 1
            ' The quantity comes from f7 only when gm is set and f7 is numeric; otherwise one
            ' label is printed. For example, f7 = "1500" goes on to the confirmation, while "800"
            ' prints at once.
            If (gm) Then
                If IsNumeric(f7.Text) Then
                    DefaultQty = f7.Text
                End If
            End If
            If DefaultQty > 1000 Then
                ' The empty Yes branch falls through to printing; only No cancels.
                If MsgBox("להדפיס " & DefaultQty & " מדבקות?", MsgBoxStyle.Question + vbYesNo + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "יעף") = vbYes Then
                Else
                    Exit Sub
                End If
            End If
            PrintSticks("select * from SeeDataXls where LineID=" & LineID.Text, DefaultQty, "SeeDataXls", True, "")
        Catch ex As System.Exception
            CMsgBox("התקלה הבאה אירעה" & vbCrLf & ex.Message)
        End Try
    End Sub
   
    Private Sub cmdUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdUpdate.Click
        Try
            Dim FRM As frmEditDataRecXls = New frmEditDataRecXls
            FRM.LineID = LineID.Text
            FRM.databind()
            ' ShowDialog blocks until the edit form closes, so the rebind that follows shows any
            ' saved changes.
            FRM.ShowDialog()
            databind(LineID.Text)
        Catch ex As System.Exception
            Me.Cursor = Cursors.Default
            CMsgBox("התקלה הבאה אירעה" & vbCrLf & ex.Message)
        End Try
    End Sub

    Private Sub cmdDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDelete.Click
        If MsgBox("למחוק?", MsgBoxStyle.Question + vbYesNo + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "יעף") = vbYes Then
            ' After the delete, closing the form also disposes its tab page through FormClosing.
            Dim SQLString As String = "delete * from  DataXls where LineID=" & LineID.Text
            ExecuteData(SQLString, "")
            Me.Close()
        End If
    End Sub

    Private Sub cmCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmCopy.Click
        ' Slots 1 to 14 receive f1 to f14; Barcode1 and LineID are not copied.
        getdet(1) = f1.Text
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
    End Sub

    Private Sub cmdPrintJobs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrintJobs.Click
        Try
            Dim adp As OleDbDataAdapter = New OleDbDataAdapter("select * from rpt", cnString)
            Dim ds As DataSet = New DataSet
            adp.Fill(ds)
            ' Each rpt row triggers one print of the same record, with the row's name column as
            ' the last argument. An empty rpt table shows a settings message and prints nothing.
            If ds.Tables(0).Rows.Count > 0 Then
                Dim i As Integer
                For i = 1 To ds.Tables(0).Rows.Count
                    ' DefaultQty here is not the local variable of cmdPrint_Click, so the quantity
                    ' from f7 does not apply to this path.
                    PrintSticks("select * from SeeDataXls where LineID=" & LineID.Text, DefaultQty, "SeeDataXls", True, ds.Tables(0).Rows(i - 1)("name").ToString)
                Next
                ds.Dispose()
                adp.Dispose()
            Else
                CMsgBox("בדוק הגדרות")
                ds.Dispose()
                adp.Dispose()
            End If

        Catch ex As System.Exception
            CMsgBox("התקלה הבאה אירעה" & vbCrLf & ex.Message)
        End Try
    End Sub

    Private Sub cmdQR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdQR.Click
        Try
            ' Barcode1 always starts the payload, and f2 to f4 are appended on new lines only when
            ' they are non-empty. For example, Barcode1 "A", f2 "", f3 "B" and f4 "" give "A" +
            ' CRLF + "B".
            Dim qrdata As String = Barcode1.Text
            If f2.Text <> "" Then
                qrdata = qrdata & vbCrLf & f2.Text
            End If
            If f3.Text <> "" Then
                qrdata = qrdata & vbCrLf & f3.Text
            End If
            If f4.Text <> "" Then
                qrdata = qrdata & vbCrLf & f4.Text
            End If
            MakeOneQR(qrdata, True, Barcode1.Text)
            Me.Close()
        Catch ex As System.Exception
            Me.Cursor = Cursors.Arrow
            CMsgBox("התקלה הבאה אירעה" & vbCrLf & ex.Message)
        End Try
    End Sub

End Class

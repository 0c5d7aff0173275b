' A dialog that adds a row with two column values to a table that the caller names, after checking
' that the first value isn't already there. The caller sets tblName, filed1 and filed2, and may
' set FrmCnString; if it is empty it falls back to Share_Module.cnString. OK runs two steps in
' order: a lookup on filed1 that stops on a match or an error, then an insert through a data
' adapter and command builder. After the insert a brief message shows and the form closes. Enter
' moves focus from f1 to f2 and then to OK.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports System.Data
Imports System.Data.OleDb
Imports System.Resources

Public Class frmAddRecTwoF

    Public tblName, filed1 As String
    Public filed2 As String
    Public Isnum As Boolean = True
    Public FrmCnString As String

    Private Sub frmAddItem_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        f1.Focus()
    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()

    End Sub

    Private Sub cmdOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOk.Click
        Dim cn As OleDbConnection
        Dim adf As OleDbDataAdapter
        Dim ds As DataSet
        Dim sSql As String

        ' Only f1 is required. f2 may be empty and is stored as it stands.
        If f1.Text = "" Then
            Call CMsgBox("חסר נתון")
            f1.Focus()
            Exit Sub
        End If

        ' An error in the duplicate lookup is shown and the form stays open.
        Try
            If FrmCnString = "" Then
                FrmCnString = Share_Module.cnString
            End If
            ' Quotes are doubled so the value stays one literal, so a'b becomes 'a''b'. On a match
            ' the text is selected for retyping and nothing is inserted.
            Dim adp As OleDbDataAdapter = New OleDbDataAdapter("SELECT * FROM " & tblName & " WHERE " & filed1 & "='" & Replace(f1.Text, "'", "''") & "'", FrmCnString)
            Dim ds1 As DataSet = New DataSet
            adp.Fill(ds1)
            If ds1.Tables(0).Rows.Count = 0 Then
                ds1.Dispose()
                adp.Dispose()
            Else
                Call CMsgBox("רשומה כבר קיימת")
                ds1.Dispose()
                adp.Dispose()
                f1.SelectAll()
                f1.Focus()
                Exit Sub
            End If

        Catch ex As System.Exception
            Me.Cursor = System.Windows.Forms.Cursors.Default
            CMsgBox("התקלה הבאה אירעה" & vbCrLf & ex.Message)
            Exit Sub

        End Try


        cn = New OleDbConnection
        ds = New DataSet

        ' A failed insert is shown, its connection closed, and the form stays open.
        Try
            cn.ConnectionString = FrmCnString
            cn.Open()

            sSql = "SELECT * FROM " & tblName

            ' The builder derives the INSERT that Update runs from this single-table SELECT. Only
            ' the one new row is in the Added state, so Update sends only that row.
            adf = New OleDbDataAdapter(sSql, cn)
            adf.Fill(ds, tblName)
            Dim Cb As New OleDbCommandBuilder(adf)
            Dim r As DataRow = ds.Tables(tblName).NewRow
            r(filed1) = f1.Text
            r(filed2) = f2.Text

            ds.Tables(tblName).Rows.Add(r)

            adf.Update(ds, tblName)

            cn.Close()
        Catch ex As Exception
            ' The connection is closed on both paths, so a failed Update leaves it closed.
            cn.Close()
            CMsgBox("התקלה הבאה אירעה" & vbCrLf & ex.Message)
            Exit Sub
        End Try
        ' The wait cursor shows during the one-second message and is then restored.
        Me.Cursor = Cursors.WaitCursor
        MyFlashBox("הנתונים נשמרו", 1000)
        Me.Cursor = System.Windows.Forms.Cursors.Default

        Me.Close()

    End Sub

    Private Sub f1_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles f1.KeyPress
        Dim KeyAscii = Asc(e.KeyChar)
        If KeyAscii = Keys.Return Then
            f2.Focus()

        End If
    End Sub


    Private Sub f2_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles f2.KeyPress
        Dim KeyAscii = Asc(e.KeyChar)
        If KeyAscii = Keys.Return Then
            cmdOk.Focus()

        End If
    End Sub


End Class

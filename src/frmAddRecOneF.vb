' A dialog that adds one text value to one column of a table that the caller names, and refuses
' blank input or a value already in that column. The caller sets tblName and filedName, and may
' set FrmCnString, before showing the form; if FrmCnString is empty it falls back to
' Share_Module.cnString. OK first looks up an equal value and inserts only when none is found,
' then the form closes itself. Escape or Cancel closes the form without saving.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports System.Data.OleDb
Friend Class frmAddRecOneF
    Inherits System.Windows.Forms.Form

    Public tblName, filedName, FrmCnString As String

    Private Sub cmdOk_Click(ByVal eventSender As Object, ByVal eventArgs As System.EventArgs) Handles cmdOk.Click
        Dim ds As DataSet
        Dim adp As OleDbDataAdapter

        On Error GoTo ErrorHandler
        If txtVal.Text = "" Then
            Call CMsgBox("נא להכניס תאור")
            Exit Sub
        End If

        If FrmCnString = "" Then
            FrmCnString = Share_Module.cnString
        End If

        ' Single quotes in the input are doubled so the text stays one SQL literal: a'b is sent as
        ' 'a''b'. The same escaping is repeated in the INSERT, so the value checked is the value
        ' stored.
        adp = New OleDbDataAdapter("SELECT * FROM " & tblName & " WHERE " & filedName & "='" & Replace(txtVal.Text, "'", "''") & "'", FrmCnString)
        ds = New DataSet
        adp.Fill(ds)

        ' Any matching row blocks the insert. Both objects are disposed on this path and on the
        ' insert path.
        If ds.Tables(0).Rows.Count > 0 Then
            ds.Dispose()
            adp.Dispose()
            CMsgBox("כבר קיים")
            Exit Sub
        End If

        ds.Dispose()
        adp.Dispose()
        ExecuteData("INSERT INTO " & tblName & " (" & filedName & ") VALUES ('" & Replace(txtVal.Text, "'", "''") & "')", FrmCnString)
        Me.Close()
        Exit Sub

' Any failure ends here with its message and the form still open.
ErrorHandler:
        CMsgBox("התקלה הבאה אירעה" & vbCrLf & Err.Description)
        Exit Sub

    End Sub

    Private Sub frmAddRecOneF_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Dim KeyCode As Keys = eventArgs.KeyCode

        Select Case KeyCode
            Case Keys.Escape
                Me.Close()

        End Select
    End Sub

    Private Sub txtVal_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtVal.KeyPress
        ' Backspace passes through untouched. Enter is swallowed and replaced with a Tab, which
        ' moves focus to the next control instead of typing a character.
        If Asc(eventArgs.KeyChar) = Keys.Back Then
            Exit Sub
        End If
        If Asc(eventArgs.KeyChar) = Keys.Return Then
            eventArgs.Handled = True
            SendKeys.Send("{TAB}")
        End If
    End Sub
    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
        Exit Sub
    End Sub


End Class

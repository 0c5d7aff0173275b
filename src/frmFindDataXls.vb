' A search dialog that turns one filled-in field into a single filter condition string, stores it
' in getdet(0) and sets y_n to "yes" before closing. The barcode field gives an exact match, and
' fields f2 to f7 give a substring match with LIKE. Pressing Enter in any field empties every
' other field and then runs the same confirm path as the OK button, so the field the user is
' typing in becomes the one used.
Imports System
Imports System.Windows.Forms
Imports System.Windows.Forms.SystemInformation
Imports System.Math
Imports Microsoft.Win32

Public Class frmFindDataXls
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Each call appends the suffix to whatever text the label already has, so a second call on the
    ''' same form would append it twice. Load makes the one call for each instance.
    ''' </summary>
    Public Sub SetLbl()
        ln2.Text = Getlbl(ln2.Text) + " מכיל"
        ln3.Text = Getlbl(ln3.Text) + " מכיל"
        ln4.Text = Getlbl(ln4.Text) + " מכיל"
        ln5.Text = Getlbl(ln5.Text) + " מכיל"
        ln6.Text = Getlbl(ln6.Text) + " מכיל"
        ln7.Text = Getlbl(ln7.Text) + " מכיל"

    End Sub


    Private Sub frmFindCourse_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        SetLbl()
        barcode1.Focus()
    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub

    Private Sub cmdOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOk.Click

        ' Only the first non-empty field in this fixed order is used, and the others are ignored.
        ' For example, a barcode plus f3 text gives only the barcode condition.
        If barcode1.Text <> "" Then
            ' Doubling single quotes keeps the typed value inside the quoted literal. An f3 value
            ' of O'Neil becomes f3 like '%O''Neil%'.
            getdet(0) = "barcode1='" & Replace(barcode1.Text, "'", "''") & "'"
        ElseIf f2.Text <> "" Then
            getdet(0) = "f2 like '%" & Replace(f2.Text, "'", "''") & "%'"
        ElseIf f3.Text <> "" Then
            getdet(0) = "f3 like '%" & Replace(f3.Text, "'", "''") & "%'"
        ElseIf f4.Text <> "" Then
            getdet(0) = "f4 like '%" & Replace(f4.Text, "'", "''") & "%'"
        ElseIf f5.Text <> "" Then
            getdet(0) = "f5 like '%" & Replace(f5.Text, "'", "''") & "%'"
        ElseIf f6.Text <> "" Then
            getdet(0) = "f6 like '%" & Replace(f6.Text, "'", "''") & "%'"
        ElseIf f7.Text <> "" Then
            getdet(0) = "f7 like '%" & Replace(f7.Text, "'", "''") & "%'"

        Else
            ' With every field empty, the form stays open and getdet(0) and y_n are left
            ' unchanged.
            Exit Sub
        End If

        ' This is reached only after a condition has been stored. Closing through cmdClose skips
        ' it and leaves y_n as it was.
        y_n = "yes"
        Me.Close()
    End Sub

    Private Sub f2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles f2.KeyPress
        ' Asc gives the character code, and Enter arrives as 13, which equals Keys.Return.
        Dim keyAscii As Integer = Asc(e.KeyChar)
        If keyAscii = Keys.Return Then
            ' The other fields are cleared because cmdOk_Click takes the first non-empty field in
            ' its fixed order. Leftover barcode text would otherwise override the f2 text the user
            ' just confirmed.
            barcode1.Text = ""
            f3.Text = ""
            f4.Text = ""
            f7.Text = ""
            f6.Text = ""
            f5.Text = ""
            cmdOk_Click(Me, e)
        End If
    End Sub
    Private Sub f4_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles f4.KeyPress
        Dim keyAscii As Integer = Asc(e.KeyChar)
        If keyAscii = Keys.Return Then
            barcode1.Text = ""
            f3.Text = ""
            f2.Text = ""
            f7.Text = ""
            f6.Text = ""
            f5.Text = ""
            cmdOk_Click(Me, e)
        End If
    End Sub

    ''' <summary>
    ''' Barcode is already first in cmdOk_Click's order, so clearing the other fields here only
    ''' empties them before the same confirm.
    ''' </summary>
    Private Sub barcode1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles barcode1.KeyPress
        Dim keyAscii As Integer = Asc(e.KeyChar)
        If keyAscii = Keys.Return Then
            f2.Text = ""
            f3.Text = ""
            f4.Text = ""
            f7.Text = ""
            f6.Text = ""
            f5.Text = ""
            cmdOk_Click(Me, e)
        End If
    End Sub
    Private Sub f3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles f3.KeyPress
        Dim keyAscii As Integer = Asc(e.KeyChar)
        If keyAscii = Keys.Return Then
            barcode1.Text = ""
            f2.Text = ""
            f4.Text = ""
            f7.Text = ""
            f6.Text = ""
            f5.Text = ""
            cmdOk_Click(Me, e)
        End If
    End Sub
    Private Sub f7_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles f7.KeyPress
        Dim keyAscii As Integer = Asc(e.KeyChar)
        If keyAscii = Keys.Return Then
            barcode1.Text = ""
            f2.Text = ""
            f4.Text = ""
            f3.Text = ""
            f6.Text = ""
            f5.Text = ""
            cmdOk_Click(Me, e)
        End If
    End Sub
    Private Sub f6_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles f6.KeyPress
        Dim keyAscii As Integer = Asc(e.KeyChar)
        If keyAscii = Keys.Return Then
            barcode1.Text = ""
            f2.Text = ""
            f4.Text = ""
            f3.Text = ""
            f7.Text = ""
            f5.Text = ""
            cmdOk_Click(Me, e)
        End If
    End Sub
    Private Sub f5_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles f5.KeyPress
        Dim keyAscii As Integer = Asc(e.KeyChar)
        If keyAscii = Keys.Return Then
            barcode1.Text = ""
            f2.Text = ""
            f4.Text = ""
            f3.Text = ""
            f7.Text = ""
            f6.Text = ""
            ' This is the same pattern as the handlers above: clear every field except f5, then
            ' confirm, so the f5 condition is the one built.
            cmdOk_Click(Me, e)
        End If
    End Sub
End Class

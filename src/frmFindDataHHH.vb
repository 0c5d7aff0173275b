''' <summary>
''' Builds one SQL-style filter condition from the first non-empty search box, stores it in the
''' shared getdet(0), sets y_n to "yes" and closes the form. The boxes are checked in a fixed order:
''' barcode1, f2, f2M, f3, then Localization. Pressing Enter in any box blanks the other four and
''' then runs the OK logic, so that box alone decides the filter. Button1 skips the boxes and stores
''' "all" instead.
''' </summary>
Public Class frmFindDataHHH

    Public Sub SetLbl()

    End Sub

    Private Sub frmFindCourse_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        SetLbl()

        ' Focus starts in the barcode box, so typing begins there without a click.
        barcode1.Focus()
    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub


    Private Sub cmdOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOk.Click

        ' Single quotes are doubled so the text stays inside its quoted literal; ab'c becomes
        ' 'ab''c'.
        If barcode1.Text <> "" Then
            getdet(0) = "Barcode='" & barcode1.Text.Replace("'", "''") & "'"
        ElseIf f2.Text <> "" Then
            getdet(0) = "itemkey='" & f2.Text.Replace("'", "''") & "'"
        ElseIf f2M.Text <> "" Then
            ' Unlike f2's exact match, this wraps the text in % wildcards, so 12 matches any
            ' itemkey containing 12.
            getdet(0) = "itemkey like '%" & f2M.Text.Replace("'", "''") & "%'"
        ElseIf f3.Text <> "" Then
            getdet(0) = "itemname like '%" & f3.Text.Replace("'", "''") & "%'"
        ElseIf Localization.Text <> "" Then
            getdet(0) = "Localization='" & Localization.Text.Replace("'", "''") & "'"
        Else

            ' When every box is empty, getdet(0) and y_n are left unchanged and the form stays
            ' open.
            Exit Sub
        End If

        y_n = "yes"

        Me.Close()

    End Sub

    Private Sub barcode1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles barcode1.KeyPress
        Dim keyASCII As Integer

        keyASCII = Asc(e.KeyChar)
        If keyASCII = Keys.Return Then
            f2.Text = ""
            f2M.Text = ""
            f3.Text = ""
            Localization.Text = ""
            ' The KeyPressEventArgs is passed on as the EventArgs; cmdOk_Click reads neither
            ' argument.
            Call cmdOk_Click(Me, e)

        End If
    End Sub

    Private Sub f2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles f2.KeyPress
        Dim keyASCII As Integer

        keyASCII = Asc(e.KeyChar)
        If keyASCII = Keys.Return Then
            ' The clearing matters because cmdOk_Click takes the first non-empty box, so leftover
            ' barcode1 text would otherwise win over f2.
            barcode1.Text = ""
            f2M.Text = ""
            f3.Text = ""
            Localization.Text = ""
            Call cmdOk_Click(Me, e)

        End If
    End Sub

    Private Sub f2M_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles f2M.KeyPress
        Dim keyASCII As Integer

        keyASCII = Asc(e.KeyChar)
        If keyASCII = Keys.Return Then
            barcode1.Text = ""
            f2.Text = ""
            f3.Text = ""
            Localization.Text = ""
            Call cmdOk_Click(Me, e)

        End If
    End Sub

    Private Sub f3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles f3.KeyPress
        Dim keyASCII As Integer

        keyASCII = Asc(e.KeyChar)
        If keyASCII = Keys.Return Then
            barcode1.Text = ""
            f2.Text = ""
            f2M.Text = ""
            Localization.Text = ""
            Call cmdOk_Click(Me, e)

        End If
    End Sub

    Private Sub Localization_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Localization.KeyPress
        Dim keyASCII As Integer

        keyASCII = Asc(e.KeyChar)
        If keyASCII = Keys.Return Then
            barcode1.Text = ""
            f2.Text = ""
            f2M.Text = ""
            f3.Text = ""
            Call cmdOk_Click(Me, e)

        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Stores "all" instead of a condition, with y_n set just as for a real search.
        getdet(0) = "all"

        y_n = "yes"

        Me.Close()
    End Sub
End Class

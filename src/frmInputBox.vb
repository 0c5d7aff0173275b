''' <summary>
''' One-line input. OK puts the typed text in y_n and "yes" in getdet(0) and returns DialogResult.Yes;
''' cancel leaves y_n empty.
''' </summary>
Friend Class frmInputBox
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' When True, Text1 takes digits only.
    ''' </summary>
    Public TextNum As Boolean = False

    Private Sub cmdOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOk.Click
        y_n = Text1.Text
        getdet(0) = "yes"
        Me.DialogResult = System.Windows.Forms.DialogResult.Yes
        Me.Close()
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        y_n = ""
        getdet(0) = ""
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub Text1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Text1.KeyPress
        If TextNum And Asc(e.KeyChar) >= 32 And Not Char.IsDigit(e.KeyChar) Then e.Handled = True
    End Sub
End Class

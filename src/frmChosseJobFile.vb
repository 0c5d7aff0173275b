Friend Class frmChosseJobFile
    Inherits System.Windows.Forms.Form
    Public todo As String
    Public showQty As Boolean

	Sub filllist1()
		Dim filePath As String
		Dim files As String()
		' Only the top level of the folder is searched, and GetFiles throws if the folder does not
		' exist.
		files = IO.Directory.GetFiles(Application.StartupPath & "\Personal", "*.*", IO.SearchOption.TopDirectoryOnly)
		For Each filePath In files
			' The upper-cased path makes the extension test case-insensitive, so both .rpt and
			' .RPT match, and only the bare file name is listed.
			If UCase(filePath).EndsWith(".RPT") Then lstJobs.Items.Add(System.IO.Path.GetFileName(filePath))
		Next filePath
        Qty.Text = DefaultQty
    End Sub

    Private Sub frmChosseJobFile_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Dim KeyCode As System.Windows.Forms.Keys = eventArgs.KeyCode
        If KeyCode = System.Windows.Forms.Keys.Escape Then
            Me.DialogResult = Windows.Forms.DialogResult.Cancel
            Me.Close()
        End If
    End Sub

    Private Sub lstJobs_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstJobs.SelectedIndexChanged
        If lstJobs.Text <> "" Then

                If todo = "set" Then

                ElseIf todo = "get" Then
                    ' An empty, non-numeric or zero quantity falls back to DefaultQty.
                    If Qty.Text = "" Then Qty.Text = DefaultQty
                    If Not IsNumeric(Qty.Text) OrElse CInt(Qty.Text) = 0 Then Qty.Text = DefaultQty
                    ' Slot 0 takes the file name, slot 1 is cleared (frmChosseJobRDP sets it to
                    ' "Personal" after OK) and slot 2 takes the quantity text.
                    getdet(0) = lstJobs.Text
                    getdet(1) = ""
                getdet(2) = Qty.Text
                Me.DialogResult = System.Windows.Forms.DialogResult.OK
                Me.Close()
            Else
                Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
                Me.Close()
            End If
        End If
    End Sub

    Private Sub lstJobs_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles lstJobs.KeyPress
        If Asc(e.KeyChar) = System.Windows.Forms.Keys.Return Then
            If lstJobs.Text <> "" Then
                If Qty.Text = "" Then Qty.Text = DefaultQty
                If Not IsNumeric(Qty.Text) OrElse CInt(Qty.Text) = 0 Then Qty.Text = DefaultQty
                getdet(0) = lstJobs.Text
                getdet(1) = ""
                getdet(2) = Qty.Text
                Me.DialogResult = System.Windows.Forms.DialogResult.OK
                Me.Close()
            End If
        End If
    End Sub

    Private Sub frmChosseJobFile_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Load runs only when the form is shown, so showQty must be set before ShowDialog.
        Qty.Visible = Me.showQty
        lblQty.Visible = Me.showQty
    End Sub
End Class

Friend Class frmChosseJobRDP
    Inherits System.Windows.Forms.Form
    Public todo As String
    ''' <summary>
    ''' Activated fires again whenever the form regains focus, such as after a child dialog closes,
    ''' so this flag limits the automatic personal-chooser jump to the first activation.
    ''' </summary>
    Public start As Integer = 0
    Public showQty As Boolean

    Sub filllist()
        ' jobArr is read from index 1 through JobNum using column 1, so with JobNum 0 the list
        ' stays empty.
        For i = 1 To JobNum
            lstJobs.Items.Add(jobArr(i, 1))
        Next
        Qty.Text = DefaultQty
    End Sub

    Private Sub frmChosseJobRDP_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        If start = 0 Then
            start = 1
            If Personal = "yes" Then
                cmdPersonal_Click(Me, e)
            End If
        End If
    End Sub

    Private Sub frmChosseJob_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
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
                If Qty.Text = "" Then Qty.Text = DefaultQty

                ' Pasted text passes the key filter, so a non-numeric quantity falls back too.
                If Not IsNumeric(Qty.Text) OrElse CInt(Qty.Text) = 0 Then Qty.Text = DefaultQty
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
        ' Here an empty, non-numeric or zero quantity falls back to "1", not DefaultQty.
        If Asc(e.KeyChar) = System.Windows.Forms.Keys.Return Then
            If lstJobs.Text <> "" Then
                If Qty.Text = "" Then Qty.Text = "1"
                If Not IsNumeric(Qty.Text) OrElse CInt(Qty.Text) = 0 Then Qty.Text = "1"
                getdet(0) = lstJobs.Text
                getdet(1) = ""
                getdet(2) = Qty.Text
                Me.DialogResult = System.Windows.Forms.DialogResult.OK
                Me.Close()
            End If
        End If
    End Sub

    Private Sub Qty_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Qty.GotFocus
        Qty.SelectAll()
    End Sub

    Private Sub Qty_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Qty.KeyPress
        Dim KeyAscii As Short = Asc(e.KeyChar)
        ' Printable non-digits are swallowed while control characters below 32 pass, so "a" (97)
        ' is blocked, while "7" (55) and Backspace (8) are kept.
        If (KeyAscii < Asc("0") Or KeyAscii > Asc("9")) And KeyAscii >= 32 Then
            e.Handled = True
        End If
    End Sub

    Public Sub cmdPersonal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPersonal.Click
        Dim chosse As New frmChosseJobFile
        chosse.filllist1()
        chosse.showQty = Me.showQty
        chosse.todo = "get"
        ' The job list stays disabled while the child dialog is open and is re-enabled afterwards,
        ' whatever its result.
        lstJobs.Enabled = False
        If chosse.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' The child has already filled getdet(0) and getdet(2), and this slot marks the pick
            ' as a personal file rather than the empty string a job-list pick leaves.
            getdet(1) = "Personal"
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
            Me.Close()
        End If
        chosse.Dispose()
        lstJobs.Enabled = True
    End Sub

    Private Sub frmChosseJobRDP_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Qty.Visible = Me.showQty
        lblQty.Visible = Me.showQty
    End Sub
End Class

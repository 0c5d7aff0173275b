Option Strict Off
Option Explicit On
Friend Class frmChosseJob
	Inherits System.Windows.Forms.Form
	''' <summary>
	''' With "get", a click returns the job; with "set", a click leaves the form open; any other
	''' value cancels on the first click.
	''' </summary>
	Public todo As String
	Sub filllist()
		Dim i As Integer
		' Rows 1 to JobNum are listed; zero leaves the list empty.
		For i = 1 To JobNum
			lstJobs.Items.Add(jobArr(i, 1))
		Next i
	End Sub
	''' <summary>
	''' KeyPreview is on, so Escape reaches here even while the list has focus.
	''' </summary>
	Private Sub frmChosseJob_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
		Dim KeyCode As System.Windows.Forms.Keys = eventArgs.KeyCode
		Select Case KeyCode
			Case System.Windows.Forms.Keys.Escape
				Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
				Me.Close()
		End Select
	End Sub
	
	Private Sub lstJobs_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lstJobs.SelectedIndexChanged
		' An empty Text means no job is picked, so nothing happens.
		If lstJobs.Text = "" Then Exit Sub
		If todo = "set" Then
		ElseIf todo = "get" Then
			getdet(0) = lstJobs.Text
			Me.DialogResult = System.Windows.Forms.DialogResult.OK
			Me.Close()
		Else
			Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
			Me.Close()
		End If
	End Sub
	
	Private Sub lstJobs_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles lstJobs.KeyPress
		If Asc(eventArgs.KeyChar) = Keys.Return Then
			If lstJobs.Text = "" Then Exit Sub
			getdet(0) = lstJobs.Text
			Me.DialogResult = System.Windows.Forms.DialogResult.OK
			Me.Close()
		End If
	End Sub
End Class

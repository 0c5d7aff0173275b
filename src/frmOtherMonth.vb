' Lets the user pick a month and a year and returns the choice through the shared getdet array.
' The OK button and a double-click on either list fill slots 0 to 3 and close the form. frm_Load
' has no Handles clause, so the caller must run it to fill yearlist.
Option Strict Off
Option Explicit On
Friend Class frmOtherMonth
	Inherits System.Windows.Forms.Form
	
	
	Private Sub cmdOk_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOk.Click
        getdet(0) = "yes"
		' SelectedIndex is zero-based, so the first entry stores 1; with nothing selected it is
		' -1, storing 0.
		getdet(1) = montlist.SelectedIndex + 1
		If Len(getdet(1)) = 1 Then y_n = "0" & getdet(1)
		getdet(2) = yearlist.Text
		getdet(3) = montlist.Text
		Me.Close()
	End Sub
	
	Private Sub frmOtherMonth_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Select Case KeyCode
			Case System.Windows.Forms.Keys.Escape
				' Closes without writing getdet, so its slots keep their earlier values.
				Me.Close()
		End Select
	End Sub
	
	Public Sub frm_Load()
		Dim yer As Short
		' Each item is inserted at the top, so for current year Y the list reads Y-2 down to Y+3.
		For yer = -3 To 2
			yearlist.Items.Insert(0, CStr(Year(Today) - yer))
		Next yer 
        ' Preselects the top entry, Y-2.
        yearlist.SetSelected(0, True)
	End Sub
	
    Private Sub montlist_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles montlist.DoubleClick
        ' Any failing step is skipped, so the remaining slots are still written and the form still
        ' closes.
        On Error Resume Next
        getdet(0) = "yes"
        getdet(1) = montlist.SelectedIndex + 1
        getdet(2) = yearlist.Text
        getdet(3) = montlist.Text
        Me.Close()
    End Sub
	
    Private Sub yearlist_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles yearlist.DoubleClick
        On Error Resume Next
        getdet(0) = "yes"
        getdet(1) = montlist.SelectedIndex + 1
        getdet(2) = yearlist.Text
        getdet(3) = montlist.Text
        Me.Close()
    End Sub
End Class

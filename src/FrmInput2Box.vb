''' <summary>
''' A two-field input dialog. OK copies both boxes into getdet(0) and getdet(1) and sets y_n to
''' "yes"; Cancel or Escape blanks all three. Either way the form then closes, so callers read the
''' outcome from those shared values afterwards. Setting Text1Num or Text2Num restricts the matching
''' box to numeric entry. Return in the first box moves focus onward, and Return in the second
''' submits.
''' </summary>
Public Class FrmInput2Box
	Inherits System.Windows.Forms.Form
	
	Public Text1Num As Boolean = False
	Public Text2Num As Boolean = False
	
	Private Sub CmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdOK.Click
		On Error Resume Next
        y_n = "yes"
		getdet(0) = Text1.Text
        getdet(1) = Text2.Text
		Me.Close()
	End Sub
	
    Private Sub cmdCancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CmdCancel.Click
        On Error Resume Next
        y_n = ""
		getdet(0) = ""
		getdet(1) = ""
		Me.Close()
	End Sub
	
	Private Sub Text1_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Text1.KeyPress
		On Error Resume Next
		Dim KeyAscii As Integer = Asc(e.KeyChar)
		If Text1Num = True Then
			' Backspace always passes through, so numeric mode never blocks deletion.
			If Asc(e.KeyChar) = Keys.Back Then Exit Sub
			If Asc(e.KeyChar) = Keys.Return Then
				CmdOK.Focus()
			ElseIf e.KeyChar = "."  Then 
				' Any selected text is treated as about to be replaced, so the whole box is
				' cleared, not only the selection.
				If Text1.SelectionLength > 0 Then
					Text1.Text = ""
				End If
				If Text1.Text = "" Then
					' A point typed into an empty box becomes "0." and the keystroke itself is
					' swallowed.
					Text1.Text = "0."
					e.Handled = True
					Text1.SelectionStart = Len(Text1.Text) + 1
				End If
				' Only one decimal point is allowed.
				If InStr(Text1.Text, ".") > 0 Then e.Handled = True
				
			ElseIf Not IsNumeric(e.KeyChar) Then 
				' Letters and other non-digit characters are rejected.
				e.Handled = True
				Text1.Focus()
			Else
				If Text1.SelectionLength > 0 Then
					Text1.Text = ""
				End If
				' The text as it would be with the digit at the caret: "12.3" accepts one more
				' decimal and "12.34" none, while a seventh whole digit is blocked wherever it goes.
				Dim NewText As String = Text1.Text.Insert(Text1.SelectionStart, e.KeyChar)
				Dim PointPos As Integer = InStr(NewText, ".")
				If PointPos > 0 Then
					If Len(Mid(NewText, PointPos + 1)) > 2 Or PointPos > 7 Then e.Handled = True
				Else
					If Len(NewText) > 6 Then e.Handled = True
				End If
				
			End If
		Else
			If KeyAscii = Keys.Return Then
				If Text1.Text <> "" Then
					Text2.Focus()
				End If
			End If
		End If
	End Sub
	
	Private Sub Text2_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Text2.KeyPress
		On Error Resume Next
		Dim KeyAscii As Integer = Asc(e.KeyChar)
		If Text2Num = True Then
			' Only digits and control characters (codes below 32, such as Backspace) get through.
			If ((KeyAscii < 48) Or (KeyAscii > 57)) And (KeyAscii >= 32) Then e.Handled = True
		End If
		If KeyAscii = Keys.Return Then
			CmdOK_Click(Me, e)
		End If
	End Sub
	
	
	Private Sub FrmInput2Box_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        Text1.Focus()
    End Sub
	
	Private Sub FrmInput2Box_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
		Dim KeyCode As System.Windows.Forms.Keys = e.KeyCode
		Select Case KeyCode
			Case System.Windows.Forms.Keys.Escape
				cmdCancel_Click(Me, e)
		End Select
	End Sub
	
	
End Class

' Lets the user pick a start and end date from the calendar dialog. Each date is kept in two
' forms: dd/MM/yyyy in the visible boxes and yyyy-MM-dd in date11/date22. Choosing the end date
' confirms the form at once through Command1_Click. That handler requires a start date, fills a
' missing end date with today, sets y_n to "yes", copies all four strings into getdet(0) to
' getdet(3) and closes. Escape closes without touching y_n or getdet.
Option Strict Off
Option Explicit On

Imports VB6 = Microsoft.VisualBasic.Strings

Friend Class frmGetDates
	Inherits System.Windows.Forms.Form
	Public date22 As String
	Public date11 As String
	
	Private Sub cmdDate1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdDate1.Click
		
        On Error GoTo ErrorHandler
        Dim d_ate As Date = Today

        ' Today is only the calendar's starting value; the fields change only when GetDate returns
        ' True.
        If frmCalendar.GetDate(d_ate) Then

            Me.date1.Text = VB6.Format(d_ate, "dd/MM/yyyy")
            Me.date11 = VB6.Format(d_ate, "yyyy-MM-dd")
            Me.cmdDate2.Focus()

        End If
        Exit Sub
ErrorHandler:
        CMsgBox("אירעה התקלה הבאה" & vbCrLf & Err.Description)
	End Sub
	
	Private Sub cmdDate2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdDate2.Click

        On Error GoTo ErrorHandler
        Dim d_ate As Date = Today

        If frmCalendar.GetDate(d_ate) Then

            Me.date2.Text = VB6.Format(d_ate, "dd/MM/yyyy")
            Me.date22 = VB6.Format(d_ate, "yyyy-MM-dd")
            ' Picking the end date submits immediately, so without a start date the missing-data
            ' message appears instead.
            Me.Command1_Click(Me, eventArgs)

        End If
        Exit Sub
ErrorHandler:
        CMsgBox("אירעה התקלה הבאה" & vbCrLf & Err.Description)
	End Sub
	
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
        ' With Resume Next, a failing step is skipped and the form still closes.
        On Error Resume Next
        If Me.date1.Text = "" Then
            CMsgBox("חסר נתון")
            cmdDate1.Focus()
            Exit Sub
        End If
        If Me.date2.Text = "" Then
            Me.date2.Text = VB6.Format(Today, "dd/MM/yyyy")
            Me.date22 = VB6.Format(Today, "yyyy-MM-dd")
        End If
        y_n = "yes"

        getdet(0) = Me.date1.Text
        getdet(1) = Me.date2.Text

        getdet(2) = date11
        getdet(3) = date22


        Me.Close()

    End Sub
	
	''' <summary>
	''' Zeroes KeyAscii for every key except Backspace, so typing can only delete.
	''' </summary>
	Private Sub DataCombo1_KeyPress(ByRef KeyAscii As Short)
		If KeyAscii <> System.Windows.Forms.Keys.Back Then
			KeyAscii = 0
		End If
	End Sub
    Private Sub frm_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Select Case KeyCode
            Case System.Windows.Forms.Keys.Escape
                Me.Close()
        End Select
    End Sub
End Class

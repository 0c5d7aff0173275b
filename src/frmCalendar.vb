Option Strict On
Option Explicit On
Friend Class frmCalendar
    Inherits System.Windows.Forms.Form
    Private m_CurrDate As Date
    Private m_bAcceptChange As Boolean

    ''' <summary>
    ''' Shows the calendar modally, starting from UserDate. UserDate is overwritten only if the user
    ''' confirmed with a double-click or Enter, and the return value says whether that happened.
    ''' Escape or any other close leaves it unchanged and returns False.
    ''' </summary>
    Function GetDate(ByRef UserDate As Date) As Boolean
        m_CurrDate = UserDate
        m_bAcceptChange = False
        Me.ShowDialog()
        If m_bAcceptChange Then UserDate = m_CurrDate
        GetDate = m_bAcceptChange
    End Function

    Private Sub frmCalendar_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case System.Windows.Forms.Keys.Escape
                Me.Close()
        End Select
    End Sub

    Private Sub MonthCalendar1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles MonthCalendar1.DoubleClick
        m_CurrDate = MonthCalendar1.SelectionStart
        m_bAcceptChange = True
        Close()
    End Sub

    Private Sub MonthCalendar1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MonthCalendar1.KeyPress
        ' Enter is treated as a double-click, and marking it handled stops further processing of
        ' the key.
        If Asc(e.KeyChar) = System.Windows.Forms.Keys.Return Then
            MonthCalendar1_DoubleClick(Me, e)
            e.Handled = True
        End If
    End Sub

    Private Sub frmCalendar_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        MonthCalendar1.TodayDate = Today
    End Sub
End Class

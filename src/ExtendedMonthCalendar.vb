Public Class ExtendedMonthCalendar
    Inherits MonthCalendar
    Public Event DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs)
    Private m_NumClicks As Integer = 0
    Private m_FirstClick As Long
    Protected Overrides Sub OnDoubleClick(ByVal e As System.EventArgs)
        RaiseEvent DoubleClick(Me, e)
    End Sub
    Protected Overrides Sub OnDateSelected(ByVal e As System.Windows.Forms.DateRangeEventArgs)
        ' Two left presses within the double-click time raise DoubleClick once, then the count
        ' restarts.
        If Me.m_NumClicks >= 2 Then
            Me.OnDoubleClick(EventArgs.Empty)
            Me.m_NumClicks = 0
        End If
        MyBase.OnDateSelected(e)
    End Sub
    Protected Overrides Sub OnMouseDown(ByVal e As System.Windows.Forms.MouseEventArgs)
        If e.Button = Windows.Forms.MouseButtons.Left Then
            If Me.m_NumClicks = 0 Then
                Me.m_FirstClick = Now.Ticks
                Me.m_NumClicks += 1
            Else
                ' DoubleClickTime is in milliseconds and ticks are 100 ns, so it is multiplied by
                ' 10000; 500 ms gives 5,000,000 ticks.
                ' A late press starts a new count as the first press.
                If Now.Ticks - Me.m_FirstClick > SystemInformation.DoubleClickTime * 10000 Then
                    Me.m_FirstClick = Now.Ticks
                    Me.m_NumClicks = 1
                Else
                    Me.m_NumClicks += 1
                End If
            End If
        End If
        MyBase.OnMouseDown(e)
    End Sub
End Class

''' <summary>
''' A short message or a running counter. With Timer1 enabled it closes itself after the interval.
''' </summary>
Friend Class frmFlashBox
    Inherits System.Windows.Forms.Form

    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Timer1.Enabled = False
        Me.Close()
    End Sub

    Public Sub unload_s()
        Me.Close()
    End Sub
End Class

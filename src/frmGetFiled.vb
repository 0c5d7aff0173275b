''' <summary>
''' Lets the user pick one filter for SeeStockCount records and passes the choice back through the
''' getdet array and the dialog result. cmdFilter writes all five getdet slots for the checked
''' option and then closes with Yes. Escape and cmdClose close with No without touching getdet.
''' </summary>
Public Class frmGetFiled

    Private Sub frm_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape
                ' Escape ends the dialog exactly as cmdClose does.
                DialogResult = DialogResult.No
                Me.Close()
        End Select
    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        DialogResult = DialogResult.No
        Me.Close()
    End Sub
    Private Sub cmdFilter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFilter.Click
        Try
            ' Slot 0 holds the column, slot 1 the option's text, and slot 4 a query text. Exactly
            ' one of slots 2 and 3 names a column and the other is empty.
            If byDate.Checked Then
                getdet(0) = "SDate"
                getdet(1) = byDate.Text
                getdet(2) = "SDate"
                getdet(3) = ""

                ' The two bounds span one whole calendar day, from 00:00:00 to 23:59:59.
                getdet(4) = "select * from SeeStockCount WHERE SDate>='bbbbb 00:00:00' AND SDate<='bbbbb 23:59:59'"
            ElseIf byLocation.Checked Then
                getdet(0) = "Location"
                getdet(1) = byLocation.Text
                getdet(2) = "LocationStr"
                getdet(3) = ""
                getdet(4) = "select * from SeeStockCount WHERE Location='bbbbb'"
            ElseIf bySubLocation.Checked Then
                getdet(0) = "SubLocation"
                getdet(1) = bySubLocation.Text
                getdet(2) = "SubLocationStr"
                getdet(3) = ""
                getdet(4) = "select * from SeeStockCount WHERE SubLocation='bbbbb'"
            ElseIf byBarcode.Checked Then
                ' Only barcode and makat fill slot 3 and use the aaaaa token; the other options
                ' fill slot 2 and use bbbbb.
                getdet(0) = "barcode"
                getdet(1) = byBarcode.Text
                getdet(2) = ""
                getdet(3) = "barcode"
                getdet(4) = "select * from SeeStockCount  WHERE barcode='aaaaa'"
            ElseIf byMakat.Checked Then
                getdet(0) = "makat"
                getdet(1) = byMakat.Text
                getdet(2) = ""
                getdet(3) = "makat"
                getdet(4) = "select * from SeeStockCount  WHERE makat='aaaaa'"
            ElseIf byPageNum.Checked Then
                getdet(0) = "PageNum"
                getdet(1) = byPageNum.Text
                getdet(2) = "PageNum"
                getdet(3) = ""
                getdet(4) = "select * from SeeStockCount  WHERE PageNum='bbbbb'"
            Else
                ' With no option checked, the dialog stays open and getdet is left unchanged.
                Exit Sub
            End If
            ' Yes is set only after all five slots are written.
            DialogResult = DialogResult.Yes
            Me.Close()

        Catch ex As Exception
            ' The cursor is reset before the error message is shown.
            Me.Cursor = Cursors.Default
            CMsgBox("התקלה הבאה אירעה" & vbCrLf & ex.Message)
        End Try
    End Sub

End Class

Imports System.Data.OleDb
''' <summary>
''' Edits the DataXls row of LineID and saves it.
''' </summary>
Friend Class frmEditDataRecXls
    Public LineID As String
    Dim da As OleDbDataAdapter
    Dim ds As New DataSet

    Public Sub databind()
        da = New OleDbDataAdapter("select * from DataXls where LineID=?", cnString)
        da.SelectCommand.Parameters.AddWithValue("@LineID", LineID)
        Dim cb As New OleDbCommandBuilder(da)
        da.Fill(ds, "DataXls")
        DataGridView1.DataSource = ds.Tables("DataXls")
    End Sub

    ' Showing the dialog binds the grid anew: the key and image columns are hidden after each binding.
    Private Sub DataGridView1_DataBindingComplete(ByVal sender As Object, ByVal e As DataGridViewBindingCompleteEventArgs) Handles DataGridView1.DataBindingComplete
        For Each c As DataGridViewColumn In DataGridView1.Columns
            c.Visible = c.ValueType IsNot GetType(Byte()) And c.Name <> "LineID"
        Next
    End Sub

    Private Sub cmdOk_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdOk.Click
        Try
            DataGridView1.EndEdit()
            BindingContext(ds.Tables("DataXls")).EndCurrentEdit()
            da.Update(ds, "DataXls")
            Me.Close()
        Catch ex As Exception
            CMsgBox("התקלה הבאה אירעה" & vbCrLf & ex.Message)
        End Try
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub
End Class

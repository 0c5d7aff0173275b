Imports System.Data.OleDb
''' <summary>
''' The Excel layouts (xlsConf). With GetRec a double-click hands back the layout's hebName in
''' getdet(0) with y_n "yes"; otherwise the rows are edited and saved.
''' </summary>
Friend Class frmXls
    Public GetRec As Boolean
    Dim da As OleDbDataAdapter
    Dim ds As New DataSet

    Public Sub loadList()
        da = New OleDbDataAdapter("select * from xlsConf order by hebName, colNum", cnString)
        Dim cb As New OleDbCommandBuilder(da)
        da.Fill(ds, "xlsConf")
        DataGridView1.DataSource = ds.Tables("xlsConf")
        DataGridView1.ReadOnly = GetRec
        DataGridView1.AllowUserToAddRows = Not GetRec
        cmdOk.Visible = Not GetRec
    End Sub

    Private Sub DataGridView1_CellDoubleClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles DataGridView1.CellDoubleClick
        If Not GetRec Or DataGridView1.CurrentRow Is Nothing Or e.RowIndex < 0 Then Exit Sub
        getdet(0) = DataGridView1.CurrentRow.Cells("hebName").Value.ToString
        y_n = "yes"
        Me.Close()
    End Sub

    ''' <summary>
    ''' A new layout starts as a copy of the current row under a new name.
    ''' </summary>
    Private Sub cmdNew_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdNew.Click
        Dim r As DataRow = ds.Tables("xlsConf").NewRow
        If DataGridView1.CurrentRow IsNot Nothing AndAlso DataGridView1.CurrentRow.DataBoundItem IsNot Nothing Then r.ItemArray = CType(DataGridView1.CurrentRow.DataBoundItem, DataRowView).Row.ItemArray
        r("ID") = DBNull.Value
        r("hebName") = "חדש"
        ds.Tables("xlsConf").Rows.Add(r)
    End Sub

    Private Sub cmdOk_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdOk.Click
        Try
            DataGridView1.EndEdit()
            da.Update(ds, "xlsConf")
            Me.Close()
        Catch ex As Exception
            CMsgBox("התקלה הבאה אירעה" & vbCrLf & ex.Message)
        End Try
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub
End Class

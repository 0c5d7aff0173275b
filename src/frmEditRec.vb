Imports System.Data.OleDb
''' <summary>
''' Edits one field of one row: filedName of tblName where WHEREFiledName equals orgStr.
''' </summary>
Friend Class frmEditRec
    Public Isnum As Boolean
    Public tblName, filedName, WHEREFiledName, orgStr As String
    Public FrmCnString As String = ""

    Private Sub cmdOk_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdOk.Click
        If Isnum And Not IsNumeric(txtVal.Text) Then Exit Sub
        If ExecuteData("UPDATE " & tblName & " SET " & filedName & "=? WHERE " & WHEREFiledName & "=?", FrmCnString, txtVal.Text, orgStr) Then Me.Close()
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub
End Class

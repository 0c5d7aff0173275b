''' <summary>
''' The special fields' picture: R.jpg beside the program, which labels whose field 3 is "R" or
''' starts with "R-" carry when SpieceilFields is on.
''' </summary>
Friend Class frmEditSF

    Public Sub databind()
        If PictureBox1.Image IsNot Nothing Then PictureBox1.Image.Dispose()
        PictureBox1.Image = Nothing
        If IO.File.Exists(Application.StartupPath & "\R.jpg") Then PictureBox1.Image = Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(Application.StartupPath & "\R.jpg")))
    End Sub

    Private Sub cmdOk_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdOk.Click
        If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        IO.File.Copy(OpenFileDialog1.FileName, Application.StartupPath & "\R.jpg", True)
        databind()
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub
End Class

''' <summary>
''' Opens the main window, shows the record list from its menu, and checks that the list is the
''' single FrmDataGet child and the selected tab's Tag, with no messages.
''' </summary>
Public Class MainWindowTests
    <Fact>
    Public Sub MainWindowOpensTheRecordListInATab()
        Start()
        Assert.True(MainForm.IsMdiContainer)
        Assert.NotNull(MainForm.TabControl1)
        Assert.True(MainForm.MenuDataList.Visible Or Not MainForm.Visible)
        MainForm.Show()
        MainForm.MenuDataList_Click(MainForm, EventArgs.Empty)
        Pump()
        Dim list As FrmDataGet = MainForm.MdiChildren.OfType(Of FrmDataGet).Single
        Assert.Same(list, MainForm.TabControl1.SelectedTab.Tag)
        Assert.Empty(Messages)
        MainForm.Close()
    End Sub
End Class

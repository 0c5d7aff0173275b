''' <summary>
''' The main window: an MDI container whose TabControl1 holds a page for each open screen.
''' </summary>
Friend Class frmMainNew
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows frm as a child window with its own tab page.
    ''' </summary>
    Public Function OpenInTab(ByVal frm As Object, ByVal title As String) As TabPage
        Dim newTab As New TabPage(title)
        newTab.Parent = TabControl1
        newTab.Tag = frm
        TabControl1.Visible = True
        frm.MdiParent = Me
        If frm.GetType.GetField("tabPag") Is Nothing Then
            AddHandler CType(frm, Form).FormClosed, Sub() newTab.Dispose()
        Else
            frm.tabCtrl = TabControl1
            frm.tabPag = newTab
        End If
        frm.Show()
        TabControl1.SelectedTab = newTab
        Return newTab
    End Function

    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        For Each f As Object In MdiChildren
            If TabControl1.SelectedTab IsNot Nothing AndAlso (TabControl1.SelectedTab.Tag Is f OrElse (f.GetType.GetField("tabPag") IsNot Nothing AndAlso f.tabPag Is TabControl1.SelectedTab)) Then f.Activate()
        Next
    End Sub

    Private Sub frmMainNew_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        SetMainMenu()
        ' After the start's own screen, so that the first screen is the one in front.
        If firstScreen = "רשימה" Then BeginInvoke(New EventHandler(AddressOf MenuDataList_Click), Me, e)
        If firstScreen = "נומרטור" Then BeginInvoke(New EventHandler(AddressOf MenuNumerator_Click), Me, e)
    End Sub

    ''' <summary>
    ''' The book copies. Main calls this before the window is shown and ends the process when it
    ''' returns, so then it runs the window until it is closed.
    ''' </summary>
    Public Sub MenuDataData_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuDataData.Click
        Dim frm As New FrmData
        frm.OrgLblHead = frm.Label1.Text
        frm.DataBind("select * from SeeNewCopy")
        If Not Visible Then Show()
        OpenInTab(frm, MenuDataData.Text)
        If Not Application.MessageLoop Then Application.Run(Me)
    End Sub

    Public Sub MenuDataList_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuDataList.Click
        ShowDataList("select * from SeeDataXls order by LineID " & descStr)
    End Sub

    Sub ShowDataList(ByVal sql As String)
        Dim frm As New FrmDataGet
        frm.OrgLblHead = frm.Label1.Text
        frm.DataBind1(sql)
        OpenInTab(frm, MenuDataList.Text)
    End Sub

    Private Sub MenuDataFind_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuDataFind.Click
        y_n = ""
        Dim frm As New frmFindDataXls
        frm.ShowDialog()
        If y_n = "yes" Then ShowDataList("select * from SeeDataXls where " & getdet(0) & " order by LineID " & descStr)
    End Sub

    Private Sub MenuDataAdd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuDataAdd.Click
        Dim frm As New frmAddData
        frm.ShowDialog()
    End Sub

    ''' <summary>
    ''' Excel import: the fixed file or one picked in xlsPath, the default layout or one picked in frmXls.
    ''' </summary>
    Private Sub MenuDataXls_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuDataXls.Click
        Dim fileName As String = XlsConstantName
        If fileName = "" Then
            Dim dlg As New OpenFileDialog
            dlg.InitialDirectory = xlsPath
            dlg.Filter = "Excel Files (*.xls,*.xlsx)|*.xls; *.xlsx"
            If dlg.ShowDialog() <> DialogResult.OK Then Exit Sub
            fileName = dlg.FileName
        End If
        Dim hebName As String = DefaultXls
        If hebName = "" Then
            y_n = ""
            Dim f As New frmXls
            f.cmdNew.Visible = False
            f.GetRec = True
            f.loadList()
            f.ShowDialog()
            If y_n <> "yes" Then Exit Sub
            hebName = getdet(0)
        End If
        ReadXlsToMdb(fileName, hebName)
        MenuDataList_Click(sender, e)
    End Sub

    Private Sub MenuNumerator_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuNumerator.Click
        Dim frm As New frmPrintNumerator
        frm.ShowDialog()
    End Sub

    Private Sub MenuPrint2D_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuPrint2D.Click
        Dim frm As New frmPrint2D
        frm.ShowDialog()
    End Sub

    ''' <summary>
    ''' The ERP items that frmFindDataHHH asks for, to tick and print.
    ''' </summary>
    Private Sub MenuHHHItems_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuHHHItems.Click
        y_n = ""
        Dim f As New frmFindDataHHH
        f.ShowDialog()
        If y_n <> "yes" Then Exit Sub
        Dim sql As String = "SELECT ItemKey, ItemName, BarCode, Price, Localization FROM Items"
        If getdet(0) <> "all" Then sql = sql & " WHERE " & getdet(0)
        Dim frm As New frmDataHHH
        frm.Doc = "0"
        frm.DataGridView1.Columns(0).Visible = True
        frm.cmdFilter.Enabled = False
        frm.cmdByNum.Enabled = False
        OpenInTab(frm, MenuHHHItems.Text)
        frm.DataBind(sql, "Items")
    End Sub

    ''' <summary>
    ''' The ERP document headers of the type picked in frmGridTwoFsql; a double-click opens a document's lines.
    ''' </summary>
    Private Sub MenuHHHDocs_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuHHHDocs.Click
        y_n = ""
        Dim g As New frmGridTwoFsql(0, "DocumentTypes", "DocumentID", "descr", MenuHHHDocs.Text, "DocumentID")
        g.GridAction = CellDoubleClickAction.GetRec
        g.subrefresh()
        g.ShowDialog()
        If y_n <> "yes" Then Exit Sub
        Dim frm As New frmDataHHH
        frm.Doc = getdet(0)
        frm.DocHead = True
        frm.cmdSelectAll.Visible = False
        frm.cmdClear.Visible = False
        frm.cmdPrintOne.Visible = False
        frm.cmdPrintByQty.Visible = False
        OpenInTab(frm, getdet(1))
        frm.DataBind("SELECT ID, DocumentID, DocNumber, AccountKey, AccountName, ValueDate FROM Stock WHERE DocumentID=@p0 ORDER BY DocNumber", "Stock", getdet(0))
    End Sub

    Private Sub MenuConf_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuConf.Click
        Dim frm As New frmEditConf
        frm.ShowDialog()
    End Sub
End Class

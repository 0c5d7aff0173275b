''' <summary>
''' Conf.DAT, the program flags and captions, and the settings screens.
''' </summary>
Public Class SettingsTests
    ''' <summary>Chooses file in the file dialog dlg as a person would: its name typed, then Open (Mono's dialog).</summary>
    Private Sub Pick(ByVal dlg As FileDialog, ByVal file As String)
        ' The dialog's name box and open button are private fields, so reflection sets the name
        ' and clicks Open as typing would.
        Dim bf As Reflection.BindingFlags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
        CType(GetType(FileDialog).GetField("fileNameComboBox", bf).GetValue(dlg), Control).Text = file
        CType(GetType(FileDialog).GetField("openSaveButton", bf).GetValue(dlg), Button).PerformClick()
    End Sub

    <Fact>
    Public Sub SavedSettingsAreInForceAfterARestart()
        Start()
        ' A copy of the database under saved becomes the file the settings point at.
        Dim saved As String = Path.Combine(Dir, "saved", "books2.mdb")
        Directory.CreateDirectory(Path.GetDirectoryName(saved))
        File.Copy(Path.Combine(Dir, "ValrebexBooks.mdb"), saved, True)
        ' AdminPass is set only in the copy, so reading k after the restart shows the copy is the
        ' database in use.
        ExecuteData("update Configurations set AdminPass=?", "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & saved, "k")
        Dim conf As frmEditConf = Nothing
        ' The three queued actions run in the order their dialogs open: the settings form, the
        ' file dialog opened by cmsOpenFile, and the RDP picker opened by cmdRdpName.
        Acts.Enqueue(Sub(f)
                         conf = f
                         conf.cmsOpenFile.PerformClick()
                         conf.cmdRdpName.PerformClick()
                         conf.txtName.Text = "Library" : conf.BarcodeSugCombo.Text = "QR" : conf.ComboFirstScreen.Text = "רשימה"
                         conf.txtNumeratorPrefix.Text = "A" : conf.Radio0d.Checked = True : conf.sfYes.Checked = True
                         conf.OpAutoPrintYes.Checked = True : conf.PersonalYes.Checked = True : conf.orderDesc.Checked = True
                         conf.cmdOk.PerformClick()
                     End Sub)
        ' conf was captured by the first action, which runs before this one.
        Acts.Enqueue(Sub(f) Pick(conf.commOpen, saved))
        Acts.Enqueue(Sub(f) CType(f, frmChosseJobRDP).lstJobs.SelectedIndex = 1)
        MainForm.MenuConf.PerformClick()
        Assert.Equal("yes", y_n)
        ' These globals are blanked so the values checked after Restart must come from the saved
        ' settings.
        CustName = "" : firstScreen = "" : barcode90d = "" : SpieceilFields = False : descStr = ""
        Restart()
        Assert.Equal(Path.GetDirectoryName(saved), dbPath)
        Assert.Equal("books2.mdb", dbFileName)
        Assert.Contains("Data Source=" & dbPath & "\books2.mdb;", cnString)
        Assert.Equal("k", AdminPass)
        ' Radio0d gives barcode90d no, orderDesc gives descStr desc, and index 1 in the picker
        ' gives jobArr(2, 1).
        Assert.Equal({"Library", "QR", "רשימה", "A", "no", "yes", "desc", jobArr(2, 1)}, {CustName, BarcodeSug, firstScreen, NumeratorPrefix, barcode90d, Personal, descStr, DefaultJob})
        Assert.True(SpieceilFields And AutoPrint)
        ' The window as Main runs it, with the first screen in front.
        Dim front As Object = Nothing
        ' The chosen first screen must be the front tab; the timer reads it and then closes the
        ' window.
        Dim t As New Timer With {.Interval = 300, .Enabled = True}
        AddHandler t.Tick, Sub()
                               t.Stop()
                               front = MainForm.TabControl1.SelectedTab.Tag
                               MainForm.Close()
                           End Sub
        MainForm.MenuDataData_Click(MainForm.MenuDataData, EventArgs.Empty)
        Assert.IsType(Of FrmDataGet)(front)
        Assert.Empty(Messages)
    End Sub

    <Fact>
    Public Sub CaptionSetInMaintenanceComesBackThroughGetlbl()
        Start()
        ' The first answer is wrong, so the first cmdPrgConf click opens nothing and the second
        ' opens the maintenance screen.
        Inputs.Enqueue("wrong") : Inputs.Enqueue("YOUR_PASSWORD")
        Acts.Enqueue(Sub(f)
                         Dim conf As frmEditConf = f
                         conf.cmdPrgConf.PerformClick()
                         conf.cmdPrgConf.PerformClick()
                         conf.Close()
                     End Sub)
        Acts.Enqueue(Sub(f)
                         Dim prg As frmEditPrgConfig = f
                         ' Row 0 is the first caption, so Getlbl returns the custom text for it
                         ' and the default name for a caption left unset.
                         prg.DataGridView1.Rows(0).Cells("custLbl").Value = "שם הספר"
                         prg.cmdOk.PerformClick()
                     End Sub)
        MainForm.MenuConf.PerformClick()
        Assert.Equal("שם הספר", Getlbl("נתון1"))
        Assert.Equal("נתון2", Getlbl("נתון2"))
        Assert.Equal("שם הספר", Rows("select custLbl from LblConf where sortindex=1")(0)(0))
    End Sub

    <Fact>
    Public Sub FlagTurnedOffHidesItsEntries()
        Start("update PrgConf set hasData=0;")
        MainForm.Show()
        Pump()
        ' With hasData off the four data entries are hidden, while print, HHH and settings stay
        ' available.
        Assert.False(MainForm.MenuDataList.Available Or MainForm.MenuDataFind.Available Or MainForm.MenuDataAdd.Available Or MainForm.MenuDataXls.Available)
        Assert.True(MainForm.MenuPrint2D.Available And MainForm.MenuHHH.Available And MainForm.MenuConf.Available)
        MainForm.Close()
    End Sub

    <Fact>
    Public Sub AdminWithTwoDifferentPasswordsChangesNothing()
        Start()
        Dim conf As New frmEditConf
        conf.Show()
        Dim seed As Object = Rows("select AdminPass from Configurations")(0)(0)
        Dim afterMismatch As Object = Nothing
        ' Before a password is set, an empty answer opens the admin form; once one is set, the
        ' same answer cancels.
        Inputs.Enqueue("")
        Acts.Enqueue(Sub(f)
                         Dim adm As frmAdmin = f
                         adm.AdminPass.Text = "a" : adm.AdminPass1.Text = "b"
                         adm.cmdOk.PerformClick()
                         afterMismatch = Rows("select AdminPass from Configurations")(0)(0)
                         adm.AdminPass.Text = "new" : adm.AdminPass1.Text = "new"
                         adm.cmdOk.PerformClick()
                     End Sub)
        conf.cmdAdmin.PerformClick()
        ' Mismatched entries leave AdminPass unchanged and show one message.
        Assert.Equal(seed, afterMismatch)
        Assert.Equal("סיסמאת לא זהות", Messages.Single)
        ' Only a salted hash of the new password is kept.
        Dim kept As String = Rows("select AdminPass from Configurations")(0)(0)
        Assert.NotEqual("new", kept)
        ' HashPass given the stored value reproduces it, while a fresh call does not, so each hash
        ' carries its own salt.
        Assert.Equal(kept, HashPass("new", kept))
        Assert.NotEqual(kept, HashPass("new"))
        ' The new password is asked at once.
        Inputs.Enqueue("")
        conf.cmdAdmin.PerformClick()
        Assert.Equal("הפעולה בוטלה", Messages.Last)
        Dim opened As Boolean = False, shown As String = Nothing
        ' The right password opens the admin form with its field empty.
        Inputs.Enqueue("new")
        Acts.Enqueue(Sub(f)
                         opened = TypeOf f Is frmAdmin
                         shown = CType(f, frmAdmin).AdminPass.Text
                         f.Close()
                     End Sub)
        conf.cmdAdmin.PerformClick()
        Assert.True(opened)
        Assert.Equal("", shown)
    End Sub

    <Fact>
    Public Sub ErpConnectionIsSavedAndRebuiltAtStart()
        Start()
        Dim conf As New frmEditConf
        conf.Show()
        Assert.True(conf.cmdHHHdet.Visible)
        Acts.Enqueue(Sub(f)
                         Dim h As frmEditHHHConf = f
                         ' The quote in the password is kept as typed in the built string.
                         h.txtServerName.Text = "db1" : h.txtdbSqlName.Text = "erp" : h.txtUid.Text = "u" : h.txtPwd.Text = "p'w"
                         h.cmdOk.PerformClick()
                     End Sub)
        conf.cmdHHHdet.PerformClick()
        Dim built As String = cnSqlString
        Restart()
        ' At start, cnSqlString is rebuilt from the saved parts to the same text.
        Assert.Equal("server=db1;Database=erp; Uid=u; Pwd=p'w;", built)
        Assert.Equal(built, cnSqlString)
    End Sub

    <Fact>
    Public Sub SpecialFieldsPictureIsChosen()
        Start()
        Dim jpg As String = Path.Combine(Dir, "saved", "sf.jpg")
        Directory.CreateDirectory(Path.GetDirectoryName(jpg))
        Using b As New Bitmap(8, 8)
            b.Save(jpg, Imaging.ImageFormat.Jpeg)
        End Using
        Dim conf As New frmEditConf
        conf.Show()
        ' The pictures button stays disabled until special fields are turned on.
        Assert.False(conf.cmdSF.Enabled)
        conf.sfYes.Checked = True
        Dim sf As frmEditSF = Nothing
        Acts.Enqueue(Sub(f)
                         sf = f
                         sf.cmdOk.PerformClick()
                         sf.Close()
                     End Sub)
        ' sf is set by the previous action, whose cmdOk click opens this file dialog.
        Acts.Enqueue(Sub(f) Pick(sf.OpenFileDialog1, jpg))
        conf.cmdSF.PerformClick()
        ' The chosen picture is copied byte for byte to R.jpg in the working folder.
        Assert.Equal(File.ReadAllBytes(jpg), File.ReadAllBytes(Path.Combine(Dir, "R.jpg")))
        Assert.NotNull(sf.PictureBox1.Image)
        Assert.Empty(Messages)
    End Sub
End Class

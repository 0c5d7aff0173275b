' Edits the program's global settings in one dialog. Load copies each global into its control. OK
' copies the controls back, turning each radio pair into a "yes"/"no" string or a Boolean, then
' calls writeConfFile, rebuilds cnString, sets y_n to "yes" and closes. Escape and Cancel close
' without that write-back, so the browse and clear buttons change only the controls until OK is
' pressed. Other buttons open sub-dialogs, two of them behind passwords, and get their results
' back through the shared y_n and getdet(0).
Imports Microsoft.VisualBasic
Friend Class frmEditConf
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Escape leaves the same way Cancel does: no global is assigned and writeConfFile is not
    ''' called, so every edit made in the controls is dropped.
    ''' </summary>
    Private Sub frm_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Dim KeyCode As System.Windows.Forms.Keys = eventArgs.KeyCode
        Select Case KeyCode
            Case System.Windows.Forms.Keys.Escape
                Me.Close()
        End Select
    End Sub

    Private Sub cmdCancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' writeConfFile takes no arguments, so it is called only after every setting below has been
    ''' stored in its global.
    ''' </summary>
    Private Sub cmdOk_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOk.Click
        Try

            ' The combo rejects typed keys, so it is empty only when the loaded BarcodeSug was
            ' empty. CODE-39 is then shown in the combo as well as saved.
            If BarcodeSugCombo.Text = "" Then
                BarcodeSugCombo.Text = "CODE-39"
            End If
            dbPath = path.Text
            dbFileName = FileName.Text
            gbpath = txtGbPath.Text
            xlsPath = txtxlsPath.Text
            printerName = txtPrinterName.Text
            CustName = txtName.Text
            BarcodeSug = BarcodeSugCombo.Text
            DefaultJob = txtDefaultJob.Text
            DefaultXls = txtDefaultXls.Text
            Logo2Name = txtLogo2.Text
            Logo3Name = txtLogo3.Text
            XlsConstantName = Me.txtXlsConstantName.Text
            firstScreen = Me.ComboFirstScreen.Text
            NumeratorPrefix = Me.txtNumeratorPrefix.Text
            ' Each Else branch covers both the other radio being checked and neither being
            ' checked. For example, with Radio90d unchecked, barcode90d becomes "no".
            If Me.Radio90d.Checked = True Then
                barcode90d = "yes"
            Else
                barcode90d = "no"
            End If
            If Me.sfYes.Checked = True Then
                SpieceilFields = True
            Else
                SpieceilFields = False
            End If
            If Me.OpAutoPrintYes.Checked = True Then
                AutoPrint = True
            Else
                AutoPrint = False
            End If
            ' This test is on the "no" radio, so when neither Personal radio is checked the value
            ' saved is "yes".
            If Me.PersonalNo.Checked = True Then
                Personal = "no"
            Else
                Personal = "yes"
            End If
            If Me.OpQtyYes.Checked = True Then
                QtyPrint = True
            Else
                QtyPrint = False
            End If
            If Me.GetPrinterBeforFormatYes.Checked = True Then
                GetPrinterBeforFormat = True
            Else
                GetPrinterBeforFormat = False
            End If
            If Me.printAfterNewOneYes.Checked = True Then
                printAfterNewOne = True
            Else
                printAfterNewOne = False
            End If
            ' descStr is either "desc" or empty. Load treats any value other than "desc" as
            ' ascending.
            If Me.orderDesc.Checked = True Then
                descStr = "desc"
            Else
                descStr = ""
            End If
            writeConfFile()
            ' The connection string is rebuilt after the file is written, so later connections in
            ' this session use the folder and file chosen here.
            cnString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & dbPath & "\" & dbFileName & ";Jet OLEDB:Database Password=YOUR_PASSWORD;Persist Security Info=False"

            ' This marks the save in the shared y_n flag. Escape and Cancel leave y_n as it was.
            y_n = "yes"
            Me.Close()
        Catch ex As Exception
            CMsgBox("התקלה הבאה אירעה" & vbCrLf & ex.Message)
        End Try
    End Sub

    Private Sub cmsOpenFile_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmsOpenFile.Click
        Try
            ' The dialog opens on the currently configured database, and only .mdb files are
            ' listed.
            commOpen.FileName = path.Text & "\" & FileName.Text
            commOpen.Filter = "Access files (*.mdb)|*.mdb"
            If commOpen.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                If commOpen.FileName <> "" Then
                    ' A name that FileExists rejects is reported, and both boxes are left
                    ' unchanged.
                    If FileExists(commOpen.FileName) Then
                        ' The folder comes with no trailing separator: "C:\Data\tavit.mdb" gives
                        ' "C:\Data" and "tavit.mdb". The connection string and the reopen below
                        ' rely on that form.
                        path.Text = IO.Path.GetDirectoryName(commOpen.FileName)
                        FileName.Text = IO.Path.GetFileName(commOpen.FileName)
                    Else
                        CMsgBox("שם הקובץ לא חוקי")
                    End If
                End If
            End If
        Catch ex As Exception
            CMsgBox("התקלה הבאה אירעה" & vbCrLf & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Mirrors cmdOk_Click field by field, so a setting added to one handler must be added to the
    ''' other for the round trip to hold.
    ''' </summary>
    Private Sub frm_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Try
            ' cmdHHHdet is only ever made visible in this form, here and after program
            ' configuration. It is never hidden again.
            If HHH = True Then
                cmdHHHdet.Visible = True
            End If
            path.Text = dbPath
            FileName.Text = dbFileName
            txtGbPath.Text = gbpath
            txtxlsPath.Text = xlsPath
            txtPrinterName.Text = printerName
            txtName.Text = CustName
            BarcodeSugCombo.Text = BarcodeSug
            txtDefaultJob.Text = DefaultJob
            txtDefaultXls.Text = DefaultXls
            txtXlsConstantName.Text = XlsConstantName
            ComboFirstScreen.Text = firstScreen
            ' Any value other than "no", including an empty one, selects the 90-degree radio.
            If barcode90d = "no" Then
                Me.Radio0d.Checked = True
            Else
                Me.Radio90d.Checked = True
            End If
            ' Setting Checked also raises sf_CheckedChanged, which sets cmdSF the same way.
            If SpieceilFields = True Then
                Me.sfYes.Checked = True
                cmdSF.Enabled = True
            Else
                Me.sfNo.Checked = True
                cmdSF.Enabled = False
            End If
            If AutoPrint = True Then
                Me.OpAutoPrintYes.Checked = True
            Else
                Me.OpAutoPrintNo.Checked = True
            End If
            If Personal = "yes" Then
                Me.PersonalYes.Checked = True
            Else
                Me.PersonalNo.Checked = True
            End If
            Me.txtLogo2.Text = Logo2Name
            Me.txtLogo3.Text = Logo3Name
            If QtyPrint = True Then
                Me.OpQtyYes.Checked = True
            Else
                Me.OpQtyNo.Checked = True
            End If
            If GetPrinterBeforFormat = True Then
                Me.GetPrinterBeforFormatYes.Checked = True
            Else
                Me.GetPrinterBeforFormatNo.Checked = True
            End If
            If printAfterNewOne = True Then
                Me.printAfterNewOneYes.Checked = True
            Else
                Me.printAfterNewOneNo.Checked = True
            End If
            Me.txtNumeratorPrefix.Text = NumeratorPrefix
            If descStr = "desc" Then
                Me.orderDesc.Checked = True
            Else
                Me.orderAsc.Checked = True
            End If
        Catch ex As Exception
            CMsgBox("התקלה הבאה אירעה" & vbCrLf & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The starting folder is the current one if it exists. A typed folder that does not exist
    ''' starts at c:\, and an empty box starts at My Documents.
    ''' </summary>
    Private Sub cmdGbPath_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdGbPath.Click
        Try
            FolderBrowserDialog1.Description = "בחר מחיצת מסמכים"
            If txtGbPath.Text <> "" Then
                If System.IO.Directory.Exists(txtGbPath.Text) Then
                    FolderBrowserDialog1.SelectedPath = txtGbPath.Text
                Else
                    FolderBrowserDialog1.SelectedPath = "c:\"
                End If
            Else
                FolderBrowserDialog1.SelectedPath = System.Environment.GetFolderPath(System.Environment.SpecialFolder.MyDocuments)
            End If
            ' A cancelled dialog keeps the setting.
            If FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then txtGbPath.Text = FolderBrowserDialog1.SelectedPath.ToString
        Catch ex As Exception
            CMsgBox("התקלה הבאה אירעה" & vbCrLf & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Uses the same starting-folder rules as cmdGbPath_Click, applied to the Excel folder.
    ''' </summary>
    Private Sub cmdxlsPath_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdxlsPath.Click
        Try
            FolderBrowserDialog1.Description = "בחר מחיצת מסמכים"
            If txtxlsPath.Text <> "" Then
                If System.IO.Directory.Exists(txtxlsPath.Text) Then
                    FolderBrowserDialog1.SelectedPath = txtxlsPath.Text
                Else
                    FolderBrowserDialog1.SelectedPath = "c:\"
                End If
            Else
                FolderBrowserDialog1.SelectedPath = System.Environment.GetFolderPath(System.Environment.SpecialFolder.MyDocuments)
            End If
            If FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then txtxlsPath.Text = FolderBrowserDialog1.SelectedPath.ToString
        Catch ex As Exception
            CMsgBox("התקלה הבאה אירעה" & vbCrLf & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Only the printer's name is kept. Other settings chosen in the dialog are ignored, and a
    ''' cancel leaves the box unchanged.
    ''' </summary>
    Private Sub GetPrinter_Click(ByVal sender As Object, ByVal e As EventArgs) Handles GetPrinter.Click
        If PrintDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            txtPrinterName.Text = PrintDialog1.PrinterSettings.PrinterName
        End If
    End Sub
    ''' <summary>
    ''' Marking every key as handled blocks typing, so the combo's text comes only from the list or
    ''' from code.
    ''' </summary>
    Private Sub BarcodeSugCombo_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles BarcodeSugCombo.KeyPress
        e.Handled = True
    End Sub


    Private Sub cmdPrgConf_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdPrgConf.Click
        Try
            ' y_n is cleared first so that a value left by an earlier dialog cannot pass the
            ' comparison below. The input box returns its text through y_n.
            y_n = ""
            Dim myForm As New frmInputBox
            ' Chr(42) is '*', which masks the typed password.
            myForm.Text1.PasswordChar = Chr(42)
            myForm.Label1.Text = "selrotia - תחזוקה" & Chr(13) & Chr(10) & "סיסמה ארוכה"
            myForm.ShowDialog()
            If y_n = "YOUR_PASSWORD" Then
                Dim myForm2 As New frmEditPrgConfig
                myForm2.databind()
                myForm2.ShowDialog()
                ' Reloads the program configuration, then the label configuration, then the main
                ' menu, so that the changes apply at once. HHH is read again afterwards and may
                ' now reveal cmdHHHdet.
                Call GetPrgConf()
                Call LoadLblConf()
                Call SetMainMenu()
                If HHH = True Then
                    cmdHHHdet.Visible = True
                End If
            Else
                ' A wrong password returns silently, unlike cmdAdmin_Click, which reports the
                ' cancellation.
                Exit Sub
            End If
        Catch ex As Exception
            CMsgBox("התקלה הבאה אירעה" & Chr(13) & Chr(10) & ex.Message)
        End Try
    End Sub

    Private Sub cmdXls_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdXls.Click
        Try
            Dim f As New frmXls
            ' GetRec is set before loadList and ShowDialog. False opens the format list for
            ' editing, while cmdXksName_Click sets it to True to pick one format.
            f.GetRec = False
            f.loadList()
            f.ShowDialog()
        Catch ex As Exception
            CMsgBox("התקלה הבאה אירעה" & vbCrLf & ex.Message)
        End Try
    End Sub

    Private Sub cmdRdpName_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdRdpName.Click
        Try
            ' getdet(0) is cleared before the chooser opens. The default job changes only when the
            ' chooser returns DialogResult.OK.
            getdet(0) = ""
            Dim rdpJobForm As New frmChosseJobRDP
            rdpJobForm.todo = "get"
            rdpJobForm.filllist()
            If rdpJobForm.ShowDialog() = Windows.Forms.DialogResult.OK Then
                txtDefaultJob.Text = getdet(0)
            End If
        Catch ex As Exception
            CMsgBox("התקלה הבאה אירעה" & vbCrLf & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The empty value is saved only when OK is pressed.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button1.Click
        txtDefaultJob.Text = ""
    End Sub


    Private Sub Button2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button2.Click
        Try
            ' The full logo path is stored, unlike the database, which is split into folder and
            ' name. The dialog opens on the current logo.
            commOpen.FileName = txtLogo2.Text
            commOpen.Filter = "Jpg files (*.Jpg)|*.Jpg"
            If commOpen.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                If commOpen.FileName <> "" Then
                    If FileExists(commOpen.FileName) Then
                        txtLogo2.Text = commOpen.FileName
                    Else
                        CMsgBox("שם הקובץ לא חוקי")
                    End If
                End If
            End If
        Catch ex As Exception
            CMsgBox("התקלה הבאה אירעה" & vbCrLf & ex.Message)
        End Try
    End Sub

    Private Sub Button3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button3.Click
        Try
            ' Same handling as Button2_Click, for the third logo.
            commOpen.FileName = txtLogo3.Text
            commOpen.Filter = "Jpg files (*.Jpg)|*.Jpg"
            If commOpen.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                If commOpen.FileName <> "" Then
                    If FileExists(commOpen.FileName) Then
                        txtLogo3.Text = commOpen.FileName
                    Else
                        CMsgBox("שם הקובץ לא חוקי")
                    End If
                End If
            End If
        Catch ex As Exception
            CMsgBox("התקלה הבאה אירעה" & vbCrLf & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Clears the default Excel format. The empty value is saved only when OK is pressed.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button4.Click
        txtDefaultXls.Text = ""
    End Sub

    Private Sub cmdXksName_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdXksName.Click
        Try
            ' Unlike cmdRdpName_Click, the result is signalled by y_n = "yes" rather than by the
            ' dialog result. The chosen name arrives in getdet(0).
            y_n = ""
            Dim f As New frmXls
            ' Hiding cmdNew and setting GetRec to True turn the format list into a picker.
            f.cmdNew.Visible = False
            f.Label1.Text = "בחר פורמט אקסל"
            f.Text = f.Label1.Text
            f.GetRec = True
            f.loadList()
            f.ShowDialog()
            If y_n = "yes" Then
                txtDefaultXls.Text = getdet(0)
            End If
        Catch ex As Exception
            CMsgBox("התקלה הבאה אירעה" & vbCrLf & ex.Message)
        End Try
    End Sub

    Private Sub cmdXlsConstantName_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdXlsConstantName.Click
        Try
            ' The dialog starts in the saved xlsPath, not in txtxlsPath, so an unsaved change to
            ' the Excel folder is not used here.
            commOpen.InitialDirectory = xlsPath
            ' Offers three filters: xls and xlsx together, xlsx only, and all files.
            commOpen.Filter = "Excel Files (*.xls,*.xlsx)|*.xls; *.xlsx|" + "Excel 2007 Files (*.xlsx)|*.xlsx|All files (*.*)|*.*"
            If commOpen.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                If commOpen.FileName <> "" Then
                    If FileExists(commOpen.FileName) Then
                        txtXlsConstantName.Text = commOpen.FileName
                    Else
                        CMsgBox("שם הקובץ לא חוקי")
                    End If
                End If
            End If
        Catch ex As Exception
            CMsgBox("התקלה הבאה אירעה" & vbCrLf & ex.Message)
        End Try
    End Sub

    Private Sub Button5_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button5.Click
        txtXlsConstantName.Text = ""
    End Sub

    ''' <summary>
    ''' One handler serves both radios. Whichever one changes, cmdSF follows sfYes, so the
    ''' special-fields editor is reachable only when the "yes" radio is checked.
    ''' </summary>
    Private Sub sf_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sfNo.CheckedChanged, sfYes.CheckedChanged
        Me.cmdSF.Enabled = Me.sfYes.Checked
    End Sub

    Private Sub cmdSF_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdSF.Click
        Try
            ' The editor opens at once, whether or not OK has been pressed on this form. databind
            ' runs before ShowDialog.
            Dim sf As New frmEditSF
            sf.databind()
            sf.ShowDialog()
        Catch ex As Exception
            CMsgBox("התקלה הבאה אירעה" & vbCrLf & ex.Message)
        End Try
    End Sub

    Private Sub cmdAdmin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAdmin.Click
        ' y_n is cleared first so that only the text typed into this box is hashed.
        y_n = ""
        Dim myForm As New frmInputBox
        myForm.Text1.PasswordChar = Chr(42)
        myForm.Label1.Text = "הקש סיסמה"
        myForm.ShowDialog()
        ' Any input other than the admin password whose hash AdminPass keeps cancels, including
        ' an empty one from a closed box once a password is set.
        If HashPass(y_n, AdminPass) = AdminPass Then
            Dim G As New frmAdmin
            G.databind()
            G.ShowDialog()
            ' A new admin password is in force at once.
            Call GetPrgConf()
        Else
            ' Reports that the action was cancelled, and nothing else changes.
            IMsgBox("הפעולה בוטלה")
        End If
    End Sub

    Private Sub cmdHHHdet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdHHHdet.Click
        ' Reached only through the button that HHH makes visible.
        Dim myform As New frmEditHHHConf
        myform.ShowDialog()
    End Sub
End Class

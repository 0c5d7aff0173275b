''' <summary>
''' Screens from other versions that stay in the build though nothing in this program opens them.
''' </summary>
Public Class OtherScreensTests
    <Fact>
    Public Sub NumberBoxLimitsTheDigitsOnEachSideOfThePointWhereverTheCaretIs()
        Start()
        Dim f As New FrmInput2Box With {.Text1Num = True}
        f.Show()
        ' Sets the text and caret, calls the private key handler through reflection, and returns
        ' True when the key was let through, that is, not marked handled.
        Dim typed = Function(text As String, caret As Integer, c As Char) As Boolean
                        f.Text1.Text = text : f.Text1.SelectionStart = caret
                        Dim e As New KeyPressEventArgs(c)
                        GetType(FrmInput2Box).GetMethod("Text1_KeyPress", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, {f.Text1, e})
                        Return Not e.Handled
                    End Function
        ' A sixth digit before the point is refused at caret 0. 12.34 takes a third whole digit at
        ' caret 0 but refuses a third decimal at the end.
        Assert.False(typed("123456.7", 0, "1"c))
        Assert.True(typed("12.34", 0, "5"c))
        Assert.False(typed("12.34", 5, "5"c))
        f.Close()
    End Sub

    <Fact>
    Public Sub DateFilterQueryHasItsConditionRightAfterWhere()
        Start()
        Dim f As New frmGetFiled
        f.Show()
        f.byDate.Checked = True
        f.cmdFilter.PerformClick()
        ' The text returned by getdet(4) must put the date condition straight after WHERE.
        Assert.Contains("WHERE SDate>=", getdet(4))
    End Sub

    <Fact>
    Public Sub AFailedSaveOfOneFieldIsShown()
        Start()
        Dim f As New frmAddRecOneF With {.tblName = "NoSuchTable", .filedName = "x"}
        f.Show()
        f.txtVal.Text = "a"
        f.cmdOk.PerformClick()
        ' Saving into a table that does not exist shows one message naming it, and the form stays
        ' open.
        Assert.Contains("NoSuchTable", Messages.Single)
        Assert.True(f.Visible)
        f.Close()
    End Sub
End Class

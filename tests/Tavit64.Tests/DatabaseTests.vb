''' <summary>
''' The program's own database through the Jet stand-in and src/schema.sql.
''' </summary>
Public Class DatabaseTests
    <Fact>
    Public Sub ExecuteDataRunsJetDeletes()
        Start("insert into DataXls (Barcode1) values ('a'); insert into DataXls (Barcode1) values ('b');")
        Assert.True(ExecuteData("delete * from  DataXls where LineID=1", ""))
        Assert.Equal("b", Rows("select Barcode1 from DataXls")(0)(0))
        Assert.True(ExecuteData("delete * from DataXls", ""))
        Assert.Empty(Rows("select * from DataXls"))
        Assert.Empty(Messages)
    End Sub

    <Fact>
    Public Sub RowSavedAsTheFilesSaveIsReadBackByLineID()
        Start()
        BarcodeSug = "CODE-39" : SpieceilFields = True
        Save_Rec("123", {"", "", "", "R"}, 0, 0, 0)
        ' The LineID comes from the SeeDataXls view, and databind loads the form from it.
        Dim id As String = Rows("select LineID from SeeDataXls")(0)(0).ToString
        Dim frm As New frmSeeData
        frm.databind(id)
        Assert.Equal("123", frm.Barcode1.Text)
        Assert.Equal(id, frm.LineID.Text)
        ' length() of the stored picture is above zero only when Save_Rec wrote image bytes.
        Dim r As DataRow = Rows("select sf, length(barcodePic) n from DataXls")(0)
        Assert.True(r("sf"))
        Assert.True(r("n") > 0)
        Assert.Empty(Messages)
    End Sub

    <Fact>
    Public Sub StartCopiesTheNewCopies()
        Start("insert into new_copy values ('1', '2', '1-2', 's', '777', 'Book', 'Sub');")
        Dim r As DataRow = Rows("select name, barcode, length(BarcodePic) n from SeeNewCopy")(0)
        Assert.Equal("Book", r("name"))
        Assert.Equal("777", r("barcode"))
        Assert.True(r("n") > 0)
        Assert.Empty(Messages)
    End Sub

    <Fact>
    Public Sub NumeratorRestartsAtTheValueEntered()
        Start("insert into numerator (datetimestr) values ('a');")
        Dim frm As New frmAdmin
        frm.Show()
        frm.cmdNextBarcodeNumerator.PerformClick()
        Assert.Equal("הפעולה בוטלה", Messages.Last)
        ' With nothing queued in Inputs, the prompt is cancelled and the numerator keeps its one
        ' row.
        Assert.Single(Rows("select * from numerator"))
        Inputs.Enqueue("500")
        frm.cmdNextBarcodeNumerator.PerformClick()
        ' The "?" takes "t1" by position. Since 500 was entered, this row is expected to get ID
        ' 500.
        ExecuteData("insert into numerator (datetimestr) VALUES (?)", "", "t1")
        Assert.Equal("500", getIDbyDT("t1"))
        Assert.Equal(500L, getLasrNumerator())
    End Sub

    <Fact>
    Public Sub FailingStatementGivesFalseAndAMessage()
        Start()
        Assert.False(ExecuteData("update NoSuchTable set a=1", ""))
        Assert.Contains("NoSuchTable", Messages.Single)
    End Sub
End Class

' Stands in for Microsoft.Office.Interop.Excel (Excel, a host program): only the members that
' Module1.writexls and ModuleXls.ReadXlsToMdb call. Workbooks.Open reads the first sheet of an
' .xls/.xlsx with ExcelDataReader; SaveAs writes the cells that were set as tab-separated text.
' Formatting, drawing and selection calls are accepted and do nothing.
Imports ExcelDataReader

Namespace Global.Microsoft.Office.Interop.Excel

    Public Enum Constants
        xlRight = -4152
    End Enum

    Public Class Application
        Public Property Visible As Boolean
        Public ReadOnly Property Workbooks As New Workbooks
        Public ReadOnly Property Selection As Object = New Shape

        Public ReadOnly Property ActiveSheet As Object
            Get
                Return Workbooks.Last.Sheets(1)
            End Get
        End Property

        ''' <summary>
        ''' Quit does nothing here; Excel's Quit shuts down the Excel instance.
        ''' </summary>
        Public Sub Quit()
        End Sub
    End Class

    Public Class ApplicationClass
        Inherits Application
    End Class

    Public Class Workbooks
        Friend Last As Workbook

        Public Function Add() As Workbook
            Last = New Workbook
            Return Last
        End Function

        ' Reads every cell of the file's first sheet into a new workbook; the file is closed again.
        Public Function Open(fileName As String) As Workbook
            Dim sheet = Add().Sheets(1)
            Using stream = File.OpenRead(fileName), reader = ExcelReaderFactory.CreateReader(stream)
                Dim r = 0
                While reader.Read()
                    r += 1
                    For c = 0 To reader.FieldCount - 1
                        If reader.GetValue(c) IsNot Nothing Then sheet.Cells(r, c + 1) = reader.GetValue(c)
                    Next
                End While
            End Using
            Return Last
        End Function

        ''' <summary>
        ''' Close does nothing here, unlike Excel, where it closes every open workbook.
        ''' </summary>
        Public Sub Close()
        End Sub
    End Class

    Public Class Workbook
        Private ReadOnly Sheet As New Worksheet

        ''' <summary>
        ''' The index is ignored and the one sheet always comes back; Excel picks the sheet by index
        ''' and fails on one that does not exist.
        ''' </summary>
        Public ReadOnly Property Sheets(index As Object) As Worksheet
            Get
                Return Sheet
            End Get
        End Property

        ' One line per sheet row from row 1, one tab-separated field per column from column 1.
        Public Sub SaveAs(fileName As Object)
            Dim lines As New List(Of String)
            For Each row In Sheet.Rows
                Do While lines.Count < row.Key - 1
                    lines.Add("")
                Loop
                lines.Add(String.Join(vbTab, Enumerable.Range(1, row.Value.Keys.Last).Select(Function(c) Sheet.Text(row.Key, c))))
            Next
            File.WriteAllLines(CStr(fileName), lines)
        End Sub
    End Class

    Public Class Worksheet
        ' row -> column -> value, both 1-based
        Friend ReadOnly Rows As New SortedDictionary(Of Integer, SortedDictionary(Of Integer, Object))
        Public ReadOnly Property Shapes As New Shapes

        Public Property Cells(row As Object, column As Object) As Object
            Get
                Return New Range(Me, CInt(row), CInt(column))
            End Get
            Set(value As Object)
                If Not Rows.ContainsKey(CInt(row)) Then Rows(CInt(row)) = New SortedDictionary(Of Integer, Object)
                Rows(CInt(row))(CInt(column)) = value
            End Set
        End Property

        Public ReadOnly Property Columns(column As Object) As Range
            Get
                Return New Range(Me, 1, CInt(column))
            End Get
        End Property

        ''' <summary>
        ''' The address is ignored, so every call gives a range at row 0, column 0, whereas Excel's
        ''' range covers the cells the address names.
        ''' </summary>
        Public Function Range(address As Object) As Range
            Return New Range(Me, 0, 0)
        End Function

        Friend Function Text(row As Integer, column As Integer) As String
            Dim cells As SortedDictionary(Of Integer, Object) = Nothing
            Dim value As Object = Nothing
            If Rows.TryGetValue(row, cells) AndAlso cells.TryGetValue(column, value) Then Return Convert.ToString(value)
            Return ""
        End Function
    End Class

    Public Class Range
        Private ReadOnly Sheet As Worksheet
        Private ReadOnly Row, Column As Integer
        Public ReadOnly Property Font As New Font
        Public Property ColumnWidth As Object
        Public Property HorizontalAlignment As Object

        Friend Sub New(sheet As Worksheet, row As Integer, column As Integer)
            Me.Sheet = sheet
            Me.Row = row
            Me.Column = column
        End Sub

        Public ReadOnly Property Text As String
            Get
                Return Sheet.Text(Row, Column)
            End Get
        End Property

        ' Points, with Excel's default column width (48) and row height (15).
        Public ReadOnly Property Left As Double
            Get
                Return (Column - 1) * 48
            End Get
        End Property

        Public ReadOnly Property Top As Double
            Get
                Return (Row - 1) * 15
            End Get
        End Property

        Public Sub [Select]()
        End Sub
    End Class

    Public Class Font
        Public Property Bold As Object
        Public Property Size As Object
    End Class

    Public Class Shapes
        Public Function AddLine(beginX As Single, beginY As Single, endX As Single, endY As Single) As Shape
            Return New Shape
        End Function
    End Class

    ' Also what Application.Selection.ShapeRange.Line.Weight reaches.
    Public Class Shape
        Public Property Weight As Object

        Public ReadOnly Property ShapeRange As Shape
            Get
                Return Me
            End Get
        End Property

        Public ReadOnly Property Line As Shape
            Get
                Return Me
            End Get
        End Property

        Public Sub [Select]()
        End Sub
    End Class

End Namespace

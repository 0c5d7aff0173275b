' Stands in for txt2dbf.exe, the outside converter that frmPrint2D.cmdExpert_Click runs through Shell
' as "txt2dbf.exe <folder>\data.txt /W0 /R0 /N0 /Y0 /M0". The text file's rows are Chr(179)-separated
' cells between a leading and a trailing Chr(179); its first row types the fields as
' "<type letter><length>;<name>" (C50;Title). The rows after it are written, one record each, as a
' dBASE III table with the same name and .dbf beside the text file. The / switches are not used.
Module Txt2Dbf
    Sub Main(args As String())
        Dim rows As New List(Of String())
        FileOpen(1, args(0), OpenMode.Input)
        Do Until EOF(1)
            Dim cells = Split(LineInput(1), Chr(179))
            If cells.Length > 2 Then rows.Add(cells.Skip(1).Take(cells.Length - 2).ToArray())
        Loop
        FileClose(1)

        Dim head = rows(0)
        Dim lens = head.Select(Function(h) CInt(Val(Mid(h, 2)))).ToArray()
        Using w As New BinaryWriter(File.Create(Path.ChangeExtension(args(0), ".dbf")))
            ' Header: version 3, date of update, record count, header length, record length.
            w.Write(New Byte() {3, CByte(Today.Year - 1900), CByte(Today.Month), CByte(Today.Day)})
            w.Write(rows.Count - 1)
            w.Write(CShort(32 + 32 * head.Length + 1))
            w.Write(CShort(1 + lens.Sum()))
            w.Write(New Byte(19) {})
            ' One 32-byte descriptor per field: name (11 bytes), type, 4 reserved, length, then zeros.
            For i = 0 To head.Length - 1
                Dim name(10) As Byte
                Encoding.ASCII.GetBytes(Left(Mid(head(i), InStr(head(i), ";") + 1), 10)).CopyTo(name, 0)
                w.Write(name)
                w.Write(CByte(Asc(head(i))))
                w.Write(New Byte(3) {})
                w.Write(CByte(lens(i)))
                w.Write(New Byte(14) {})
            Next
            w.Write(CByte(13))
            ' Records: a blank deletion flag, then each cell padded with spaces to its field length.
            For Each r In rows.Skip(1)
                w.Write(CByte(32))
                For i = 0 To head.Length - 1
                    Dim cell = Enumerable.Repeat(CByte(32), lens(i)).ToArray()
                    Dim b = Encoding.Default.GetBytes(If(i < r.Length, r(i), ""))
                    Array.Copy(b, cell, Math.Min(b.Length, lens(i)))
                    w.Write(cell)
                Next
            Next
            w.Write(CByte(26))
        End Using
    End Sub
End Module

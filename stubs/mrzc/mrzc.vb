' A stand-in for the Memorizer converter mrzc.exe, which can't be had here. Called by the verb
' export as "mrzc -c out.pdb in.mrc", it turns the .mrc text file into a Palm database (.pdb)
' with one record per card: its question and its answer, each a zero-terminated string.
Module mrzc

    Function Main(ByVal args() As String) As Integer
        If args.Length <> 3 OrElse args(0) <> "-c" Then
            Console.Error.WriteLine("Usage: mrzc -c out.pdb in.mrc")
            Return 1
        End If
        Dim lines() As String
        Try
            lines = IO.File.ReadAllLines(args(2))
        Catch ex As Exception
            Console.Error.WriteLine("mrzc: cannot read " & args(2) & ": " & ex.Message)
            Return 2
        End Try
        If lines.Length < 4 OrElse lines(0) <> "#" Then
            Console.Error.WriteLine("mrzc: " & args(2) & " is not a Memorizer file")
            Return 3
        End If

        ' After the four header lines ("#", name, category, blank) come six lines per card:
        ' question, category, "1#0#1", answer, "#" and a blank line.
        Dim enc As Text.Encoding = Text.Encoding.GetEncoding(1252)
        Dim records As New List(Of Byte())
        For i As Integer = 4 To lines.Length - 4 Step 6
            records.Add(enc.GetBytes(lines(i) & vbNullChar & lines(i + 3) & vbNullChar))
        Next
        Try
            WritePdb(args(1), enc.GetBytes(lines(1)), records)
        Catch ex As Exception
            Console.Error.WriteLine("mrzc: cannot write " & args(1) & ": " & ex.Message)
            Return 4
        End Try
        Return 0
    End Function

    ' Writes the 78-byte header, one 8-byte entry per record, the 2 filler bytes and the records.
    Private Sub WritePdb(ByVal path As String, ByVal name() As Byte, ByVal records As List(Of Byte()))
        Dim palmNow As Long = CLng((DateTime.Now - New DateTime(1904, 1, 1)).TotalSeconds)
        Using w As New IO.BinaryWriter(IO.File.Create(path))
            Dim dbName(31) As Byte
            Array.Copy(name, dbName, Math.Min(name.Length, 31))
            w.Write(dbName)
            PutBE(w, 0, 2)              ' attributes
            PutBE(w, 0, 2)              ' version
            PutBE(w, palmNow, 4)        ' creation date
            PutBE(w, palmNow, 4)        ' modification date
            PutBE(w, 0, 4)              ' last backup date: never
            PutBE(w, 0, 4)              ' modification number
            PutBE(w, 0, 4)              ' appInfo offset
            PutBE(w, 0, 4)              ' sortInfo offset
            w.Write(Text.Encoding.ASCII.GetBytes("DATAVTmz"))  ' type and creator
            PutBE(w, records.Count + 1, 4)  ' unique ID seed
            PutBE(w, 0, 4)              ' next record list
            PutBE(w, records.Count, 2)
            Dim offset As Long = 78 + 8 * records.Count + 2
            For i As Integer = 0 To records.Count - 1
                PutBE(w, offset, 4)
                PutBE(w, 0, 1)          ' record attributes
                PutBE(w, i + 1, 3)      ' unique id
                offset += records(i).Length
            Next
            PutBE(w, 0, 2)              ' filler
            For Each r As Byte() In records
                w.Write(r)
            Next
        End Using
    End Sub

    ' Palm databases are big-endian.
    Private Sub PutBE(ByVal w As IO.BinaryWriter, ByVal value As Long, ByVal size As Integer)
        For i As Integer = size - 1 To 0 Step -1
            w.Write(CByte((value >> (8 * i)) And &HFF))
        Next
    End Sub

End Module

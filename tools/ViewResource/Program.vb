Imports System.IO
Imports System.Text

''' <summary>
''' Build step: turns the page's view text (chunks, each opened by a line "#@ offset", the last
''' marker giving the end) into the Win32 resource file (type 0xEBB, ID 101) that the page class
''' reads through ReadStringResource. Each chunk is padded with spaces to the size that the next
''' offset leaves, before its last line break (or at its end when it has none), so that a chunk
''' that ends inside a script string keeps that string as it is.
''' Usage: ViewResource view.txt output.res
''' </summary>
Module Program

    Function Main(args As String()) As Integer
        Dim chunks As New SortedDictionary(Of Integer, String)
        Dim offset As Integer = -1
        Dim text As New StringBuilder()
        For Each line As String In (File.ReadAllText(args(0)).Replace(vbCrLf, vbLf) & vbLf & "#@ -1").Split(vbLf(0))
            If line.StartsWith("#@ ") Then
                If offset >= 0 Then chunks.Add(offset, If(text.Length > 0, text.ToString(0, text.Length - 1), ""))
                offset = Integer.Parse(line.Substring(3).Trim())
                text.Clear()
            ElseIf offset >= 0 Then
                text.Append(line).Append(vbLf)
            End If
        Next
        Dim total As Integer = chunks.Keys.Max()
        If chunks.Keys.Min() <> 0 OrElse chunks(total).Trim() <> "" Then
            Console.Error.WriteLine("The view must start at offset 0 and end with an empty end marker.")
            Return 1
        End If
        Dim data As New MemoryStream()
        Dim offsets As Integer() = chunks.Keys.ToArray()
        For i As Integer = 0 To offsets.Length - 2
            Dim size As Integer = offsets(i + 1) - offsets(i)
            Dim chunk As String = chunks(offsets(i))
            Dim padding As Integer = size - Encoding.UTF8.GetByteCount(chunk)
            If padding < 0 Then
                Console.Error.WriteLine("Chunk " & offsets(i) & " is " & -padding & " bytes over its size " & size & ".")
                Return 1
            End If
            Dim at As Integer = chunk.LastIndexOf(vbLf)
            If at < 0 Then at = chunk.Length
            Dim bytes As Byte() = Encoding.UTF8.GetBytes(chunk.Insert(at, New String(" "c, padding)))
            data.Write(bytes, 0, bytes.Length)
        Next
        Using output As New BinaryWriter(File.Create(args(1)))
            WriteEntry(output, 0, 0, New Byte() {})
            WriteEntry(output, &HEBB, 101, data.ToArray())
        End Using
        Return 0
    End Function

    ''' <summary>One entry of a .res file: header with ordinal type and name, then the data, aligned to 4 bytes.</summary>
    Sub WriteEntry(output As BinaryWriter, type As UShort, name As UShort, data As Byte())
        output.Write(data.Length)
        output.Write(32)
        output.Write(&HFFFFUS) : output.Write(type)
        output.Write(&HFFFFUS) : output.Write(name)
        output.Write(0)
        output.Write(If(type = 0, 0US, &H30US))
        output.Write(0US)
        output.Write(0)
        output.Write(0)
        output.Write(data)
        output.Write(New Byte((4 - data.Length Mod 4) Mod 4 - 1) {})
    End Sub

End Module

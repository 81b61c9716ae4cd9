Imports System
Imports System.IO
Imports System.Text
Imports Microsoft.Build.Framework
Imports Microsoft.Build.Utilities

''' <summary>
''' Build step: writes the page's literal markup as a Win32 .res file, resource id 101, type 0xEBB, where the precompiled
''' page reads it. The source holds the pieces after marker lines; each is padded with spaces to the size the page reads.
''' </summary>
Public Class WritePageStringResource
    Inherits Task

    <Required> Public Property Source As String
    <Required> Public Property PieceSizes As String
    <Required> Public Property Output As String

    Public Overrides Function Execute() As Boolean
        Dim text As String = File.ReadAllText(Source).Replace(Convert.ToChar(13).ToString(), "")
        Dim pieces() As String = text.Split(New String() {"<!--piece-->" & Convert.ToChar(10)}, StringSplitOptions.None)
        Dim sizes() As String = PieceSizes.Split(";"c)
        If pieces.Length <> sizes.Length + 1 Then
            Log.LogError("{0}: {1} pieces, the page reads {2}", Source, pieces.Length - 1, sizes.Length)
            Return False
        End If
        Dim blob As New MemoryStream()
        For i As Integer = 0 To sizes.Length - 1
            Dim data() As Byte = Encoding.UTF8.GetBytes(pieces(i + 1))
            Dim size As Integer = Integer.Parse(sizes(i))
            If data.Length > size Then
                Log.LogError("{0}: piece {1} has {2} bytes, the page reads {3}", Source, i + 1, data.Length, size)
                Return False
            End If
            blob.Write(data, 0, data.Length)
            For j As Integer = data.Length + 1 To size
                blob.WriteByte(32)
            Next
        Next
        Using w As New BinaryWriter(File.Create(Output))
            ' An empty entry, then the blob's: DataSize, HeaderSize, type, name, DataVersion, MemoryFlags, LanguageId, Version, Characteristics.
            For Each entry() As Integer In New Integer()() {New Integer() {0, 0, 0}, New Integer() {CInt(blob.Length), &HEBB, 101}}
                w.Write(entry(0)) : w.Write(32) : w.Write(&HFFFFUS) : w.Write(CUShort(entry(1))) : w.Write(&HFFFFUS) : w.Write(CUShort(entry(2)))
                w.Write(0) : w.Write(0US) : w.Write(0US) : w.Write(0) : w.Write(0)
            Next
            w.Write(blob.ToArray())
            While w.BaseStream.Length Mod 4 <> 0
                w.Write(CByte(0))
            End While
        End Using
        Return True
    End Function

End Class

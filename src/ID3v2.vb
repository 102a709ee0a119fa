Imports System.IO

''' <summary>
''' Reads the text frames of an ID3v2.3 or ID3v2.4 tag at the start of a file.
''' </summary>
Public Class ID3v2

    Public Filename As String
    ''' <summary>0 where the file begins with an ID3v2 tag header, 1 where it does not.</summary>
    Public IsID3v2 As Integer

    Dim Frames As New Dictionary(Of String, String)

    Public Sub isID3v2Tag(ByVal path As String)
        Using fs As New FileStream(path, FileMode.Open, FileAccess.Read)
            IsID3v2 = If(ReadHeader(fs) Is Nothing, 1, 0)
        End Using
    End Sub

    ''' <summary>
    ''' "ID3", version and revision bytes under 255, flags and a four-byte syncsafe size; Nothing
    ''' where the stream does not begin with that.
    ''' </summary>
    Friend Shared Function ReadHeader(ByVal fs As Stream) As Byte()
        Dim header(9) As Byte
        If fs.Read(header, 0, 10) < 10 OrElse header(0) <> 73 OrElse header(1) <> 68 OrElse header(2) <> 51 Then Return Nothing
        If header(3) = 255 OrElse header(4) = 255 Then Return Nothing
        For i As Integer = 6 To 9
            If header(i) > 127 Then Return Nothing
        Next
        Return header
    End Function

    Friend Shared Function Size(ByVal data() As Byte, ByVal offset As Integer, ByVal syncsafe As Boolean) As Integer
        Dim bits As Integer = If(syncsafe, 7, 8)
        Dim value As Integer = 0
        For i As Integer = offset To offset + 3
            value = (value << bits) Or data(i)
        Next
        Return value
    End Function

    ''' <summary>Turns each FF 00 back into FF.</summary>
    Private Shared Function Resync(ByVal data() As Byte) As Byte()
        Dim result As New List(Of Byte)(data.Length)
        For i As Integer = 0 To data.Length - 1
            If Not (data(i) = 0 AndAlso i > 0 AndAlso data(i - 1) = 255) Then result.Add(data(i))
        Next
        Return result.ToArray
    End Function

    Public Sub GetId3()
        Frames.Clear()
        Dim header() As Byte
        Dim body() As Byte
        Using fs As New FileStream(Filename, FileMode.Open, FileAccess.Read)
            header = ReadHeader(fs)
            If header Is Nothing OrElse (header(3) <> 3 AndAlso header(3) <> 4) Then Exit Sub
            ReDim body(CInt(Math.Min(Size(header, 6, True), fs.Length - 10)) - 1)
            fs.Read(body, 0, body.Length)
        End Using
        Dim v4 As Boolean = header(3) = 4
        Dim unsync As Boolean = (header(5) And 128) <> 0
        've verzi 2.3 platí velikosti rámců pro tag po zrušení desynchronizace
        If unsync AndAlso Not v4 Then body = Resync(body)
        Dim pos As Integer = 0
        If (header(5) And 64) <> 0 Then pos = If(v4, Size(body, 0, True), 4 + Size(body, 0, False))

        Do While pos + 10 <= body.Length AndAlso body(pos) <> 0
            Dim id As String = Mp3Class.Latin1.GetString(body, pos, 4)
            Dim length As Integer = Size(body, pos + 4, v4)
            Dim flags As Byte = body(pos + 9)
            pos += 10
            If length < 0 OrElse pos + length > body.Length Then Exit Do
            Dim data(length - 1) As Byte
            Array.Copy(body, pos, data, 0, length)
            pos += length
            If v4 AndAlso (unsync OrElse (flags And 2) <> 0) Then data = Resync(data)
            'ukazatel délky dat (2.4) předchází obsah rámce
            Dim start As Integer = If(v4 AndAlso (flags And 1) <> 0, 4, 0)
            If id.StartsWith("T") AndAlso id <> "TXXX" AndAlso data.Length > start AndAlso Not Frames.ContainsKey(id) Then
                Frames(id) = DecodeText(data, start)
            End If
        Loop
    End Sub

    ''' <summary>The encoding byte at start: 0 ISO-8859-1, 1 UTF-16 with BOM, 2 UTF-16BE, 3 UTF-8.</summary>
    Private Shared Function DecodeText(ByVal data() As Byte, ByVal start As Integer) As String
        Dim encoding As System.Text.Encoding = Mp3Class.Latin1
        Dim pos As Integer = start + 1
        Select Case data(start)
            Case 1
                Dim bom As Integer = If(data.Length > pos + 1, data(pos) * 256 + data(pos + 1), 0)
                encoding = If(bom = &HFEFF, System.Text.Encoding.BigEndianUnicode, System.Text.Encoding.Unicode)
                If bom = &HFEFF OrElse bom = &HFFFE Then pos += 2
            Case 2
                encoding = System.Text.Encoding.BigEndianUnicode
            Case 3
                encoding = System.Text.Encoding.UTF8
        End Select
        Return encoding.GetString(data, pos, data.Length - pos).TrimEnd(ChrW(0))
    End Function

    ''' <summary>The text of a text frame such as TPE1; "" where the tag has none.</summary>
    Public Function TTAG(ByVal frameId As String) As String
        If Frames.ContainsKey(frameId) Then Return Frames(frameId)
        Return ""
    End Function

End Class

''' <summary>
''' Builds the test files: an optional ID3v2 tag, MPEG audio frames and an optional ID3v1 tag.
''' </summary>
Friend Module Mp3Files

    ''' <summary>
    ''' Code page 28591 is ISO-8859-1, which writes one byte per character, so byte counts match
    ''' string lengths and the fixed ID3v1 offsets line up.
    ''' </summary>
    Friend ReadOnly Latin1 As System.Text.Encoding = System.Text.Encoding.GetEncoding(28591)

    ''' <summary>MPEG 1 Layer III, 128 kbit/s, 44100 Hz, joint stereo: 417-byte frames.</summary>
    Friend ReadOnly Mpeg1Header As Byte() = {&HFF, &HFB, &H90, &H40}

    Friend Function Frames(ByVal header() As Byte, ByVal length As Integer, ByVal count As Integer) As Byte()
        ' Each frame is the 4-byte header followed by zeros; for example, 417 and 100 give 41700
        ' bytes with headers at 0, 417, 834 and so on.
        Dim data(length * count - 1) As Byte
        For i As Integer = 0 To count - 1
            Array.Copy(header, 0, data, i * length, 4)
        Next
        Return data
    End Function

    Friend Function ID3v1(ByVal title As String, ByVal artist As String, ByVal album As String, Optional ByVal comment As String = "") As Byte()
        Dim block(127) As Byte
        Dim fields() As String = {"TAG", title, artist, album, "1999", comment}
        ' Title, artist and album each get 30 bytes, the year 4 bytes and the comment starts at
        ' 97; unwritten bytes stay zero.
        Dim offsets() As Integer = {0, 3, 33, 63, 93, 97}
        For i As Integer = 0 To 5
            Latin1.GetBytes(fields(i), 0, fields(i).Length, block, offsets(i))
        Next
        ' The last byte of an ID3v1 block is its genre field.
        block(127) = 12
        Return block
    End Function

    Friend Function ID3v2(ByVal version As Byte, ByVal flags As Byte, ByVal body() As Byte) As Byte()
        ' The 10-byte header is "ID3", the major version, a zero revision and the flags, then a
        ' syncsafe size that counts only the body.
        Return Concat(Latin1.GetBytes("ID3"), New Byte() {version, 0, flags}, Size(body.Length, True), body)
    End Function

    ''' <summary>A text frame: encoding byte, then the text bytes.</summary>
    Friend Function TextFrame(ByVal version As Byte, ByVal id As String, ByVal encoding As Byte, ByVal text() As Byte) As Byte()
        ' The size adds one for the encoding byte and is syncsafe only for version 4, while 2.3
        ' uses a plain 32-bit size. Two zero flag bytes follow the size.
        Return Concat(Latin1.GetBytes(id), Size(text.Length + 1, version = 4), New Byte() {0, 0, encoding}, text)
    End Function

    Friend Function Size(ByVal value As Integer, ByVal syncsafe As Boolean) As Byte()
        Dim bits As Integer = If(syncsafe, 7, 8)
        Dim mask As Integer = (1 << bits) - 1
        ' Big-endian groups of 7 or 8 bits; for example, 300 syncsafe gives 0, 0, 2, 44, since 300
        ' = 2*128 + 44.
        Return New Byte() {CByte(value >> 3 * bits And mask), CByte(value >> 2 * bits And mask), CByte(value >> bits And mask), CByte(value And mask)}
    End Function

    Friend Function Concat(ByVal ParamArray parts()() As Byte) As Byte()
        Dim all As New List(Of Byte)
        For Each part As Byte() In parts
            all.AddRange(part)
        Next
        Return all.ToArray
    End Function

    ''' <summary>A 2.3 tag with artist, album and title, 100 frames and an ID3v1 tag.</summary>
    Friend Function Tagged(ByVal title As String, ByVal artist As String, ByVal album As String) As Byte()
        ' Each text gets " v2" appended, so values read from this tag differ from the ID3v1 ones.
        Dim v2 As Byte() = ID3v2(3, 0, Concat(TextFrame(3, "TPE1", 0, Latin1.GetBytes(artist & " v2")), TextFrame(3, "TALB", 0, Latin1.GetBytes(album & " v2")), TextFrame(3, "TIT2", 0, Latin1.GetBytes(title & " v2"))))
        Return Concat(v2, Frames(Mpeg1Header, 417, 100), ID3v1(title, artist, album, "kept"))
    End Function

    Friend Function NewFolder() As String
        ' The "N" format gives 32 hex digits without hyphens, so each call gets its own folder.
        Dim folder As String = Path.Combine(Path.GetTempPath(), "mp3test-" & Guid.NewGuid.ToString("N"))
        Directory.CreateDirectory(folder)
        Return folder
    End Function

    Friend Function Save(ByVal folder As String, ByVal name As String, ByVal data() As Byte) As String
        Dim file As String = Path.Combine(folder, name)
        System.IO.File.WriteAllBytes(file, data)
        Return file
    End Function

End Module

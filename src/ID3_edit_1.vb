Imports System.IO

''' <summary>
''' Reads and writes the title, artist and album of the ID3v1 tag at the end of a file. Year,
''' comment, track and genre stay as they were read.
''' </summary>
Public Class ID3_edit_1

    Public Title As String = ""
    Public Artist As String = ""
    Public Album As String = ""

    Dim FilePath As String
    Dim Block(127) As Byte
    Dim HasTag As Boolean

    Public Sub New(ByVal path As String)
        FilePath = path
    End Sub

    ''' <summary>Where the file has no tag, an empty one is started (genre 255, "none").</summary>
    Public Sub ReadID3()
        Using fs As New FileStream(FilePath, FileMode.Open, FileAccess.Read)
            HasTag = False
            If fs.Length >= 128 Then
                fs.Seek(-128, SeekOrigin.End)
                fs.Read(Block, 0, 128)
                HasTag = Mp3Class.ID3v1TAG.IsTag(Block, 0)
            End If
        End Using
        If HasTag Then
            Dim tag As New Mp3Class.ID3v1TAG(Block, 0)
            Title = tag.SongTitle
            Artist = tag.Artist
            Album = tag.Album
        Else
            Block = New Byte(127) {}
            Mp3Class.Latin1.GetBytes("TAG", 0, 3, Block, 0)
            Block(127) = 255
        End If
    End Sub

    ''' <summary>Writes the block over the old tag, or appends it where the file had none.</summary>
    Public Sub WriteID3()
        PutField(Title, 3)
        PutField(Artist, 33)
        PutField(Album, 63)
        Using fs As New FileStream(FilePath, FileMode.Open, FileAccess.Write)
            fs.Seek(If(HasTag, -128, 0), SeekOrigin.End)
            fs.Write(Block, 0, 128)
        End Using
    End Sub

    ''' <summary>ISO-8859-1, cut to 30 bytes and padded with NUL.</summary>
    Private Sub PutField(ByVal value As String, ByVal offset As Integer)
        Dim bytes() As Byte = Mp3Class.Latin1.GetBytes(value)
        Array.Clear(Block, offset, 30)
        Array.Copy(bytes, 0, Block, offset, Math.Min(30, bytes.Length))
    End Sub

End Class

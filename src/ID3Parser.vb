''' <summary>
''' Contract for a tag handler: load and save tags, show its dialog, and report its identity, title
''' and artist.
''' </summary>
Public Interface ID3Parser
Sub GetId3()

Sub SaveId3()


Sub ShowDialog()
Function Nom() As String
Function NomCourt() As String
Function Version() As String
Function Description() As String

Function GetTitle() As String
Function GetArtist() As String

End Interface

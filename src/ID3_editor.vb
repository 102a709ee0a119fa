Imports System.IO
Imports System.Runtime.InteropServices.Marshal
Imports System
Imports System.ComponentModel

''' <summary>
''' Plugin form showing the ID3v1 and ID3v2 artist, album and title of one file, plus its MPEG
''' stream details. Only the ID3v1 fields are ever written back.
''' </summary>
Public Class ID3_editor

    Dim CurrentMp3 As Mp3Class

    Private Sub SplitContainer1_SplitterMoved(ByVal sender As Object, ByVal e As System.Windows.Forms.SplitterEventArgs) Handles SplitContainer1.SplitterMoved

    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        LinkLabel1.Links(LinkLabel1.Links.IndexOf(e.Link)).Visited = True

        'Otevřu nastavený prohlížeč
        ' Process.Start with an http address opens it in the default browser.
        System.Diagnostics.Process.Start("http://soft.taldevio.eu")
    End Sub


    Private Sub update_button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles update_button.Click
        'Edit button

        If OpenFileDialog.FileName = "" Then Return

        Dim Fi As FileInfo
        Fi = New FileInfo(OpenFileDialog.FileName)

        ' Only an extension of ".mp3", in any case, is written. Any other file returns with no message.
        If Fi.Extension.ToLower = ".mp3" Then

            Try

                Dim editor As ID3_edit_1
                editor = New ID3_edit_1(Fi.FullName)

                ' The tag is read first and the three fields set after, so the box values replace
                ' what was read and not the reverse.
                editor.ReadID3()
                editor.Album = album_1_box.Text
                editor.Title = song_1_box.Text
                editor.Artist = artist_1_box.Text

                editor.WriteID3()

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Setting DialogResult lets a caller using ShowDialog see Cancel.
    ''' </summary>
    Private Sub cancel_button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cancel_button.Click
        'zrušit okno
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub OpenFileDialog_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog.FileOk

    End Sub

    Private Sub open_file_button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles open_file_button.Click
        'Otevřít a začíst soubor()
        Dim ShownFile As String = OpenFileDialog.FileName
        If OpenFileDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
            Dim Fi As New FileInfo(OpenFileDialog.FileName)
            If Fi.Extension.ToLower = ".mp3" Then

                ' Declared outside the Try so it can be read after it. Code past the Try runs only
                ' when both readers loaded without an exception.
                Dim LoadId3v2 As ID3v2

                ' Any failure shows a message and returns before the fields below are cleared, so
                ' the form keeps showing the previously opened file, and the dialog points at it
                ' again for the edit button.
                Try
                    'Načtu triedu Mp3 Meta
                    CurrentMp3 = New Mp3Class(OpenFileDialog.FileName)

                    'Nactu triedu Id3v2 Reader
                    LoadId3v2 = New ID3v2
                    LoadId3v2.Filename = Fi.FullName
                    LoadId3v2.GetId3()

                Catch ex As Exception 'Nesou-li se s triedou LoadID3v2 manipulovat tak je v tu chvíli iniciován ERROR!
                    MsgBox(ex.Message)
                    OpenFileDialog.FileName = ShownFile
                    Return 'Pokud došlo k chybě, exit 
                End Try


                'abych mohl editovat ID3 Tagy musím:
                ' - načíst tagy,
                ' - p°ipravit vstupní pole

                'Pokud vymažu mp3 musím tyto pole vyresetovat

                Me.lblBitrateT.Text = ""
                Me.lblDurationStringT.Text = ""
                Me.lblDurationT.Text = ""
                Me.lblFrequencyT.Text = ""
                Me.lblChannelModeT.Text = ""
                Me.lblCopyRightT.Text = ""

                'ID3v1
                Me.artist_1_box.Clear()
                Me.album_1_box.Clear()
                Me.song_1_box.Clear()
                'ID3v2
                Me.lblMPEGTypeT.Text = ""
                Me.lblLayerT.Text = ""
                Me.lblProtectionT.Text = ""
                Me.lblMp3TypeT.Text = ""
                Me.artist_2_box.Clear()
                Me.album_2_box.Clear()
                Me.song_2_box.Clear()

                ' Re-enabled here because the .wma branch disables both checkboxes.
                Me.idv1_checkbox.Enabled = True
                Me.idv2_checkbox.Enabled = True

                Me.Text = "ID3 Tag Editor plugin - GalviNia's Soft."

                'Vyhledám data
                Dim CurrentID3v1 As Mp3Class.ID3v1TAG = CurrentMp3.ID3v1
                Dim MP3info As FileInfo = CurrentMp3.Mp3FileInfo

                path_box.Text = "Path: " + MP3info.FullName
                Me.Text = "ID3 Tag Editor plugin - GalviNia's Soft. - (" + MP3info.Name + ")"

                'Zkontroluju jestli na soubru je nějaká informace
                'V závislosti od toho zaškrtnu box

                'Nejprve zjistím
                If CurrentID3v1.Artist = "" And CurrentID3v1.Album = "" And CurrentID3v1.SongTitle = "" Then
                    'Podmínky epokud v ID3v1 nejsou pro mě důležitá data obsažena, zaškrtnu false
                    Me.idv1_checkbox.Checked = False
                Else
                    'V tom případě nastavím True
                    Me.idv1_checkbox.Checked = True
                End If

                ' TPE1, TALB and TIT2 are the ID3v2 artist, album and title frames. As for ID3v1
                ' above, the box is ticked when any of the three is non-empty. Changing Checked
                ' raises CheckedChanged, which unlocks the boxes and the copy button.
                If LoadId3v2.TTAG("TPE1") = "" And LoadId3v2.TTAG("TALB") = "" And LoadId3v2.TTAG("TIT2") = "" Then
                    'Podmínky pokud v ID3v2 nejsou pro mě důležitá data zaškrtnu False
                    Me.idv2_checkbox.Checked = False
                Else
                    'V tom případě je True
                    Me.idv2_checkbox.Checked = True
                End If

                'ID3v1
                Me.artist_1_box.Text = CurrentID3v1.Artist.Trim
                ' Trimmed only for display. The test above uses the untrimmed values, so a field
                ' of only spaces still ticks the checkbox.
                Me.album_1_box.Text = CurrentID3v1.Album.Trim
                Me.song_1_box.Text = CurrentID3v1.SongTitle.Trim

                'ID3v2
                Me.artist_2_box.Text = LoadId3v2.TTAG("TPE1").Trim
                Me.album_2_box.Text = LoadId3v2.TTAG("TALB").Trim
                Me.song_2_box.Text = LoadId3v2.TTAG("TIT2").Trim

                'MPEG info vyplním text

                Me.lblMPEGTypeT.Text = CurrentMp3.GetMPEGType
                Me.lblLayerT.Text = CurrentMp3.GetLayer
                Me.lblProtectionT.Text = CurrentMp3.GetProtection.ToString
                If CurrentMp3.IsVBR = False Then
                    Me.lblMp3TypeT.Text = "Constant Bitrate"
                Else
                    Me.lblMp3TypeT.Text = "Variable Bitrate"
                End If
                ' / returns a Double, so the result is not rounded: 128000 gives "128 Kbits/sec"
                ' and 128500 gives "128.5 Kbits/sec".
                Me.lblBitrateT.Text = CStr(CurrentMp3.GetBitrate / 1000) + " Kbits/sec"
                Me.lblDurationStringT.Text = CurrentMp3.GetDurationString
                Me.lblDurationT.Text = CStr(CurrentMp3.GetDuration) + " Sec"
                Me.lblFrequencyT.Text = CStr(CurrentMp3.GetSamplingRateFreq) + " Hz"
                Me.lblChannelModeT.Text = CurrentMp3.GetChannelMode
                Me.lblCopyRightT.Text = CurrentMp3.GetCopyRight.ToString

            ElseIf Fi.Extension.ToLower = ".wma" Then
                'Pokud někdo vybere wma soubor

                'MPEG info vyplním text
                Me.lblBitrateT.Text = "n/a"
                Me.lblDurationStringT.Text = "n/a"
                Me.lblDurationT.Text = "n/a"
                Me.lblFrequencyT.Text = "n/a"
                Me.lblChannelModeT.Text = "n/a"
                Me.lblCopyRightT.Text = "n/a"
                'ID3v1
                Me.artist_1_box.Clear()
                Me.album_1_box.Clear()
                Me.song_1_box.Clear()

                'ID3v2

                Me.lblMPEGTypeT.Text = "n/a"
                Me.lblLayerT.Text = "n/a"
                Me.lblProtectionT.Text = "n/a"
                Me.lblMp3TypeT.Text = "n/a"
                Me.artist_2_box.Clear()
                Me.album_2_box.Clear()
                Me.song_2_box.Clear()

                ' Unchecking raises CheckedChanged, which makes the boxes read-only and disables
                ' the copy buttons.
                Me.idv2_checkbox.Checked = False
                Me.idv2_checkbox.Enabled = False
                Me.CopyFromV1_button.Enabled = False
                Me.idv1_checkbox.Checked = False
                Me.idv1_checkbox.Enabled = False
                Me.Text = "ID3 Tag Editor plugin - GalviNia's Soft. - (Unsupported file type)"
                Me.path_box.Text = "Path: - Unsupported file type"

                MessageBox.Show("Sorry, but this file type is not supported now.", "Unsupported file extension", MessageBoxButtons.OK, MessageBoxIcon.Error)

            End If
        End If


    End Sub

    ''' <summary>
    ''' The ID3v1 checkbox controls editing of the ID3v1 boxes and the "&gt;&gt;" button, which
    ''' copies ID3v1 into ID3v2.
    ''' </summary>
    Private Sub idv1_checkbox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles idv1_checkbox.CheckedChanged
        If Me.idv1_checkbox.Checked = True Then
            'Pokud je true, tak používám ID3v1
            Me.artist_1_box.ReadOnly = False
            Me.album_1_box.ReadOnly = False
            Me.song_1_box.ReadOnly = False

            Me.CopyFromV1_button.Enabled = True

        Else
            'v opačném případě ID3v1 zakáži
            Me.artist_1_box.ReadOnly = True
            Me.album_1_box.ReadOnly = True
            Me.song_1_box.ReadOnly = True

            Me.CopyFromV1_button.Enabled = False
        End If

    End Sub


    Private Sub idv2_checkbox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles idv2_checkbox.CheckedChanged
        If Me.idv2_checkbox.Checked = True Then
            'Pokud je true, tak používám ID3v2
            Me.artist_2_box.ReadOnly = False
            Me.album_2_box.ReadOnly = False
            Me.song_2_box.ReadOnly = False
            Me.CopyToV1_button.Enabled = True
        Else
            'v opačném případě ID3v2 zakáži
            Me.artist_2_box.ReadOnly = True
            Me.album_2_box.ReadOnly = True
            Me.song_2_box.ReadOnly = True
            Me.CopyToV1_button.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' The ID3v2 checkbox is ticked before copying so its boxes become editable. Only artist, album
    ''' and title are copied.
    ''' </summary>
    Private Sub CopyFromV1_button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyFromV1_button.Click
        'Zkopírování dat z ID3v1 do ID3v2
        'nastavím ID3v2 jako používané
        Me.idv2_checkbox.Checked = True
        Me.artist_2_box.Text = artist_1_box.Text
        Me.album_2_box.Text = album_1_box.Text
        Me.song_2_box.Text = song_1_box.Text
    End Sub

    ''' <summary>
    ''' The ID3v1 checkbox is ticked first, which unlocks the ID3v1 boxes that the Update button
    ''' saves.
    ''' </summary>
    Private Sub CopyToV1_button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyToV1_button.Click
        'Zkopírování dat z ID3v2 do ID3v1
        Me.idv1_checkbox.Checked = True
        Me.artist_1_box.Text = artist_2_box.Text
        Me.album_1_box.Text = album_2_box.Text
        Me.song_1_box.Text = song_2_box.Text
    End Sub

    Private Sub ID3_editor_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub undo_changes_button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles undo_changes_button.Click

    End Sub
End Class

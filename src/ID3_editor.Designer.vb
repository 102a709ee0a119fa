<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ID3_editor
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ID3_editor))
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.song_1_box = New System.Windows.Forms.TextBox
        Me.album_1_box = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.CopyFromV1_button = New System.Windows.Forms.Button
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.idv1_checkbox = New System.Windows.Forms.CheckBox
        Me.artist_1_box = New System.Windows.Forms.TextBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.lblDurationStringT = New System.Windows.Forms.Label
        Me.lblDurationString = New System.Windows.Forms.Label
        Me.lblMp3TypeT = New System.Windows.Forms.Label
        Me.lblFrequencyT = New System.Windows.Forms.Label
        Me.lblLayerT = New System.Windows.Forms.Label
        Me.lblBitrateT = New System.Windows.Forms.Label
        Me.lblChannelModeT = New System.Windows.Forms.Label
        Me.lblProtectionT = New System.Windows.Forms.Label
        Me.lblCopyRightT = New System.Windows.Forms.Label
        Me.lblMPEGTypeT = New System.Windows.Forms.Label
        Me.lblBitrate = New System.Windows.Forms.Label
        Me.lblCopyRight = New System.Windows.Forms.Label
        Me.lblFrequency = New System.Windows.Forms.Label
        Me.lblMp3Type = New System.Windows.Forms.Label
        Me.lblProtection = New System.Windows.Forms.Label
        Me.lblLayer = New System.Windows.Forms.Label
        Me.lblChannelMode = New System.Windows.Forms.Label
        Me.lblDuration = New System.Windows.Forms.Label
        Me.lblMPEGType = New System.Windows.Forms.Label
        Me.lblDurationT = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.CopyToV1_button = New System.Windows.Forms.Button
        Me.song_2_box = New System.Windows.Forms.TextBox
        Me.album_2_box = New System.Windows.Forms.TextBox
        Me.artist_2_box = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.idv2_checkbox = New System.Windows.Forms.CheckBox
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.update_button = New System.Windows.Forms.Button
        Me.cancel_button = New System.Windows.Forms.Button
        Me.undo_changes_button = New System.Windows.Forms.Button
        Me.path_box = New System.Windows.Forms.TextBox
        Me.open_file_button = New System.Windows.Forms.Button
        Me.OpenFileDialog = New System.Windows.Forms.OpenFileDialog
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'SplitContainer1
        '
        Me.SplitContainer1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SplitContainer1.IsSplitterFixed = True
        Me.SplitContainer1.Location = New System.Drawing.Point(-1, 24)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.song_1_box)
        Me.SplitContainer1.Panel1.Controls.Add(Me.album_1_box)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label6)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label5)
        Me.SplitContainer1.Panel1.Controls.Add(Me.CopyFromV1_button)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label4)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.idv1_checkbox)
        Me.SplitContainer1.Panel1.Controls.Add(Me.artist_1_box)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Panel1)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.CopyToV1_button)
        Me.SplitContainer1.Panel2.Controls.Add(Me.song_2_box)
        Me.SplitContainer1.Panel2.Controls.Add(Me.album_2_box)
        Me.SplitContainer1.Panel2.Controls.Add(Me.artist_2_box)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label9)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label8)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label7)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label2)
        Me.SplitContainer1.Panel2.Controls.Add(Me.idv2_checkbox)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Panel2)
        Me.SplitContainer1.Size = New System.Drawing.Size(563, 355)
        Me.SplitContainer1.SplitterDistance = 281
        Me.SplitContainer1.TabIndex = 1
        '
        'song_1_box
        '
        Me.song_1_box.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.song_1_box.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.song_1_box.ForeColor = System.Drawing.Color.Blue
        Me.song_1_box.Location = New System.Drawing.Point(54, 116)
        Me.song_1_box.Name = "song_1_box"
        Me.song_1_box.ReadOnly = True
        Me.song_1_box.Size = New System.Drawing.Size(190, 21)
        Me.song_1_box.TabIndex = 3
        '
        'album_1_box
        '
        Me.album_1_box.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.album_1_box.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.album_1_box.ForeColor = System.Drawing.Color.Blue
        Me.album_1_box.Location = New System.Drawing.Point(54, 83)
        Me.album_1_box.Name = "album_1_box"
        Me.album_1_box.ReadOnly = True
        Me.album_1_box.Size = New System.Drawing.Size(190, 21)
        Me.album_1_box.TabIndex = 2
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(3, 119)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(32, 13)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "Song"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(3, 86)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(36, 13)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "Album"
        '
        'CopyFromV1_button
        '
        Me.CopyFromV1_button.Enabled = False
        Me.CopyFromV1_button.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.CopyFromV1_button.Location = New System.Drawing.Point(242, 142)
        Me.CopyFromV1_button.Name = "CopyFromV1_button"
        Me.CopyFromV1_button.Size = New System.Drawing.Size(32, 23)
        Me.CopyFromV1_button.TabIndex = 6
        Me.CopyFromV1_button.Text = ">>"
        Me.CopyFromV1_button.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(3, 51)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(30, 13)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "Artist"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.Blue
        Me.Label1.Location = New System.Drawing.Point(3, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(36, 13)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "ID3v1"
        '
        'idv1_checkbox
        '
        Me.idv1_checkbox.AutoSize = True
        Me.idv1_checkbox.Location = New System.Drawing.Point(13, 22)
        Me.idv1_checkbox.Name = "idv1_checkbox"
        Me.idv1_checkbox.Size = New System.Drawing.Size(77, 17)
        Me.idv1_checkbox.TabIndex = 0
        Me.idv1_checkbox.Text = "ID3v&1 Tag"
        Me.idv1_checkbox.UseVisualStyleBackColor = True
        '
        'artist_1_box
        '
        Me.artist_1_box.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.artist_1_box.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.artist_1_box.ForeColor = System.Drawing.Color.Blue
        Me.artist_1_box.Location = New System.Drawing.Point(54, 48)
        Me.artist_1_box.Name = "artist_1_box"
        Me.artist_1_box.ReadOnly = True
        Me.artist_1_box.Size = New System.Drawing.Size(190, 21)
        Me.artist_1_box.TabIndex = 1
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.lblDurationStringT)
        Me.Panel1.Controls.Add(Me.lblDurationString)
        Me.Panel1.Controls.Add(Me.lblMp3TypeT)
        Me.Panel1.Controls.Add(Me.lblFrequencyT)
        Me.Panel1.Controls.Add(Me.lblLayerT)
        Me.Panel1.Controls.Add(Me.lblBitrateT)
        Me.Panel1.Controls.Add(Me.lblChannelModeT)
        Me.Panel1.Controls.Add(Me.lblProtectionT)
        Me.Panel1.Controls.Add(Me.lblCopyRightT)
        Me.Panel1.Controls.Add(Me.lblMPEGTypeT)
        Me.Panel1.Controls.Add(Me.lblBitrate)
        Me.Panel1.Controls.Add(Me.lblCopyRight)
        Me.Panel1.Controls.Add(Me.lblFrequency)
        Me.Panel1.Controls.Add(Me.lblMp3Type)
        Me.Panel1.Controls.Add(Me.lblProtection)
        Me.Panel1.Controls.Add(Me.lblLayer)
        Me.Panel1.Controls.Add(Me.lblChannelMode)
        Me.Panel1.Controls.Add(Me.lblDuration)
        Me.Panel1.Controls.Add(Me.lblMPEGType)
        Me.Panel1.Controls.Add(Me.lblDurationT)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Location = New System.Drawing.Point(-2, 176)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(288, 178)
        Me.Panel1.TabIndex = 9
        '
        'lblDurationStringT
        '
        Me.lblDurationStringT.BackColor = System.Drawing.SystemColors.Control
        Me.lblDurationStringT.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDurationStringT.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblDurationStringT.ForeColor = System.Drawing.Color.DarkViolet
        Me.lblDurationStringT.Location = New System.Drawing.Point(106, 96)
        Me.lblDurationStringT.Name = "lblDurationStringT"
        Me.lblDurationStringT.Size = New System.Drawing.Size(167, 15)
        Me.lblDurationStringT.TabIndex = 49
        '
        'lblDurationString
        '
        Me.lblDurationString.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.lblDurationString.Location = New System.Drawing.Point(3, 97)
        Me.lblDurationString.Name = "lblDurationString"
        Me.lblDurationString.Size = New System.Drawing.Size(90, 15)
        Me.lblDurationString.TabIndex = 48
        Me.lblDurationString.Text = "Duration String :"
        '
        'lblMp3TypeT
        '
        Me.lblMp3TypeT.BackColor = System.Drawing.SystemColors.Control
        Me.lblMp3TypeT.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMp3TypeT.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblMp3TypeT.ForeColor = System.Drawing.Color.DarkViolet
        Me.lblMp3TypeT.Location = New System.Drawing.Point(106, 66)
        Me.lblMp3TypeT.Name = "lblMp3TypeT"
        Me.lblMp3TypeT.Size = New System.Drawing.Size(167, 15)
        Me.lblMp3TypeT.TabIndex = 53
        '
        'lblFrequencyT
        '
        Me.lblFrequencyT.BackColor = System.Drawing.SystemColors.Control
        Me.lblFrequencyT.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFrequencyT.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblFrequencyT.ForeColor = System.Drawing.Color.DarkViolet
        Me.lblFrequencyT.Location = New System.Drawing.Point(106, 156)
        Me.lblFrequencyT.Name = "lblFrequencyT"
        Me.lblFrequencyT.Size = New System.Drawing.Size(167, 15)
        Me.lblFrequencyT.TabIndex = 44
        '
        'lblLayerT
        '
        Me.lblLayerT.BackColor = System.Drawing.SystemColors.Control
        Me.lblLayerT.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLayerT.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblLayerT.ForeColor = System.Drawing.Color.DarkViolet
        Me.lblLayerT.Location = New System.Drawing.Point(106, 36)
        Me.lblLayerT.Name = "lblLayerT"
        Me.lblLayerT.Size = New System.Drawing.Size(167, 15)
        Me.lblLayerT.TabIndex = 42
        '
        'lblBitrateT
        '
        Me.lblBitrateT.BackColor = System.Drawing.SystemColors.Control
        Me.lblBitrateT.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblBitrateT.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblBitrateT.ForeColor = System.Drawing.Color.DarkViolet
        Me.lblBitrateT.Location = New System.Drawing.Point(106, 81)
        Me.lblBitrateT.Name = "lblBitrateT"
        Me.lblBitrateT.Size = New System.Drawing.Size(167, 15)
        Me.lblBitrateT.TabIndex = 45
        '
        'lblChannelModeT
        '
        Me.lblChannelModeT.BackColor = System.Drawing.SystemColors.Control
        Me.lblChannelModeT.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblChannelModeT.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblChannelModeT.ForeColor = System.Drawing.Color.DarkViolet
        Me.lblChannelModeT.Location = New System.Drawing.Point(106, 126)
        Me.lblChannelModeT.Name = "lblChannelModeT"
        Me.lblChannelModeT.Size = New System.Drawing.Size(167, 15)
        Me.lblChannelModeT.TabIndex = 41
        '
        'lblProtectionT
        '
        Me.lblProtectionT.BackColor = System.Drawing.SystemColors.Control
        Me.lblProtectionT.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblProtectionT.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblProtectionT.ForeColor = System.Drawing.Color.DarkViolet
        Me.lblProtectionT.Location = New System.Drawing.Point(106, 51)
        Me.lblProtectionT.Name = "lblProtectionT"
        Me.lblProtectionT.Size = New System.Drawing.Size(167, 15)
        Me.lblProtectionT.TabIndex = 43
        '
        'lblCopyRightT
        '
        Me.lblCopyRightT.BackColor = System.Drawing.SystemColors.Control
        Me.lblCopyRightT.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCopyRightT.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblCopyRightT.ForeColor = System.Drawing.Color.DarkViolet
        Me.lblCopyRightT.Location = New System.Drawing.Point(106, 141)
        Me.lblCopyRightT.Name = "lblCopyRightT"
        Me.lblCopyRightT.Size = New System.Drawing.Size(167, 15)
        Me.lblCopyRightT.TabIndex = 47
        '
        'lblMPEGTypeT
        '
        Me.lblMPEGTypeT.BackColor = System.Drawing.SystemColors.Control
        Me.lblMPEGTypeT.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMPEGTypeT.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblMPEGTypeT.ForeColor = System.Drawing.Color.DarkViolet
        Me.lblMPEGTypeT.Location = New System.Drawing.Point(106, 21)
        Me.lblMPEGTypeT.Name = "lblMPEGTypeT"
        Me.lblMPEGTypeT.Size = New System.Drawing.Size(167, 15)
        Me.lblMPEGTypeT.TabIndex = 40
        '
        'lblBitrate
        '
        Me.lblBitrate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.lblBitrate.Location = New System.Drawing.Point(3, 82)
        Me.lblBitrate.Name = "lblBitrate"
        Me.lblBitrate.Size = New System.Drawing.Size(90, 15)
        Me.lblBitrate.TabIndex = 39
        Me.lblBitrate.Text = "Bitrate :"
        '
        'lblCopyRight
        '
        Me.lblCopyRight.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.lblCopyRight.Location = New System.Drawing.Point(3, 142)
        Me.lblCopyRight.Name = "lblCopyRight"
        Me.lblCopyRight.Size = New System.Drawing.Size(90, 15)
        Me.lblCopyRight.TabIndex = 46
        Me.lblCopyRight.Text = "CopyRight :"
        '
        'lblFrequency
        '
        Me.lblFrequency.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.lblFrequency.Location = New System.Drawing.Point(3, 157)
        Me.lblFrequency.Name = "lblFrequency"
        Me.lblFrequency.Size = New System.Drawing.Size(90, 15)
        Me.lblFrequency.TabIndex = 38
        Me.lblFrequency.Text = "Frequency :"
        '
        'lblMp3Type
        '
        Me.lblMp3Type.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.lblMp3Type.Location = New System.Drawing.Point(3, 67)
        Me.lblMp3Type.Name = "lblMp3Type"
        Me.lblMp3Type.Size = New System.Drawing.Size(90, 15)
        Me.lblMp3Type.TabIndex = 52
        Me.lblMp3Type.Text = "Mp3Type :"
        '
        'lblProtection
        '
        Me.lblProtection.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.lblProtection.Location = New System.Drawing.Point(3, 52)
        Me.lblProtection.Name = "lblProtection"
        Me.lblProtection.Size = New System.Drawing.Size(90, 15)
        Me.lblProtection.TabIndex = 37
        Me.lblProtection.Text = "Protection :"
        '
        'lblLayer
        '
        Me.lblLayer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.lblLayer.Location = New System.Drawing.Point(3, 37)
        Me.lblLayer.Name = "lblLayer"
        Me.lblLayer.Size = New System.Drawing.Size(90, 15)
        Me.lblLayer.TabIndex = 36
        Me.lblLayer.Text = "Layer :"
        '
        'lblChannelMode
        '
        Me.lblChannelMode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.lblChannelMode.Location = New System.Drawing.Point(3, 127)
        Me.lblChannelMode.Name = "lblChannelMode"
        Me.lblChannelMode.Size = New System.Drawing.Size(90, 15)
        Me.lblChannelMode.TabIndex = 35
        Me.lblChannelMode.Text = "Channel Mode :"
        '
        'lblDuration
        '
        Me.lblDuration.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.lblDuration.Location = New System.Drawing.Point(3, 112)
        Me.lblDuration.Name = "lblDuration"
        Me.lblDuration.Size = New System.Drawing.Size(90, 15)
        Me.lblDuration.TabIndex = 50
        Me.lblDuration.Text = "Duration :"
        '
        'lblMPEGType
        '
        Me.lblMPEGType.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.lblMPEGType.Location = New System.Drawing.Point(3, 22)
        Me.lblMPEGType.Name = "lblMPEGType"
        Me.lblMPEGType.Size = New System.Drawing.Size(99, 15)
        Me.lblMPEGType.TabIndex = 34
        Me.lblMPEGType.Text = "MPEGType :"
        '
        'lblDurationT
        '
        Me.lblDurationT.BackColor = System.Drawing.SystemColors.Control
        Me.lblDurationT.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDurationT.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblDurationT.ForeColor = System.Drawing.Color.DarkViolet
        Me.lblDurationT.Location = New System.Drawing.Point(106, 111)
        Me.lblDurationT.Name = "lblDurationT"
        Me.lblDurationT.Size = New System.Drawing.Size(167, 15)
        Me.lblDurationT.TabIndex = 51
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.Blue
        Me.Label3.Location = New System.Drawing.Point(3, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(58, 13)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "MPEG info"
        '
        'CopyToV1_button
        '
        Me.CopyToV1_button.Enabled = False
        Me.CopyToV1_button.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.CopyToV1_button.Location = New System.Drawing.Point(4, 142)
        Me.CopyToV1_button.Name = "CopyToV1_button"
        Me.CopyToV1_button.Size = New System.Drawing.Size(32, 23)
        Me.CopyToV1_button.TabIndex = 9
        Me.CopyToV1_button.Text = "<<"
        Me.CopyToV1_button.UseVisualStyleBackColor = True
        '
        'song_2_box
        '
        Me.song_2_box.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.song_2_box.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.song_2_box.ForeColor = System.Drawing.Color.Red
        Me.song_2_box.Location = New System.Drawing.Point(54, 116)
        Me.song_2_box.Name = "song_2_box"
        Me.song_2_box.ReadOnly = True
        Me.song_2_box.Size = New System.Drawing.Size(190, 21)
        Me.song_2_box.TabIndex = 7
        '
        'album_2_box
        '
        Me.album_2_box.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.album_2_box.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.album_2_box.ForeColor = System.Drawing.Color.Red
        Me.album_2_box.Location = New System.Drawing.Point(54, 83)
        Me.album_2_box.Name = "album_2_box"
        Me.album_2_box.ReadOnly = True
        Me.album_2_box.Size = New System.Drawing.Size(190, 21)
        Me.album_2_box.TabIndex = 6
        '
        'artist_2_box
        '
        Me.artist_2_box.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.artist_2_box.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.artist_2_box.ForeColor = System.Drawing.Color.Red
        Me.artist_2_box.Location = New System.Drawing.Point(54, 48)
        Me.artist_2_box.Name = "artist_2_box"
        Me.artist_2_box.ReadOnly = True
        Me.artist_2_box.Size = New System.Drawing.Size(190, 21)
        Me.artist_2_box.TabIndex = 5
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(4, 119)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(32, 13)
        Me.Label9.TabIndex = 4
        Me.Label9.Text = "Song"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(4, 86)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(36, 13)
        Me.Label8.TabIndex = 3
        Me.Label8.Text = "Album"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(4, 51)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(30, 13)
        Me.Label7.TabIndex = 2
        Me.Label7.Text = "Artist"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.Blue
        Me.Label2.Location = New System.Drawing.Point(4, -1)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(36, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "ID3v2"
        '
        'idv2_checkbox
        '
        Me.idv2_checkbox.AutoSize = True
        Me.idv2_checkbox.Location = New System.Drawing.Point(16, 22)
        Me.idv2_checkbox.Name = "idv2_checkbox"
        Me.idv2_checkbox.Size = New System.Drawing.Size(77, 17)
        Me.idv2_checkbox.TabIndex = 4
        Me.idv2_checkbox.Text = "ID3v&2 Tag"
        Me.idv2_checkbox.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel2.Controls.Add(Me.LinkLabel1)
        Me.Panel2.Controls.Add(Me.Label11)
        Me.Panel2.Controls.Add(Me.Label10)
        Me.Panel2.Location = New System.Drawing.Point(-6, 176)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(282, 178)
        Me.Panel2.TabIndex = 8
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(8, 148)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(124, 13)
        Me.LinkLabel1.TabIndex = 2
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Visit producer homepage"
        Me.LinkLabel1.VisitedLinkColor = System.Drawing.Color.Blue
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(8, 22)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(180, 117)
        Me.Label11.TabIndex = 1
        Me.Label11.Text = "This plugin is created for Mp3 Sorter." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "made by KRte" & _
            "k (c) 2005-2007" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "GalviNia's Soft. (K" & _
            "rtkovo.EU)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Version: " & _
            "1.2" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Releas" & _
            "ed on xx.xx.2007"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.ForeColor = System.Drawing.Color.Blue
        Me.Label10.Location = New System.Drawing.Point(8, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(138, 13)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "About ID3 Tag Editor plugin"
        '
        'update_button
        '
        Me.update_button.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.update_button.Location = New System.Drawing.Point(7, 379)
        Me.update_button.Name = "update_button"
        Me.update_button.Size = New System.Drawing.Size(75, 23)
        Me.update_button.TabIndex = 2
        Me.update_button.Text = "&Update"
        Me.update_button.UseVisualStyleBackColor = True
        '
        'cancel_button
        '
        Me.cancel_button.Location = New System.Drawing.Point(88, 379)
        Me.cancel_button.Name = "cancel_button"
        Me.cancel_button.Size = New System.Drawing.Size(75, 23)
        Me.cancel_button.TabIndex = 3
        Me.cancel_button.Text = "&Cancel"
        Me.cancel_button.UseVisualStyleBackColor = True
        '
        'undo_changes_button
        '
        Me.undo_changes_button.Enabled = False
        Me.undo_changes_button.Location = New System.Drawing.Point(462, 379)
        Me.undo_changes_button.Name = "undo_changes_button"
        Me.undo_changes_button.Size = New System.Drawing.Size(88, 23)
        Me.undo_changes_button.TabIndex = 4
        Me.undo_changes_button.Text = "&Undo changes"
        Me.undo_changes_button.UseVisualStyleBackColor = True
        '
        'path_box
        '
        Me.path_box.BackColor = System.Drawing.SystemColors.Control
        Me.path_box.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.path_box.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.path_box.Location = New System.Drawing.Point(12, 5)
        Me.path_box.Name = "path_box"
        Me.path_box.ReadOnly = True
        Me.path_box.Size = New System.Drawing.Size(538, 13)
        Me.path_box.TabIndex = 7
        Me.path_box.Text = "Path: "
        '
        'open_file_button
        '
        Me.open_file_button.Location = New System.Drawing.Point(381, 379)
        Me.open_file_button.Name = "open_file_button"
        Me.open_file_button.Size = New System.Drawing.Size(75, 23)
        Me.open_file_button.TabIndex = 8
        Me.open_file_button.Text = "&Open file"
        Me.open_file_button.UseVisualStyleBackColor = True
        '
        'OpenFileDialog
        '
        Me.OpenFileDialog.Filter = "MPEG-Layer 3 audio (*.mp3)|*.mp3|Windows Media Audio (*.wma)|*.wma"
        '
        'ID3_editor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(562, 406)
        Me.Controls.Add(Me.undo_changes_button)
        Me.Controls.Add(Me.open_file_button)
        Me.Controls.Add(Me.path_box)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.update_button)
        Me.Controls.Add(Me.cancel_button)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(570, 440)
        Me.MinimumSize = New System.Drawing.Size(570, 440)
        Me.Name = "ID3_editor"
        Me.Text = "ID3 Tag Editor plugin - GalviNia's Soft."
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.Panel2.PerformLayout()
        Me.SplitContainer1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents artist_1_box As System.Windows.Forms.TextBox
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents idv1_checkbox As System.Windows.Forms.CheckBox
    Friend WithEvents idv2_checkbox As System.Windows.Forms.CheckBox
    Friend WithEvents update_button As System.Windows.Forms.Button
    Friend WithEvents cancel_button As System.Windows.Forms.Button
    Friend WithEvents undo_changes_button As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents path_box As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents song_1_box As System.Windows.Forms.TextBox
    Friend WithEvents album_1_box As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents song_2_box As System.Windows.Forms.TextBox
    Friend WithEvents album_2_box As System.Windows.Forms.TextBox
    Friend WithEvents artist_2_box As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents open_file_button As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents CopyFromV1_button As System.Windows.Forms.Button
    Friend WithEvents CopyToV1_button As System.Windows.Forms.Button
    Friend WithEvents lblDurationStringT As System.Windows.Forms.Label
    Friend WithEvents lblDurationString As System.Windows.Forms.Label
    Friend WithEvents lblMp3TypeT As System.Windows.Forms.Label
    Friend WithEvents lblFrequencyT As System.Windows.Forms.Label
    Friend WithEvents lblLayerT As System.Windows.Forms.Label
    Friend WithEvents lblBitrateT As System.Windows.Forms.Label
    Friend WithEvents lblChannelModeT As System.Windows.Forms.Label
    Friend WithEvents lblProtectionT As System.Windows.Forms.Label
    Friend WithEvents lblCopyRightT As System.Windows.Forms.Label
    Friend WithEvents lblMPEGTypeT As System.Windows.Forms.Label
    Friend WithEvents lblBitrate As System.Windows.Forms.Label
    Friend WithEvents lblCopyRight As System.Windows.Forms.Label
    Friend WithEvents lblFrequency As System.Windows.Forms.Label
    Friend WithEvents lblMp3Type As System.Windows.Forms.Label
    Friend WithEvents lblProtection As System.Windows.Forms.Label
    Friend WithEvents lblLayer As System.Windows.Forms.Label
    Friend WithEvents lblChannelMode As System.Windows.Forms.Label
    Friend WithEvents lblDuration As System.Windows.Forms.Label
    Friend WithEvents lblMPEGType As System.Windows.Forms.Label
    Friend WithEvents lblDurationT As System.Windows.Forms.Label
End Class

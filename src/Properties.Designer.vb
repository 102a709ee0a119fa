<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Properties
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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.artist_album_song_radio = New System.Windows.Forms.RadioButton
        Me.artist_song_radio = New System.Windows.Forms.RadioButton
        Me.album_song_radio = New System.Windows.Forms.RadioButton
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.copy_radio = New System.Windows.Forms.RadioButton
        Me.move_radio = New System.Windows.Forms.RadioButton
        Me.OK_Button = New System.Windows.Forms.Button
        Me.Cancel_Button = New System.Windows.Forms.Button
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.artist_album_song_radio)
        Me.GroupBox1.Controls.Add(Me.artist_song_radio)
        Me.GroupBox1.Controls.Add(Me.album_song_radio)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(160, 95)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Folders"
        '
        'artist_album_song_radio
        '
        Me.artist_album_song_radio.AutoSize = True
        Me.artist_album_song_radio.Location = New System.Drawing.Point(10, 20)
        Me.artist_album_song_radio.Name = "artist_album_song_radio"
        Me.artist_album_song_radio.TabIndex = 0
        Me.artist_album_song_radio.Text = "Artist\Album\Song"
        '
        'artist_song_radio
        '
        Me.artist_song_radio.AutoSize = True
        Me.artist_song_radio.Location = New System.Drawing.Point(10, 43)
        Me.artist_song_radio.Name = "artist_song_radio"
        Me.artist_song_radio.TabIndex = 1
        Me.artist_song_radio.Text = "Artist\Song"
        '
        'album_song_radio
        '
        Me.album_song_radio.AutoSize = True
        Me.album_song_radio.Location = New System.Drawing.Point(10, 66)
        Me.album_song_radio.Name = "album_song_radio"
        Me.album_song_radio.TabIndex = 2
        Me.album_song_radio.Text = "Album\Song"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.copy_radio)
        Me.GroupBox2.Controls.Add(Me.move_radio)
        Me.GroupBox2.Location = New System.Drawing.Point(182, 12)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(120, 95)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Files"
        '
        'copy_radio
        '
        Me.copy_radio.AutoSize = True
        Me.copy_radio.Location = New System.Drawing.Point(10, 20)
        Me.copy_radio.Name = "copy_radio"
        Me.copy_radio.TabIndex = 0
        Me.copy_radio.Text = "Copy"
        '
        'move_radio
        '
        Me.move_radio.AutoSize = True
        Me.move_radio.Location = New System.Drawing.Point(10, 43)
        Me.move_radio.Name = "move_radio"
        Me.move_radio.TabIndex = 1
        Me.move_radio.Text = "Move"
        '
        'OK_Button
        '
        Me.OK_Button.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.OK_Button.Location = New System.Drawing.Point(146, 117)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(75, 23)
        Me.OK_Button.TabIndex = 2
        Me.OK_Button.Text = "OK"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(227, 117)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(75, 23)
        Me.Cancel_Button.TabIndex = 3
        Me.Cancel_Button.Text = "Cancel"
        '
        'Properties
        '
        Me.AcceptButton = Me.OK_Button
        Me.CancelButton = Me.Cancel_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(314, 152)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.OK_Button)
        Me.Controls.Add(Me.Cancel_Button)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Properties"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Settings"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents artist_album_song_radio As System.Windows.Forms.RadioButton
    Friend WithEvents artist_song_radio As System.Windows.Forms.RadioButton
    Friend WithEvents album_song_radio As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents copy_radio As System.Windows.Forms.RadioButton
    Friend WithEvents move_radio As System.Windows.Forms.RadioButton
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button

End Class

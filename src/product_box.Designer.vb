<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class product_box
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
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.history_page = New System.Windows.Forms.TabPage
        Me.history_label = New System.Windows.Forms.Label
        Me.info_page = New System.Windows.Forms.TabPage
        Me.info_label = New System.Windows.Forms.Label
        Me.Close_Button = New System.Windows.Forms.Button
        Me.TabControl1.SuspendLayout()
        Me.history_page.SuspendLayout()
        Me.info_page.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.history_page)
        Me.TabControl1.Controls.Add(Me.info_page)
        Me.TabControl1.Location = New System.Drawing.Point(12, 12)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(370, 130)
        Me.TabControl1.TabIndex = 0
        '
        'history_page
        '
        Me.history_page.Controls.Add(Me.history_label)
        Me.history_page.Name = "history_page"
        Me.history_page.Padding = New System.Windows.Forms.Padding(3)
        Me.history_page.TabIndex = 0
        Me.history_page.Text = "Version history"
        '
        'history_label
        '
        Me.history_label.AutoSize = True
        Me.history_label.Location = New System.Drawing.Point(6, 10)
        Me.history_label.Name = "history_label"
        Me.history_label.TabIndex = 0
        Me.history_label.Text = "Version 1.2.1"
        '
        'info_page
        '
        Me.info_page.Controls.Add(Me.info_label)
        Me.info_page.Name = "info_page"
        Me.info_page.Padding = New System.Windows.Forms.Padding(3)
        Me.info_page.TabIndex = 1
        Me.info_page.Text = "Information"
        '
        'info_label
        '
        Me.info_label.AutoSize = True
        Me.info_label.Location = New System.Drawing.Point(6, 10)
        Me.info_label.Name = "info_label"
        Me.info_label.TabIndex = 0
        Me.info_label.Text = "Mp3 sorter 1.2.1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "made by GalviNia (c) 2005-2007 - GalviNia's Soft. (soft.example)"
        '
        'Close_Button
        '
        Me.Close_Button.Location = New System.Drawing.Point(307, 150)
        Me.Close_Button.Name = "Close_Button"
        Me.Close_Button.Size = New System.Drawing.Size(75, 23)
        Me.Close_Button.TabIndex = 1
        Me.Close_Button.Text = "Close"
        '
        'product_box
        '
        Me.AcceptButton = Me.Close_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(394, 185)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Close_Button)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "product_box"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "About Mp3 sorter"
        Me.TabControl1.ResumeLayout(False)
        Me.history_page.ResumeLayout(False)
        Me.history_page.PerformLayout()
        Me.info_page.ResumeLayout(False)
        Me.info_page.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents history_page As System.Windows.Forms.TabPage
    Friend WithEvents history_label As System.Windows.Forms.Label
    Friend WithEvents info_page As System.Windows.Forms.TabPage
    Friend WithEvents info_label As System.Windows.Forms.Label
    Friend WithEvents Close_Button As System.Windows.Forms.Button

End Class

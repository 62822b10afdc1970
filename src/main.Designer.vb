<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class main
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
        Me.playSoundResourcesButton = New System.Windows.Forms.Button
        Me.playSoundPathButton = New System.Windows.Forms.Button
        Me.stopButton = New System.Windows.Forms.Button
        Me.sampleMenuStrip = New System.Windows.Forms.MenuStrip
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.sampleLabel1 = New System.Windows.Forms.Label
        Me.sampleLabel2 = New System.Windows.Forms.Label
        Me.sampleMenuStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'playSoundResourcesButton
        '
        Me.playSoundResourcesButton.Location = New System.Drawing.Point(99, 86)
        Me.playSoundResourcesButton.Name = "playSoundResourcesButton"
        Me.playSoundResourcesButton.Size = New System.Drawing.Size(75, 23)
        Me.playSoundResourcesButton.TabIndex = 0
        Me.playSoundResourcesButton.Text = "Play Sound"
        Me.playSoundResourcesButton.UseVisualStyleBackColor = True
        '
        'playSoundPathButton
        '
        Me.playSoundPathButton.Location = New System.Drawing.Point(99, 156)
        Me.playSoundPathButton.Name = "playSoundPathButton"
        Me.playSoundPathButton.Size = New System.Drawing.Size(75, 23)
        Me.playSoundPathButton.TabIndex = 1
        Me.playSoundPathButton.Text = "Play Sound"
        Me.playSoundPathButton.UseVisualStyleBackColor = True
        '
        'stopButton
        '
        Me.stopButton.Location = New System.Drawing.Point(99, 216)
        Me.stopButton.Name = "stopButton"
        Me.stopButton.Size = New System.Drawing.Size(75, 23)
        Me.stopButton.TabIndex = 2
        Me.stopButton.Text = "Stop"
        Me.stopButton.UseVisualStyleBackColor = True
        '
        'sampleMenuStrip
        '
        Me.sampleMenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem})
        Me.sampleMenuStrip.Location = New System.Drawing.Point(0, 0)
        Me.sampleMenuStrip.Name = "sampleMenuStrip"
        Me.sampleMenuStrip.Size = New System.Drawing.Size(292, 24)
        Me.sampleMenuStrip.TabIndex = 3
        Me.sampleMenuStrip.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(35, 20)
        Me.FileToolStripMenuItem.Text = "&File"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(103, 22)
        Me.ExitToolStripMenuItem.Text = "E&xit"
        '
        'sampleLabel1
        '
        Me.sampleLabel1.AutoSize = True
        Me.sampleLabel1.Location = New System.Drawing.Point(70, 70)
        Me.sampleLabel1.Name = "sampleLabel1"
        Me.sampleLabel1.Size = New System.Drawing.Size(136, 13)
        Me.sampleLabel1.TabIndex = 4
        Me.sampleLabel1.Text = "Play sound from Resources"
        '
        'sampleLabel2
        '
        Me.sampleLabel2.AutoSize = True
        Me.sampleLabel2.Location = New System.Drawing.Point(83, 140)
        Me.sampleLabel2.Name = "sampleLabel2"
        Me.sampleLabel2.Size = New System.Drawing.Size(107, 13)
        Me.sampleLabel2.TabIndex = 5
        Me.sampleLabel2.Text = "Play sound from Path"
        '
        'main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(292, 266)
        Me.Controls.Add(Me.sampleLabel2)
        Me.Controls.Add(Me.sampleLabel1)
        Me.Controls.Add(Me.stopButton)
        Me.Controls.Add(Me.playSoundPathButton)
        Me.Controls.Add(Me.playSoundResourcesButton)
        Me.Controls.Add(Me.sampleMenuStrip)
        Me.MainMenuStrip = Me.sampleMenuStrip
        Me.Name = "main"
        Me.Text = "Audio Part 1 (VB)"
        Me.sampleMenuStrip.ResumeLayout(False)
        Me.sampleMenuStrip.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents playSoundResourcesButton As System.Windows.Forms.Button
    Friend WithEvents playSoundPathButton As System.Windows.Forms.Button
    Friend WithEvents stopButton As System.Windows.Forms.Button
    Friend WithEvents sampleMenuStrip As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents sampleLabel1 As System.Windows.Forms.Label
    Friend WithEvents sampleLabel2 As System.Windows.Forms.Label

End Class

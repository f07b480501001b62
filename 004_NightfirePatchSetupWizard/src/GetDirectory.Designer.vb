<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GetDirectory
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(GetDirectory))
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Back_togetdirectory = New System.Windows.Forms.Button
        Me.Browsedir = New System.Windows.Forms.Button
        Me.Directorybox = New System.Windows.Forms.TextBox
        Me.next_getdirectory = New System.Windows.Forms.Button
        Me.TextBox = New System.Windows.Forms.RichTextBox
        Me.BrowseFolder = New System.Windows.Forms.FolderBrowserDialog
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(3, 3)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(554, 116)
        Me.PictureBox1.TabIndex = 2
        Me.PictureBox1.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Back_togetdirectory)
        Me.Panel1.Controls.Add(Me.Browsedir)
        Me.Panel1.Controls.Add(Me.Directorybox)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Controls.Add(Me.next_getdirectory)
        Me.Panel1.Controls.Add(Me.TextBox)
        Me.Panel1.Location = New System.Drawing.Point(12, 12)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(560, 359)
        Me.Panel1.TabIndex = 1
        '
        'Back_togetdirectory
        '
        Me.Back_togetdirectory.Location = New System.Drawing.Point(4, 328)
        Me.Back_togetdirectory.Name = "Back_togetdirectory"
        Me.Back_togetdirectory.Size = New System.Drawing.Size(86, 28)
        Me.Back_togetdirectory.TabIndex = 7
        Me.Back_togetdirectory.Text = "Back"
        Me.Back_togetdirectory.UseVisualStyleBackColor = True
        '
        'Browsedir
        '
        Me.Browsedir.Location = New System.Drawing.Point(471, 297)
        Me.Browsedir.Name = "Browsedir"
        Me.Browsedir.Size = New System.Drawing.Size(86, 28)
        Me.Browsedir.TabIndex = 4
        Me.Browsedir.Text = "Browse"
        Me.Browsedir.UseVisualStyleBackColor = True
        '
        'Directorybox
        '
        Me.Directorybox.Location = New System.Drawing.Point(4, 302)
        Me.Directorybox.Name = "Directorybox"
        Me.Directorybox.Size = New System.Drawing.Size(461, 20)
        Me.Directorybox.TabIndex = 3
        '
        'next_getdirectory
        '
        Me.next_getdirectory.Location = New System.Drawing.Point(471, 328)
        Me.next_getdirectory.Name = "next_getdirectory"
        Me.next_getdirectory.Size = New System.Drawing.Size(86, 28)
        Me.next_getdirectory.TabIndex = 1
        Me.next_getdirectory.Text = "Next"
        Me.next_getdirectory.UseVisualStyleBackColor = True
        '
        'TextBox
        '
        Me.TextBox.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TextBox.Location = New System.Drawing.Point(4, 125)
        Me.TextBox.Name = "TextBox"
        Me.TextBox.ReadOnly = True
        Me.TextBox.Size = New System.Drawing.Size(553, 170)
        Me.TextBox.TabIndex = 0
        Me.TextBox.Text = resources.GetString("TextBox.Text")
        '
        'GetDirectory
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(584, 383)
        Me.Controls.Add(Me.Panel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "GetDirectory"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Nightfire Patch Setup Wizard"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents next_getdirectory As System.Windows.Forms.Button
    Friend WithEvents TextBox As System.Windows.Forms.RichTextBox
    Friend WithEvents Browsedir As System.Windows.Forms.Button
    Friend WithEvents Directorybox As System.Windows.Forms.TextBox
    Friend WithEvents BrowseFolder As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents Back_togetdirectory As System.Windows.Forms.Button
End Class

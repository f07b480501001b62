<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class InstallPatch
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
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Install = New System.Windows.Forms.Button
        Me.TextBox = New System.Windows.Forms.RichTextBox
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Install)
        Me.Panel1.Controls.Add(Me.TextBox)
        Me.Panel1.Location = New System.Drawing.Point(12, 12)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(560, 359)
        Me.Panel1.TabIndex = 1
        '
        'Install
        '
        Me.Install.Location = New System.Drawing.Point(471, 328)
        Me.Install.Name = "Install"
        Me.Install.Size = New System.Drawing.Size(86, 28)
        Me.Install.TabIndex = 1
        Me.Install.Text = "Install"
        Me.Install.UseVisualStyleBackColor = True
        '
        'TextBox
        '
        Me.TextBox.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TextBox.Location = New System.Drawing.Point(4, 125)
        Me.TextBox.Name = "TextBox"
        Me.TextBox.ReadOnly = True
        Me.TextBox.Size = New System.Drawing.Size(553, 197)
        Me.TextBox.TabIndex = 0
        Me.TextBox.Text = "The patch will now be copied into the folder you chose, replacing the files it updates." & vbCrLf & vbCrLf & "Click Install to begin."
        '
        'InstallPatch
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(584, 383)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "InstallPatch"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Patch Setup Wizard"
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Install As System.Windows.Forms.Button
    Friend WithEvents TextBox As System.Windows.Forms.RichTextBox
End Class

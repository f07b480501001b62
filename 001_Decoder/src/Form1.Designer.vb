<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Me.encoder = New System.Windows.Forms.TabPage()
        Me.SplitContainer4 = New System.Windows.Forms.SplitContainer()
        Me.encode_source = New System.Windows.Forms.TextBox()
        Me.encode_target = New System.Windows.Forms.TextBox()
        Me.btnencode = New System.Windows.Forms.Button()
        Me.decoder = New System.Windows.Forms.TabPage()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.decode_source = New System.Windows.Forms.TextBox()
        Me.decode_target = New System.Windows.Forms.TextBox()
        Me.btndecode = New System.Windows.Forms.Button()
        Me.tab = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.SplitContainer3 = New System.Windows.Forms.SplitContainer()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.encoder.SuspendLayout()
        Me.SplitContainer4.Panel1.SuspendLayout()
        Me.SplitContainer4.Panel2.SuspendLayout()
        Me.SplitContainer4.SuspendLayout()
        Me.decoder.SuspendLayout()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.tab.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.SplitContainer3.Panel1.SuspendLayout()
        Me.SplitContainer3.Panel2.SuspendLayout()
        Me.SplitContainer3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.SuspendLayout()
        '
        'encoder
        '
        Me.encoder.Controls.Add(Me.SplitContainer4)
        Me.encoder.Controls.Add(Me.btnencode)
        Me.encoder.Location = New System.Drawing.Point(4, 22)
        Me.encoder.Name = "encoder"
        Me.encoder.Padding = New System.Windows.Forms.Padding(3)
        Me.encoder.Size = New System.Drawing.Size(500, 223)
        Me.encoder.TabIndex = 1
        Me.encoder.Text = "Encoder"
        Me.encoder.UseVisualStyleBackColor = True
        '
        'SplitContainer4
        '
        Me.SplitContainer4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer4.Location = New System.Drawing.Point(3, 26)
        Me.SplitContainer4.Name = "SplitContainer4"
        '
        'SplitContainer4.Panel1
        '
        Me.SplitContainer4.Panel1.Controls.Add(Me.encode_source)
        '
        'SplitContainer4.Panel2
        '
        Me.SplitContainer4.Panel2.Controls.Add(Me.encode_target)
        Me.SplitContainer4.Size = New System.Drawing.Size(494, 194)
        Me.SplitContainer4.SplitterDistance = 247
        Me.SplitContainer4.TabIndex = 1
        '
        'encode_source
        '
        Me.encode_source.Dock = System.Windows.Forms.DockStyle.Fill
        Me.encode_source.Location = New System.Drawing.Point(0, 0)
        Me.encode_source.Multiline = True
        Me.encode_source.Name = "encode_source"
        Me.encode_source.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.encode_source.Size = New System.Drawing.Size(247, 194)
        Me.encode_source.TabIndex = 1
        '
        'encode_target
        '
        Me.encode_target.Dock = System.Windows.Forms.DockStyle.Fill
        Me.encode_target.Location = New System.Drawing.Point(0, 0)
        Me.encode_target.Multiline = True
        Me.encode_target.Name = "encode_target"
        Me.encode_target.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.encode_target.Size = New System.Drawing.Size(243, 194)
        Me.encode_target.TabIndex = 1
        '
        'btnencode
        '
        Me.btnencode.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnencode.Location = New System.Drawing.Point(3, 3)
        Me.btnencode.Name = "btnencode"
        Me.btnencode.Size = New System.Drawing.Size(494, 23)
        Me.btnencode.TabIndex = 0
        Me.btnencode.Text = "Encode"
        Me.btnencode.UseVisualStyleBackColor = True
        '
        'decoder
        '
        Me.decoder.Controls.Add(Me.SplitContainer1)
        Me.decoder.Controls.Add(Me.btndecode)
        Me.decoder.Location = New System.Drawing.Point(4, 22)
        Me.decoder.Name = "decoder"
        Me.decoder.Padding = New System.Windows.Forms.Padding(3)
        Me.decoder.Size = New System.Drawing.Size(610, 348)
        Me.decoder.TabIndex = 0
        Me.decoder.Text = "Decoder"
        Me.decoder.UseVisualStyleBackColor = True
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(3, 26)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.decode_source)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.decode_target)
        Me.SplitContainer1.Size = New System.Drawing.Size(604, 319)
        Me.SplitContainer1.SplitterDistance = 302
        Me.SplitContainer1.TabIndex = 1
        '
        'decode_source
        '
        Me.decode_source.Dock = System.Windows.Forms.DockStyle.Fill
        Me.decode_source.Location = New System.Drawing.Point(0, 0)
        Me.decode_source.Multiline = True
        Me.decode_source.Name = "decode_source"
        Me.decode_source.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.decode_source.Size = New System.Drawing.Size(302, 319)
        Me.decode_source.TabIndex = 0
        '
        'decode_target
        '
        Me.decode_target.Dock = System.Windows.Forms.DockStyle.Fill
        Me.decode_target.Location = New System.Drawing.Point(0, 0)
        Me.decode_target.Multiline = True
        Me.decode_target.Name = "decode_target"
        Me.decode_target.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.decode_target.Size = New System.Drawing.Size(298, 319)
        Me.decode_target.TabIndex = 1
        '
        'btndecode
        '
        Me.btndecode.Dock = System.Windows.Forms.DockStyle.Top
        Me.btndecode.Location = New System.Drawing.Point(3, 3)
        Me.btndecode.Name = "btndecode"
        Me.btndecode.Size = New System.Drawing.Size(604, 23)
        Me.btndecode.TabIndex = 0
        Me.btndecode.Text = "Decode"
        Me.btndecode.UseVisualStyleBackColor = True
        '
        'tab
        '
        Me.tab.Controls.Add(Me.decoder)
        Me.tab.Controls.Add(Me.encoder)
        Me.tab.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tab.Location = New System.Drawing.Point(0, 0)
        Me.tab.Name = "tab"
        Me.tab.SelectedIndex = 0
        Me.tab.Size = New System.Drawing.Size(618, 374)
        Me.tab.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.SplitContainer2)
        Me.TabPage1.Controls.Add(Me.Button1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(593, 438)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Decoder"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'SplitContainer2
        '
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer2.Location = New System.Drawing.Point(3, 26)
        Me.SplitContainer2.Name = "SplitContainer2"
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.Controls.Add(Me.TextBox1)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.TextBox2)
        Me.SplitContainer2.Size = New System.Drawing.Size(587, 409)
        Me.SplitContainer2.SplitterDistance = 294
        Me.SplitContainer2.TabIndex = 1
        '
        'TextBox1
        '
        Me.TextBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox1.Location = New System.Drawing.Point(0, 0)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBox1.Size = New System.Drawing.Size(294, 409)
        Me.TextBox1.TabIndex = 0
        '
        'TextBox2
        '
        Me.TextBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox2.Location = New System.Drawing.Point(0, 0)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBox2.Size = New System.Drawing.Size(289, 409)
        Me.TextBox2.TabIndex = 1
        '
        'Button1
        '
        Me.Button1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Button1.Location = New System.Drawing.Point(3, 3)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(587, 23)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Decode"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Button2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(593, 438)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Encoder"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(8, 6)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(577, 23)
        Me.Button2.TabIndex = 0
        Me.Button2.Text = "Encode"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.SplitContainer3)
        Me.TabPage3.Controls.Add(Me.Button3)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(593, 438)
        Me.TabPage3.TabIndex = 0
        Me.TabPage3.Text = "Decoder"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'SplitContainer3
        '
        Me.SplitContainer3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer3.Location = New System.Drawing.Point(3, 26)
        Me.SplitContainer3.Name = "SplitContainer3"
        '
        'SplitContainer3.Panel1
        '
        Me.SplitContainer3.Panel1.Controls.Add(Me.TextBox3)
        '
        'SplitContainer3.Panel2
        '
        Me.SplitContainer3.Panel2.Controls.Add(Me.TextBox4)
        Me.SplitContainer3.Size = New System.Drawing.Size(587, 409)
        Me.SplitContainer3.SplitterDistance = 294
        Me.SplitContainer3.TabIndex = 1
        '
        'TextBox3
        '
        Me.TextBox3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox3.Location = New System.Drawing.Point(0, 0)
        Me.TextBox3.Multiline = True
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBox3.Size = New System.Drawing.Size(294, 409)
        Me.TextBox3.TabIndex = 0
        '
        'TextBox4
        '
        Me.TextBox4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox4.Location = New System.Drawing.Point(0, 0)
        Me.TextBox4.Multiline = True
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBox4.Size = New System.Drawing.Size(289, 409)
        Me.TextBox4.TabIndex = 1
        '
        'Button3
        '
        Me.Button3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Button3.Location = New System.Drawing.Point(3, 3)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(587, 23)
        Me.Button3.TabIndex = 0
        Me.Button3.Text = "Decode"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.Button4)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(593, 438)
        Me.TabPage4.TabIndex = 1
        Me.TabPage4.Text = "Encoder"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(8, 6)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(577, 23)
        Me.Button4.TabIndex = 0
        Me.Button4.Text = "Encode"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(618, 374)
        Me.Controls.Add(Me.tab)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "Form1"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = "Transcoder"
        Me.TopMost = True
        Me.encoder.ResumeLayout(False)
        Me.SplitContainer4.Panel1.ResumeLayout(False)
        Me.SplitContainer4.Panel1.PerformLayout()
        Me.SplitContainer4.Panel2.ResumeLayout(False)
        Me.SplitContainer4.Panel2.PerformLayout()
        Me.SplitContainer4.ResumeLayout(False)
        Me.decoder.ResumeLayout(False)
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.Panel2.PerformLayout()
        Me.SplitContainer1.ResumeLayout(False)
        Me.tab.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.PerformLayout()
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.Panel2.PerformLayout()
        Me.SplitContainer2.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.SplitContainer3.Panel1.ResumeLayout(False)
        Me.SplitContainer3.Panel1.PerformLayout()
        Me.SplitContainer3.Panel2.ResumeLayout(False)
        Me.SplitContainer3.Panel2.PerformLayout()
        Me.SplitContainer3.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents encoder As System.Windows.Forms.TabPage
    Friend WithEvents btnencode As System.Windows.Forms.Button
    Friend WithEvents decoder As System.Windows.Forms.TabPage
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents decode_target As System.Windows.Forms.TextBox
    Friend WithEvents btndecode As System.Windows.Forms.Button
    Friend WithEvents tab As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents SplitContainer4 As System.Windows.Forms.SplitContainer
    Friend WithEvents encode_source As System.Windows.Forms.TextBox
    Friend WithEvents encode_target As System.Windows.Forms.TextBox
    Friend WithEvents decode_source As System.Windows.Forms.TextBox
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents SplitContainer3 As System.Windows.Forms.SplitContainer
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents Button4 As System.Windows.Forms.Button

End Class

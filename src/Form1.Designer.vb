Namespace Bexitor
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
            Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
            Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
            Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
            Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
            Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton()
            Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton()
            Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton()
            Me.ToolStripButton7 = New System.Windows.Forms.ToolStripButton()
            Me.TextBox1 = New System.Windows.Forms.TextBox()
            Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
            Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
            Me.ToolStrip1.SuspendLayout()
            Me.SuspendLayout()
            '
            'ToolStrip1
            '
            Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.ToolStripButton2, Me.ToolStripButton3, Me.ToolStripButton4, Me.ToolStripButton5, Me.ToolStripButton6, Me.ToolStripButton7})
            Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
            Me.ToolStrip1.Name = "ToolStrip1"
            Me.ToolStrip1.Size = New System.Drawing.Size(584, 25)
            Me.ToolStrip1.TabIndex = 0
            Me.ToolStrip1.Text = "ToolStrip1"
            '
            'ToolStripButton1
            '
            Me.ToolStripButton1.Image = Global.My.Resources.Resources.[new]
            Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
            Me.ToolStripButton1.Name = "ToolStripButton1"
            Me.ToolStripButton1.Size = New System.Drawing.Size(72, 22)
            Me.ToolStripButton1.Text = "New"
            '
            'ToolStripButton2
            '
            Me.ToolStripButton2.Image = Global.My.Resources.Resources.load
            Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
            Me.ToolStripButton2.Name = "ToolStripButton2"
            Me.ToolStripButton2.Size = New System.Drawing.Size(72, 22)
            Me.ToolStripButton2.Text = "Load"
            '
            'ToolStripButton3
            '
            Me.ToolStripButton3.Image = Global.My.Resources.Resources.save
            Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
            Me.ToolStripButton3.Name = "ToolStripButton3"
            Me.ToolStripButton3.Size = New System.Drawing.Size(72, 22)
            Me.ToolStripButton3.Text = "Save"
            '
            'ToolStripButton4
            '
            Me.ToolStripButton4.Image = Global.My.Resources.Resources.cut
            Me.ToolStripButton4.ImageTransparentColor = System.Drawing.Color.Magenta
            Me.ToolStripButton4.Name = "ToolStripButton4"
            Me.ToolStripButton4.Size = New System.Drawing.Size(72, 22)
            Me.ToolStripButton4.Text = "Cut"
            '
            'ToolStripButton5
            '
            Me.ToolStripButton5.Image = Global.My.Resources.Resources.copy
            Me.ToolStripButton5.ImageTransparentColor = System.Drawing.Color.Magenta
            Me.ToolStripButton5.Name = "ToolStripButton5"
            Me.ToolStripButton5.Size = New System.Drawing.Size(72, 22)
            Me.ToolStripButton5.Text = "Copy"
            '
            'ToolStripButton6
            '
            Me.ToolStripButton6.Image = Global.My.Resources.Resources.paste
            Me.ToolStripButton6.ImageTransparentColor = System.Drawing.Color.Magenta
            Me.ToolStripButton6.Name = "ToolStripButton6"
            Me.ToolStripButton6.Size = New System.Drawing.Size(72, 22)
            Me.ToolStripButton6.Text = "Paste"
            '
            'ToolStripButton7
            '
            Me.ToolStripButton7.Image = Global.My.Resources.Resources.selectall
            Me.ToolStripButton7.ImageTransparentColor = System.Drawing.Color.Magenta
            Me.ToolStripButton7.Name = "ToolStripButton7"
            Me.ToolStripButton7.Size = New System.Drawing.Size(72, 22)
            Me.ToolStripButton7.Text = "Select All"
            '
            'TextBox1
            '
            Me.TextBox1.Dock = System.Windows.Forms.DockStyle.Fill
            Me.TextBox1.Location = New System.Drawing.Point(0, 25)
            Me.TextBox1.Multiline = True
            Me.TextBox1.Name = "TextBox1"
            Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Both
            Me.TextBox1.Size = New System.Drawing.Size(584, 336)
            Me.TextBox1.TabIndex = 1
            '
            'Form1
            '
            Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
            Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
            Me.ClientSize = New System.Drawing.Size(584, 361)
            Me.Controls.Add(Me.TextBox1)
            Me.Controls.Add(Me.ToolStrip1)
            Me.Name = "Form1"
            Me.Text = "Bexitor"
            Me.ToolStrip1.ResumeLayout(False)
            Me.ToolStrip1.PerformLayout()
            Me.ResumeLayout(False)
            Me.PerformLayout()

        End Sub
        Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
        Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
        Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
        Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
        Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripButton
        Friend WithEvents ToolStripButton5 As System.Windows.Forms.ToolStripButton
        Friend WithEvents ToolStripButton6 As System.Windows.Forms.ToolStripButton
        Friend WithEvents ToolStripButton7 As System.Windows.Forms.ToolStripButton
        Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
        Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
        Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog

    End Class
End Namespace

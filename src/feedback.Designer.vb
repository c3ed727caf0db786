<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class feedback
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
        Me.components = New System.ComponentModel.Container()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.BunifuElipse1 = New Bunifu.Framework.UI.BunifuElipse(Me.components)
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.BunifuImageButton29 = New Bunifu.Framework.UI.BunifuImageButton()
        Me.BunifuImageButton27 = New Bunifu.Framework.UI.BunifuImageButton()
        Me.BunifuDragControl1 = New Bunifu.Framework.UI.BunifuDragControl(Me.components)
        Me.Panel2.SuspendLayout()
        CType(Me.BunifuImageButton29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BunifuImageButton27, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TextBox1
        '
        Me.TextBox1.Multiline = True
        Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox1.Location = New System.Drawing.Point(12, 45)
        Me.TextBox1.Size = New System.Drawing.Size(376, 150)
        Me.TextBox1.TabIndex = 0
        Me.TextBox1.Name = "TextBox1"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(313, 203)
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "Send"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Name = "Button1"
        '
        'BunifuElipse1
        '
        Me.BunifuElipse1.ElipseRadius = 5
        Me.BunifuElipse1.TargetControl = Me
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Gray
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.BunifuImageButton29)
        Me.Panel2.Controls.Add(Me.BunifuImageButton27)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(400, 37)
        Me.Panel2.TabIndex = 27
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("North", 8.25!)
        Me.Label2.Location = New System.Drawing.Point(12, 13)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(121, 13)
        Me.Label2.TabIndex = 23
        Me.Label2.Text = "Webler - feedback"
        '
        'BunifuImageButton29
        '
        Me.BunifuImageButton29.BackColor = System.Drawing.Color.Silver
        Me.BunifuImageButton29.Image = Global.Bass_Player.My.Resources.Resources.minimize_window_24px
        Me.BunifuImageButton29.ImageActive = Nothing
        Me.BunifuImageButton29.Location = New System.Drawing.Point(339, 6)
        Me.BunifuImageButton29.Name = "BunifuImageButton29"
        Me.BunifuImageButton29.Size = New System.Drawing.Size(24, 24)
        Me.BunifuImageButton29.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.BunifuImageButton29.TabIndex = 19
        Me.BunifuImageButton29.TabStop = False
        Me.BunifuImageButton29.Zoom = 10
        '
        'BunifuImageButton27
        '
        Me.BunifuImageButton27.BackColor = System.Drawing.Color.Silver
        Me.BunifuImageButton27.Image = Global.Bass_Player.My.Resources.Resources.delete_24px
        Me.BunifuImageButton27.ImageActive = Nothing
        Me.BunifuImageButton27.Location = New System.Drawing.Point(369, 6)
        Me.BunifuImageButton27.Name = "BunifuImageButton27"
        Me.BunifuImageButton27.Size = New System.Drawing.Size(24, 24)
        Me.BunifuImageButton27.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.BunifuImageButton27.TabIndex = 17
        Me.BunifuImageButton27.TabStop = False
        Me.BunifuImageButton27.Zoom = 10
        '
        'BunifuDragControl1
        '
        Me.BunifuDragControl1.Fixed = True
        Me.BunifuDragControl1.Horizontal = True
        Me.BunifuDragControl1.TargetControl = Me.Panel2
        Me.BunifuDragControl1.Vertical = True
        '
        'feedback
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(400, 235)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Button1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "feedback"
        Me.Text = "feedback"
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.BunifuImageButton29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BunifuImageButton27, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents BunifuElipse1 As Bunifu.Framework.UI.BunifuElipse
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents BunifuImageButton29 As Bunifu.Framework.UI.BunifuImageButton
    Friend WithEvents BunifuImageButton27 As Bunifu.Framework.UI.BunifuImageButton
    Friend WithEvents BunifuDragControl1 As Bunifu.Framework.UI.BunifuDragControl
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class clock
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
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

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla con l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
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
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("North", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 38)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(474, 35)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "dd/mm/yyyy hh/mm/ss"
        '
        'Timer1
        '
        Me.Timer1.Interval = 1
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
        Me.Panel2.Size = New System.Drawing.Size(498, 37)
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
        Me.Label2.Text = "Webler - clock"
        '
        'BunifuImageButton29
        '
        Me.BunifuImageButton29.BackColor = System.Drawing.Color.Silver
        Me.BunifuImageButton29.Image = My.Resources.Resources.minimize_window_24px
        Me.BunifuImageButton29.ImageActive = Nothing
        Me.BunifuImageButton29.Location = New System.Drawing.Point(437, 6)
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
        Me.BunifuImageButton27.Image = My.Resources.Resources.delete_24px
        Me.BunifuImageButton27.ImageActive = Nothing
        Me.BunifuImageButton27.Location = New System.Drawing.Point(467, 6)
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
        'clock
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(498, 82)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "clock"
        Me.Text = "clock"
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.BunifuImageButton29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BunifuImageButton27, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents BunifuElipse1 As Bunifu.Framework.UI.BunifuElipse
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents BunifuImageButton29 As Bunifu.Framework.UI.BunifuImageButton
    Friend WithEvents BunifuImageButton27 As Bunifu.Framework.UI.BunifuImageButton
    Friend WithEvents BunifuDragControl1 As Bunifu.Framework.UI.BunifuDragControl
End Class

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
        Me.BunifuMaterialTextbox1 = New Bunifu.Framework.UI.BunifuMaterialTextbox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.BunifuMaterialTextbox2 = New Bunifu.Framework.UI.BunifuMaterialTextbox()
        Me.BunifuImageButton10 = New Bunifu.Framework.UI.BunifuImageButton()
        Me.BunifuImageButton1 = New Bunifu.Framework.UI.BunifuImageButton()
        Me.BunifuImageButton9 = New Bunifu.Framework.UI.BunifuImageButton()
        Me.BunifuImageButton2 = New Bunifu.Framework.UI.BunifuImageButton()
        Me.BunifuImageButton8 = New Bunifu.Framework.UI.BunifuImageButton()
        Me.BunifuImageButton3 = New Bunifu.Framework.UI.BunifuImageButton()
        Me.BunifuImageButton4 = New Bunifu.Framework.UI.BunifuImageButton()
        Me.BunifuImageButton6 = New Bunifu.Framework.UI.BunifuImageButton()
        Me.BunifuImageButton5 = New Bunifu.Framework.UI.BunifuImageButton()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.BunifuImageButton26 = New Bunifu.Framework.UI.BunifuImageButton()
        Me.BunifuImageButton25 = New Bunifu.Framework.UI.BunifuImageButton()
        Me.BunifuImageButton24 = New Bunifu.Framework.UI.BunifuImageButton()
        Me.BunifuImageButton23 = New Bunifu.Framework.UI.BunifuImageButton()
        Me.BunifuImageButton22 = New Bunifu.Framework.UI.BunifuImageButton()
        Me.BunifuImageButton21 = New Bunifu.Framework.UI.BunifuImageButton()
        Me.BunifuImageButton20 = New Bunifu.Framework.UI.BunifuImageButton()
        Me.BunifuImageButton18 = New Bunifu.Framework.UI.BunifuImageButton()
        Me.BunifuImageButton17 = New Bunifu.Framework.UI.BunifuImageButton()
        Me.BunifuImageButton16 = New Bunifu.Framework.UI.BunifuImageButton()
        Me.BunifuImageButton15 = New Bunifu.Framework.UI.BunifuImageButton()
        Me.BunifuImageButton14 = New Bunifu.Framework.UI.BunifuImageButton()
        Me.BunifuImageButton13 = New Bunifu.Framework.UI.BunifuImageButton()
        Me.BunifuImageButton11 = New Bunifu.Framework.UI.BunifuImageButton()
        Me.Panel1.SuspendLayout()
        CType(Me.BunifuImageButton10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BunifuImageButton1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BunifuImageButton9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BunifuImageButton2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BunifuImageButton8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BunifuImageButton3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BunifuImageButton4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BunifuImageButton6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BunifuImageButton5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.BunifuImageButton26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BunifuImageButton25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BunifuImageButton24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BunifuImageButton23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BunifuImageButton22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BunifuImageButton21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BunifuImageButton20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BunifuImageButton18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BunifuImageButton17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BunifuImageButton16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BunifuImageButton15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BunifuImageButton14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BunifuImageButton13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BunifuImageButton11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BunifuMaterialTextbox1
        '
        Me.BunifuMaterialTextbox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BunifuMaterialTextbox1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.BunifuMaterialTextbox1.Font = New System.Drawing.Font("Century Gothic", 9.75!)
        Me.BunifuMaterialTextbox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.BunifuMaterialTextbox1.HintForeColor = System.Drawing.Color.Empty
        Me.BunifuMaterialTextbox1.HintText = ""
        Me.BunifuMaterialTextbox1.isPassword = False
        Me.BunifuMaterialTextbox1.LineFocusedColor = System.Drawing.Color.Blue
        Me.BunifuMaterialTextbox1.LineIdleColor = System.Drawing.Color.Gray
        Me.BunifuMaterialTextbox1.LineMouseHoverColor = System.Drawing.Color.Blue
        Me.BunifuMaterialTextbox1.LineThickness = 3
        Me.BunifuMaterialTextbox1.Location = New System.Drawing.Point(316, 12)
        Me.BunifuMaterialTextbox1.Margin = New System.Windows.Forms.Padding(4)
        Me.BunifuMaterialTextbox1.Name = "BunifuMaterialTextbox1"
        Me.BunifuMaterialTextbox1.Size = New System.Drawing.Size(791, 29)
        Me.BunifuMaterialTextbox1.TabIndex = 0
        Me.BunifuMaterialTextbox1.Text = "Search"
        Me.BunifuMaterialTextbox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackColor = System.Drawing.Color.Silver
        Me.Panel1.Controls.Add(Me.TextBox1)
        Me.Panel1.Controls.Add(Me.BunifuMaterialTextbox2)
        Me.Panel1.Controls.Add(Me.BunifuImageButton10)
        Me.Panel1.Controls.Add(Me.BunifuImageButton1)
        Me.Panel1.Controls.Add(Me.BunifuMaterialTextbox1)
        Me.Panel1.Controls.Add(Me.BunifuImageButton9)
        Me.Panel1.Controls.Add(Me.BunifuImageButton2)
        Me.Panel1.Controls.Add(Me.BunifuImageButton8)
        Me.Panel1.Controls.Add(Me.BunifuImageButton3)
        Me.Panel1.Controls.Add(Me.BunifuImageButton4)
        Me.Panel1.Controls.Add(Me.BunifuImageButton6)
        Me.Panel1.Controls.Add(Me.BunifuImageButton5)
        Me.Panel1.Location = New System.Drawing.Point(0, -1)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1551, 66)
        Me.Panel1.TabIndex = 11
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.Silver
        Me.TextBox1.ForeColor = System.Drawing.Color.Silver
        Me.TextBox1.Location = New System.Drawing.Point(-88, 0)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(10, 20)
        Me.TextBox1.TabIndex = 13
        '
        'BunifuMaterialTextbox2
        '
        Me.BunifuMaterialTextbox2.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.BunifuMaterialTextbox2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.BunifuMaterialTextbox2.Font = New System.Drawing.Font("Century Gothic", 9.75!)
        Me.BunifuMaterialTextbox2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.BunifuMaterialTextbox2.HintForeColor = System.Drawing.Color.Empty
        Me.BunifuMaterialTextbox2.HintText = ""
        Me.BunifuMaterialTextbox2.isPassword = False
        Me.BunifuMaterialTextbox2.LineFocusedColor = System.Drawing.Color.Blue
        Me.BunifuMaterialTextbox2.LineIdleColor = System.Drawing.Color.Gray
        Me.BunifuMaterialTextbox2.LineMouseHoverColor = System.Drawing.Color.Blue
        Me.BunifuMaterialTextbox2.LineThickness = 3
        Me.BunifuMaterialTextbox2.Location = New System.Drawing.Point(1205, 12)
        Me.BunifuMaterialTextbox2.Margin = New System.Windows.Forms.Padding(4)
        Me.BunifuMaterialTextbox2.Name = "BunifuMaterialTextbox2"
        Me.BunifuMaterialTextbox2.Size = New System.Drawing.Size(210, 29)
        Me.BunifuMaterialTextbox2.TabIndex = 11
        Me.BunifuMaterialTextbox2.Text = "URL"
        Me.BunifuMaterialTextbox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        '
        'BunifuImageButton10
        '
        Me.BunifuImageButton10.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.BunifuImageButton10.BackColor = System.Drawing.Color.Transparent
        Me.BunifuImageButton10.Image = My.Resources.Resources.search_32px1
        Me.BunifuImageButton10.ImageActive = Nothing
        Me.BunifuImageButton10.Location = New System.Drawing.Point(1422, 12)
        Me.BunifuImageButton10.Name = "BunifuImageButton10"
        Me.BunifuImageButton10.Size = New System.Drawing.Size(32, 32)
        Me.BunifuImageButton10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.BunifuImageButton10.TabIndex = 12
        Me.BunifuImageButton10.TabStop = False
        Me.BunifuImageButton10.Zoom = 10
        '
        'BunifuImageButton1
        '
        Me.BunifuImageButton1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.BunifuImageButton1.BackColor = System.Drawing.Color.Transparent
        Me.BunifuImageButton1.Image = My.Resources.Resources.back_to_32px
        Me.BunifuImageButton1.ImageActive = Nothing
        Me.BunifuImageButton1.Location = New System.Drawing.Point(12, 12)
        Me.BunifuImageButton1.Name = "BunifuImageButton1"
        Me.BunifuImageButton1.Size = New System.Drawing.Size(32, 32)
        Me.BunifuImageButton1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.BunifuImageButton1.TabIndex = 2
        Me.BunifuImageButton1.TabStop = False
        Me.BunifuImageButton1.Zoom = 10
        '
        'BunifuImageButton9
        '
        Me.BunifuImageButton9.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.BunifuImageButton9.BackColor = System.Drawing.Color.Transparent
        Me.BunifuImageButton9.Image = My.Resources.Resources.search_32px1
        Me.BunifuImageButton9.ImageActive = Nothing
        Me.BunifuImageButton9.Location = New System.Drawing.Point(1115, 12)
        Me.BunifuImageButton9.Name = "BunifuImageButton9"
        Me.BunifuImageButton9.Size = New System.Drawing.Size(32, 32)
        Me.BunifuImageButton9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.BunifuImageButton9.TabIndex = 10
        Me.BunifuImageButton9.TabStop = False
        Me.BunifuImageButton9.Zoom = 10
        '
        'BunifuImageButton2
        '
        Me.BunifuImageButton2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.BunifuImageButton2.BackColor = System.Drawing.Color.Transparent
        Me.BunifuImageButton2.Image = My.Resources.Resources.next_page_32px
        Me.BunifuImageButton2.ImageActive = Nothing
        Me.BunifuImageButton2.Location = New System.Drawing.Point(50, 12)
        Me.BunifuImageButton2.Name = "BunifuImageButton2"
        Me.BunifuImageButton2.Size = New System.Drawing.Size(32, 32)
        Me.BunifuImageButton2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.BunifuImageButton2.TabIndex = 3
        Me.BunifuImageButton2.TabStop = False
        Me.BunifuImageButton2.Zoom = 10
        '
        'BunifuImageButton8
        '
        Me.BunifuImageButton8.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.BunifuImageButton8.BackColor = System.Drawing.Color.Transparent
        Me.BunifuImageButton8.Image = My.Resources.Resources.menu_32px
        Me.BunifuImageButton8.ImageActive = Nothing
        Me.BunifuImageButton8.Location = New System.Drawing.Point(1507, 12)
        Me.BunifuImageButton8.Name = "BunifuImageButton8"
        Me.BunifuImageButton8.Size = New System.Drawing.Size(32, 32)
        Me.BunifuImageButton8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.BunifuImageButton8.TabIndex = 9
        Me.BunifuImageButton8.TabStop = False
        Me.BunifuImageButton8.Zoom = 10
        '
        'BunifuImageButton3
        '
        Me.BunifuImageButton3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.BunifuImageButton3.BackColor = System.Drawing.Color.Transparent
        Me.BunifuImageButton3.Image = My.Resources.Resources.reload_32px1
        Me.BunifuImageButton3.ImageActive = Nothing
        Me.BunifuImageButton3.Location = New System.Drawing.Point(111, 12)
        Me.BunifuImageButton3.Name = "BunifuImageButton3"
        Me.BunifuImageButton3.Size = New System.Drawing.Size(32, 32)
        Me.BunifuImageButton3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.BunifuImageButton3.TabIndex = 4
        Me.BunifuImageButton3.TabStop = False
        Me.BunifuImageButton3.Zoom = 10
        '
        'BunifuImageButton4
        '
        Me.BunifuImageButton4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.BunifuImageButton4.BackColor = System.Drawing.Color.Transparent
        Me.BunifuImageButton4.Image = My.Resources.Resources.stop_circled_32px
        Me.BunifuImageButton4.ImageActive = Nothing
        Me.BunifuImageButton4.Location = New System.Drawing.Point(149, 12)
        Me.BunifuImageButton4.Name = "BunifuImageButton4"
        Me.BunifuImageButton4.Size = New System.Drawing.Size(32, 32)
        Me.BunifuImageButton4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.BunifuImageButton4.TabIndex = 5
        Me.BunifuImageButton4.TabStop = False
        Me.BunifuImageButton4.Zoom = 10
        '
        'BunifuImageButton6
        '
        Me.BunifuImageButton6.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.BunifuImageButton6.BackColor = System.Drawing.Color.Transparent
        Me.BunifuImageButton6.Image = My.Resources.Resources.minus_32px
        Me.BunifuImageButton6.ImageActive = Nothing
        Me.BunifuImageButton6.Location = New System.Drawing.Point(245, 12)
        Me.BunifuImageButton6.Name = "BunifuImageButton6"
        Me.BunifuImageButton6.Size = New System.Drawing.Size(32, 32)
        Me.BunifuImageButton6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.BunifuImageButton6.TabIndex = 7
        Me.BunifuImageButton6.TabStop = False
        Me.BunifuImageButton6.Zoom = 10
        '
        'BunifuImageButton5
        '
        Me.BunifuImageButton5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.BunifuImageButton5.BackColor = System.Drawing.Color.Transparent
        Me.BunifuImageButton5.Image = My.Resources.Resources.plus_32px
        Me.BunifuImageButton5.ImageActive = Nothing
        Me.BunifuImageButton5.Location = New System.Drawing.Point(207, 12)
        Me.BunifuImageButton5.Name = "BunifuImageButton5"
        Me.BunifuImageButton5.Size = New System.Drawing.Size(32, 32)
        Me.BunifuImageButton5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.BunifuImageButton5.TabIndex = 6
        Me.BunifuImageButton5.TabStop = False
        Me.BunifuImageButton5.Zoom = 10
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Location = New System.Drawing.Point(0, 106)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1551, 637)
        Me.TabControl1.TabIndex = 13
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel2.BackColor = System.Drawing.Color.DimGray
        Me.Panel2.Controls.Add(Me.BunifuImageButton26)
        Me.Panel2.Controls.Add(Me.BunifuImageButton25)
        Me.Panel2.Controls.Add(Me.BunifuImageButton24)
        Me.Panel2.Controls.Add(Me.BunifuImageButton23)
        Me.Panel2.Controls.Add(Me.BunifuImageButton22)
        Me.Panel2.Controls.Add(Me.BunifuImageButton21)
        Me.Panel2.Controls.Add(Me.BunifuImageButton20)
        Me.Panel2.Controls.Add(Me.BunifuImageButton18)
        Me.Panel2.Controls.Add(Me.BunifuImageButton17)
        Me.Panel2.Controls.Add(Me.BunifuImageButton16)
        Me.Panel2.Controls.Add(Me.BunifuImageButton15)
        Me.Panel2.Controls.Add(Me.BunifuImageButton14)
        Me.Panel2.Controls.Add(Me.BunifuImageButton13)
        Me.Panel2.Controls.Add(Me.BunifuImageButton11)
        Me.Panel2.Location = New System.Drawing.Point(0, 61)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1551, 46)
        Me.Panel2.TabIndex = 13
        '
        'BunifuImageButton26
        '
        Me.BunifuImageButton26.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.BunifuImageButton26.BackColor = System.Drawing.Color.Transparent
        Me.BunifuImageButton26.Image = My.Resources.Resources.page_32px
        Me.BunifuImageButton26.ImageActive = Nothing
        Me.BunifuImageButton26.Location = New System.Drawing.Point(1355, 7)
        Me.BunifuImageButton26.Name = "BunifuImageButton26"
        Me.BunifuImageButton26.Size = New System.Drawing.Size(32, 32)
        Me.BunifuImageButton26.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.BunifuImageButton26.TabIndex = 16
        Me.BunifuImageButton26.TabStop = False
        Me.BunifuImageButton26.Zoom = 10
        '
        'BunifuImageButton25
        '
        Me.BunifuImageButton25.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.BunifuImageButton25.BackColor = System.Drawing.Color.Transparent
        Me.BunifuImageButton25.Image = My.Resources.Resources.comments_32px
        Me.BunifuImageButton25.ImageActive = Nothing
        Me.BunifuImageButton25.Location = New System.Drawing.Point(1393, 7)
        Me.BunifuImageButton25.Name = "BunifuImageButton25"
        Me.BunifuImageButton25.Size = New System.Drawing.Size(32, 32)
        Me.BunifuImageButton25.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.BunifuImageButton25.TabIndex = 15
        Me.BunifuImageButton25.TabStop = False
        Me.BunifuImageButton25.Zoom = 10
        '
        'BunifuImageButton24
        '
        Me.BunifuImageButton24.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.BunifuImageButton24.BackColor = System.Drawing.Color.Transparent
        Me.BunifuImageButton24.Image = My.Resources.Resources.clock_32px
        Me.BunifuImageButton24.ImageActive = Nothing
        Me.BunifuImageButton24.Location = New System.Drawing.Point(1469, 7)
        Me.BunifuImageButton24.Name = "BunifuImageButton24"
        Me.BunifuImageButton24.Size = New System.Drawing.Size(32, 32)
        Me.BunifuImageButton24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.BunifuImageButton24.TabIndex = 14
        Me.BunifuImageButton24.TabStop = False
        Me.BunifuImageButton24.Zoom = 10
        '
        'BunifuImageButton23
        '
        Me.BunifuImageButton23.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.BunifuImageButton23.BackColor = System.Drawing.Color.Transparent
        Me.BunifuImageButton23.Image = My.Resources.Resources.calculator_32px
        Me.BunifuImageButton23.ImageActive = Nothing
        Me.BunifuImageButton23.Location = New System.Drawing.Point(1507, 7)
        Me.BunifuImageButton23.Name = "BunifuImageButton23"
        Me.BunifuImageButton23.Size = New System.Drawing.Size(32, 32)
        Me.BunifuImageButton23.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.BunifuImageButton23.TabIndex = 13
        Me.BunifuImageButton23.TabStop = False
        Me.BunifuImageButton23.Zoom = 10
        '
        'BunifuImageButton22
        '
        Me.BunifuImageButton22.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.BunifuImageButton22.BackColor = System.Drawing.Color.Transparent
        Me.BunifuImageButton22.Image = My.Resources.Resources.wi_fi_32px
        Me.BunifuImageButton22.ImageActive = Nothing
        Me.BunifuImageButton22.Location = New System.Drawing.Point(1317, 7)
        Me.BunifuImageButton22.Name = "BunifuImageButton22"
        Me.BunifuImageButton22.Size = New System.Drawing.Size(32, 32)
        Me.BunifuImageButton22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.BunifuImageButton22.TabIndex = 12
        Me.BunifuImageButton22.TabStop = False
        Me.BunifuImageButton22.Zoom = 10
        '
        'BunifuImageButton21
        '
        Me.BunifuImageButton21.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.BunifuImageButton21.BackColor = System.Drawing.Color.Transparent
        Me.BunifuImageButton21.Image = My.Resources.Resources.telegram_app_32px
        Me.BunifuImageButton21.ImageActive = Nothing
        Me.BunifuImageButton21.Location = New System.Drawing.Point(88, 7)
        Me.BunifuImageButton21.Name = "BunifuImageButton21"
        Me.BunifuImageButton21.Size = New System.Drawing.Size(32, 32)
        Me.BunifuImageButton21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.BunifuImageButton21.TabIndex = 11
        Me.BunifuImageButton21.TabStop = False
        Me.BunifuImageButton21.Zoom = 10
        '
        'BunifuImageButton20
        '
        Me.BunifuImageButton20.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.BunifuImageButton20.BackColor = System.Drawing.Color.Transparent
        Me.BunifuImageButton20.Image = My.Resources.Resources.timer_32px
        Me.BunifuImageButton20.ImageActive = Nothing
        Me.BunifuImageButton20.Location = New System.Drawing.Point(1431, 7)
        Me.BunifuImageButton20.Name = "BunifuImageButton20"
        Me.BunifuImageButton20.Size = New System.Drawing.Size(32, 32)
        Me.BunifuImageButton20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.BunifuImageButton20.TabIndex = 10
        Me.BunifuImageButton20.TabStop = False
        Me.BunifuImageButton20.Zoom = 10
        '
        'BunifuImageButton18
        '
        Me.BunifuImageButton18.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.BunifuImageButton18.BackColor = System.Drawing.Color.Transparent
        Me.BunifuImageButton18.Image = My.Resources.Resources.twitch_32px
        Me.BunifuImageButton18.ImageActive = Nothing
        Me.BunifuImageButton18.Location = New System.Drawing.Point(12, 7)
        Me.BunifuImageButton18.Name = "BunifuImageButton18"
        Me.BunifuImageButton18.Size = New System.Drawing.Size(32, 32)
        Me.BunifuImageButton18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.BunifuImageButton18.TabIndex = 8
        Me.BunifuImageButton18.TabStop = False
        Me.BunifuImageButton18.Zoom = 10
        '
        'BunifuImageButton17
        '
        Me.BunifuImageButton17.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.BunifuImageButton17.BackColor = System.Drawing.Color.Transparent
        Me.BunifuImageButton17.Image = My.Resources.Resources.play_button_32px
        Me.BunifuImageButton17.ImageActive = Nothing
        Me.BunifuImageButton17.Location = New System.Drawing.Point(278, 7)
        Me.BunifuImageButton17.Name = "BunifuImageButton17"
        Me.BunifuImageButton17.Size = New System.Drawing.Size(32, 32)
        Me.BunifuImageButton17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.BunifuImageButton17.TabIndex = 7
        Me.BunifuImageButton17.TabStop = False
        Me.BunifuImageButton17.Zoom = 10
        '
        'BunifuImageButton16
        '
        Me.BunifuImageButton16.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.BunifuImageButton16.BackColor = System.Drawing.Color.Transparent
        Me.BunifuImageButton16.Image = My.Resources.Resources.office_365_32px
        Me.BunifuImageButton16.ImageActive = Nothing
        Me.BunifuImageButton16.Location = New System.Drawing.Point(240, 7)
        Me.BunifuImageButton16.Name = "BunifuImageButton16"
        Me.BunifuImageButton16.Size = New System.Drawing.Size(32, 32)
        Me.BunifuImageButton16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.BunifuImageButton16.TabIndex = 6
        Me.BunifuImageButton16.TabStop = False
        Me.BunifuImageButton16.Zoom = 10
        '
        'BunifuImageButton15
        '
        Me.BunifuImageButton15.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.BunifuImageButton15.BackColor = System.Drawing.Color.Transparent
        Me.BunifuImageButton15.Image = My.Resources.Resources.instagram_32px
        Me.BunifuImageButton15.ImageActive = Nothing
        Me.BunifuImageButton15.Location = New System.Drawing.Point(202, 7)
        Me.BunifuImageButton15.Name = "BunifuImageButton15"
        Me.BunifuImageButton15.Size = New System.Drawing.Size(32, 32)
        Me.BunifuImageButton15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.BunifuImageButton15.TabIndex = 5
        Me.BunifuImageButton15.TabStop = False
        Me.BunifuImageButton15.Zoom = 10
        '
        'BunifuImageButton14
        '
        Me.BunifuImageButton14.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.BunifuImageButton14.BackColor = System.Drawing.Color.Transparent
        Me.BunifuImageButton14.Image = My.Resources.Resources.gmail_32px
        Me.BunifuImageButton14.ImageActive = Nothing
        Me.BunifuImageButton14.Location = New System.Drawing.Point(164, 7)
        Me.BunifuImageButton14.Name = "BunifuImageButton14"
        Me.BunifuImageButton14.Size = New System.Drawing.Size(32, 32)
        Me.BunifuImageButton14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.BunifuImageButton14.TabIndex = 4
        Me.BunifuImageButton14.TabStop = False
        Me.BunifuImageButton14.Zoom = 10
        '
        'BunifuImageButton13
        '
        Me.BunifuImageButton13.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.BunifuImageButton13.BackColor = System.Drawing.Color.Transparent
        Me.BunifuImageButton13.Image = My.Resources.Resources.facebook_32px
        Me.BunifuImageButton13.ImageActive = Nothing
        Me.BunifuImageButton13.Location = New System.Drawing.Point(126, 7)
        Me.BunifuImageButton13.Name = "BunifuImageButton13"
        Me.BunifuImageButton13.Size = New System.Drawing.Size(32, 32)
        Me.BunifuImageButton13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.BunifuImageButton13.TabIndex = 3
        Me.BunifuImageButton13.TabStop = False
        Me.BunifuImageButton13.Zoom = 10
        '
        'BunifuImageButton11
        '
        Me.BunifuImageButton11.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.BunifuImageButton11.BackColor = System.Drawing.Color.Transparent
        Me.BunifuImageButton11.Image = My.Resources.Resources.amazon_32px
        Me.BunifuImageButton11.ImageActive = Nothing
        Me.BunifuImageButton11.Location = New System.Drawing.Point(50, 7)
        Me.BunifuImageButton11.Name = "BunifuImageButton11"
        Me.BunifuImageButton11.Size = New System.Drawing.Size(32, 32)
        Me.BunifuImageButton11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.BunifuImageButton11.TabIndex = 1
        Me.BunifuImageButton11.TabStop = False
        Me.BunifuImageButton11.Zoom = 10
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Gray
        Me.ClientSize = New System.Drawing.Size(1551, 743)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "Form1"
        Me.Text = "Webler"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.BunifuImageButton10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BunifuImageButton1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BunifuImageButton9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BunifuImageButton2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BunifuImageButton8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BunifuImageButton3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BunifuImageButton4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BunifuImageButton6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BunifuImageButton5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.BunifuImageButton26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BunifuImageButton25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BunifuImageButton24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BunifuImageButton23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BunifuImageButton22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BunifuImageButton21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BunifuImageButton20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BunifuImageButton18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BunifuImageButton17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BunifuImageButton16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BunifuImageButton15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BunifuImageButton14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BunifuImageButton13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BunifuImageButton11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents BunifuMaterialTextbox1 As Bunifu.Framework.UI.BunifuMaterialTextbox
    Friend WithEvents BunifuImageButton1 As Bunifu.Framework.UI.BunifuImageButton
    Friend WithEvents BunifuImageButton2 As Bunifu.Framework.UI.BunifuImageButton
    Friend WithEvents BunifuImageButton3 As Bunifu.Framework.UI.BunifuImageButton
    Friend WithEvents BunifuImageButton4 As Bunifu.Framework.UI.BunifuImageButton
    Friend WithEvents BunifuImageButton5 As Bunifu.Framework.UI.BunifuImageButton
    Friend WithEvents BunifuImageButton6 As Bunifu.Framework.UI.BunifuImageButton
    Friend WithEvents BunifuImageButton8 As Bunifu.Framework.UI.BunifuImageButton
    Friend WithEvents BunifuImageButton9 As Bunifu.Framework.UI.BunifuImageButton
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents BunifuMaterialTextbox2 As Bunifu.Framework.UI.BunifuMaterialTextbox
    Friend WithEvents BunifuImageButton10 As Bunifu.Framework.UI.BunifuImageButton
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents BunifuImageButton16 As Bunifu.Framework.UI.BunifuImageButton
    Friend WithEvents BunifuImageButton15 As Bunifu.Framework.UI.BunifuImageButton
    Friend WithEvents BunifuImageButton14 As Bunifu.Framework.UI.BunifuImageButton
    Friend WithEvents BunifuImageButton13 As Bunifu.Framework.UI.BunifuImageButton
    Friend WithEvents BunifuImageButton11 As Bunifu.Framework.UI.BunifuImageButton
    Friend WithEvents BunifuImageButton18 As Bunifu.Framework.UI.BunifuImageButton
    Friend WithEvents BunifuImageButton17 As Bunifu.Framework.UI.BunifuImageButton
    Friend WithEvents BunifuImageButton20 As Bunifu.Framework.UI.BunifuImageButton
    Friend WithEvents BunifuImageButton21 As Bunifu.Framework.UI.BunifuImageButton
    Friend WithEvents BunifuImageButton22 As Bunifu.Framework.UI.BunifuImageButton
    Friend WithEvents BunifuImageButton23 As Bunifu.Framework.UI.BunifuImageButton
    Friend WithEvents BunifuImageButton24 As Bunifu.Framework.UI.BunifuImageButton
    Friend WithEvents BunifuImageButton25 As Bunifu.Framework.UI.BunifuImageButton
    Friend WithEvents BunifuImageButton26 As Bunifu.Framework.UI.BunifuImageButton
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox

End Class

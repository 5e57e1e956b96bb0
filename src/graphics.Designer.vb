<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class graphics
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(graphics))
        Me.pb_dark_blue = New System.Windows.Forms.PictureBox()
        Me.lbl_pb_dark_blue = New System.Windows.Forms.Label()
        Me.lbl_pb_light_blue = New System.Windows.Forms.Label()
        Me.pb_light_blue = New System.Windows.Forms.PictureBox()
        Me.lbl_pb_red = New System.Windows.Forms.Label()
        Me.pb_red = New System.Windows.Forms.PictureBox()
        Me.lbl_pb_yellow = New System.Windows.Forms.Label()
        Me.pb_yellow = New System.Windows.Forms.PictureBox()
        Me.pb_lighter_blue = New System.Windows.Forms.PictureBox()
        Me.lbl_letter7 = New System.Windows.Forms.Label()
        Me.lbl_letter6 = New System.Windows.Forms.Label()
        Me.lbl_letter5 = New System.Windows.Forms.Label()
        Me.lbl_letter4 = New System.Windows.Forms.Label()
        Me.lbl_letter3 = New System.Windows.Forms.Label()
        Me.lbl_letter2 = New System.Windows.Forms.Label()
        Me.lbl_letter1 = New System.Windows.Forms.Label()
        Me.pb_blue_gradient = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lbl_pb_blue_gradient = New System.Windows.Forms.Label()
        Me.pb_red_gradient = New System.Windows.Forms.PictureBox()
        Me.lbl_pb_red_gradient = New System.Windows.Forms.Label()
        Me.lbl_letter14 = New System.Windows.Forms.Label()
        Me.lbl_letter13 = New System.Windows.Forms.Label()
        Me.lbl_letter12 = New System.Windows.Forms.Label()
        Me.lbl_letter11 = New System.Windows.Forms.Label()
        Me.lbl_letter10 = New System.Windows.Forms.Label()
        Me.lbl_letter9 = New System.Windows.Forms.Label()
        Me.lbl_letter8 = New System.Windows.Forms.Label()
        Me.lbl_letter21 = New System.Windows.Forms.Label()
        Me.lbl_letter20 = New System.Windows.Forms.Label()
        Me.lbl_letter19 = New System.Windows.Forms.Label()
        Me.lbl_letter17 = New System.Windows.Forms.Label()
        Me.lbl_letter16 = New System.Windows.Forms.Label()
        Me.lbl_letter15 = New System.Windows.Forms.Label()
        Me.lbl_letter28 = New System.Windows.Forms.Label()
        Me.lbl_letter27 = New System.Windows.Forms.Label()
        Me.lbl_letter26 = New System.Windows.Forms.Label()
        Me.lbl_letter25 = New System.Windows.Forms.Label()
        Me.lbl_letter24 = New System.Windows.Forms.Label()
        Me.lbl_letter23 = New System.Windows.Forms.Label()
        Me.lbl_letter22 = New System.Windows.Forms.Label()
        Me.lbl_letter35 = New System.Windows.Forms.Label()
        Me.lbl_letter34 = New System.Windows.Forms.Label()
        Me.lbl_letter33 = New System.Windows.Forms.Label()
        Me.lbl_letter32 = New System.Windows.Forms.Label()
        Me.lbl_letter31 = New System.Windows.Forms.Label()
        Me.lbl_letter30 = New System.Windows.Forms.Label()
        Me.lbl_letter29 = New System.Windows.Forms.Label()
        Me.lbl_letter42 = New System.Windows.Forms.Label()
        Me.lbl_letter41 = New System.Windows.Forms.Label()
        Me.lbl_letter40 = New System.Windows.Forms.Label()
        Me.lbl_letter39 = New System.Windows.Forms.Label()
        Me.lbl_letter38 = New System.Windows.Forms.Label()
        Me.lbl_letter37 = New System.Windows.Forms.Label()
        Me.lbl_letter36 = New System.Windows.Forms.Label()
        Me.pb_blue_gradient_point = New System.Windows.Forms.PictureBox()
        Me.lbl_pb_blue_gradient_point = New System.Windows.Forms.Label()
        Me.pb_yellow_gradient = New System.Windows.Forms.PictureBox()
        Me.lbl_pb_yellow_gradient = New System.Windows.Forms.Label()
        Me.pb_yellow_gradient_cirkel = New System.Windows.Forms.PictureBox()
        Me.pb_bal_geel40 = New System.Windows.Forms.PictureBox()
        Me.lbl_pb_bal_geel40 = New System.Windows.Forms.Label()
        Me.lbl_pb_yellow_gradient_cirkel = New System.Windows.Forms.Label()
        Me.pb_nl = New System.Windows.Forms.PictureBox()
        Me.pb_en = New System.Windows.Forms.PictureBox()
        Me.pb_ballenbak1 = New System.Windows.Forms.PictureBox()
        Me.pb_ballenbak2 = New System.Windows.Forms.PictureBox()
        Me.pb_ballenbak3 = New System.Windows.Forms.PictureBox()
        Me.pb_ballenbak4 = New System.Windows.Forms.PictureBox()
        Me.pb_ballenbak5 = New System.Windows.Forms.PictureBox()
        Me.pb_ballenbak6 = New System.Windows.Forms.PictureBox()
        Me.pb_ballenbak7 = New System.Windows.Forms.PictureBox()
        Me.pb_ballenbak8 = New System.Windows.Forms.PictureBox()
        Me.pb_ballenbak9 = New System.Windows.Forms.PictureBox()
        Me.pb_ballenbak10 = New System.Windows.Forms.PictureBox()
        Me.pb_ballenbak11 = New System.Windows.Forms.PictureBox()
        Me.pb_ballenbak12 = New System.Windows.Forms.PictureBox()
        Me.pb_ballenbak13 = New System.Windows.Forms.PictureBox()
        Me.pb_ballenbak14 = New System.Windows.Forms.PictureBox()
        Me.pb_ballenbak15 = New System.Windows.Forms.PictureBox()
        Me.pb_ballenbak16 = New System.Windows.Forms.PictureBox()
        Me.pb_ballenbak17 = New System.Windows.Forms.PictureBox()
        Me.pb_L40 = New System.Windows.Forms.PictureBox()
        Me.pb_O40 = New System.Windows.Forms.PictureBox()
        Me.pb_G40 = New System.Windows.Forms.PictureBox()
        Me.pb_N40 = New System.Windows.Forms.PictureBox()
        Me.pb_I40 = New System.Windows.Forms.PictureBox()
        Me.lbl_letter18 = New System.Windows.Forms.Label()
        Me.pb_B40 = New System.Windows.Forms.PictureBox()
        CType(Me.pb_dark_blue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_light_blue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_red, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_yellow, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_lighter_blue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_blue_gradient, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_red_gradient, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_blue_gradient_point, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_yellow_gradient, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_yellow_gradient_cirkel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_bal_geel40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_nl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_en, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_ballenbak1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_ballenbak2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_ballenbak3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_ballenbak4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_ballenbak5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_ballenbak6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_ballenbak7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_ballenbak8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_ballenbak9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_ballenbak10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_ballenbak11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_ballenbak12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_ballenbak13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_ballenbak14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_ballenbak15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_ballenbak16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_ballenbak17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_L40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_O40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_G40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_N40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_I40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_B40, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pb_dark_blue
        '
        Me.pb_dark_blue.Image = CType(resources.GetObject("pb_dark_blue.Image"), System.Drawing.Image)
        Me.pb_dark_blue.Location = New System.Drawing.Point(29, 27)
        Me.pb_dark_blue.Name = "pb_dark_blue"
        Me.pb_dark_blue.Size = New System.Drawing.Size(50, 50)
        Me.pb_dark_blue.TabIndex = 0
        Me.pb_dark_blue.TabStop = False
        '
        'lbl_pb_dark_blue
        '
        Me.lbl_pb_dark_blue.AutoSize = True
        Me.lbl_pb_dark_blue.Location = New System.Drawing.Point(12, 80)
        Me.lbl_pb_dark_blue.Name = "lbl_pb_dark_blue"
        Me.lbl_pb_dark_blue.Size = New System.Drawing.Size(72, 13)
        Me.lbl_pb_dark_blue.TabIndex = 1
        Me.lbl_pb_dark_blue.Text = "pb_dark_blue"
        '
        'lbl_pb_light_blue
        '
        Me.lbl_pb_light_blue.AutoSize = True
        Me.lbl_pb_light_blue.Location = New System.Drawing.Point(97, 80)
        Me.lbl_pb_light_blue.Name = "lbl_pb_light_blue"
        Me.lbl_pb_light_blue.Size = New System.Drawing.Size(70, 13)
        Me.lbl_pb_light_blue.TabIndex = 3
        Me.lbl_pb_light_blue.Text = "pb_ligth_blue"
        '
        'pb_light_blue
        '
        Me.pb_light_blue.Image = CType(resources.GetObject("pb_light_blue.Image"), System.Drawing.Image)
        Me.pb_light_blue.Location = New System.Drawing.Point(100, 27)
        Me.pb_light_blue.Name = "pb_light_blue"
        Me.pb_light_blue.Size = New System.Drawing.Size(50, 50)
        Me.pb_light_blue.TabIndex = 2
        Me.pb_light_blue.TabStop = False
        '
        'lbl_pb_red
        '
        Me.lbl_pb_red.AutoSize = True
        Me.lbl_pb_red.Location = New System.Drawing.Point(176, 80)
        Me.lbl_pb_red.Name = "lbl_pb_red"
        Me.lbl_pb_red.Size = New System.Drawing.Size(40, 13)
        Me.lbl_pb_red.TabIndex = 5
        Me.lbl_pb_red.Text = "pb_red"
        '
        'pb_red
        '
        Me.pb_red.Image = CType(resources.GetObject("pb_red.Image"), System.Drawing.Image)
        Me.pb_red.Location = New System.Drawing.Point(173, 27)
        Me.pb_red.Name = "pb_red"
        Me.pb_red.Size = New System.Drawing.Size(50, 50)
        Me.pb_red.TabIndex = 4
        Me.pb_red.TabStop = False
        '
        'lbl_pb_yellow
        '
        Me.lbl_pb_yellow.AutoSize = True
        Me.lbl_pb_yellow.Location = New System.Drawing.Point(242, 80)
        Me.lbl_pb_yellow.Name = "lbl_pb_yellow"
        Me.lbl_pb_yellow.Size = New System.Drawing.Size(54, 13)
        Me.lbl_pb_yellow.TabIndex = 7
        Me.lbl_pb_yellow.Text = "pb_yellow"
        '
        'pb_yellow
        '
        Me.pb_yellow.Image = CType(resources.GetObject("pb_yellow.Image"), System.Drawing.Image)
        Me.pb_yellow.Location = New System.Drawing.Point(239, 27)
        Me.pb_yellow.Name = "pb_yellow"
        Me.pb_yellow.Size = New System.Drawing.Size(50, 50)
        Me.pb_yellow.TabIndex = 6
        Me.pb_yellow.TabStop = False
        '
        'pb_lighter_blue
        '
        Me.pb_lighter_blue.Image = CType(resources.GetObject("pb_lighter_blue.Image"), System.Drawing.Image)
        Me.pb_lighter_blue.Location = New System.Drawing.Point(165, 96)
        Me.pb_lighter_blue.Name = "pb_lighter_blue"
        Me.pb_lighter_blue.Size = New System.Drawing.Size(50, 50)
        Me.pb_lighter_blue.TabIndex = 8
        Me.pb_lighter_blue.TabStop = False
        '
        'lbl_letter7
        '
        Me.lbl_letter7.BackColor = System.Drawing.Color.Transparent
        Me.lbl_letter7.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_letter7.ForeColor = System.Drawing.Color.White
        Me.lbl_letter7.Location = New System.Drawing.Point(400, 313)
        Me.lbl_letter7.Name = "lbl_letter7"
        Me.lbl_letter7.Padding = New System.Windows.Forms.Padding(7, 7, 0, 0)
        Me.lbl_letter7.Size = New System.Drawing.Size(50, 50)
        Me.lbl_letter7.TabIndex = 59
        Me.lbl_letter7.Text = "E"
        Me.lbl_letter7.Visible = False
        '
        'lbl_letter6
        '
        Me.lbl_letter6.BackColor = System.Drawing.Color.Transparent
        Me.lbl_letter6.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_letter6.ForeColor = System.Drawing.Color.White
        Me.lbl_letter6.Location = New System.Drawing.Point(400, 263)
        Me.lbl_letter6.Name = "lbl_letter6"
        Me.lbl_letter6.Padding = New System.Windows.Forms.Padding(7, 7, 0, 0)
        Me.lbl_letter6.Size = New System.Drawing.Size(50, 50)
        Me.lbl_letter6.TabIndex = 58
        Me.lbl_letter6.Text = "S"
        Me.lbl_letter6.Visible = False
        '
        'lbl_letter5
        '
        Me.lbl_letter5.BackColor = System.Drawing.Color.Transparent
        Me.lbl_letter5.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_letter5.ForeColor = System.Drawing.Color.White
        Me.lbl_letter5.Location = New System.Drawing.Point(400, 228)
        Me.lbl_letter5.Name = "lbl_letter5"
        Me.lbl_letter5.Padding = New System.Windows.Forms.Padding(7, 7, 0, 0)
        Me.lbl_letter5.Size = New System.Drawing.Size(50, 50)
        Me.lbl_letter5.TabIndex = 57
        Me.lbl_letter5.Text = "M"
        Me.lbl_letter5.Visible = False
        '
        'lbl_letter4
        '
        Me.lbl_letter4.BackColor = System.Drawing.Color.Transparent
        Me.lbl_letter4.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_letter4.ForeColor = System.Drawing.Color.White
        Me.lbl_letter4.Location = New System.Drawing.Point(408, 183)
        Me.lbl_letter4.Name = "lbl_letter4"
        Me.lbl_letter4.Padding = New System.Windows.Forms.Padding(7, 7, 0, 0)
        Me.lbl_letter4.Size = New System.Drawing.Size(50, 50)
        Me.lbl_letter4.TabIndex = 56
        Me.lbl_letter4.Text = "Y"
        Me.lbl_letter4.Visible = False
        '
        'lbl_letter3
        '
        Me.lbl_letter3.BackColor = System.Drawing.Color.Transparent
        Me.lbl_letter3.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_letter3.ForeColor = System.Drawing.Color.White
        Me.lbl_letter3.Location = New System.Drawing.Point(408, 133)
        Me.lbl_letter3.Name = "lbl_letter3"
        Me.lbl_letter3.Padding = New System.Windows.Forms.Padding(7, 7, 0, 0)
        Me.lbl_letter3.Size = New System.Drawing.Size(50, 50)
        Me.lbl_letter3.TabIndex = 55
        Me.lbl_letter3.Text = "X"
        Me.lbl_letter3.Visible = False
        '
        'lbl_letter2
        '
        Me.lbl_letter2.BackColor = System.Drawing.Color.Transparent
        Me.lbl_letter2.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_letter2.ForeColor = System.Drawing.Color.White
        Me.lbl_letter2.Location = New System.Drawing.Point(408, 77)
        Me.lbl_letter2.Name = "lbl_letter2"
        Me.lbl_letter2.Padding = New System.Windows.Forms.Padding(7, 7, 0, 0)
        Me.lbl_letter2.Size = New System.Drawing.Size(50, 50)
        Me.lbl_letter2.TabIndex = 54
        Me.lbl_letter2.Text = "B"
        Me.lbl_letter2.Visible = False
        '
        'lbl_letter1
        '
        Me.lbl_letter1.BackColor = System.Drawing.Color.Transparent
        Me.lbl_letter1.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_letter1.ForeColor = System.Drawing.Color.White
        Me.lbl_letter1.Location = New System.Drawing.Point(408, 24)
        Me.lbl_letter1.Name = "lbl_letter1"
        Me.lbl_letter1.Padding = New System.Windows.Forms.Padding(7, 7, 0, 0)
        Me.lbl_letter1.Size = New System.Drawing.Size(50, 50)
        Me.lbl_letter1.TabIndex = 53
        Me.lbl_letter1.Text = "A"
        Me.lbl_letter1.Visible = False
        '
        'pb_blue_gradient
        '
        Me.pb_blue_gradient.Image = CType(resources.GetObject("pb_blue_gradient.Image"), System.Drawing.Image)
        Me.pb_blue_gradient.Location = New System.Drawing.Point(255, 96)
        Me.pb_blue_gradient.Name = "pb_blue_gradient"
        Me.pb_blue_gradient.Size = New System.Drawing.Size(50, 50)
        Me.pb_blue_gradient.TabIndex = 60
        Me.pb_blue_gradient.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(153, 155)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(79, 13)
        Me.Label1.TabIndex = 61
        Me.Label1.Text = "pb_ligther_blue"
        '
        'lbl_pb_blue_gradient
        '
        Me.lbl_pb_blue_gradient.AutoSize = True
        Me.lbl_pb_blue_gradient.Location = New System.Drawing.Point(239, 159)
        Me.lbl_pb_blue_gradient.Name = "lbl_pb_blue_gradient"
        Me.lbl_pb_blue_gradient.Size = New System.Drawing.Size(89, 13)
        Me.lbl_pb_blue_gradient.TabIndex = 62
        Me.lbl_pb_blue_gradient.Text = "pb_blue_gradient"
        '
        'pb_red_gradient
        '
        Me.pb_red_gradient.Image = CType(resources.GetObject("pb_red_gradient.Image"), System.Drawing.Image)
        Me.pb_red_gradient.Location = New System.Drawing.Point(255, 186)
        Me.pb_red_gradient.Name = "pb_red_gradient"
        Me.pb_red_gradient.Size = New System.Drawing.Size(50, 50)
        Me.pb_red_gradient.TabIndex = 63
        Me.pb_red_gradient.TabStop = False
        '
        'lbl_pb_red_gradient
        '
        Me.lbl_pb_red_gradient.AutoSize = True
        Me.lbl_pb_red_gradient.Location = New System.Drawing.Point(236, 248)
        Me.lbl_pb_red_gradient.Name = "lbl_pb_red_gradient"
        Me.lbl_pb_red_gradient.Size = New System.Drawing.Size(84, 13)
        Me.lbl_pb_red_gradient.TabIndex = 64
        Me.lbl_pb_red_gradient.Text = "pb_red_gradient"
        '
        'lbl_letter14
        '
        Me.lbl_letter14.BackColor = System.Drawing.Color.Transparent
        Me.lbl_letter14.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_letter14.ForeColor = System.Drawing.Color.White
        Me.lbl_letter14.Location = New System.Drawing.Point(358, 313)
        Me.lbl_letter14.Name = "lbl_letter14"
        Me.lbl_letter14.Padding = New System.Windows.Forms.Padding(7, 7, 0, 0)
        Me.lbl_letter14.Size = New System.Drawing.Size(50, 50)
        Me.lbl_letter14.TabIndex = 71
        Me.lbl_letter14.Text = "E"
        Me.lbl_letter14.Visible = False
        '
        'lbl_letter13
        '
        Me.lbl_letter13.BackColor = System.Drawing.Color.Transparent
        Me.lbl_letter13.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_letter13.ForeColor = System.Drawing.Color.White
        Me.lbl_letter13.Location = New System.Drawing.Point(358, 263)
        Me.lbl_letter13.Name = "lbl_letter13"
        Me.lbl_letter13.Padding = New System.Windows.Forms.Padding(7, 7, 0, 0)
        Me.lbl_letter13.Size = New System.Drawing.Size(50, 50)
        Me.lbl_letter13.TabIndex = 70
        Me.lbl_letter13.Text = "S"
        Me.lbl_letter13.Visible = False
        '
        'lbl_letter12
        '
        Me.lbl_letter12.BackColor = System.Drawing.Color.Transparent
        Me.lbl_letter12.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_letter12.ForeColor = System.Drawing.Color.White
        Me.lbl_letter12.Location = New System.Drawing.Point(358, 230)
        Me.lbl_letter12.Name = "lbl_letter12"
        Me.lbl_letter12.Padding = New System.Windows.Forms.Padding(7, 7, 0, 0)
        Me.lbl_letter12.Size = New System.Drawing.Size(50, 50)
        Me.lbl_letter12.TabIndex = 69
        Me.lbl_letter12.Text = "M"
        Me.lbl_letter12.Visible = False
        '
        'lbl_letter11
        '
        Me.lbl_letter11.BackColor = System.Drawing.Color.Transparent
        Me.lbl_letter11.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_letter11.ForeColor = System.Drawing.Color.White
        Me.lbl_letter11.Location = New System.Drawing.Point(358, 186)
        Me.lbl_letter11.Name = "lbl_letter11"
        Me.lbl_letter11.Padding = New System.Windows.Forms.Padding(7, 7, 0, 0)
        Me.lbl_letter11.Size = New System.Drawing.Size(50, 50)
        Me.lbl_letter11.TabIndex = 68
        Me.lbl_letter11.Text = "Y"
        Me.lbl_letter11.Visible = False
        '
        'lbl_letter10
        '
        Me.lbl_letter10.BackColor = System.Drawing.Color.Transparent
        Me.lbl_letter10.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_letter10.ForeColor = System.Drawing.Color.White
        Me.lbl_letter10.Location = New System.Drawing.Point(358, 133)
        Me.lbl_letter10.Name = "lbl_letter10"
        Me.lbl_letter10.Padding = New System.Windows.Forms.Padding(7, 7, 0, 0)
        Me.lbl_letter10.Size = New System.Drawing.Size(50, 50)
        Me.lbl_letter10.TabIndex = 67
        Me.lbl_letter10.Text = "X"
        Me.lbl_letter10.Visible = False
        '
        'lbl_letter9
        '
        Me.lbl_letter9.BackColor = System.Drawing.Color.Transparent
        Me.lbl_letter9.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_letter9.ForeColor = System.Drawing.Color.White
        Me.lbl_letter9.Location = New System.Drawing.Point(358, 77)
        Me.lbl_letter9.Name = "lbl_letter9"
        Me.lbl_letter9.Padding = New System.Windows.Forms.Padding(7, 7, 0, 0)
        Me.lbl_letter9.Size = New System.Drawing.Size(50, 50)
        Me.lbl_letter9.TabIndex = 66
        Me.lbl_letter9.Text = "B"
        Me.lbl_letter9.Visible = False
        '
        'lbl_letter8
        '
        Me.lbl_letter8.BackColor = System.Drawing.Color.Transparent
        Me.lbl_letter8.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_letter8.ForeColor = System.Drawing.Color.White
        Me.lbl_letter8.Location = New System.Drawing.Point(358, 24)
        Me.lbl_letter8.Name = "lbl_letter8"
        Me.lbl_letter8.Padding = New System.Windows.Forms.Padding(7, 7, 0, 0)
        Me.lbl_letter8.Size = New System.Drawing.Size(50, 50)
        Me.lbl_letter8.TabIndex = 65
        Me.lbl_letter8.Text = "A"
        Me.lbl_letter8.Visible = False
        '
        'lbl_letter21
        '
        Me.lbl_letter21.BackColor = System.Drawing.Color.Transparent
        Me.lbl_letter21.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_letter21.ForeColor = System.Drawing.Color.White
        Me.lbl_letter21.Location = New System.Drawing.Point(454, 312)
        Me.lbl_letter21.Name = "lbl_letter21"
        Me.lbl_letter21.Padding = New System.Windows.Forms.Padding(7, 7, 0, 0)
        Me.lbl_letter21.Size = New System.Drawing.Size(50, 50)
        Me.lbl_letter21.TabIndex = 78
        Me.lbl_letter21.Text = "E"
        Me.lbl_letter21.Visible = False
        '
        'lbl_letter20
        '
        Me.lbl_letter20.BackColor = System.Drawing.Color.Transparent
        Me.lbl_letter20.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_letter20.ForeColor = System.Drawing.Color.White
        Me.lbl_letter20.Location = New System.Drawing.Point(454, 262)
        Me.lbl_letter20.Name = "lbl_letter20"
        Me.lbl_letter20.Padding = New System.Windows.Forms.Padding(7, 7, 0, 0)
        Me.lbl_letter20.Size = New System.Drawing.Size(50, 50)
        Me.lbl_letter20.TabIndex = 77
        Me.lbl_letter20.Text = "S"
        Me.lbl_letter20.Visible = False
        '
        'lbl_letter19
        '
        Me.lbl_letter19.BackColor = System.Drawing.Color.Transparent
        Me.lbl_letter19.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_letter19.ForeColor = System.Drawing.Color.White
        Me.lbl_letter19.Location = New System.Drawing.Point(454, 227)
        Me.lbl_letter19.Name = "lbl_letter19"
        Me.lbl_letter19.Padding = New System.Windows.Forms.Padding(7, 7, 0, 0)
        Me.lbl_letter19.Size = New System.Drawing.Size(50, 50)
        Me.lbl_letter19.TabIndex = 76
        Me.lbl_letter19.Text = "M"
        Me.lbl_letter19.Visible = False
        '
        'lbl_letter17
        '
        Me.lbl_letter17.BackColor = System.Drawing.Color.Transparent
        Me.lbl_letter17.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_letter17.ForeColor = System.Drawing.Color.White
        Me.lbl_letter17.Location = New System.Drawing.Point(462, 132)
        Me.lbl_letter17.Name = "lbl_letter17"
        Me.lbl_letter17.Padding = New System.Windows.Forms.Padding(7, 7, 0, 0)
        Me.lbl_letter17.Size = New System.Drawing.Size(50, 50)
        Me.lbl_letter17.TabIndex = 74
        Me.lbl_letter17.Text = "X"
        Me.lbl_letter17.Visible = False
        '
        'lbl_letter16
        '
        Me.lbl_letter16.BackColor = System.Drawing.Color.Transparent
        Me.lbl_letter16.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_letter16.ForeColor = System.Drawing.Color.White
        Me.lbl_letter16.Location = New System.Drawing.Point(462, 76)
        Me.lbl_letter16.Name = "lbl_letter16"
        Me.lbl_letter16.Padding = New System.Windows.Forms.Padding(7, 7, 0, 0)
        Me.lbl_letter16.Size = New System.Drawing.Size(50, 50)
        Me.lbl_letter16.TabIndex = 73
        Me.lbl_letter16.Text = "B"
        Me.lbl_letter16.Visible = False
        '
        'lbl_letter15
        '
        Me.lbl_letter15.BackColor = System.Drawing.Color.Transparent
        Me.lbl_letter15.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_letter15.ForeColor = System.Drawing.Color.White
        Me.lbl_letter15.Location = New System.Drawing.Point(462, 23)
        Me.lbl_letter15.Name = "lbl_letter15"
        Me.lbl_letter15.Padding = New System.Windows.Forms.Padding(7, 7, 0, 0)
        Me.lbl_letter15.Size = New System.Drawing.Size(50, 50)
        Me.lbl_letter15.TabIndex = 72
        Me.lbl_letter15.Text = "A"
        Me.lbl_letter15.Visible = False
        '
        'lbl_letter28
        '
        Me.lbl_letter28.BackColor = System.Drawing.Color.Transparent
        Me.lbl_letter28.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_letter28.ForeColor = System.Drawing.Color.White
        Me.lbl_letter28.Location = New System.Drawing.Point(505, 309)
        Me.lbl_letter28.Name = "lbl_letter28"
        Me.lbl_letter28.Padding = New System.Windows.Forms.Padding(7, 7, 0, 0)
        Me.lbl_letter28.Size = New System.Drawing.Size(50, 50)
        Me.lbl_letter28.TabIndex = 85
        Me.lbl_letter28.Text = "E"
        Me.lbl_letter28.Visible = False
        '
        'lbl_letter27
        '
        Me.lbl_letter27.BackColor = System.Drawing.Color.Transparent
        Me.lbl_letter27.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_letter27.ForeColor = System.Drawing.Color.White
        Me.lbl_letter27.Location = New System.Drawing.Point(505, 259)
        Me.lbl_letter27.Name = "lbl_letter27"
        Me.lbl_letter27.Padding = New System.Windows.Forms.Padding(7, 7, 0, 0)
        Me.lbl_letter27.Size = New System.Drawing.Size(50, 50)
        Me.lbl_letter27.TabIndex = 84
        Me.lbl_letter27.Text = "S"
        Me.lbl_letter27.Visible = False
        '
        'lbl_letter26
        '
        Me.lbl_letter26.BackColor = System.Drawing.Color.Transparent
        Me.lbl_letter26.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_letter26.ForeColor = System.Drawing.Color.White
        Me.lbl_letter26.Location = New System.Drawing.Point(505, 224)
        Me.lbl_letter26.Name = "lbl_letter26"
        Me.lbl_letter26.Padding = New System.Windows.Forms.Padding(7, 7, 0, 0)
        Me.lbl_letter26.Size = New System.Drawing.Size(50, 50)
        Me.lbl_letter26.TabIndex = 83
        Me.lbl_letter26.Text = "M"
        Me.lbl_letter26.Visible = False
        '
        'lbl_letter25
        '
        Me.lbl_letter25.BackColor = System.Drawing.Color.Transparent
        Me.lbl_letter25.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_letter25.ForeColor = System.Drawing.Color.White
        Me.lbl_letter25.Location = New System.Drawing.Point(513, 179)
        Me.lbl_letter25.Name = "lbl_letter25"
        Me.lbl_letter25.Padding = New System.Windows.Forms.Padding(7, 7, 0, 0)
        Me.lbl_letter25.Size = New System.Drawing.Size(50, 50)
        Me.lbl_letter25.TabIndex = 82
        Me.lbl_letter25.Text = "Y"
        Me.lbl_letter25.Visible = False
        '
        'lbl_letter24
        '
        Me.lbl_letter24.BackColor = System.Drawing.Color.Transparent
        Me.lbl_letter24.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_letter24.ForeColor = System.Drawing.Color.White
        Me.lbl_letter24.Location = New System.Drawing.Point(513, 129)
        Me.lbl_letter24.Name = "lbl_letter24"
        Me.lbl_letter24.Padding = New System.Windows.Forms.Padding(7, 7, 0, 0)
        Me.lbl_letter24.Size = New System.Drawing.Size(50, 50)
        Me.lbl_letter24.TabIndex = 81
        Me.lbl_letter24.Text = "X"
        Me.lbl_letter24.Visible = False
        '
        'lbl_letter23
        '
        Me.lbl_letter23.BackColor = System.Drawing.Color.Transparent
        Me.lbl_letter23.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_letter23.ForeColor = System.Drawing.Color.White
        Me.lbl_letter23.Location = New System.Drawing.Point(513, 73)
        Me.lbl_letter23.Name = "lbl_letter23"
        Me.lbl_letter23.Padding = New System.Windows.Forms.Padding(7, 7, 0, 0)
        Me.lbl_letter23.Size = New System.Drawing.Size(50, 50)
        Me.lbl_letter23.TabIndex = 80
        Me.lbl_letter23.Text = "B"
        Me.lbl_letter23.Visible = False
        '
        'lbl_letter22
        '
        Me.lbl_letter22.BackColor = System.Drawing.Color.Transparent
        Me.lbl_letter22.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_letter22.ForeColor = System.Drawing.Color.White
        Me.lbl_letter22.Location = New System.Drawing.Point(513, 20)
        Me.lbl_letter22.Name = "lbl_letter22"
        Me.lbl_letter22.Padding = New System.Windows.Forms.Padding(7, 7, 0, 0)
        Me.lbl_letter22.Size = New System.Drawing.Size(50, 50)
        Me.lbl_letter22.TabIndex = 79
        Me.lbl_letter22.Text = "A"
        Me.lbl_letter22.Visible = False
        '
        'lbl_letter35
        '
        Me.lbl_letter35.BackColor = System.Drawing.Color.Transparent
        Me.lbl_letter35.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_letter35.ForeColor = System.Drawing.Color.White
        Me.lbl_letter35.Location = New System.Drawing.Point(559, 309)
        Me.lbl_letter35.Name = "lbl_letter35"
        Me.lbl_letter35.Padding = New System.Windows.Forms.Padding(7, 7, 0, 0)
        Me.lbl_letter35.Size = New System.Drawing.Size(50, 50)
        Me.lbl_letter35.TabIndex = 92
        Me.lbl_letter35.Text = "E"
        Me.lbl_letter35.Visible = False
        '
        'lbl_letter34
        '
        Me.lbl_letter34.BackColor = System.Drawing.Color.Transparent
        Me.lbl_letter34.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_letter34.ForeColor = System.Drawing.Color.White
        Me.lbl_letter34.Location = New System.Drawing.Point(559, 259)
        Me.lbl_letter34.Name = "lbl_letter34"
        Me.lbl_letter34.Padding = New System.Windows.Forms.Padding(7, 7, 0, 0)
        Me.lbl_letter34.Size = New System.Drawing.Size(50, 50)
        Me.lbl_letter34.TabIndex = 91
        Me.lbl_letter34.Text = "S"
        Me.lbl_letter34.Visible = False
        '
        'lbl_letter33
        '
        Me.lbl_letter33.BackColor = System.Drawing.Color.Transparent
        Me.lbl_letter33.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_letter33.ForeColor = System.Drawing.Color.White
        Me.lbl_letter33.Location = New System.Drawing.Point(559, 224)
        Me.lbl_letter33.Name = "lbl_letter33"
        Me.lbl_letter33.Padding = New System.Windows.Forms.Padding(7, 7, 0, 0)
        Me.lbl_letter33.Size = New System.Drawing.Size(50, 50)
        Me.lbl_letter33.TabIndex = 90
        Me.lbl_letter33.Text = "M"
        Me.lbl_letter33.Visible = False
        '
        'lbl_letter32
        '
        Me.lbl_letter32.BackColor = System.Drawing.Color.Transparent
        Me.lbl_letter32.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_letter32.ForeColor = System.Drawing.Color.White
        Me.lbl_letter32.Location = New System.Drawing.Point(567, 179)
        Me.lbl_letter32.Name = "lbl_letter32"
        Me.lbl_letter32.Padding = New System.Windows.Forms.Padding(7, 7, 0, 0)
        Me.lbl_letter32.Size = New System.Drawing.Size(50, 50)
        Me.lbl_letter32.TabIndex = 89
        Me.lbl_letter32.Text = "Y"
        Me.lbl_letter32.Visible = False
        '
        'lbl_letter31
        '
        Me.lbl_letter31.BackColor = System.Drawing.Color.Transparent
        Me.lbl_letter31.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_letter31.ForeColor = System.Drawing.Color.White
        Me.lbl_letter31.Location = New System.Drawing.Point(567, 129)
        Me.lbl_letter31.Name = "lbl_letter31"
        Me.lbl_letter31.Padding = New System.Windows.Forms.Padding(7, 7, 0, 0)
        Me.lbl_letter31.Size = New System.Drawing.Size(50, 50)
        Me.lbl_letter31.TabIndex = 88
        Me.lbl_letter31.Text = "X"
        Me.lbl_letter31.Visible = False
        '
        'lbl_letter30
        '
        Me.lbl_letter30.BackColor = System.Drawing.Color.Transparent
        Me.lbl_letter30.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_letter30.ForeColor = System.Drawing.Color.White
        Me.lbl_letter30.Location = New System.Drawing.Point(567, 73)
        Me.lbl_letter30.Name = "lbl_letter30"
        Me.lbl_letter30.Padding = New System.Windows.Forms.Padding(7, 7, 0, 0)
        Me.lbl_letter30.Size = New System.Drawing.Size(50, 50)
        Me.lbl_letter30.TabIndex = 87
        Me.lbl_letter30.Text = "B"
        Me.lbl_letter30.Visible = False
        '
        'lbl_letter29
        '
        Me.lbl_letter29.BackColor = System.Drawing.Color.Transparent
        Me.lbl_letter29.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_letter29.ForeColor = System.Drawing.Color.White
        Me.lbl_letter29.Location = New System.Drawing.Point(567, 20)
        Me.lbl_letter29.Name = "lbl_letter29"
        Me.lbl_letter29.Padding = New System.Windows.Forms.Padding(7, 7, 0, 0)
        Me.lbl_letter29.Size = New System.Drawing.Size(50, 50)
        Me.lbl_letter29.TabIndex = 86
        Me.lbl_letter29.Text = "A"
        Me.lbl_letter29.Visible = False
        '
        'lbl_letter42
        '
        Me.lbl_letter42.BackColor = System.Drawing.Color.Transparent
        Me.lbl_letter42.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_letter42.ForeColor = System.Drawing.Color.White
        Me.lbl_letter42.Location = New System.Drawing.Point(611, 307)
        Me.lbl_letter42.Name = "lbl_letter42"
        Me.lbl_letter42.Padding = New System.Windows.Forms.Padding(7, 7, 0, 0)
        Me.lbl_letter42.Size = New System.Drawing.Size(50, 50)
        Me.lbl_letter42.TabIndex = 99
        Me.lbl_letter42.Text = "E"
        Me.lbl_letter42.Visible = False
        '
        'lbl_letter41
        '
        Me.lbl_letter41.BackColor = System.Drawing.Color.Transparent
        Me.lbl_letter41.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_letter41.ForeColor = System.Drawing.Color.White
        Me.lbl_letter41.Location = New System.Drawing.Point(611, 257)
        Me.lbl_letter41.Name = "lbl_letter41"
        Me.lbl_letter41.Padding = New System.Windows.Forms.Padding(7, 7, 0, 0)
        Me.lbl_letter41.Size = New System.Drawing.Size(50, 50)
        Me.lbl_letter41.TabIndex = 98
        Me.lbl_letter41.Text = "S"
        Me.lbl_letter41.Visible = False
        '
        'lbl_letter40
        '
        Me.lbl_letter40.BackColor = System.Drawing.Color.Transparent
        Me.lbl_letter40.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_letter40.ForeColor = System.Drawing.Color.White
        Me.lbl_letter40.Location = New System.Drawing.Point(611, 222)
        Me.lbl_letter40.Name = "lbl_letter40"
        Me.lbl_letter40.Padding = New System.Windows.Forms.Padding(7, 7, 0, 0)
        Me.lbl_letter40.Size = New System.Drawing.Size(50, 50)
        Me.lbl_letter40.TabIndex = 97
        Me.lbl_letter40.Text = "M"
        Me.lbl_letter40.Visible = False
        '
        'lbl_letter39
        '
        Me.lbl_letter39.BackColor = System.Drawing.Color.Transparent
        Me.lbl_letter39.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_letter39.ForeColor = System.Drawing.Color.White
        Me.lbl_letter39.Location = New System.Drawing.Point(619, 177)
        Me.lbl_letter39.Name = "lbl_letter39"
        Me.lbl_letter39.Padding = New System.Windows.Forms.Padding(7, 7, 0, 0)
        Me.lbl_letter39.Size = New System.Drawing.Size(50, 50)
        Me.lbl_letter39.TabIndex = 96
        Me.lbl_letter39.Text = "Y"
        Me.lbl_letter39.Visible = False
        '
        'lbl_letter38
        '
        Me.lbl_letter38.BackColor = System.Drawing.Color.Transparent
        Me.lbl_letter38.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_letter38.ForeColor = System.Drawing.Color.White
        Me.lbl_letter38.Location = New System.Drawing.Point(619, 127)
        Me.lbl_letter38.Name = "lbl_letter38"
        Me.lbl_letter38.Padding = New System.Windows.Forms.Padding(7, 7, 0, 0)
        Me.lbl_letter38.Size = New System.Drawing.Size(50, 50)
        Me.lbl_letter38.TabIndex = 95
        Me.lbl_letter38.Text = "X"
        Me.lbl_letter38.Visible = False
        '
        'lbl_letter37
        '
        Me.lbl_letter37.BackColor = System.Drawing.Color.Transparent
        Me.lbl_letter37.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_letter37.ForeColor = System.Drawing.Color.White
        Me.lbl_letter37.Location = New System.Drawing.Point(619, 71)
        Me.lbl_letter37.Name = "lbl_letter37"
        Me.lbl_letter37.Padding = New System.Windows.Forms.Padding(7, 7, 0, 0)
        Me.lbl_letter37.Size = New System.Drawing.Size(50, 50)
        Me.lbl_letter37.TabIndex = 94
        Me.lbl_letter37.Text = "B"
        Me.lbl_letter37.Visible = False
        '
        'lbl_letter36
        '
        Me.lbl_letter36.BackColor = System.Drawing.Color.Transparent
        Me.lbl_letter36.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_letter36.ForeColor = System.Drawing.Color.White
        Me.lbl_letter36.Location = New System.Drawing.Point(619, 18)
        Me.lbl_letter36.Name = "lbl_letter36"
        Me.lbl_letter36.Padding = New System.Windows.Forms.Padding(7, 7, 0, 0)
        Me.lbl_letter36.Size = New System.Drawing.Size(50, 50)
        Me.lbl_letter36.TabIndex = 93
        Me.lbl_letter36.Text = "A"
        Me.lbl_letter36.Visible = False
        '
        'pb_blue_gradient_point
        '
        Me.pb_blue_gradient_point.Image = CType(resources.GetObject("pb_blue_gradient_point.Image"), System.Drawing.Image)
        Me.pb_blue_gradient_point.Location = New System.Drawing.Point(255, 279)
        Me.pb_blue_gradient_point.Name = "pb_blue_gradient_point"
        Me.pb_blue_gradient_point.Size = New System.Drawing.Size(50, 50)
        Me.pb_blue_gradient_point.TabIndex = 100
        Me.pb_blue_gradient_point.TabStop = False
        '
        'lbl_pb_blue_gradient_point
        '
        Me.lbl_pb_blue_gradient_point.AutoSize = True
        Me.lbl_pb_blue_gradient_point.Location = New System.Drawing.Point(234, 332)
        Me.lbl_pb_blue_gradient_point.Name = "lbl_pb_blue_gradient_point"
        Me.lbl_pb_blue_gradient_point.Size = New System.Drawing.Size(118, 13)
        Me.lbl_pb_blue_gradient_point.TabIndex = 101
        Me.lbl_pb_blue_gradient_point.Text = "pb_blue_gradient_point"
        '
        'pb_yellow_gradient
        '
        Me.pb_yellow_gradient.Image = CType(resources.GetObject("pb_yellow_gradient.Image"), System.Drawing.Image)
        Me.pb_yellow_gradient.Location = New System.Drawing.Point(29, 133)
        Me.pb_yellow_gradient.Name = "pb_yellow_gradient"
        Me.pb_yellow_gradient.Size = New System.Drawing.Size(50, 50)
        Me.pb_yellow_gradient.TabIndex = 102
        Me.pb_yellow_gradient.TabStop = False
        '
        'lbl_pb_yellow_gradient
        '
        Me.lbl_pb_yellow_gradient.AutoSize = True
        Me.lbl_pb_yellow_gradient.Location = New System.Drawing.Point(12, 200)
        Me.lbl_pb_yellow_gradient.Name = "lbl_pb_yellow_gradient"
        Me.lbl_pb_yellow_gradient.Size = New System.Drawing.Size(98, 13)
        Me.lbl_pb_yellow_gradient.TabIndex = 103
        Me.lbl_pb_yellow_gradient.Text = "pb_yellow_gradient"
        '
        'pb_yellow_gradient_cirkel
        '
        Me.pb_yellow_gradient_cirkel.Image = CType(resources.GetObject("pb_yellow_gradient_cirkel.Image"), System.Drawing.Image)
        Me.pb_yellow_gradient_cirkel.Location = New System.Drawing.Point(29, 230)
        Me.pb_yellow_gradient_cirkel.Name = "pb_yellow_gradient_cirkel"
        Me.pb_yellow_gradient_cirkel.Size = New System.Drawing.Size(50, 50)
        Me.pb_yellow_gradient_cirkel.TabIndex = 104
        Me.pb_yellow_gradient_cirkel.TabStop = False
        '
        'pb_bal_geel40
        '
        Me.pb_bal_geel40.Image = CType(resources.GetObject("pb_bal_geel40.Image"), System.Drawing.Image)
        Me.pb_bal_geel40.Location = New System.Drawing.Point(116, 221)
        Me.pb_bal_geel40.Name = "pb_bal_geel40"
        Me.pb_bal_geel40.Size = New System.Drawing.Size(40, 40)
        Me.pb_bal_geel40.TabIndex = 105
        Me.pb_bal_geel40.TabStop = False
        '
        'lbl_pb_bal_geel40
        '
        Me.lbl_pb_bal_geel40.AutoSize = True
        Me.lbl_pb_bal_geel40.Location = New System.Drawing.Point(96, 264)
        Me.lbl_pb_bal_geel40.Name = "lbl_pb_bal_geel40"
        Me.lbl_pb_bal_geel40.Size = New System.Drawing.Size(77, 13)
        Me.lbl_pb_bal_geel40.TabIndex = 106
        Me.lbl_pb_bal_geel40.Text = "pb_bal_geel40"
        '
        'lbl_pb_yellow_gradient_cirkel
        '
        Me.lbl_pb_yellow_gradient_cirkel.AutoSize = True
        Me.lbl_pb_yellow_gradient_cirkel.Location = New System.Drawing.Point(12, 300)
        Me.lbl_pb_yellow_gradient_cirkel.Name = "lbl_pb_yellow_gradient_cirkel"
        Me.lbl_pb_yellow_gradient_cirkel.Size = New System.Drawing.Size(129, 13)
        Me.lbl_pb_yellow_gradient_cirkel.TabIndex = 107
        Me.lbl_pb_yellow_gradient_cirkel.Text = "pb_yellow_gradient_cirkel"
        '
        'pb_nl
        '
        Me.pb_nl.Image = CType(resources.GetObject("pb_nl.Image"), System.Drawing.Image)
        Me.pb_nl.Location = New System.Drawing.Point(71, 338)
        Me.pb_nl.Name = "pb_nl"
        Me.pb_nl.Size = New System.Drawing.Size(40, 24)
        Me.pb_nl.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pb_nl.TabIndex = 109
        Me.pb_nl.TabStop = False
        '
        'pb_en
        '
        Me.pb_en.Image = CType(resources.GetObject("pb_en.Image"), System.Drawing.Image)
        Me.pb_en.Location = New System.Drawing.Point(127, 339)
        Me.pb_en.Name = "pb_en"
        Me.pb_en.Size = New System.Drawing.Size(40, 24)
        Me.pb_en.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pb_en.TabIndex = 108
        Me.pb_en.TabStop = False
        '
        'pb_ballenbak1
        '
        Me.pb_ballenbak1.Image = CType(resources.GetObject("pb_ballenbak1.Image"), System.Drawing.Image)
        Me.pb_ballenbak1.Location = New System.Drawing.Point(686, 24)
        Me.pb_ballenbak1.Name = "pb_ballenbak1"
        Me.pb_ballenbak1.Size = New System.Drawing.Size(112, 16)
        Me.pb_ballenbak1.TabIndex = 110
        Me.pb_ballenbak1.TabStop = False
        '
        'pb_ballenbak2
        '
        Me.pb_ballenbak2.Image = CType(resources.GetObject("pb_ballenbak2.Image"), System.Drawing.Image)
        Me.pb_ballenbak2.Location = New System.Drawing.Point(686, 46)
        Me.pb_ballenbak2.Name = "pb_ballenbak2"
        Me.pb_ballenbak2.Size = New System.Drawing.Size(112, 16)
        Me.pb_ballenbak2.TabIndex = 111
        Me.pb_ballenbak2.TabStop = False
        '
        'pb_ballenbak3
        '
        Me.pb_ballenbak3.Image = CType(resources.GetObject("pb_ballenbak3.Image"), System.Drawing.Image)
        Me.pb_ballenbak3.Location = New System.Drawing.Point(686, 68)
        Me.pb_ballenbak3.Name = "pb_ballenbak3"
        Me.pb_ballenbak3.Size = New System.Drawing.Size(112, 16)
        Me.pb_ballenbak3.TabIndex = 112
        Me.pb_ballenbak3.TabStop = False
        '
        'pb_ballenbak4
        '
        Me.pb_ballenbak4.Image = CType(resources.GetObject("pb_ballenbak4.Image"), System.Drawing.Image)
        Me.pb_ballenbak4.Location = New System.Drawing.Point(686, 91)
        Me.pb_ballenbak4.Name = "pb_ballenbak4"
        Me.pb_ballenbak4.Size = New System.Drawing.Size(112, 16)
        Me.pb_ballenbak4.TabIndex = 113
        Me.pb_ballenbak4.TabStop = False
        '
        'pb_ballenbak5
        '
        Me.pb_ballenbak5.Image = CType(resources.GetObject("pb_ballenbak5.Image"), System.Drawing.Image)
        Me.pb_ballenbak5.Location = New System.Drawing.Point(686, 113)
        Me.pb_ballenbak5.Name = "pb_ballenbak5"
        Me.pb_ballenbak5.Size = New System.Drawing.Size(112, 16)
        Me.pb_ballenbak5.TabIndex = 114
        Me.pb_ballenbak5.TabStop = False
        '
        'pb_ballenbak6
        '
        Me.pb_ballenbak6.Image = CType(resources.GetObject("pb_ballenbak6.Image"), System.Drawing.Image)
        Me.pb_ballenbak6.Location = New System.Drawing.Point(686, 132)
        Me.pb_ballenbak6.Name = "pb_ballenbak6"
        Me.pb_ballenbak6.Size = New System.Drawing.Size(112, 16)
        Me.pb_ballenbak6.TabIndex = 115
        Me.pb_ballenbak6.TabStop = False
        '
        'pb_ballenbak7
        '
        Me.pb_ballenbak7.Image = CType(resources.GetObject("pb_ballenbak7.Image"), System.Drawing.Image)
        Me.pb_ballenbak7.Location = New System.Drawing.Point(686, 152)
        Me.pb_ballenbak7.Name = "pb_ballenbak7"
        Me.pb_ballenbak7.Size = New System.Drawing.Size(112, 16)
        Me.pb_ballenbak7.TabIndex = 116
        Me.pb_ballenbak7.TabStop = False
        '
        'pb_ballenbak8
        '
        Me.pb_ballenbak8.Image = CType(resources.GetObject("pb_ballenbak8.Image"), System.Drawing.Image)
        Me.pb_ballenbak8.Location = New System.Drawing.Point(686, 174)
        Me.pb_ballenbak8.Name = "pb_ballenbak8"
        Me.pb_ballenbak8.Size = New System.Drawing.Size(112, 16)
        Me.pb_ballenbak8.TabIndex = 117
        Me.pb_ballenbak8.TabStop = False
        '
        'pb_ballenbak9
        '
        Me.pb_ballenbak9.Image = CType(resources.GetObject("pb_ballenbak9.Image"), System.Drawing.Image)
        Me.pb_ballenbak9.Location = New System.Drawing.Point(686, 196)
        Me.pb_ballenbak9.Name = "pb_ballenbak9"
        Me.pb_ballenbak9.Size = New System.Drawing.Size(112, 16)
        Me.pb_ballenbak9.TabIndex = 118
        Me.pb_ballenbak9.TabStop = False
        '
        'pb_ballenbak10
        '
        Me.pb_ballenbak10.Image = CType(resources.GetObject("pb_ballenbak10.Image"), System.Drawing.Image)
        Me.pb_ballenbak10.Location = New System.Drawing.Point(686, 218)
        Me.pb_ballenbak10.Name = "pb_ballenbak10"
        Me.pb_ballenbak10.Size = New System.Drawing.Size(112, 16)
        Me.pb_ballenbak10.TabIndex = 119
        Me.pb_ballenbak10.TabStop = False
        '
        'pb_ballenbak11
        '
        Me.pb_ballenbak11.Image = CType(resources.GetObject("pb_ballenbak11.Image"), System.Drawing.Image)
        Me.pb_ballenbak11.Location = New System.Drawing.Point(686, 240)
        Me.pb_ballenbak11.Name = "pb_ballenbak11"
        Me.pb_ballenbak11.Size = New System.Drawing.Size(112, 16)
        Me.pb_ballenbak11.TabIndex = 120
        Me.pb_ballenbak11.TabStop = False
        '
        'pb_ballenbak12
        '
        Me.pb_ballenbak12.Image = CType(resources.GetObject("pb_ballenbak12.Image"), System.Drawing.Image)
        Me.pb_ballenbak12.Location = New System.Drawing.Point(686, 259)
        Me.pb_ballenbak12.Name = "pb_ballenbak12"
        Me.pb_ballenbak12.Size = New System.Drawing.Size(112, 16)
        Me.pb_ballenbak12.TabIndex = 121
        Me.pb_ballenbak12.TabStop = False
        '
        'pb_ballenbak13
        '
        Me.pb_ballenbak13.Image = CType(resources.GetObject("pb_ballenbak13.Image"), System.Drawing.Image)
        Me.pb_ballenbak13.Location = New System.Drawing.Point(686, 281)
        Me.pb_ballenbak13.Name = "pb_ballenbak13"
        Me.pb_ballenbak13.Size = New System.Drawing.Size(112, 16)
        Me.pb_ballenbak13.TabIndex = 122
        Me.pb_ballenbak13.TabStop = False
        '
        'pb_ballenbak14
        '
        Me.pb_ballenbak14.Image = CType(resources.GetObject("pb_ballenbak14.Image"), System.Drawing.Image)
        Me.pb_ballenbak14.Location = New System.Drawing.Point(686, 303)
        Me.pb_ballenbak14.Name = "pb_ballenbak14"
        Me.pb_ballenbak14.Size = New System.Drawing.Size(112, 16)
        Me.pb_ballenbak14.TabIndex = 123
        Me.pb_ballenbak14.TabStop = False
        '
        'pb_ballenbak15
        '
        Me.pb_ballenbak15.Image = CType(resources.GetObject("pb_ballenbak15.Image"), System.Drawing.Image)
        Me.pb_ballenbak15.Location = New System.Drawing.Point(686, 325)
        Me.pb_ballenbak15.Name = "pb_ballenbak15"
        Me.pb_ballenbak15.Size = New System.Drawing.Size(112, 16)
        Me.pb_ballenbak15.TabIndex = 124
        Me.pb_ballenbak15.TabStop = False
        '
        'pb_ballenbak16
        '
        Me.pb_ballenbak16.Image = CType(resources.GetObject("pb_ballenbak16.Image"), System.Drawing.Image)
        Me.pb_ballenbak16.Location = New System.Drawing.Point(686, 347)
        Me.pb_ballenbak16.Name = "pb_ballenbak16"
        Me.pb_ballenbak16.Size = New System.Drawing.Size(112, 17)
        Me.pb_ballenbak16.TabIndex = 125
        Me.pb_ballenbak16.TabStop = False
        '
        'pb_ballenbak17
        '
        Me.pb_ballenbak17.Image = CType(resources.GetObject("pb_ballenbak17.Image"), System.Drawing.Image)
        Me.pb_ballenbak17.Location = New System.Drawing.Point(686, 370)
        Me.pb_ballenbak17.Name = "pb_ballenbak17"
        Me.pb_ballenbak17.Size = New System.Drawing.Size(112, 20)
        Me.pb_ballenbak17.TabIndex = 126
        Me.pb_ballenbak17.TabStop = False
        '
        'pb_L40
        '
        Me.pb_L40.Image = CType(resources.GetObject("pb_L40.Image"), System.Drawing.Image)
        Me.pb_L40.Location = New System.Drawing.Point(837, 27)
        Me.pb_L40.Name = "pb_L40"
        Me.pb_L40.Size = New System.Drawing.Size(40, 40)
        Me.pb_L40.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pb_L40.TabIndex = 127
        Me.pb_L40.TabStop = False
        '
        'pb_O40
        '
        Me.pb_O40.Image = CType(resources.GetObject("pb_O40.Image"), System.Drawing.Image)
        Me.pb_O40.Location = New System.Drawing.Point(837, 237)
        Me.pb_O40.Name = "pb_O40"
        Me.pb_O40.Size = New System.Drawing.Size(40, 40)
        Me.pb_O40.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pb_O40.TabIndex = 128
        Me.pb_O40.TabStop = False
        '
        'pb_G40
        '
        Me.pb_G40.Image = CType(resources.GetObject("pb_G40.Image"), System.Drawing.Image)
        Me.pb_G40.Location = New System.Drawing.Point(837, 189)
        Me.pb_G40.Name = "pb_G40"
        Me.pb_G40.Size = New System.Drawing.Size(40, 40)
        Me.pb_G40.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pb_G40.TabIndex = 129
        Me.pb_G40.TabStop = False
        '
        'pb_N40
        '
        Me.pb_N40.Image = CType(resources.GetObject("pb_N40.Image"), System.Drawing.Image)
        Me.pb_N40.Location = New System.Drawing.Point(837, 143)
        Me.pb_N40.Name = "pb_N40"
        Me.pb_N40.Size = New System.Drawing.Size(40, 40)
        Me.pb_N40.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pb_N40.TabIndex = 130
        Me.pb_N40.TabStop = False
        '
        'pb_I40
        '
        Me.pb_I40.Image = CType(resources.GetObject("pb_I40.Image"), System.Drawing.Image)
        Me.pb_I40.Location = New System.Drawing.Point(837, 87)
        Me.pb_I40.Name = "pb_I40"
        Me.pb_I40.Size = New System.Drawing.Size(40, 40)
        Me.pb_I40.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pb_I40.TabIndex = 131
        Me.pb_I40.TabStop = False
        '
        'lbl_letter18
        '
        Me.lbl_letter18.BackColor = System.Drawing.Color.Transparent
        Me.lbl_letter18.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_letter18.ForeColor = System.Drawing.Color.White
        Me.lbl_letter18.Location = New System.Drawing.Point(465, 176)
        Me.lbl_letter18.Name = "lbl_letter18"
        Me.lbl_letter18.Padding = New System.Windows.Forms.Padding(7, 7, 0, 0)
        Me.lbl_letter18.Size = New System.Drawing.Size(50, 50)
        Me.lbl_letter18.TabIndex = 132
        Me.lbl_letter18.Text = "X"
        Me.lbl_letter18.Visible = False
        '
        'pb_B40
        '
        Me.pb_B40.Image = CType(resources.GetObject("pb_B40.Image"), System.Drawing.Image)
        Me.pb_B40.Location = New System.Drawing.Point(904, 27)
        Me.pb_B40.Name = "pb_B40"
        Me.pb_B40.Size = New System.Drawing.Size(40, 40)
        Me.pb_B40.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pb_B40.TabIndex = 133
        Me.pb_B40.TabStop = False
        '
        'graphics
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1120, 402)
        Me.Controls.Add(Me.pb_B40)
        Me.Controls.Add(Me.lbl_letter18)
        Me.Controls.Add(Me.pb_I40)
        Me.Controls.Add(Me.pb_N40)
        Me.Controls.Add(Me.pb_G40)
        Me.Controls.Add(Me.pb_O40)
        Me.Controls.Add(Me.pb_L40)
        Me.Controls.Add(Me.pb_ballenbak17)
        Me.Controls.Add(Me.pb_ballenbak16)
        Me.Controls.Add(Me.pb_ballenbak15)
        Me.Controls.Add(Me.pb_ballenbak14)
        Me.Controls.Add(Me.pb_ballenbak13)
        Me.Controls.Add(Me.pb_ballenbak12)
        Me.Controls.Add(Me.pb_ballenbak11)
        Me.Controls.Add(Me.pb_ballenbak10)
        Me.Controls.Add(Me.pb_ballenbak9)
        Me.Controls.Add(Me.pb_ballenbak8)
        Me.Controls.Add(Me.pb_ballenbak7)
        Me.Controls.Add(Me.pb_ballenbak6)
        Me.Controls.Add(Me.pb_ballenbak5)
        Me.Controls.Add(Me.pb_ballenbak4)
        Me.Controls.Add(Me.pb_ballenbak3)
        Me.Controls.Add(Me.pb_ballenbak2)
        Me.Controls.Add(Me.pb_ballenbak1)
        Me.Controls.Add(Me.pb_nl)
        Me.Controls.Add(Me.pb_en)
        Me.Controls.Add(Me.lbl_pb_yellow_gradient_cirkel)
        Me.Controls.Add(Me.lbl_pb_bal_geel40)
        Me.Controls.Add(Me.pb_bal_geel40)
        Me.Controls.Add(Me.pb_yellow_gradient_cirkel)
        Me.Controls.Add(Me.lbl_pb_yellow_gradient)
        Me.Controls.Add(Me.pb_yellow_gradient)
        Me.Controls.Add(Me.lbl_pb_blue_gradient_point)
        Me.Controls.Add(Me.pb_blue_gradient_point)
        Me.Controls.Add(Me.lbl_letter42)
        Me.Controls.Add(Me.lbl_letter41)
        Me.Controls.Add(Me.lbl_letter40)
        Me.Controls.Add(Me.lbl_letter39)
        Me.Controls.Add(Me.lbl_letter38)
        Me.Controls.Add(Me.lbl_letter37)
        Me.Controls.Add(Me.lbl_letter36)
        Me.Controls.Add(Me.lbl_letter35)
        Me.Controls.Add(Me.lbl_letter34)
        Me.Controls.Add(Me.lbl_letter33)
        Me.Controls.Add(Me.lbl_letter32)
        Me.Controls.Add(Me.lbl_letter31)
        Me.Controls.Add(Me.lbl_letter30)
        Me.Controls.Add(Me.lbl_letter29)
        Me.Controls.Add(Me.lbl_letter28)
        Me.Controls.Add(Me.lbl_letter27)
        Me.Controls.Add(Me.lbl_letter26)
        Me.Controls.Add(Me.lbl_letter25)
        Me.Controls.Add(Me.lbl_letter24)
        Me.Controls.Add(Me.lbl_letter23)
        Me.Controls.Add(Me.lbl_letter22)
        Me.Controls.Add(Me.lbl_letter21)
        Me.Controls.Add(Me.lbl_letter20)
        Me.Controls.Add(Me.lbl_letter19)
        Me.Controls.Add(Me.lbl_letter17)
        Me.Controls.Add(Me.lbl_letter16)
        Me.Controls.Add(Me.lbl_letter15)
        Me.Controls.Add(Me.lbl_letter14)
        Me.Controls.Add(Me.lbl_letter13)
        Me.Controls.Add(Me.lbl_letter12)
        Me.Controls.Add(Me.lbl_letter11)
        Me.Controls.Add(Me.lbl_letter10)
        Me.Controls.Add(Me.lbl_letter9)
        Me.Controls.Add(Me.lbl_letter8)
        Me.Controls.Add(Me.lbl_pb_red_gradient)
        Me.Controls.Add(Me.pb_red_gradient)
        Me.Controls.Add(Me.lbl_pb_blue_gradient)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.pb_blue_gradient)
        Me.Controls.Add(Me.lbl_letter7)
        Me.Controls.Add(Me.lbl_letter6)
        Me.Controls.Add(Me.lbl_letter5)
        Me.Controls.Add(Me.lbl_letter4)
        Me.Controls.Add(Me.lbl_letter3)
        Me.Controls.Add(Me.lbl_letter2)
        Me.Controls.Add(Me.lbl_letter1)
        Me.Controls.Add(Me.pb_lighter_blue)
        Me.Controls.Add(Me.lbl_pb_yellow)
        Me.Controls.Add(Me.pb_yellow)
        Me.Controls.Add(Me.lbl_pb_red)
        Me.Controls.Add(Me.pb_red)
        Me.Controls.Add(Me.lbl_pb_light_blue)
        Me.Controls.Add(Me.pb_light_blue)
        Me.Controls.Add(Me.lbl_pb_dark_blue)
        Me.Controls.Add(Me.pb_dark_blue)
        Me.Name = "graphics"
        Me.Text = "graphics"
        CType(Me.pb_dark_blue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_light_blue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_red, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_yellow, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_lighter_blue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_blue_gradient, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_red_gradient, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_blue_gradient_point, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_yellow_gradient, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_yellow_gradient_cirkel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_bal_geel40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_nl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_en, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_ballenbak1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_ballenbak2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_ballenbak3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_ballenbak4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_ballenbak5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_ballenbak6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_ballenbak7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_ballenbak8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_ballenbak9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_ballenbak10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_ballenbak11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_ballenbak12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_ballenbak13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_ballenbak14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_ballenbak15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_ballenbak16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_ballenbak17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_L40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_O40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_G40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_N40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_I40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_B40, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents pb_dark_blue As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_pb_dark_blue As System.Windows.Forms.Label
    Friend WithEvents lbl_pb_light_blue As System.Windows.Forms.Label
    Friend WithEvents pb_light_blue As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_pb_red As System.Windows.Forms.Label
    Friend WithEvents pb_red As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_pb_yellow As System.Windows.Forms.Label
    Friend WithEvents pb_yellow As System.Windows.Forms.PictureBox
    Friend WithEvents pb_lighter_blue As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_letter7 As System.Windows.Forms.Label
    Friend WithEvents lbl_letter6 As System.Windows.Forms.Label
    Friend WithEvents lbl_letter5 As System.Windows.Forms.Label
    Friend WithEvents lbl_letter4 As System.Windows.Forms.Label
    Friend WithEvents lbl_letter3 As System.Windows.Forms.Label
    Friend WithEvents lbl_letter2 As System.Windows.Forms.Label
    Friend WithEvents lbl_letter1 As System.Windows.Forms.Label
    Friend WithEvents pb_blue_gradient As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lbl_pb_blue_gradient As System.Windows.Forms.Label
    Friend WithEvents pb_red_gradient As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_pb_red_gradient As System.Windows.Forms.Label
    Friend WithEvents lbl_letter14 As System.Windows.Forms.Label
    Friend WithEvents lbl_letter13 As System.Windows.Forms.Label
    Friend WithEvents lbl_letter12 As System.Windows.Forms.Label
    Friend WithEvents lbl_letter11 As System.Windows.Forms.Label
    Friend WithEvents lbl_letter10 As System.Windows.Forms.Label
    Friend WithEvents lbl_letter9 As System.Windows.Forms.Label
    Friend WithEvents lbl_letter8 As System.Windows.Forms.Label
    Friend WithEvents lbl_letter21 As System.Windows.Forms.Label
    Friend WithEvents lbl_letter20 As System.Windows.Forms.Label
    Friend WithEvents lbl_letter19 As System.Windows.Forms.Label
    Friend WithEvents lbl_letter17 As System.Windows.Forms.Label
    Friend WithEvents lbl_letter16 As System.Windows.Forms.Label
    Friend WithEvents lbl_letter15 As System.Windows.Forms.Label
    Friend WithEvents lbl_letter28 As System.Windows.Forms.Label
    Friend WithEvents lbl_letter27 As System.Windows.Forms.Label
    Friend WithEvents lbl_letter26 As System.Windows.Forms.Label
    Friend WithEvents lbl_letter25 As System.Windows.Forms.Label
    Friend WithEvents lbl_letter24 As System.Windows.Forms.Label
    Friend WithEvents lbl_letter23 As System.Windows.Forms.Label
    Friend WithEvents lbl_letter22 As System.Windows.Forms.Label
    Friend WithEvents lbl_letter35 As System.Windows.Forms.Label
    Friend WithEvents lbl_letter34 As System.Windows.Forms.Label
    Friend WithEvents lbl_letter33 As System.Windows.Forms.Label
    Friend WithEvents lbl_letter32 As System.Windows.Forms.Label
    Friend WithEvents lbl_letter31 As System.Windows.Forms.Label
    Friend WithEvents lbl_letter30 As System.Windows.Forms.Label
    Friend WithEvents lbl_letter29 As System.Windows.Forms.Label
    Friend WithEvents lbl_letter42 As System.Windows.Forms.Label
    Friend WithEvents lbl_letter41 As System.Windows.Forms.Label
    Friend WithEvents lbl_letter40 As System.Windows.Forms.Label
    Friend WithEvents lbl_letter39 As System.Windows.Forms.Label
    Friend WithEvents lbl_letter38 As System.Windows.Forms.Label
    Friend WithEvents lbl_letter37 As System.Windows.Forms.Label
    Friend WithEvents lbl_letter36 As System.Windows.Forms.Label
    Friend WithEvents pb_blue_gradient_point As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_pb_blue_gradient_point As System.Windows.Forms.Label
    Friend WithEvents pb_yellow_gradient As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_pb_yellow_gradient As System.Windows.Forms.Label
    Friend WithEvents pb_yellow_gradient_cirkel As System.Windows.Forms.PictureBox
    Friend WithEvents pb_bal_geel40 As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_pb_bal_geel40 As System.Windows.Forms.Label
    Friend WithEvents lbl_pb_yellow_gradient_cirkel As System.Windows.Forms.Label
    Friend WithEvents pb_nl As System.Windows.Forms.PictureBox
    Friend WithEvents pb_en As System.Windows.Forms.PictureBox
    Friend WithEvents pb_ballenbak1 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_ballenbak2 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_ballenbak3 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_ballenbak4 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_ballenbak5 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_ballenbak6 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_ballenbak7 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_ballenbak8 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_ballenbak9 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_ballenbak10 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_ballenbak11 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_ballenbak12 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_ballenbak13 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_ballenbak14 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_ballenbak15 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_ballenbak16 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_ballenbak17 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_L40 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_O40 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_G40 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_N40 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_I40 As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_letter18 As System.Windows.Forms.Label
    Friend WithEvents pb_B40 As System.Windows.Forms.PictureBox
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Lingo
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Lingo))
        Me.pb_palet = New System.Windows.Forms.PictureBox()
        Me.pb_A1 = New System.Windows.Forms.PictureBox()
        Me.pb_A2 = New System.Windows.Forms.PictureBox()
        Me.pb_A3 = New System.Windows.Forms.PictureBox()
        Me.pb_A4 = New System.Windows.Forms.PictureBox()
        Me.pb_A5 = New System.Windows.Forms.PictureBox()
        Me.pb_B5 = New System.Windows.Forms.PictureBox()
        Me.pb_B4 = New System.Windows.Forms.PictureBox()
        Me.pb_B3 = New System.Windows.Forms.PictureBox()
        Me.pb_B2 = New System.Windows.Forms.PictureBox()
        Me.pb_B1 = New System.Windows.Forms.PictureBox()
        Me.pb_C5 = New System.Windows.Forms.PictureBox()
        Me.pb_C4 = New System.Windows.Forms.PictureBox()
        Me.pb_C3 = New System.Windows.Forms.PictureBox()
        Me.pb_C2 = New System.Windows.Forms.PictureBox()
        Me.pb_C1 = New System.Windows.Forms.PictureBox()
        Me.pb_D5 = New System.Windows.Forms.PictureBox()
        Me.pb_D4 = New System.Windows.Forms.PictureBox()
        Me.pb_D3 = New System.Windows.Forms.PictureBox()
        Me.pb_D2 = New System.Windows.Forms.PictureBox()
        Me.pb_D1 = New System.Windows.Forms.PictureBox()
        Me.pb_E5 = New System.Windows.Forms.PictureBox()
        Me.pb_E4 = New System.Windows.Forms.PictureBox()
        Me.pb_E3 = New System.Windows.Forms.PictureBox()
        Me.pb_E2 = New System.Windows.Forms.PictureBox()
        Me.pb_E1 = New System.Windows.Forms.PictureBox()
        Me.pb_F5 = New System.Windows.Forms.PictureBox()
        Me.pb_F4 = New System.Windows.Forms.PictureBox()
        Me.pb_F3 = New System.Windows.Forms.PictureBox()
        Me.pb_F2 = New System.Windows.Forms.PictureBox()
        Me.pb_F1 = New System.Windows.Forms.PictureBox()
        Me.pb_G5 = New System.Windows.Forms.PictureBox()
        Me.pb_G4 = New System.Windows.Forms.PictureBox()
        Me.pb_G3 = New System.Windows.Forms.PictureBox()
        Me.pb_G2 = New System.Windows.Forms.PictureBox()
        Me.pb_G1 = New System.Windows.Forms.PictureBox()
        Me.btn_enter = New System.Windows.Forms.Button()
        Me.txt_woord = New System.Windows.Forms.TextBox()
        Me.pb_lingo24 = New System.Windows.Forms.PictureBox()
        Me.pb_lingo19 = New System.Windows.Forms.PictureBox()
        Me.pb_lingo14 = New System.Windows.Forms.PictureBox()
        Me.pb_lingo9 = New System.Windows.Forms.PictureBox()
        Me.pb_lingo4 = New System.Windows.Forms.PictureBox()
        Me.pb_lingo23 = New System.Windows.Forms.PictureBox()
        Me.pb_lingo18 = New System.Windows.Forms.PictureBox()
        Me.pb_lingo13 = New System.Windows.Forms.PictureBox()
        Me.pb_lingo8 = New System.Windows.Forms.PictureBox()
        Me.pb_lingo3 = New System.Windows.Forms.PictureBox()
        Me.pb_lingo22 = New System.Windows.Forms.PictureBox()
        Me.pb_lingo17 = New System.Windows.Forms.PictureBox()
        Me.pb_lingo12 = New System.Windows.Forms.PictureBox()
        Me.pb_lingo7 = New System.Windows.Forms.PictureBox()
        Me.pb_lingo2 = New System.Windows.Forms.PictureBox()
        Me.pb_lingo21 = New System.Windows.Forms.PictureBox()
        Me.pb_lingo16 = New System.Windows.Forms.PictureBox()
        Me.pb_lingo11 = New System.Windows.Forms.PictureBox()
        Me.pb_lingo6 = New System.Windows.Forms.PictureBox()
        Me.pb_lingo1 = New System.Windows.Forms.PictureBox()
        Me.pb_lingo20 = New System.Windows.Forms.PictureBox()
        Me.pb_lingo15 = New System.Windows.Forms.PictureBox()
        Me.pb_lingo10 = New System.Windows.Forms.PictureBox()
        Me.pb_lingo5 = New System.Windows.Forms.PictureBox()
        Me.pb_lingo0 = New System.Windows.Forms.PictureBox()
        Me.ListEven = New System.Windows.Forms.ImageList(Me.components)
        Me.ListUnEven = New System.Windows.Forms.ImageList(Me.components)
        Me.pb_ball_screen = New System.Windows.Forms.PictureBox()
        Me.pb_l25 = New System.Windows.Forms.PictureBox()
        Me.pb_i25 = New System.Windows.Forms.PictureBox()
        Me.pb_n25 = New System.Windows.Forms.PictureBox()
        Me.pb_g25 = New System.Windows.Forms.PictureBox()
        Me.pb_o25 = New System.Windows.Forms.PictureBox()
        Me.lbl_stage_title = New System.Windows.Forms.Label()
        Me.grp_controlpanel = New System.Windows.Forms.GroupBox()
        Me.btn_start = New System.Windows.Forms.Button()
        Me.grp_input = New System.Windows.Forms.GroupBox()
        Me.mnu1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ResetHighScoreToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExitToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutSolitaireLingoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.lbl_status = New System.Windows.Forms.StatusStrip()
        Me.status = New System.Windows.Forms.ToolStripStatusLabel()
        Me.cmb_culture = New System.Windows.Forms.ComboBox()
        Me.pb_flag = New System.Windows.Forms.PictureBox()
        Me.txt_score = New System.Windows.Forms.TextBox()
        Me.pb_ballenbak = New System.Windows.Forms.PictureBox()
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.btn_continue = New System.Windows.Forms.Button()
        Me.lst_guesses = New System.Windows.Forms.ListBox()
        Me.lbl_score = New System.Windows.Forms.Label()
        Me.lbl_high_score = New System.Windows.Forms.Label()
        Me.txt_high_score = New System.Windows.Forms.TextBox()
        CType(Me.pb_palet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_A1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_A2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_A3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_A4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_A5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_B5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_B4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_B3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_B2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_B1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_C5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_C4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_C3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_C2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_C1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_D5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_D4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_D3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_D2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_D1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_E5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_E4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_E3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_E2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_E1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_F5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_F4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_F3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_F2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_F1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_G5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_G4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_G3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_G2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_G1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_lingo24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_lingo19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_lingo14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_lingo9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_lingo4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_lingo23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_lingo18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_lingo13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_lingo8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_lingo3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_lingo22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_lingo17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_lingo12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_lingo7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_lingo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_lingo21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_lingo16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_lingo11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_lingo6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_lingo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_lingo20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_lingo15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_lingo10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_lingo5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_lingo0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_ball_screen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_l25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_i25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_n25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_g25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_o25, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp_controlpanel.SuspendLayout()
        Me.grp_input.SuspendLayout()
        Me.mnu1.SuspendLayout()
        Me.lbl_status.SuspendLayout()
        CType(Me.pb_flag, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_ballenbak, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pb_palet
        '
        Me.pb_palet.Image = CType(resources.GetObject("pb_palet.Image"), System.Drawing.Image)
        Me.pb_palet.Location = New System.Drawing.Point(21, 27)
        Me.pb_palet.Name = "pb_palet"
        Me.pb_palet.Size = New System.Drawing.Size(727, 365)
        Me.pb_palet.TabIndex = 0
        Me.pb_palet.TabStop = False
        '
        'pb_A1
        '
        Me.pb_A1.Location = New System.Drawing.Point(74, 66)
        Me.pb_A1.Name = "pb_A1"
        Me.pb_A1.Size = New System.Drawing.Size(50, 50)
        Me.pb_A1.TabIndex = 1
        Me.pb_A1.TabStop = False
        '
        'pb_A2
        '
        Me.pb_A2.Location = New System.Drawing.Point(74, 118)
        Me.pb_A2.Name = "pb_A2"
        Me.pb_A2.Size = New System.Drawing.Size(50, 50)
        Me.pb_A2.TabIndex = 2
        Me.pb_A2.TabStop = False
        '
        'pb_A3
        '
        Me.pb_A3.Location = New System.Drawing.Point(74, 170)
        Me.pb_A3.Name = "pb_A3"
        Me.pb_A3.Size = New System.Drawing.Size(50, 50)
        Me.pb_A3.TabIndex = 3
        Me.pb_A3.TabStop = False
        '
        'pb_A4
        '
        Me.pb_A4.Location = New System.Drawing.Point(74, 222)
        Me.pb_A4.Name = "pb_A4"
        Me.pb_A4.Size = New System.Drawing.Size(50, 50)
        Me.pb_A4.TabIndex = 4
        Me.pb_A4.TabStop = False
        '
        'pb_A5
        '
        Me.pb_A5.Location = New System.Drawing.Point(74, 274)
        Me.pb_A5.Name = "pb_A5"
        Me.pb_A5.Size = New System.Drawing.Size(50, 50)
        Me.pb_A5.TabIndex = 5
        Me.pb_A5.TabStop = False
        '
        'pb_B5
        '
        Me.pb_B5.Location = New System.Drawing.Point(127, 274)
        Me.pb_B5.Name = "pb_B5"
        Me.pb_B5.Size = New System.Drawing.Size(50, 50)
        Me.pb_B5.TabIndex = 10
        Me.pb_B5.TabStop = False
        '
        'pb_B4
        '
        Me.pb_B4.Location = New System.Drawing.Point(127, 222)
        Me.pb_B4.Name = "pb_B4"
        Me.pb_B4.Size = New System.Drawing.Size(50, 50)
        Me.pb_B4.TabIndex = 9
        Me.pb_B4.TabStop = False
        '
        'pb_B3
        '
        Me.pb_B3.Location = New System.Drawing.Point(127, 170)
        Me.pb_B3.Name = "pb_B3"
        Me.pb_B3.Size = New System.Drawing.Size(50, 50)
        Me.pb_B3.TabIndex = 8
        Me.pb_B3.TabStop = False
        '
        'pb_B2
        '
        Me.pb_B2.Location = New System.Drawing.Point(127, 118)
        Me.pb_B2.Name = "pb_B2"
        Me.pb_B2.Size = New System.Drawing.Size(50, 50)
        Me.pb_B2.TabIndex = 7
        Me.pb_B2.TabStop = False
        '
        'pb_B1
        '
        Me.pb_B1.Location = New System.Drawing.Point(127, 66)
        Me.pb_B1.Name = "pb_B1"
        Me.pb_B1.Size = New System.Drawing.Size(50, 50)
        Me.pb_B1.TabIndex = 6
        Me.pb_B1.TabStop = False
        '
        'pb_C5
        '
        Me.pb_C5.Location = New System.Drawing.Point(180, 274)
        Me.pb_C5.Name = "pb_C5"
        Me.pb_C5.Size = New System.Drawing.Size(50, 50)
        Me.pb_C5.TabIndex = 15
        Me.pb_C5.TabStop = False
        '
        'pb_C4
        '
        Me.pb_C4.Location = New System.Drawing.Point(180, 222)
        Me.pb_C4.Name = "pb_C4"
        Me.pb_C4.Size = New System.Drawing.Size(50, 50)
        Me.pb_C4.TabIndex = 14
        Me.pb_C4.TabStop = False
        '
        'pb_C3
        '
        Me.pb_C3.Location = New System.Drawing.Point(180, 170)
        Me.pb_C3.Name = "pb_C3"
        Me.pb_C3.Size = New System.Drawing.Size(50, 50)
        Me.pb_C3.TabIndex = 13
        Me.pb_C3.TabStop = False
        '
        'pb_C2
        '
        Me.pb_C2.Location = New System.Drawing.Point(180, 118)
        Me.pb_C2.Name = "pb_C2"
        Me.pb_C2.Size = New System.Drawing.Size(50, 50)
        Me.pb_C2.TabIndex = 12
        Me.pb_C2.TabStop = False
        '
        'pb_C1
        '
        Me.pb_C1.Location = New System.Drawing.Point(180, 66)
        Me.pb_C1.Name = "pb_C1"
        Me.pb_C1.Size = New System.Drawing.Size(50, 50)
        Me.pb_C1.TabIndex = 11
        Me.pb_C1.TabStop = False
        '
        'pb_D5
        '
        Me.pb_D5.Location = New System.Drawing.Point(232, 274)
        Me.pb_D5.Name = "pb_D5"
        Me.pb_D5.Size = New System.Drawing.Size(50, 50)
        Me.pb_D5.TabIndex = 20
        Me.pb_D5.TabStop = False
        '
        'pb_D4
        '
        Me.pb_D4.Location = New System.Drawing.Point(232, 222)
        Me.pb_D4.Name = "pb_D4"
        Me.pb_D4.Size = New System.Drawing.Size(50, 50)
        Me.pb_D4.TabIndex = 19
        Me.pb_D4.TabStop = False
        '
        'pb_D3
        '
        Me.pb_D3.Location = New System.Drawing.Point(232, 170)
        Me.pb_D3.Name = "pb_D3"
        Me.pb_D3.Size = New System.Drawing.Size(50, 50)
        Me.pb_D3.TabIndex = 18
        Me.pb_D3.TabStop = False
        '
        'pb_D2
        '
        Me.pb_D2.Location = New System.Drawing.Point(232, 118)
        Me.pb_D2.Name = "pb_D2"
        Me.pb_D2.Size = New System.Drawing.Size(50, 50)
        Me.pb_D2.TabIndex = 17
        Me.pb_D2.TabStop = False
        '
        'pb_D1
        '
        Me.pb_D1.Location = New System.Drawing.Point(232, 66)
        Me.pb_D1.Name = "pb_D1"
        Me.pb_D1.Size = New System.Drawing.Size(50, 50)
        Me.pb_D1.TabIndex = 16
        Me.pb_D1.TabStop = False
        '
        'pb_E5
        '
        Me.pb_E5.Location = New System.Drawing.Point(284, 274)
        Me.pb_E5.Name = "pb_E5"
        Me.pb_E5.Size = New System.Drawing.Size(50, 50)
        Me.pb_E5.TabIndex = 25
        Me.pb_E5.TabStop = False
        '
        'pb_E4
        '
        Me.pb_E4.Location = New System.Drawing.Point(284, 222)
        Me.pb_E4.Name = "pb_E4"
        Me.pb_E4.Size = New System.Drawing.Size(50, 50)
        Me.pb_E4.TabIndex = 24
        Me.pb_E4.TabStop = False
        '
        'pb_E3
        '
        Me.pb_E3.Location = New System.Drawing.Point(284, 170)
        Me.pb_E3.Name = "pb_E3"
        Me.pb_E3.Size = New System.Drawing.Size(50, 50)
        Me.pb_E3.TabIndex = 23
        Me.pb_E3.TabStop = False
        '
        'pb_E2
        '
        Me.pb_E2.Location = New System.Drawing.Point(284, 118)
        Me.pb_E2.Name = "pb_E2"
        Me.pb_E2.Size = New System.Drawing.Size(50, 50)
        Me.pb_E2.TabIndex = 22
        Me.pb_E2.TabStop = False
        '
        'pb_E1
        '
        Me.pb_E1.Location = New System.Drawing.Point(284, 66)
        Me.pb_E1.Name = "pb_E1"
        Me.pb_E1.Size = New System.Drawing.Size(50, 50)
        Me.pb_E1.TabIndex = 21
        Me.pb_E1.TabStop = False
        '
        'pb_F5
        '
        Me.pb_F5.Location = New System.Drawing.Point(336, 274)
        Me.pb_F5.Name = "pb_F5"
        Me.pb_F5.Size = New System.Drawing.Size(50, 50)
        Me.pb_F5.TabIndex = 30
        Me.pb_F5.TabStop = False
        '
        'pb_F4
        '
        Me.pb_F4.Location = New System.Drawing.Point(336, 222)
        Me.pb_F4.Name = "pb_F4"
        Me.pb_F4.Size = New System.Drawing.Size(50, 50)
        Me.pb_F4.TabIndex = 29
        Me.pb_F4.TabStop = False
        '
        'pb_F3
        '
        Me.pb_F3.Location = New System.Drawing.Point(336, 170)
        Me.pb_F3.Name = "pb_F3"
        Me.pb_F3.Size = New System.Drawing.Size(50, 50)
        Me.pb_F3.TabIndex = 28
        Me.pb_F3.TabStop = False
        '
        'pb_F2
        '
        Me.pb_F2.Location = New System.Drawing.Point(336, 118)
        Me.pb_F2.Name = "pb_F2"
        Me.pb_F2.Size = New System.Drawing.Size(50, 50)
        Me.pb_F2.TabIndex = 27
        Me.pb_F2.TabStop = False
        '
        'pb_F1
        '
        Me.pb_F1.Location = New System.Drawing.Point(336, 66)
        Me.pb_F1.Name = "pb_F1"
        Me.pb_F1.Size = New System.Drawing.Size(50, 50)
        Me.pb_F1.TabIndex = 26
        Me.pb_F1.TabStop = False
        '
        'pb_G5
        '
        Me.pb_G5.Location = New System.Drawing.Point(388, 274)
        Me.pb_G5.Name = "pb_G5"
        Me.pb_G5.Size = New System.Drawing.Size(50, 50)
        Me.pb_G5.TabIndex = 35
        Me.pb_G5.TabStop = False
        '
        'pb_G4
        '
        Me.pb_G4.Location = New System.Drawing.Point(388, 222)
        Me.pb_G4.Name = "pb_G4"
        Me.pb_G4.Size = New System.Drawing.Size(50, 50)
        Me.pb_G4.TabIndex = 34
        Me.pb_G4.TabStop = False
        '
        'pb_G3
        '
        Me.pb_G3.Location = New System.Drawing.Point(388, 170)
        Me.pb_G3.Name = "pb_G3"
        Me.pb_G3.Size = New System.Drawing.Size(50, 50)
        Me.pb_G3.TabIndex = 33
        Me.pb_G3.TabStop = False
        '
        'pb_G2
        '
        Me.pb_G2.Location = New System.Drawing.Point(388, 118)
        Me.pb_G2.Name = "pb_G2"
        Me.pb_G2.Size = New System.Drawing.Size(50, 50)
        Me.pb_G2.TabIndex = 32
        Me.pb_G2.TabStop = False
        '
        'pb_G1
        '
        Me.pb_G1.Location = New System.Drawing.Point(388, 66)
        Me.pb_G1.Name = "pb_G1"
        Me.pb_G1.Size = New System.Drawing.Size(50, 50)
        Me.pb_G1.TabIndex = 31
        Me.pb_G1.TabStop = False
        '
        'btn_enter
        '
        Me.btn_enter.Enabled = False
        Me.btn_enter.Location = New System.Drawing.Point(233, 19)
        Me.btn_enter.Name = "btn_enter"
        Me.btn_enter.Size = New System.Drawing.Size(72, 28)
        Me.btn_enter.TabIndex = 36
        Me.btn_enter.Text = "Enter"
        Me.btn_enter.UseVisualStyleBackColor = True
        '
        'txt_woord
        '
        Me.txt_woord.Enabled = False
        Me.txt_woord.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_woord.Location = New System.Drawing.Point(24, 19)
        Me.txt_woord.MaxLength = 5
        Me.txt_woord.Name = "txt_woord"
        Me.txt_woord.Size = New System.Drawing.Size(197, 29)
        Me.txt_woord.TabIndex = 45
        Me.txt_woord.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pb_lingo24
        '
        Me.pb_lingo24.Image = CType(resources.GetObject("pb_lingo24.Image"), System.Drawing.Image)
        Me.pb_lingo24.Location = New System.Drawing.Point(651, 276)
        Me.pb_lingo24.Name = "pb_lingo24"
        Me.pb_lingo24.Size = New System.Drawing.Size(40, 40)
        Me.pb_lingo24.TabIndex = 70
        Me.pb_lingo24.TabStop = False
        '
        'pb_lingo19
        '
        Me.pb_lingo19.Image = CType(resources.GetObject("pb_lingo19.Image"), System.Drawing.Image)
        Me.pb_lingo19.Location = New System.Drawing.Point(651, 236)
        Me.pb_lingo19.Name = "pb_lingo19"
        Me.pb_lingo19.Size = New System.Drawing.Size(40, 40)
        Me.pb_lingo19.TabIndex = 69
        Me.pb_lingo19.TabStop = False
        '
        'pb_lingo14
        '
        Me.pb_lingo14.Image = CType(resources.GetObject("pb_lingo14.Image"), System.Drawing.Image)
        Me.pb_lingo14.Location = New System.Drawing.Point(651, 196)
        Me.pb_lingo14.Name = "pb_lingo14"
        Me.pb_lingo14.Size = New System.Drawing.Size(40, 40)
        Me.pb_lingo14.TabIndex = 68
        Me.pb_lingo14.TabStop = False
        '
        'pb_lingo9
        '
        Me.pb_lingo9.Image = CType(resources.GetObject("pb_lingo9.Image"), System.Drawing.Image)
        Me.pb_lingo9.Location = New System.Drawing.Point(651, 156)
        Me.pb_lingo9.Name = "pb_lingo9"
        Me.pb_lingo9.Size = New System.Drawing.Size(40, 40)
        Me.pb_lingo9.TabIndex = 67
        Me.pb_lingo9.TabStop = False
        '
        'pb_lingo4
        '
        Me.pb_lingo4.Image = CType(resources.GetObject("pb_lingo4.Image"), System.Drawing.Image)
        Me.pb_lingo4.Location = New System.Drawing.Point(651, 116)
        Me.pb_lingo4.Name = "pb_lingo4"
        Me.pb_lingo4.Size = New System.Drawing.Size(40, 40)
        Me.pb_lingo4.TabIndex = 66
        Me.pb_lingo4.TabStop = False
        '
        'pb_lingo23
        '
        Me.pb_lingo23.Image = CType(resources.GetObject("pb_lingo23.Image"), System.Drawing.Image)
        Me.pb_lingo23.Location = New System.Drawing.Point(611, 276)
        Me.pb_lingo23.Name = "pb_lingo23"
        Me.pb_lingo23.Size = New System.Drawing.Size(40, 40)
        Me.pb_lingo23.TabIndex = 65
        Me.pb_lingo23.TabStop = False
        '
        'pb_lingo18
        '
        Me.pb_lingo18.Image = CType(resources.GetObject("pb_lingo18.Image"), System.Drawing.Image)
        Me.pb_lingo18.Location = New System.Drawing.Point(611, 236)
        Me.pb_lingo18.Name = "pb_lingo18"
        Me.pb_lingo18.Size = New System.Drawing.Size(40, 40)
        Me.pb_lingo18.TabIndex = 64
        Me.pb_lingo18.TabStop = False
        '
        'pb_lingo13
        '
        Me.pb_lingo13.Image = CType(resources.GetObject("pb_lingo13.Image"), System.Drawing.Image)
        Me.pb_lingo13.Location = New System.Drawing.Point(611, 196)
        Me.pb_lingo13.Name = "pb_lingo13"
        Me.pb_lingo13.Size = New System.Drawing.Size(40, 40)
        Me.pb_lingo13.TabIndex = 63
        Me.pb_lingo13.TabStop = False
        '
        'pb_lingo8
        '
        Me.pb_lingo8.Image = CType(resources.GetObject("pb_lingo8.Image"), System.Drawing.Image)
        Me.pb_lingo8.Location = New System.Drawing.Point(611, 156)
        Me.pb_lingo8.Name = "pb_lingo8"
        Me.pb_lingo8.Size = New System.Drawing.Size(40, 40)
        Me.pb_lingo8.TabIndex = 62
        Me.pb_lingo8.TabStop = False
        '
        'pb_lingo3
        '
        Me.pb_lingo3.Image = CType(resources.GetObject("pb_lingo3.Image"), System.Drawing.Image)
        Me.pb_lingo3.Location = New System.Drawing.Point(611, 116)
        Me.pb_lingo3.Name = "pb_lingo3"
        Me.pb_lingo3.Size = New System.Drawing.Size(40, 40)
        Me.pb_lingo3.TabIndex = 61
        Me.pb_lingo3.TabStop = False
        '
        'pb_lingo22
        '
        Me.pb_lingo22.Image = CType(resources.GetObject("pb_lingo22.Image"), System.Drawing.Image)
        Me.pb_lingo22.Location = New System.Drawing.Point(571, 276)
        Me.pb_lingo22.Name = "pb_lingo22"
        Me.pb_lingo22.Size = New System.Drawing.Size(40, 40)
        Me.pb_lingo22.TabIndex = 60
        Me.pb_lingo22.TabStop = False
        '
        'pb_lingo17
        '
        Me.pb_lingo17.Image = CType(resources.GetObject("pb_lingo17.Image"), System.Drawing.Image)
        Me.pb_lingo17.Location = New System.Drawing.Point(571, 236)
        Me.pb_lingo17.Name = "pb_lingo17"
        Me.pb_lingo17.Size = New System.Drawing.Size(40, 40)
        Me.pb_lingo17.TabIndex = 59
        Me.pb_lingo17.TabStop = False
        '
        'pb_lingo12
        '
        Me.pb_lingo12.Image = CType(resources.GetObject("pb_lingo12.Image"), System.Drawing.Image)
        Me.pb_lingo12.Location = New System.Drawing.Point(571, 196)
        Me.pb_lingo12.Name = "pb_lingo12"
        Me.pb_lingo12.Size = New System.Drawing.Size(40, 40)
        Me.pb_lingo12.TabIndex = 58
        Me.pb_lingo12.TabStop = False
        '
        'pb_lingo7
        '
        Me.pb_lingo7.Image = CType(resources.GetObject("pb_lingo7.Image"), System.Drawing.Image)
        Me.pb_lingo7.Location = New System.Drawing.Point(571, 156)
        Me.pb_lingo7.Name = "pb_lingo7"
        Me.pb_lingo7.Size = New System.Drawing.Size(40, 40)
        Me.pb_lingo7.TabIndex = 57
        Me.pb_lingo7.TabStop = False
        '
        'pb_lingo2
        '
        Me.pb_lingo2.Image = CType(resources.GetObject("pb_lingo2.Image"), System.Drawing.Image)
        Me.pb_lingo2.Location = New System.Drawing.Point(571, 116)
        Me.pb_lingo2.Name = "pb_lingo2"
        Me.pb_lingo2.Size = New System.Drawing.Size(40, 40)
        Me.pb_lingo2.TabIndex = 56
        Me.pb_lingo2.TabStop = False
        '
        'pb_lingo21
        '
        Me.pb_lingo21.Image = CType(resources.GetObject("pb_lingo21.Image"), System.Drawing.Image)
        Me.pb_lingo21.Location = New System.Drawing.Point(531, 276)
        Me.pb_lingo21.Name = "pb_lingo21"
        Me.pb_lingo21.Size = New System.Drawing.Size(40, 40)
        Me.pb_lingo21.TabIndex = 55
        Me.pb_lingo21.TabStop = False
        '
        'pb_lingo16
        '
        Me.pb_lingo16.Image = CType(resources.GetObject("pb_lingo16.Image"), System.Drawing.Image)
        Me.pb_lingo16.Location = New System.Drawing.Point(531, 236)
        Me.pb_lingo16.Name = "pb_lingo16"
        Me.pb_lingo16.Size = New System.Drawing.Size(40, 40)
        Me.pb_lingo16.TabIndex = 54
        Me.pb_lingo16.TabStop = False
        '
        'pb_lingo11
        '
        Me.pb_lingo11.Image = CType(resources.GetObject("pb_lingo11.Image"), System.Drawing.Image)
        Me.pb_lingo11.Location = New System.Drawing.Point(531, 196)
        Me.pb_lingo11.Name = "pb_lingo11"
        Me.pb_lingo11.Size = New System.Drawing.Size(40, 40)
        Me.pb_lingo11.TabIndex = 53
        Me.pb_lingo11.TabStop = False
        '
        'pb_lingo6
        '
        Me.pb_lingo6.Image = CType(resources.GetObject("pb_lingo6.Image"), System.Drawing.Image)
        Me.pb_lingo6.Location = New System.Drawing.Point(531, 156)
        Me.pb_lingo6.Name = "pb_lingo6"
        Me.pb_lingo6.Size = New System.Drawing.Size(40, 40)
        Me.pb_lingo6.TabIndex = 52
        Me.pb_lingo6.TabStop = False
        '
        'pb_lingo1
        '
        Me.pb_lingo1.Image = CType(resources.GetObject("pb_lingo1.Image"), System.Drawing.Image)
        Me.pb_lingo1.Location = New System.Drawing.Point(531, 116)
        Me.pb_lingo1.Name = "pb_lingo1"
        Me.pb_lingo1.Size = New System.Drawing.Size(40, 40)
        Me.pb_lingo1.TabIndex = 51
        Me.pb_lingo1.TabStop = False
        '
        'pb_lingo20
        '
        Me.pb_lingo20.Image = CType(resources.GetObject("pb_lingo20.Image"), System.Drawing.Image)
        Me.pb_lingo20.Location = New System.Drawing.Point(491, 276)
        Me.pb_lingo20.Name = "pb_lingo20"
        Me.pb_lingo20.Size = New System.Drawing.Size(40, 40)
        Me.pb_lingo20.TabIndex = 50
        Me.pb_lingo20.TabStop = False
        '
        'pb_lingo15
        '
        Me.pb_lingo15.Image = CType(resources.GetObject("pb_lingo15.Image"), System.Drawing.Image)
        Me.pb_lingo15.Location = New System.Drawing.Point(491, 236)
        Me.pb_lingo15.Name = "pb_lingo15"
        Me.pb_lingo15.Size = New System.Drawing.Size(40, 40)
        Me.pb_lingo15.TabIndex = 49
        Me.pb_lingo15.TabStop = False
        '
        'pb_lingo10
        '
        Me.pb_lingo10.Image = CType(resources.GetObject("pb_lingo10.Image"), System.Drawing.Image)
        Me.pb_lingo10.Location = New System.Drawing.Point(491, 196)
        Me.pb_lingo10.Name = "pb_lingo10"
        Me.pb_lingo10.Size = New System.Drawing.Size(40, 40)
        Me.pb_lingo10.TabIndex = 48
        Me.pb_lingo10.TabStop = False
        '
        'pb_lingo5
        '
        Me.pb_lingo5.Image = CType(resources.GetObject("pb_lingo5.Image"), System.Drawing.Image)
        Me.pb_lingo5.Location = New System.Drawing.Point(491, 156)
        Me.pb_lingo5.Name = "pb_lingo5"
        Me.pb_lingo5.Size = New System.Drawing.Size(40, 40)
        Me.pb_lingo5.TabIndex = 47
        Me.pb_lingo5.TabStop = False
        '
        'pb_lingo0
        '
        Me.pb_lingo0.Image = CType(resources.GetObject("pb_lingo0.Image"), System.Drawing.Image)
        Me.pb_lingo0.Location = New System.Drawing.Point(491, 116)
        Me.pb_lingo0.Name = "pb_lingo0"
        Me.pb_lingo0.Size = New System.Drawing.Size(40, 40)
        Me.pb_lingo0.TabIndex = 46
        Me.pb_lingo0.TabStop = False
        '
        'ListEven
        '
        Me.ListEven.ImageStream = CType(resources.GetObject("ListEven.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ListEven.TransparentColor = System.Drawing.Color.Transparent
        Me.ListEven.Images.SetKeyName(0, "bal_02.png")
        Me.ListEven.Images.SetKeyName(1, "bal_04.png")
        Me.ListEven.Images.SetKeyName(2, "bal_06.png")
        Me.ListEven.Images.SetKeyName(3, "bal_08.png")
        Me.ListEven.Images.SetKeyName(4, "bal_10.png")
        Me.ListEven.Images.SetKeyName(5, "bal_12.png")
        Me.ListEven.Images.SetKeyName(6, "bal_14.png")
        Me.ListEven.Images.SetKeyName(7, "bal_16.png")
        Me.ListEven.Images.SetKeyName(8, "bal_18.png")
        Me.ListEven.Images.SetKeyName(9, "bal_20.png")
        Me.ListEven.Images.SetKeyName(10, "bal_22.png")
        Me.ListEven.Images.SetKeyName(11, "bal_24.png")
        Me.ListEven.Images.SetKeyName(12, "bal_26.png")
        Me.ListEven.Images.SetKeyName(13, "bal_28.png")
        Me.ListEven.Images.SetKeyName(14, "bal_30.png")
        Me.ListEven.Images.SetKeyName(15, "bal_32.png")
        Me.ListEven.Images.SetKeyName(16, "bal_34.png")
        Me.ListEven.Images.SetKeyName(17, "bal_36.png")
        Me.ListEven.Images.SetKeyName(18, "bal_38.png")
        Me.ListEven.Images.SetKeyName(19, "bal_40.png")
        Me.ListEven.Images.SetKeyName(20, "bal_42.png")
        Me.ListEven.Images.SetKeyName(21, "bal_44.png")
        Me.ListEven.Images.SetKeyName(22, "bal_46.png")
        Me.ListEven.Images.SetKeyName(23, "bal_48.png")
        Me.ListEven.Images.SetKeyName(24, "bal_50.png")
        Me.ListEven.Images.SetKeyName(25, "bal_52.png")
        Me.ListEven.Images.SetKeyName(26, "bal_54.png")
        Me.ListEven.Images.SetKeyName(27, "bal_56.png")
        Me.ListEven.Images.SetKeyName(28, "bal_58.png")
        Me.ListEven.Images.SetKeyName(29, "bal_60.png")
        Me.ListEven.Images.SetKeyName(30, "bal_62.png")
        Me.ListEven.Images.SetKeyName(31, "bal_64.png")
        Me.ListEven.Images.SetKeyName(32, "bal_66.png")
        Me.ListEven.Images.SetKeyName(33, "bal_68.png")
        Me.ListEven.Images.SetKeyName(34, "bal_70.png")
        Me.ListEven.Images.SetKeyName(35, "bal_72.png")
        Me.ListEven.Images.SetKeyName(36, "bal_74.png")
        Me.ListEven.Images.SetKeyName(37, "bal_76.png")
        Me.ListEven.Images.SetKeyName(38, "bal_78.png")
        Me.ListEven.Images.SetKeyName(39, "bal_80.png")
        Me.ListEven.Images.SetKeyName(40, "bal_82.png")
        Me.ListEven.Images.SetKeyName(41, "bal_84.png")
        Me.ListEven.Images.SetKeyName(42, "bal_86.png")
        Me.ListEven.Images.SetKeyName(43, "bal_88.png")
        Me.ListEven.Images.SetKeyName(44, "bal_90.png")
        Me.ListEven.Images.SetKeyName(45, "bal_92.png")
        Me.ListEven.Images.SetKeyName(46, "bal_94.png")
        Me.ListEven.Images.SetKeyName(47, "bal_96.png")
        Me.ListEven.Images.SetKeyName(48, "bal_98.png")
        Me.ListEven.Images.SetKeyName(49, "bal_100.png")
        '
        'ListUnEven
        '
        Me.ListUnEven.ImageStream = CType(resources.GetObject("ListUnEven.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ListUnEven.TransparentColor = System.Drawing.Color.Transparent
        Me.ListUnEven.Images.SetKeyName(0, "bal_01.png")
        Me.ListUnEven.Images.SetKeyName(1, "bal_03.png")
        Me.ListUnEven.Images.SetKeyName(2, "bal_05.png")
        Me.ListUnEven.Images.SetKeyName(3, "bal_07.png")
        Me.ListUnEven.Images.SetKeyName(4, "bal_09.png")
        Me.ListUnEven.Images.SetKeyName(5, "bal_11.png")
        Me.ListUnEven.Images.SetKeyName(6, "bal_13.png")
        Me.ListUnEven.Images.SetKeyName(7, "bal_15.png")
        Me.ListUnEven.Images.SetKeyName(8, "bal_17.png")
        Me.ListUnEven.Images.SetKeyName(9, "bal_19.png")
        Me.ListUnEven.Images.SetKeyName(10, "bal_21.png")
        Me.ListUnEven.Images.SetKeyName(11, "bal_23.png")
        Me.ListUnEven.Images.SetKeyName(12, "bal_25.png")
        Me.ListUnEven.Images.SetKeyName(13, "bal_27.png")
        Me.ListUnEven.Images.SetKeyName(14, "bal_29.png")
        Me.ListUnEven.Images.SetKeyName(15, "bal_31.png")
        Me.ListUnEven.Images.SetKeyName(16, "bal_33.png")
        Me.ListUnEven.Images.SetKeyName(17, "bal_35.png")
        Me.ListUnEven.Images.SetKeyName(18, "bal_37.png")
        Me.ListUnEven.Images.SetKeyName(19, "bal_39.png")
        Me.ListUnEven.Images.SetKeyName(20, "bal_41.png")
        Me.ListUnEven.Images.SetKeyName(21, "bal_43.png")
        Me.ListUnEven.Images.SetKeyName(22, "bal_45.png")
        Me.ListUnEven.Images.SetKeyName(23, "bal_47.png")
        Me.ListUnEven.Images.SetKeyName(24, "bal_49.png")
        Me.ListUnEven.Images.SetKeyName(25, "bal_51.png")
        Me.ListUnEven.Images.SetKeyName(26, "bal_53.png")
        Me.ListUnEven.Images.SetKeyName(27, "bal_55.png")
        Me.ListUnEven.Images.SetKeyName(28, "bal_57.png")
        Me.ListUnEven.Images.SetKeyName(29, "bal_59.png")
        Me.ListUnEven.Images.SetKeyName(30, "bal_61.png")
        Me.ListUnEven.Images.SetKeyName(31, "bal_63.png")
        Me.ListUnEven.Images.SetKeyName(32, "bal_65.png")
        Me.ListUnEven.Images.SetKeyName(33, "bal_67.png")
        Me.ListUnEven.Images.SetKeyName(34, "bal_69.png")
        Me.ListUnEven.Images.SetKeyName(35, "bal_71.png")
        Me.ListUnEven.Images.SetKeyName(36, "bal_73.png")
        Me.ListUnEven.Images.SetKeyName(37, "bal_75.png")
        Me.ListUnEven.Images.SetKeyName(38, "bal_77.png")
        Me.ListUnEven.Images.SetKeyName(39, "bal_79.png")
        Me.ListUnEven.Images.SetKeyName(40, "bal_81.png")
        Me.ListUnEven.Images.SetKeyName(41, "bal_83.png")
        Me.ListUnEven.Images.SetKeyName(42, "bal_85.png")
        Me.ListUnEven.Images.SetKeyName(43, "bal_87.png")
        Me.ListUnEven.Images.SetKeyName(44, "bal_89.png")
        Me.ListUnEven.Images.SetKeyName(45, "bal_91.png")
        Me.ListUnEven.Images.SetKeyName(46, "bal_93.png")
        Me.ListUnEven.Images.SetKeyName(47, "bal_95.png")
        Me.ListUnEven.Images.SetKeyName(48, "bal_97.png")
        Me.ListUnEven.Images.SetKeyName(49, "bal_99.png")
        '
        'pb_ball_screen
        '
        Me.pb_ball_screen.Image = CType(resources.GetObject("pb_ball_screen.Image"), System.Drawing.Image)
        Me.pb_ball_screen.Location = New System.Drawing.Point(476, 66)
        Me.pb_ball_screen.Name = "pb_ball_screen"
        Me.pb_ball_screen.Size = New System.Drawing.Size(226, 258)
        Me.pb_ball_screen.TabIndex = 71
        Me.pb_ball_screen.TabStop = False
        '
        'pb_l25
        '
        Me.pb_l25.Image = CType(resources.GetObject("pb_l25.Image"), System.Drawing.Image)
        Me.pb_l25.Location = New System.Drawing.Point(514, 79)
        Me.pb_l25.Name = "pb_l25"
        Me.pb_l25.Size = New System.Drawing.Size(25, 25)
        Me.pb_l25.TabIndex = 72
        Me.pb_l25.TabStop = False
        '
        'pb_i25
        '
        Me.pb_i25.Image = CType(resources.GetObject("pb_i25.Image"), System.Drawing.Image)
        Me.pb_i25.Location = New System.Drawing.Point(545, 79)
        Me.pb_i25.Name = "pb_i25"
        Me.pb_i25.Size = New System.Drawing.Size(25, 25)
        Me.pb_i25.TabIndex = 73
        Me.pb_i25.TabStop = False
        '
        'pb_n25
        '
        Me.pb_n25.Image = CType(resources.GetObject("pb_n25.Image"), System.Drawing.Image)
        Me.pb_n25.Location = New System.Drawing.Point(576, 79)
        Me.pb_n25.Name = "pb_n25"
        Me.pb_n25.Size = New System.Drawing.Size(25, 25)
        Me.pb_n25.TabIndex = 74
        Me.pb_n25.TabStop = False
        '
        'pb_g25
        '
        Me.pb_g25.Image = CType(resources.GetObject("pb_g25.Image"), System.Drawing.Image)
        Me.pb_g25.Location = New System.Drawing.Point(607, 79)
        Me.pb_g25.Name = "pb_g25"
        Me.pb_g25.Size = New System.Drawing.Size(25, 25)
        Me.pb_g25.TabIndex = 75
        Me.pb_g25.TabStop = False
        '
        'pb_o25
        '
        Me.pb_o25.Image = CType(resources.GetObject("pb_o25.Image"), System.Drawing.Image)
        Me.pb_o25.Location = New System.Drawing.Point(638, 79)
        Me.pb_o25.Name = "pb_o25"
        Me.pb_o25.Size = New System.Drawing.Size(25, 25)
        Me.pb_o25.TabIndex = 76
        Me.pb_o25.TabStop = False
        '
        'lbl_stage_title
        '
        Me.lbl_stage_title.AutoSize = True
        Me.lbl_stage_title.BackColor = System.Drawing.Color.LightSlateGray
        Me.lbl_stage_title.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_stage_title.ForeColor = System.Drawing.Color.White
        Me.lbl_stage_title.Location = New System.Drawing.Point(161, 35)
        Me.lbl_stage_title.Name = "lbl_stage_title"
        Me.lbl_stage_title.Size = New System.Drawing.Size(222, 22)
        Me.lbl_stage_title.TabIndex = 77
        Me.lbl_stage_title.Text = "Press 'Start New game'..."
        '
        'grp_controlpanel
        '
        Me.grp_controlpanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(211, Byte), Integer))
        Me.grp_controlpanel.Controls.Add(Me.btn_start)
        Me.grp_controlpanel.Controls.Add(Me.grp_input)
        Me.grp_controlpanel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.grp_controlpanel.Location = New System.Drawing.Point(21, 392)
        Me.grp_controlpanel.Margin = New System.Windows.Forms.Padding(0)
        Me.grp_controlpanel.Name = "grp_controlpanel"
        Me.grp_controlpanel.Padding = New System.Windows.Forms.Padding(0)
        Me.grp_controlpanel.Size = New System.Drawing.Size(727, 81)
        Me.grp_controlpanel.TabIndex = 78
        Me.grp_controlpanel.TabStop = False
        '
        'btn_start
        '
        Me.btn_start.Location = New System.Drawing.Point(599, 30)
        Me.btn_start.Name = "btn_start"
        Me.btn_start.Size = New System.Drawing.Size(97, 28)
        Me.btn_start.TabIndex = 1
        Me.btn_start.Text = "Start New Game"
        Me.btn_start.UseVisualStyleBackColor = True
        '
        'grp_input
        '
        Me.grp_input.Controls.Add(Me.txt_woord)
        Me.grp_input.Controls.Add(Me.btn_enter)
        Me.grp_input.Location = New System.Drawing.Point(113, 11)
        Me.grp_input.Name = "grp_input"
        Me.grp_input.Size = New System.Drawing.Size(335, 57)
        Me.grp_input.TabIndex = 0
        Me.grp_input.TabStop = False
        Me.grp_input.Text = "Your Answer:"
        '
        'mnu1
        '
        Me.mnu1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.mnu1.Location = New System.Drawing.Point(0, 0)
        Me.mnu1.Name = "mnu1"
        Me.mnu1.Size = New System.Drawing.Size(760, 24)
        Me.mnu1.TabIndex = 79
        Me.mnu1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ResetHighScoreToolStripMenuItem, Me.ToolStripMenuItem1, Me.ExitToolStripMenuItem1})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "&File"
        '
        'ResetHighScoreToolStripMenuItem
        '
        Me.ResetHighScoreToolStripMenuItem.Name = "ResetHighScoreToolStripMenuItem"
        Me.ResetHighScoreToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.ResetHighScoreToolStripMenuItem.Text = "Reset High Score"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(160, 6)
        '
        'ExitToolStripMenuItem1
        '
        Me.ExitToolStripMenuItem1.Name = "ExitToolStripMenuItem1"
        Me.ExitToolStripMenuItem1.Size = New System.Drawing.Size(163, 22)
        Me.ExitToolStripMenuItem1.Text = "&Exit"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutSolitaireLingoToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'AboutSolitaireLingoToolStripMenuItem
        '
        Me.AboutSolitaireLingoToolStripMenuItem.Name = "AboutSolitaireLingoToolStripMenuItem"
        Me.AboutSolitaireLingoToolStripMenuItem.Size = New System.Drawing.Size(223, 22)
        Me.AboutSolitaireLingoToolStripMenuItem.Text = "About Solitaire Word Lingo.."
        '
        'lbl_status
        '
        Me.lbl_status.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.status})
        Me.lbl_status.Location = New System.Drawing.Point(0, 509)
        Me.lbl_status.Name = "lbl_status"
        Me.lbl_status.Size = New System.Drawing.Size(760, 22)
        Me.lbl_status.TabIndex = 80
        Me.lbl_status.Text = "StatusStrip1"
        '
        'status
        '
        Me.status.Name = "status"
        Me.status.Size = New System.Drawing.Size(0, 17)
        '
        'cmb_culture
        '
        Me.cmb_culture.BackColor = System.Drawing.Color.LightSlateGray
        Me.cmb_culture.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_culture.ForeColor = System.Drawing.Color.White
        Me.cmb_culture.FormattingEnabled = True
        Me.cmb_culture.Items.AddRange(New Object() {"Dutch Words", "English Words"})
        Me.cmb_culture.Location = New System.Drawing.Point(194, 347)
        Me.cmb_culture.Name = "cmb_culture"
        Me.cmb_culture.Size = New System.Drawing.Size(94, 21)
        Me.cmb_culture.TabIndex = 81
        '
        'pb_flag
        '
        Me.pb_flag.Image = CType(resources.GetObject("pb_flag.Image"), System.Drawing.Image)
        Me.pb_flag.Location = New System.Drawing.Point(296, 346)
        Me.pb_flag.Name = "pb_flag"
        Me.pb_flag.Size = New System.Drawing.Size(40, 24)
        Me.pb_flag.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pb_flag.TabIndex = 82
        Me.pb_flag.TabStop = False
        '
        'txt_score
        '
        Me.txt_score.BackColor = System.Drawing.Color.LightSlateGray
        Me.txt_score.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_score.ForeColor = System.Drawing.SystemColors.Window
        Me.txt_score.Location = New System.Drawing.Point(516, 42)
        Me.txt_score.Name = "txt_score"
        Me.txt_score.ReadOnly = True
        Me.txt_score.Size = New System.Drawing.Size(51, 13)
        Me.txt_score.TabIndex = 83
        '
        'pb_ballenbak
        '
        Me.pb_ballenbak.Enabled = False
        Me.pb_ballenbak.Image = CType(resources.GetObject("pb_ballenbak.Image"), System.Drawing.Image)
        Me.pb_ballenbak.Location = New System.Drawing.Point(476, 324)
        Me.pb_ballenbak.Name = "pb_ballenbak"
        Me.pb_ballenbak.Size = New System.Drawing.Size(226, 68)
        Me.pb_ballenbak.TabIndex = 84
        Me.pb_ballenbak.TabStop = False
        '
        'btn_continue
        '
        Me.btn_continue.Location = New System.Drawing.Point(369, 348)
        Me.btn_continue.Name = "btn_continue"
        Me.btn_continue.Size = New System.Drawing.Size(68, 21)
        Me.btn_continue.TabIndex = 85
        Me.btn_continue.Text = "Continue.."
        Me.btn_continue.UseVisualStyleBackColor = True
        Me.btn_continue.Visible = False
        '
        'lst_guesses
        '
        Me.lst_guesses.BackColor = System.Drawing.Color.LightSlateGray
        Me.lst_guesses.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lst_guesses.ForeColor = System.Drawing.SystemColors.Window
        Me.lst_guesses.FormattingEnabled = True
        Me.lst_guesses.Location = New System.Drawing.Point(74, 330)
        Me.lst_guesses.Name = "lst_guesses"
        Me.lst_guesses.SelectionMode = System.Windows.Forms.SelectionMode.None
        Me.lst_guesses.Size = New System.Drawing.Size(103, 52)
        Me.lst_guesses.TabIndex = 2
        '
        'lbl_score
        '
        Me.lbl_score.AutoSize = True
        Me.lbl_score.BackColor = System.Drawing.Color.LightSlateGray
        Me.lbl_score.ForeColor = System.Drawing.Color.White
        Me.lbl_score.Location = New System.Drawing.Point(476, 41)
        Me.lbl_score.Name = "lbl_score"
        Me.lbl_score.Size = New System.Drawing.Size(35, 13)
        Me.lbl_score.TabIndex = 86
        Me.lbl_score.Text = "Score"
        '
        'lbl_high_score
        '
        Me.lbl_high_score.AutoSize = True
        Me.lbl_high_score.BackColor = System.Drawing.Color.LightSlateGray
        Me.lbl_high_score.ForeColor = System.Drawing.Color.White
        Me.lbl_high_score.Location = New System.Drawing.Point(589, 42)
        Me.lbl_high_score.Name = "lbl_high_score"
        Me.lbl_high_score.Size = New System.Drawing.Size(60, 13)
        Me.lbl_high_score.TabIndex = 88
        Me.lbl_high_score.Text = "High Score"
        '
        'txt_high_score
        '
        Me.txt_high_score.BackColor = System.Drawing.Color.LightSlateGray
        Me.txt_high_score.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_high_score.ForeColor = System.Drawing.SystemColors.Window
        Me.txt_high_score.Location = New System.Drawing.Point(651, 42)
        Me.txt_high_score.Name = "txt_high_score"
        Me.txt_high_score.ReadOnly = True
        Me.txt_high_score.Size = New System.Drawing.Size(51, 13)
        Me.txt_high_score.TabIndex = 87
        '
        'Lingo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(760, 531)
        Me.Controls.Add(Me.lbl_high_score)
        Me.Controls.Add(Me.txt_high_score)
        Me.Controls.Add(Me.lbl_score)
        Me.Controls.Add(Me.lst_guesses)
        Me.Controls.Add(Me.btn_continue)
        Me.Controls.Add(Me.pb_ballenbak)
        Me.Controls.Add(Me.txt_score)
        Me.Controls.Add(Me.pb_flag)
        Me.Controls.Add(Me.cmb_culture)
        Me.Controls.Add(Me.lbl_status)
        Me.Controls.Add(Me.grp_controlpanel)
        Me.Controls.Add(Me.lbl_stage_title)
        Me.Controls.Add(Me.pb_o25)
        Me.Controls.Add(Me.pb_g25)
        Me.Controls.Add(Me.pb_n25)
        Me.Controls.Add(Me.pb_i25)
        Me.Controls.Add(Me.pb_l25)
        Me.Controls.Add(Me.pb_lingo24)
        Me.Controls.Add(Me.pb_lingo19)
        Me.Controls.Add(Me.pb_lingo14)
        Me.Controls.Add(Me.pb_lingo9)
        Me.Controls.Add(Me.pb_lingo4)
        Me.Controls.Add(Me.pb_lingo23)
        Me.Controls.Add(Me.pb_lingo18)
        Me.Controls.Add(Me.pb_lingo13)
        Me.Controls.Add(Me.pb_lingo8)
        Me.Controls.Add(Me.pb_lingo3)
        Me.Controls.Add(Me.pb_lingo22)
        Me.Controls.Add(Me.pb_lingo17)
        Me.Controls.Add(Me.pb_lingo12)
        Me.Controls.Add(Me.pb_lingo7)
        Me.Controls.Add(Me.pb_lingo2)
        Me.Controls.Add(Me.pb_lingo21)
        Me.Controls.Add(Me.pb_lingo16)
        Me.Controls.Add(Me.pb_lingo11)
        Me.Controls.Add(Me.pb_lingo6)
        Me.Controls.Add(Me.pb_lingo1)
        Me.Controls.Add(Me.pb_lingo20)
        Me.Controls.Add(Me.pb_lingo15)
        Me.Controls.Add(Me.pb_lingo10)
        Me.Controls.Add(Me.pb_lingo5)
        Me.Controls.Add(Me.pb_lingo0)
        Me.Controls.Add(Me.pb_G5)
        Me.Controls.Add(Me.pb_G4)
        Me.Controls.Add(Me.pb_G3)
        Me.Controls.Add(Me.pb_G2)
        Me.Controls.Add(Me.pb_G1)
        Me.Controls.Add(Me.pb_F5)
        Me.Controls.Add(Me.pb_F4)
        Me.Controls.Add(Me.pb_F3)
        Me.Controls.Add(Me.pb_F2)
        Me.Controls.Add(Me.pb_F1)
        Me.Controls.Add(Me.pb_E5)
        Me.Controls.Add(Me.pb_E4)
        Me.Controls.Add(Me.pb_E3)
        Me.Controls.Add(Me.pb_E2)
        Me.Controls.Add(Me.pb_E1)
        Me.Controls.Add(Me.pb_D5)
        Me.Controls.Add(Me.pb_D4)
        Me.Controls.Add(Me.pb_D3)
        Me.Controls.Add(Me.pb_D2)
        Me.Controls.Add(Me.pb_D1)
        Me.Controls.Add(Me.pb_C5)
        Me.Controls.Add(Me.pb_C4)
        Me.Controls.Add(Me.pb_C3)
        Me.Controls.Add(Me.pb_C2)
        Me.Controls.Add(Me.pb_C1)
        Me.Controls.Add(Me.pb_B5)
        Me.Controls.Add(Me.pb_B4)
        Me.Controls.Add(Me.pb_B3)
        Me.Controls.Add(Me.pb_B2)
        Me.Controls.Add(Me.pb_B1)
        Me.Controls.Add(Me.pb_A5)
        Me.Controls.Add(Me.pb_A4)
        Me.Controls.Add(Me.pb_A3)
        Me.Controls.Add(Me.pb_A2)
        Me.Controls.Add(Me.pb_A1)
        Me.Controls.Add(Me.pb_ball_screen)
        Me.Controls.Add(Me.pb_palet)
        Me.Controls.Add(Me.mnu1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.mnu1
        Me.MaximizeBox = False
        Me.Name = "Lingo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Solitaire Word Bingo"
        CType(Me.pb_palet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_A1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_A2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_A3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_A4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_A5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_B5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_B4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_B3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_B2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_B1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_C5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_C4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_C3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_C2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_C1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_D5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_D4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_D3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_D2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_D1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_E5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_E4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_E3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_E2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_E1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_F5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_F4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_F3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_F2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_F1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_G5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_G4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_G3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_G2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_G1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_lingo24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_lingo19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_lingo14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_lingo9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_lingo4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_lingo23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_lingo18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_lingo13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_lingo8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_lingo3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_lingo22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_lingo17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_lingo12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_lingo7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_lingo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_lingo21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_lingo16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_lingo11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_lingo6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_lingo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_lingo20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_lingo15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_lingo10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_lingo5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_lingo0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_ball_screen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_l25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_i25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_n25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_g25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_o25, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp_controlpanel.ResumeLayout(False)
        Me.grp_input.ResumeLayout(False)
        Me.grp_input.PerformLayout()
        Me.mnu1.ResumeLayout(False)
        Me.mnu1.PerformLayout()
        Me.lbl_status.ResumeLayout(False)
        Me.lbl_status.PerformLayout()
        CType(Me.pb_flag, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_ballenbak, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents pb_palet As System.Windows.Forms.PictureBox
    Friend WithEvents pb_A1 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_A2 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_A3 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_A4 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_A5 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_B5 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_B4 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_B3 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_B2 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_B1 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_C5 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_C4 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_C3 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_C2 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_C1 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_D5 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_D4 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_D3 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_D2 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_D1 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_E5 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_E4 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_E3 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_E2 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_E1 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_F5 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_F4 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_F3 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_F2 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_F1 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_G5 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_G4 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_G3 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_G2 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_G1 As System.Windows.Forms.PictureBox
    Friend WithEvents btn_enter As System.Windows.Forms.Button
    Friend WithEvents txt_woord As System.Windows.Forms.TextBox
    Friend WithEvents pb_lingo24 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_lingo19 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_lingo14 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_lingo9 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_lingo4 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_lingo23 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_lingo18 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_lingo13 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_lingo8 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_lingo3 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_lingo22 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_lingo17 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_lingo12 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_lingo7 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_lingo2 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_lingo21 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_lingo16 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_lingo11 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_lingo6 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_lingo1 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_lingo20 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_lingo15 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_lingo10 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_lingo5 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_lingo0 As System.Windows.Forms.PictureBox
    Friend WithEvents ListEven As System.Windows.Forms.ImageList
    Friend WithEvents ListUnEven As System.Windows.Forms.ImageList
    Friend WithEvents pb_ball_screen As System.Windows.Forms.PictureBox
    Friend WithEvents pb_l25 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_i25 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_n25 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_g25 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_o25 As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_stage_title As System.Windows.Forms.Label
    Friend WithEvents grp_controlpanel As System.Windows.Forms.GroupBox
    Friend WithEvents grp_input As System.Windows.Forms.GroupBox
    Friend WithEvents mnu1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btn_start As System.Windows.Forms.Button
    Friend WithEvents lbl_status As System.Windows.Forms.StatusStrip
    Friend WithEvents status As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents cmb_culture As System.Windows.Forms.ComboBox
    Friend WithEvents pb_flag As System.Windows.Forms.PictureBox
    Friend WithEvents txt_score As System.Windows.Forms.TextBox
    Friend WithEvents pb_ballenbak As System.Windows.Forms.PictureBox
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents btn_continue As System.Windows.Forms.Button
    Friend WithEvents lst_guesses As System.Windows.Forms.ListBox
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutSolitaireLingoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lbl_score As System.Windows.Forms.Label
    Friend WithEvents lbl_high_score As System.Windows.Forms.Label
    Friend WithEvents txt_high_score As System.Windows.Forms.TextBox
    Friend WithEvents ExitToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ResetHighScoreToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator

End Class

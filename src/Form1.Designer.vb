Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Panw = New System.Windows.Forms.Panel
        Me.RBanw4 = New System.Windows.Forms.RadioButton
        Me.RBanw3 = New System.Windows.Forms.RadioButton
        Me.RBanw2 = New System.Windows.Forms.RadioButton
        Me.RBanw1 = New System.Windows.Forms.RadioButton
        Me.Pnach = New System.Windows.Forms.Panel
        Me.RBnach3 = New System.Windows.Forms.RadioButton
        Me.RBnach2 = New System.Windows.Forms.RadioButton
        Me.RBnach1 = New System.Windows.Forms.RadioButton
        Me.PPhasen = New System.Windows.Forms.Panel
        Me.RBmw = New System.Windows.Forms.RadioButton
        Me.RBfw = New System.Windows.Forms.RadioButton
        Me.RBgb = New System.Windows.Forms.RadioButton
        Me.RBhbw = New System.Windows.Forms.RadioButton
        Me.RBjbb = New System.Windows.Forms.RadioButton
        Me.RBww = New System.Windows.Forms.RadioButton
        Me.Pfarbe = New System.Windows.Forms.Panel
        Me.RBf150 = New System.Windows.Forms.RadioButton
        Me.RBf60 = New System.Windows.Forms.RadioButton
        Me.RBf30 = New System.Windows.Forms.RadioButton
        Me.RBf15 = New System.Windows.Forms.RadioButton
        Me.LBLanw = New System.Windows.Forms.Label
        Me.LBLnach = New System.Windows.Forms.Label
        Me.LBLwas = New System.Windows.Forms.Label
        Me.LBLfarbe = New System.Windows.Forms.Label
        Me.LBLtrub = New System.Windows.Forms.Label
        Me.Ptrub = New System.Windows.Forms.Panel
        Me.RBtrubwhirlpool = New System.Windows.Forms.RadioButton
        Me.RBtrub1000 = New System.Windows.Forms.RadioButton
        Me.RBtrublautertun = New System.Windows.Forms.RadioButton
        Me.RBtrub500 = New System.Windows.Forms.RadioButton
        Me.RBtrub200 = New System.Windows.Forms.RadioButton
        Me.RBtrub100 = New System.Windows.Forms.RadioButton
        Me.RBtrublow = New System.Windows.Forms.RadioButton
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.LBLfreshwater = New System.Windows.Forms.Label
        Me.Pfreshwater = New System.Windows.Forms.Panel
        Me.RBfreshtrubsak = New System.Windows.Forms.RadioButton
        Me.RBfreshtrub = New System.Windows.Forms.RadioButton
        Me.RBfreshohne = New System.Windows.Forms.RadioButton
        Me.LBLdn = New System.Windows.Forms.Label
        Me.Pdn = New System.Windows.Forms.Panel
        Me.RB4i = New System.Windows.Forms.RadioButton
        Me.RB6i = New System.Windows.Forms.RadioButton
        Me.RB3i = New System.Windows.Forms.RadioButton
        Me.RB2i = New System.Windows.Forms.RadioButton
        Me.RB4o = New System.Windows.Forms.RadioButton
        Me.RB2_5o = New System.Windows.Forms.RadioButton
        Me.RB3o = New System.Windows.Forms.RadioButton
        Me.RB2o = New System.Windows.Forms.RadioButton
        Me.RB1_5o = New System.Windows.Forms.RadioButton
        Me.RB150 = New System.Windows.Forms.RadioButton
        Me.RB125 = New System.Windows.Forms.RadioButton
        Me.RB80 = New System.Windows.Forms.RadioButton
        Me.RB100 = New System.Windows.Forms.RadioButton
        Me.RB65 = New System.Windows.Forms.RadioButton
        Me.RB50 = New System.Windows.Forms.RadioButton
        Me.RB40 = New System.Windows.Forms.RadioButton
        Me.RB25 = New System.Windows.Forms.RadioButton
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.RBCOMBINE = New System.Windows.Forms.RadioButton
        Me.RBKALI = New System.Windows.Forms.RadioButton
        Me.RBBASIC = New System.Windows.Forms.RadioButton
        Me.RBToC = New System.Windows.Forms.RadioButton
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.TXTwindows = New System.Windows.Forms.TextBox
        Me.LBLwindows = New System.Windows.Forms.Label
        Me.LBLalarm2 = New System.Windows.Forms.Label
        Me.LBLAlarm = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.LBLtemp = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.LBLtyp = New System.Windows.Forms.Label
        Me.TXTMB3 = New System.Windows.Forms.TextBox
        Me.TXTMB2 = New System.Windows.Forms.TextBox
        Me.TXTMB1 = New System.Windows.Forms.TextBox
        Me.TXTOPL2 = New System.Windows.Forms.TextBox
        Me.TXTOPL1 = New System.Windows.Forms.TextBox
        Me.TXTOPL = New System.Windows.Forms.TextBox
        Me.LBLcal3 = New System.Windows.Forms.Label
        Me.LBLOPL2 = New System.Windows.Forms.Label
        Me.LBLcal2 = New System.Windows.Forms.Label
        Me.LBLcal1 = New System.Windows.Forms.Label
        Me.LBLOPL1 = New System.Windows.Forms.Label
        Me.LBLOPL = New System.Windows.Forms.Label
        Me.TXTnennweite = New System.Windows.Forms.TextBox
        Me.LBLnennweite = New System.Windows.Forms.Label
        Me.TXTanwendung3 = New System.Windows.Forms.TextBox
        Me.LBLanwendung3 = New System.Windows.Forms.Label
        Me.TXTanwendung2 = New System.Windows.Forms.TextBox
        Me.LBLanwendung2 = New System.Windows.Forms.Label
        Me.TXTanwendung = New System.Windows.Forms.TextBox
        Me.LBLanwendung = New System.Windows.Forms.Label
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.LineShape12 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape11 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape10 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape9 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape8 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape7 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape6 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape5 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape4 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape3 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape2 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.BTNready = New System.Windows.Forms.Button
        Me.BTNprint = New System.Windows.Forms.Button
        Me.M1 = New System.Windows.Forms.MenuStrip
        Me.Mmenu = New System.Windows.Forms.ToolStripMenuItem
        Me.Mlang = New System.Windows.Forms.ToolStripMenuItem
        Me.Men = New System.Windows.Forms.ToolStripMenuItem
        Me.Mde = New System.Windows.Forms.ToolStripMenuItem
        Me.Mend = New System.Windows.Forms.ToolStripMenuItem
        Me.Btnend = New System.Windows.Forms.Button
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.btnreset = New System.Windows.Forms.Button
        Me.Panw.SuspendLayout()
        Me.Pnach.SuspendLayout()
        Me.PPhasen.SuspendLayout()
        Me.Pfarbe.SuspendLayout()
        Me.Ptrub.SuspendLayout()
        Me.Pfreshwater.SuspendLayout()
        Me.Pdn.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.M1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panw
        '
        Me.Panw.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panw.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panw.Controls.Add(Me.RBanw4)
        Me.Panw.Controls.Add(Me.RBanw3)
        Me.Panw.Controls.Add(Me.RBanw2)
        Me.Panw.Controls.Add(Me.RBanw1)
        Me.Panw.Location = New System.Drawing.Point(21, 46)
        Me.Panw.Name = "Panw"
        Me.Panw.Size = New System.Drawing.Size(227, 148)
        Me.Panw.TabIndex = 0
        '
        'RBanw4
        '
        Me.RBanw4.AutoSize = True
        Me.RBanw4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RBanw4.Location = New System.Drawing.Point(23, 105)
        Me.RBanw4.Name = "RBanw4"
        Me.RBanw4.Size = New System.Drawing.Size(124, 17)
        Me.RBanw4.TabIndex = 3
        Me.RBanw4.TabStop = True
        Me.RBanw4.Text = "Product identification"
        Me.RBanw4.UseVisualStyleBackColor = True
        '
        'RBanw3
        '
        Me.RBanw3.AutoSize = True
        Me.RBanw3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RBanw3.Location = New System.Drawing.Point(23, 77)
        Me.RBanw3.Name = "RBanw3"
        Me.RBanw3.Size = New System.Drawing.Size(116, 17)
        Me.RBanw3.TabIndex = 2
        Me.RBanw3.TabStop = True
        Me.RBanw3.Text = "Turbidity measuring"
        Me.RBanw3.UseVisualStyleBackColor = True
        '
        'RBanw2
        '
        Me.RBanw2.AutoSize = True
        Me.RBanw2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RBanw2.Location = New System.Drawing.Point(23, 49)
        Me.RBanw2.Name = "RBanw2"
        Me.RBanw2.Size = New System.Drawing.Size(100, 17)
        Me.RBanw2.TabIndex = 1
        Me.RBanw2.TabStop = True
        Me.RBanw2.Text = "Color measuring"
        Me.RBanw2.UseVisualStyleBackColor = True
        '
        'RBanw1
        '
        Me.RBanw1.AutoSize = True
        Me.RBanw1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RBanw1.Location = New System.Drawing.Point(23, 21)
        Me.RBanw1.Name = "RBanw1"
        Me.RBanw1.Size = New System.Drawing.Size(107, 17)
        Me.RBanw1.TabIndex = 0
        Me.RBanw1.TabStop = True
        Me.RBanw1.Text = "Phase separation"
        Me.RBanw1.UseVisualStyleBackColor = True
        '
        'Pnach
        '
        Me.Pnach.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Pnach.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pnach.Controls.Add(Me.RBnach3)
        Me.Pnach.Controls.Add(Me.RBnach2)
        Me.Pnach.Controls.Add(Me.RBnach1)
        Me.Pnach.Location = New System.Drawing.Point(254, 46)
        Me.Pnach.Name = "Pnach"
        Me.Pnach.Size = New System.Drawing.Size(227, 148)
        Me.Pnach.TabIndex = 5
        Me.Pnach.Visible = False
        '
        'RBnach3
        '
        Me.RBnach3.AutoSize = True
        Me.RBnach3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RBnach3.Location = New System.Drawing.Point(23, 105)
        Me.RBnach3.Name = "RBnach3"
        Me.RBnach3.Size = New System.Drawing.Size(113, 17)
        Me.RBnach3.TabIndex = 2
        Me.RBnach3.TabStop = True
        Me.RBnach3.Text = "Turbidity and Color"
        Me.RBnach3.UseVisualStyleBackColor = True
        '
        'RBnach2
        '
        Me.RBnach2.AutoSize = True
        Me.RBnach2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RBnach2.Location = New System.Drawing.Point(23, 63)
        Me.RBnach2.Name = "RBnach2"
        Me.RBnach2.Size = New System.Drawing.Size(49, 17)
        Me.RBnach2.TabIndex = 1
        Me.RBnach2.TabStop = True
        Me.RBnach2.Text = "Color"
        Me.RBnach2.UseVisualStyleBackColor = True
        '
        'RBnach1
        '
        Me.RBnach1.AutoSize = True
        Me.RBnach1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RBnach1.Location = New System.Drawing.Point(23, 21)
        Me.RBnach1.Name = "RBnach1"
        Me.RBnach1.Size = New System.Drawing.Size(65, 17)
        Me.RBnach1.TabIndex = 0
        Me.RBnach1.TabStop = True
        Me.RBnach1.Text = "Turbidity"
        Me.RBnach1.UseVisualStyleBackColor = True
        '
        'PPhasen
        '
        Me.PPhasen.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PPhasen.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PPhasen.Controls.Add(Me.RBmw)
        Me.PPhasen.Controls.Add(Me.RBfw)
        Me.PPhasen.Controls.Add(Me.RBgb)
        Me.PPhasen.Controls.Add(Me.RBhbw)
        Me.PPhasen.Controls.Add(Me.RBjbb)
        Me.PPhasen.Controls.Add(Me.RBww)
        Me.PPhasen.Location = New System.Drawing.Point(487, 46)
        Me.PPhasen.Name = "PPhasen"
        Me.PPhasen.Size = New System.Drawing.Size(227, 148)
        Me.PPhasen.TabIndex = 6
        Me.PPhasen.Visible = False
        '
        'RBmw
        '
        Me.RBmw.AutoSize = True
        Me.RBmw.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RBmw.Location = New System.Drawing.Point(23, 101)
        Me.RBmw.Name = "RBmw"
        Me.RBmw.Size = New System.Drawing.Size(125, 17)
        Me.RBmw.TabIndex = 5
        Me.RBmw.TabStop = True
        Me.RBmw.Text = "Milk products / water"
        Me.RBmw.UseVisualStyleBackColor = True
        '
        'RBfw
        '
        Me.RBfw.AutoSize = True
        Me.RBfw.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RBfw.Location = New System.Drawing.Point(23, 125)
        Me.RBfw.Name = "RBfw"
        Me.RBfw.Size = New System.Drawing.Size(112, 17)
        Me.RBfw.TabIndex = 4
        Me.RBfw.TabStop = True
        Me.RBfw.Text = "Fruit juices / water"
        Me.RBfw.UseVisualStyleBackColor = True
        '
        'RBgb
        '
        Me.RBgb.AutoSize = True
        Me.RBgb.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RBgb.Location = New System.Drawing.Point(23, 77)
        Me.RBgb.Name = "RBgb"
        Me.RBgb.Size = New System.Drawing.Size(91, 17)
        Me.RBgb.TabIndex = 3
        Me.RBgb.TabStop = True
        Me.RBgb.Text = "Geläger / Bier"
        Me.RBgb.UseVisualStyleBackColor = True
        '
        'RBhbw
        '
        Me.RBhbw.AutoSize = True
        Me.RBhbw.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RBhbw.Location = New System.Drawing.Point(23, 53)
        Me.RBhbw.Name = "RBhbw"
        Me.RBhbw.Size = New System.Drawing.Size(119, 17)
        Me.RBhbw.TabIndex = 2
        Me.RBhbw.TabStop = True
        Me.RBhbw.Text = "yeast / beer / water"
        Me.RBhbw.UseVisualStyleBackColor = True
        '
        'RBjbb
        '
        Me.RBjbb.AutoSize = True
        Me.RBjbb.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RBjbb.Location = New System.Drawing.Point(23, 29)
        Me.RBjbb.Name = "RBjbb"
        Me.RBjbb.Size = New System.Drawing.Size(135, 17)
        Me.RBjbb.TabIndex = 1
        Me.RBjbb.TabStop = True
        Me.RBjbb.Text = "unstrained beer / water"
        Me.RBjbb.UseVisualStyleBackColor = True
        '
        'RBww
        '
        Me.RBww.AutoSize = True
        Me.RBww.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RBww.Location = New System.Drawing.Point(23, 5)
        Me.RBww.Name = "RBww"
        Me.RBww.Size = New System.Drawing.Size(82, 17)
        Me.RBww.TabIndex = 0
        Me.RBww.TabStop = True
        Me.RBww.Text = "wort / water"
        Me.RBww.UseVisualStyleBackColor = True
        '
        'Pfarbe
        '
        Me.Pfarbe.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Pfarbe.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pfarbe.Controls.Add(Me.RBf150)
        Me.Pfarbe.Controls.Add(Me.RBf60)
        Me.Pfarbe.Controls.Add(Me.RBf30)
        Me.Pfarbe.Controls.Add(Me.RBf15)
        Me.Pfarbe.Location = New System.Drawing.Point(21, 220)
        Me.Pfarbe.Name = "Pfarbe"
        Me.Pfarbe.Size = New System.Drawing.Size(227, 148)
        Me.Pfarbe.TabIndex = 7
        Me.Pfarbe.Visible = False
        '
        'RBf150
        '
        Me.RBf150.AutoSize = True
        Me.RBf150.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RBf150.Location = New System.Drawing.Point(23, 104)
        Me.RBf150.Name = "RBf150"
        Me.RBf150.Size = New System.Drawing.Size(76, 17)
        Me.RBf150.TabIndex = 3
        Me.RBf150.TabStop = True
        Me.RBf150.Text = "...150 EBC"
        Me.RBf150.UseVisualStyleBackColor = True
        '
        'RBf60
        '
        Me.RBf60.AutoSize = True
        Me.RBf60.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RBf60.Location = New System.Drawing.Point(23, 76)
        Me.RBf60.Name = "RBf60"
        Me.RBf60.Size = New System.Drawing.Size(70, 17)
        Me.RBf60.TabIndex = 2
        Me.RBf60.TabStop = True
        Me.RBf60.Text = "...60 EBC"
        Me.RBf60.UseVisualStyleBackColor = True
        '
        'RBf30
        '
        Me.RBf30.AutoSize = True
        Me.RBf30.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RBf30.Location = New System.Drawing.Point(23, 48)
        Me.RBf30.Name = "RBf30"
        Me.RBf30.Size = New System.Drawing.Size(70, 17)
        Me.RBf30.TabIndex = 1
        Me.RBf30.TabStop = True
        Me.RBf30.Text = "...30 EBC"
        Me.RBf30.UseVisualStyleBackColor = True
        '
        'RBf15
        '
        Me.RBf15.AutoSize = True
        Me.RBf15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RBf15.Location = New System.Drawing.Point(23, 20)
        Me.RBf15.Name = "RBf15"
        Me.RBf15.Size = New System.Drawing.Size(70, 17)
        Me.RBf15.TabIndex = 0
        Me.RBf15.TabStop = True
        Me.RBf15.Text = "...15 EBC"
        Me.RBf15.UseVisualStyleBackColor = True
        '
        'LBLanw
        '
        Me.LBLanw.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LBLanw.Location = New System.Drawing.Point(21, 26)
        Me.LBLanw.MinimumSize = New System.Drawing.Size(170, 20)
        Me.LBLanw.Name = "LBLanw"
        Me.LBLanw.Size = New System.Drawing.Size(225, 20)
        Me.LBLanw.TabIndex = 8
        Me.LBLanw.Text = "Application"
        Me.LBLanw.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBLnach
        '
        Me.LBLnach.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LBLnach.Location = New System.Drawing.Point(254, 26)
        Me.LBLnach.MinimumSize = New System.Drawing.Size(170, 20)
        Me.LBLnach.Name = "LBLnach"
        Me.LBLnach.Size = New System.Drawing.Size(225, 20)
        Me.LBLnach.TabIndex = 9
        Me.LBLnach.Text = "depending on"
        Me.LBLnach.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LBLnach.Visible = False
        '
        'LBLwas
        '
        Me.LBLwas.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LBLwas.Location = New System.Drawing.Point(487, 26)
        Me.LBLwas.MinimumSize = New System.Drawing.Size(170, 20)
        Me.LBLwas.Name = "LBLwas"
        Me.LBLwas.Size = New System.Drawing.Size(225, 20)
        Me.LBLwas.TabIndex = 10
        Me.LBLwas.Text = "what"
        Me.LBLwas.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LBLwas.Visible = False
        '
        'LBLfarbe
        '
        Me.LBLfarbe.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LBLfarbe.Location = New System.Drawing.Point(21, 200)
        Me.LBLfarbe.MinimumSize = New System.Drawing.Size(170, 20)
        Me.LBLfarbe.Name = "LBLfarbe"
        Me.LBLfarbe.Size = New System.Drawing.Size(225, 20)
        Me.LBLfarbe.TabIndex = 11
        Me.LBLfarbe.Text = "for colors up to"
        Me.LBLfarbe.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LBLfarbe.Visible = False
        '
        'LBLtrub
        '
        Me.LBLtrub.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LBLtrub.Location = New System.Drawing.Point(254, 200)
        Me.LBLtrub.MinimumSize = New System.Drawing.Size(170, 20)
        Me.LBLtrub.Name = "LBLtrub"
        Me.LBLtrub.Size = New System.Drawing.Size(225, 20)
        Me.LBLtrub.TabIndex = 13
        Me.LBLtrub.Text = "for"
        Me.LBLtrub.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LBLtrub.Visible = False
        '
        'Ptrub
        '
        Me.Ptrub.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Ptrub.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Ptrub.Controls.Add(Me.RBtrubwhirlpool)
        Me.Ptrub.Controls.Add(Me.RBtrub1000)
        Me.Ptrub.Controls.Add(Me.RBtrublautertun)
        Me.Ptrub.Controls.Add(Me.RBtrub500)
        Me.Ptrub.Controls.Add(Me.RBtrub200)
        Me.Ptrub.Controls.Add(Me.RBtrub100)
        Me.Ptrub.Controls.Add(Me.RBtrublow)
        Me.Ptrub.Location = New System.Drawing.Point(254, 220)
        Me.Ptrub.Name = "Ptrub"
        Me.Ptrub.Size = New System.Drawing.Size(227, 148)
        Me.Ptrub.TabIndex = 12
        Me.Ptrub.Visible = False
        '
        'RBtrubwhirlpool
        '
        Me.RBtrubwhirlpool.AutoSize = True
        Me.RBtrubwhirlpool.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RBtrubwhirlpool.Location = New System.Drawing.Point(23, 127)
        Me.RBtrubwhirlpool.Name = "RBtrubwhirlpool"
        Me.RBtrubwhirlpool.Size = New System.Drawing.Size(171, 17)
        Me.RBtrubwhirlpool.TabIndex = 7
        Me.RBtrubwhirlpool.TabStop = True
        Me.RBtrubwhirlpool.Text = "turbidity measurement whirlpool"
        Me.RBtrubwhirlpool.UseVisualStyleBackColor = True
        '
        'RBtrub1000
        '
        Me.RBtrub1000.AutoSize = True
        Me.RBtrub1000.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RBtrub1000.Location = New System.Drawing.Point(23, 85)
        Me.RBtrub1000.Name = "RBtrub1000"
        Me.RBtrub1000.Size = New System.Drawing.Size(129, 17)
        Me.RBtrub1000.TabIndex = 5
        Me.RBtrub1000.TabStop = True
        Me.RBtrub1000.Text = "turbidities ...1000 EBC"
        Me.RBtrub1000.UseVisualStyleBackColor = True
        '
        'RBtrublautertun
        '
        Me.RBtrublautertun.AutoSize = True
        Me.RBtrublautertun.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RBtrublautertun.Location = New System.Drawing.Point(23, 106)
        Me.RBtrublautertun.Name = "RBtrublautertun"
        Me.RBtrublautertun.Size = New System.Drawing.Size(171, 17)
        Me.RBtrublautertun.TabIndex = 4
        Me.RBtrublautertun.TabStop = True
        Me.RBtrublautertun.Text = "turbidity measurement lautertun"
        Me.RBtrublautertun.UseVisualStyleBackColor = True
        '
        'RBtrub500
        '
        Me.RBtrub500.AutoSize = True
        Me.RBtrub500.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RBtrub500.Location = New System.Drawing.Point(23, 64)
        Me.RBtrub500.Name = "RBtrub500"
        Me.RBtrub500.Size = New System.Drawing.Size(123, 17)
        Me.RBtrub500.TabIndex = 3
        Me.RBtrub500.TabStop = True
        Me.RBtrub500.Text = "turbidities ...500 EBC"
        Me.RBtrub500.UseVisualStyleBackColor = True
        '
        'RBtrub200
        '
        Me.RBtrub200.AutoSize = True
        Me.RBtrub200.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RBtrub200.Location = New System.Drawing.Point(23, 43)
        Me.RBtrub200.Name = "RBtrub200"
        Me.RBtrub200.Size = New System.Drawing.Size(123, 17)
        Me.RBtrub200.TabIndex = 2
        Me.RBtrub200.TabStop = True
        Me.RBtrub200.Text = "turbidities ...200 EBC"
        Me.RBtrub200.UseVisualStyleBackColor = True
        '
        'RBtrub100
        '
        Me.RBtrub100.AutoSize = True
        Me.RBtrub100.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RBtrub100.Location = New System.Drawing.Point(23, 22)
        Me.RBtrub100.Name = "RBtrub100"
        Me.RBtrub100.Size = New System.Drawing.Size(123, 17)
        Me.RBtrub100.TabIndex = 1
        Me.RBtrub100.TabStop = True
        Me.RBtrub100.Text = "turbidities ...100 EBC"
        Me.RBtrub100.UseVisualStyleBackColor = True
        '
        'RBtrublow
        '
        Me.RBtrublow.AutoSize = True
        Me.RBtrublow.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RBtrublow.Location = New System.Drawing.Point(23, 1)
        Me.RBtrublow.Name = "RBtrublow"
        Me.RBtrublow.Size = New System.Drawing.Size(149, 17)
        Me.RBtrublow.TabIndex = 0
        Me.RBtrublow.TabStop = True
        Me.RBtrublow.Text = "low turbidities - fresh water"
        Me.RBtrublow.UseVisualStyleBackColor = True
        '
        'LBLfreshwater
        '
        Me.LBLfreshwater.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LBLfreshwater.Location = New System.Drawing.Point(487, 200)
        Me.LBLfreshwater.MinimumSize = New System.Drawing.Size(170, 20)
        Me.LBLfreshwater.Name = "LBLfreshwater"
        Me.LBLfreshwater.Size = New System.Drawing.Size(225, 20)
        Me.LBLfreshwater.TabIndex = 15
        Me.LBLfreshwater.Text = "Monitoring of fresh water"
        Me.LBLfreshwater.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LBLfreshwater.Visible = False
        '
        'Pfreshwater
        '
        Me.Pfreshwater.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Pfreshwater.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pfreshwater.Controls.Add(Me.RBfreshtrubsak)
        Me.Pfreshwater.Controls.Add(Me.RBfreshtrub)
        Me.Pfreshwater.Controls.Add(Me.RBfreshohne)
        Me.Pfreshwater.Location = New System.Drawing.Point(487, 220)
        Me.Pfreshwater.Name = "Pfreshwater"
        Me.Pfreshwater.Size = New System.Drawing.Size(227, 148)
        Me.Pfreshwater.TabIndex = 14
        Me.Pfreshwater.Visible = False
        '
        'RBfreshtrubsak
        '
        Me.RBfreshtrubsak.AutoSize = True
        Me.RBfreshtrubsak.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RBfreshtrubsak.Location = New System.Drawing.Point(23, 104)
        Me.RBfreshtrubsak.Name = "RBfreshtrubsak"
        Me.RBfreshtrubsak.Size = New System.Drawing.Size(197, 17)
        Me.RBfreshtrubsak.TabIndex = 2
        Me.RBfreshtrubsak.TabStop = True
        Me.RBfreshtrubsak.Text = "with turbidity and SAK436 calibration"
        Me.RBfreshtrubsak.UseVisualStyleBackColor = True
        '
        'RBfreshtrub
        '
        Me.RBfreshtrub.AutoSize = True
        Me.RBfreshtrub.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RBfreshtrub.Location = New System.Drawing.Point(23, 62)
        Me.RBfreshtrub.Name = "RBfreshtrub"
        Me.RBfreshtrub.Size = New System.Drawing.Size(156, 17)
        Me.RBfreshtrub.TabIndex = 1
        Me.RBfreshtrub.TabStop = True
        Me.RBfreshtrub.Text = "with turbidity calibration only"
        Me.RBfreshtrub.UseVisualStyleBackColor = True
        '
        'RBfreshohne
        '
        Me.RBfreshohne.AutoSize = True
        Me.RBfreshohne.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RBfreshohne.Location = New System.Drawing.Point(23, 20)
        Me.RBfreshohne.Name = "RBfreshohne"
        Me.RBfreshohne.Size = New System.Drawing.Size(110, 17)
        Me.RBfreshohne.TabIndex = 0
        Me.RBfreshohne.TabStop = True
        Me.RBfreshohne.Text = "without calibration"
        Me.RBfreshohne.UseVisualStyleBackColor = True
        '
        'LBLdn
        '
        Me.LBLdn.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LBLdn.Location = New System.Drawing.Point(720, 26)
        Me.LBLdn.MinimumSize = New System.Drawing.Size(170, 20)
        Me.LBLdn.Name = "LBLdn"
        Me.LBLdn.Size = New System.Drawing.Size(225, 20)
        Me.LBLdn.TabIndex = 17
        Me.LBLdn.Text = "Pipe diameter"
        Me.LBLdn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LBLdn.Visible = False
        '
        'Pdn
        '
        Me.Pdn.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Pdn.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pdn.Controls.Add(Me.PictureBox1)
        Me.Pdn.Controls.Add(Me.RB4i)
        Me.Pdn.Controls.Add(Me.RB6i)
        Me.Pdn.Controls.Add(Me.RB3i)
        Me.Pdn.Controls.Add(Me.RB2i)
        Me.Pdn.Controls.Add(Me.RB4o)
        Me.Pdn.Controls.Add(Me.RB2_5o)
        Me.Pdn.Controls.Add(Me.RB3o)
        Me.Pdn.Controls.Add(Me.RB2o)
        Me.Pdn.Controls.Add(Me.RB1_5o)
        Me.Pdn.Controls.Add(Me.RB150)
        Me.Pdn.Controls.Add(Me.RB125)
        Me.Pdn.Controls.Add(Me.RB80)
        Me.Pdn.Controls.Add(Me.RB100)
        Me.Pdn.Controls.Add(Me.RB65)
        Me.Pdn.Controls.Add(Me.RB50)
        Me.Pdn.Controls.Add(Me.RB40)
        Me.Pdn.Controls.Add(Me.RB25)
        Me.Pdn.Location = New System.Drawing.Point(720, 46)
        Me.Pdn.Name = "Pdn"
        Me.Pdn.Size = New System.Drawing.Size(227, 407)
        Me.Pdn.TabIndex = 16
        Me.Pdn.Visible = False
        '
        'RB4i
        '
        Me.RB4i.AutoSize = True
        Me.RB4i.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RB4i.Location = New System.Drawing.Point(23, 353)
        Me.RB4i.Name = "RB4i"
        Me.RB4i.Size = New System.Drawing.Size(65, 17)
        Me.RB4i.TabIndex = 16
        Me.RB4i.TabStop = True
        Me.RB4i.Text = "4"" I.P.S."
        Me.RB4i.UseVisualStyleBackColor = True
        '
        'RB6i
        '
        Me.RB6i.AutoSize = True
        Me.RB6i.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RB6i.Location = New System.Drawing.Point(23, 376)
        Me.RB6i.Name = "RB6i"
        Me.RB6i.Size = New System.Drawing.Size(65, 17)
        Me.RB6i.TabIndex = 15
        Me.RB6i.TabStop = True
        Me.RB6i.Text = "6"" I.P.S."
        Me.RB6i.UseVisualStyleBackColor = True
        '
        'RB3i
        '
        Me.RB3i.AutoSize = True
        Me.RB3i.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RB3i.Location = New System.Drawing.Point(23, 330)
        Me.RB3i.Name = "RB3i"
        Me.RB3i.Size = New System.Drawing.Size(65, 17)
        Me.RB3i.TabIndex = 14
        Me.RB3i.TabStop = True
        Me.RB3i.Text = "3"" I.P.S."
        Me.RB3i.UseVisualStyleBackColor = True
        '
        'RB2i
        '
        Me.RB2i.AutoSize = True
        Me.RB2i.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RB2i.Location = New System.Drawing.Point(23, 307)
        Me.RB2i.Name = "RB2i"
        Me.RB2i.Size = New System.Drawing.Size(65, 17)
        Me.RB2i.TabIndex = 13
        Me.RB2i.TabStop = True
        Me.RB2i.Text = "2"" I.P.S."
        Me.RB2i.UseVisualStyleBackColor = True
        '
        'RB4o
        '
        Me.RB4o.AutoSize = True
        Me.RB4o.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RB4o.Location = New System.Drawing.Point(23, 284)
        Me.RB4o.Name = "RB4o"
        Me.RB4o.Size = New System.Drawing.Size(61, 17)
        Me.RB4o.TabIndex = 12
        Me.RB4o.TabStop = True
        Me.RB4o.Text = "4"" O.D."
        Me.RB4o.UseVisualStyleBackColor = True
        '
        'RB2_5o
        '
        Me.RB2_5o.AutoSize = True
        Me.RB2_5o.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RB2_5o.Location = New System.Drawing.Point(23, 238)
        Me.RB2_5o.Name = "RB2_5o"
        Me.RB2_5o.Size = New System.Drawing.Size(73, 17)
        Me.RB2_5o.TabIndex = 11
        Me.RB2_5o.TabStop = True
        Me.RB2_5o.Text = "2.5 "" O.D."
        Me.RB2_5o.UseVisualStyleBackColor = True
        '
        'RB3o
        '
        Me.RB3o.AutoSize = True
        Me.RB3o.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RB3o.Location = New System.Drawing.Point(23, 261)
        Me.RB3o.Name = "RB3o"
        Me.RB3o.Size = New System.Drawing.Size(61, 17)
        Me.RB3o.TabIndex = 10
        Me.RB3o.TabStop = True
        Me.RB3o.Text = "3"" O.D."
        Me.RB3o.UseVisualStyleBackColor = True
        '
        'RB2o
        '
        Me.RB2o.AutoSize = True
        Me.RB2o.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RB2o.Location = New System.Drawing.Point(23, 215)
        Me.RB2o.Name = "RB2o"
        Me.RB2o.Size = New System.Drawing.Size(64, 17)
        Me.RB2o.TabIndex = 9
        Me.RB2o.TabStop = True
        Me.RB2o.Text = "2 "" O.D."
        Me.RB2o.UseVisualStyleBackColor = True
        '
        'RB1_5o
        '
        Me.RB1_5o.AutoSize = True
        Me.RB1_5o.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RB1_5o.Location = New System.Drawing.Point(23, 192)
        Me.RB1_5o.Name = "RB1_5o"
        Me.RB1_5o.Size = New System.Drawing.Size(70, 17)
        Me.RB1_5o.TabIndex = 8
        Me.RB1_5o.TabStop = True
        Me.RB1_5o.Text = "1,5"" O.D."
        Me.RB1_5o.UseVisualStyleBackColor = True
        '
        'RB150
        '
        Me.RB150.AutoSize = True
        Me.RB150.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RB150.Location = New System.Drawing.Point(23, 169)
        Me.RB150.Name = "RB150"
        Me.RB150.Size = New System.Drawing.Size(62, 17)
        Me.RB150.TabIndex = 7
        Me.RB150.TabStop = True
        Me.RB150.Text = "DN 150"
        Me.RB150.UseVisualStyleBackColor = True
        '
        'RB125
        '
        Me.RB125.AutoSize = True
        Me.RB125.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RB125.Location = New System.Drawing.Point(23, 146)
        Me.RB125.Name = "RB125"
        Me.RB125.Size = New System.Drawing.Size(62, 17)
        Me.RB125.TabIndex = 6
        Me.RB125.TabStop = True
        Me.RB125.Text = "DN 125"
        Me.RB125.UseVisualStyleBackColor = True
        '
        'RB80
        '
        Me.RB80.AutoSize = True
        Me.RB80.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RB80.Location = New System.Drawing.Point(23, 100)
        Me.RB80.Name = "RB80"
        Me.RB80.Size = New System.Drawing.Size(56, 17)
        Me.RB80.TabIndex = 5
        Me.RB80.TabStop = True
        Me.RB80.Text = "DN 80"
        Me.RB80.UseVisualStyleBackColor = True
        '
        'RB100
        '
        Me.RB100.AutoSize = True
        Me.RB100.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RB100.Location = New System.Drawing.Point(23, 123)
        Me.RB100.Name = "RB100"
        Me.RB100.Size = New System.Drawing.Size(62, 17)
        Me.RB100.TabIndex = 4
        Me.RB100.TabStop = True
        Me.RB100.Text = "DN 100"
        Me.RB100.UseVisualStyleBackColor = True
        '
        'RB65
        '
        Me.RB65.AutoSize = True
        Me.RB65.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RB65.Location = New System.Drawing.Point(23, 77)
        Me.RB65.Name = "RB65"
        Me.RB65.Size = New System.Drawing.Size(56, 17)
        Me.RB65.TabIndex = 3
        Me.RB65.TabStop = True
        Me.RB65.Text = "DN 65"
        Me.RB65.UseVisualStyleBackColor = True
        '
        'RB50
        '
        Me.RB50.AutoSize = True
        Me.RB50.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RB50.Location = New System.Drawing.Point(23, 54)
        Me.RB50.Name = "RB50"
        Me.RB50.Size = New System.Drawing.Size(56, 17)
        Me.RB50.TabIndex = 2
        Me.RB50.TabStop = True
        Me.RB50.Text = "DN 50"
        Me.RB50.UseVisualStyleBackColor = True
        '
        'RB40
        '
        Me.RB40.AutoSize = True
        Me.RB40.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RB40.Location = New System.Drawing.Point(23, 31)
        Me.RB40.Name = "RB40"
        Me.RB40.Size = New System.Drawing.Size(56, 17)
        Me.RB40.TabIndex = 1
        Me.RB40.TabStop = True
        Me.RB40.Text = "DN 40"
        Me.RB40.UseVisualStyleBackColor = True
        '
        'RB25
        '
        Me.RB25.AutoSize = True
        Me.RB25.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RB25.Location = New System.Drawing.Point(23, 8)
        Me.RB25.Name = "RB25"
        Me.RB25.Size = New System.Drawing.Size(56, 17)
        Me.RB25.TabIndex = 0
        Me.RB25.TabStop = True
        Me.RB25.Text = "DN 25"
        Me.RB25.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.TextBox4)
        Me.Panel1.Controls.Add(Me.TXTwindows)
        Me.Panel1.Controls.Add(Me.LBLwindows)
        Me.Panel1.Controls.Add(Me.LBLalarm2)
        Me.Panel1.Controls.Add(Me.LBLAlarm)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.TextBox3)
        Me.Panel1.Controls.Add(Me.TextBox2)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.TextBox1)
        Me.Panel1.Controls.Add(Me.LBLtemp)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.LBLtyp)
        Me.Panel1.Controls.Add(Me.TXTMB3)
        Me.Panel1.Controls.Add(Me.TXTMB2)
        Me.Panel1.Controls.Add(Me.TXTMB1)
        Me.Panel1.Controls.Add(Me.TXTOPL2)
        Me.Panel1.Controls.Add(Me.TXTOPL1)
        Me.Panel1.Controls.Add(Me.TXTOPL)
        Me.Panel1.Controls.Add(Me.LBLcal3)
        Me.Panel1.Controls.Add(Me.LBLOPL2)
        Me.Panel1.Controls.Add(Me.LBLcal2)
        Me.Panel1.Controls.Add(Me.LBLcal1)
        Me.Panel1.Controls.Add(Me.LBLOPL1)
        Me.Panel1.Controls.Add(Me.LBLOPL)
        Me.Panel1.Controls.Add(Me.TXTnennweite)
        Me.Panel1.Controls.Add(Me.LBLnennweite)
        Me.Panel1.Controls.Add(Me.TXTanwendung3)
        Me.Panel1.Controls.Add(Me.LBLanwendung3)
        Me.Panel1.Controls.Add(Me.TXTanwendung2)
        Me.Panel1.Controls.Add(Me.LBLanwendung2)
        Me.Panel1.Controls.Add(Me.TXTanwendung)
        Me.Panel1.Controls.Add(Me.LBLanwendung)
        Me.Panel1.Controls.Add(Me.ShapeContainer1)
        Me.Panel1.Location = New System.Drawing.Point(12, 457)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(949, 207)
        Me.Panel1.TabIndex = 18
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.RBCOMBINE)
        Me.Panel2.Controls.Add(Me.RBKALI)
        Me.Panel2.Controls.Add(Me.RBBASIC)
        Me.Panel2.Controls.Add(Me.RBToC)
        Me.Panel2.Location = New System.Drawing.Point(573, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(373, 26)
        Me.Panel2.TabIndex = 75
        '
        'RBCOMBINE
        '
        Me.RBCOMBINE.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RBCOMBINE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RBCOMBINE.Location = New System.Drawing.Point(282, 6)
        Me.RBCOMBINE.Name = "RBCOMBINE"
        Me.RBCOMBINE.Size = New System.Drawing.Size(80, 17)
        Me.RBCOMBINE.TabIndex = 3
        Me.RBCOMBINE.TabStop = True
        Me.RBCOMBINE.Text = "COMBINE"
        Me.RBCOMBINE.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBCOMBINE.UseVisualStyleBackColor = False
        '
        'RBKALI
        '
        Me.RBKALI.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RBKALI.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RBKALI.Location = New System.Drawing.Point(189, 6)
        Me.RBKALI.Name = "RBKALI"
        Me.RBKALI.Size = New System.Drawing.Size(80, 17)
        Me.RBKALI.TabIndex = 2
        Me.RBKALI.TabStop = True
        Me.RBKALI.Text = "CALI"
        Me.RBKALI.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBKALI.UseVisualStyleBackColor = False
        '
        'RBBASIC
        '
        Me.RBBASIC.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RBBASIC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RBBASIC.Location = New System.Drawing.Point(96, 6)
        Me.RBBASIC.Name = "RBBASIC"
        Me.RBBASIC.Size = New System.Drawing.Size(80, 17)
        Me.RBBASIC.TabIndex = 1
        Me.RBBASIC.TabStop = True
        Me.RBBASIC.Text = "BASIC"
        Me.RBBASIC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBBASIC.UseVisualStyleBackColor = False
        '
        'RBToC
        '
        Me.RBToC.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RBToC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RBToC.Location = New System.Drawing.Point(3, 6)
        Me.RBToC.Name = "RBToC"
        Me.RBToC.Size = New System.Drawing.Size(80, 17)
        Me.RBToC.TabIndex = 0
        Me.RBToC.TabStop = True
        Me.RBToC.Text = "TCS"
        Me.RBToC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBToC.UseVisualStyleBackColor = False
        '
        'TextBox4
        '
        Me.TextBox4.BackColor = System.Drawing.Color.White
        Me.TextBox4.Location = New System.Drawing.Point(741, 180)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(195, 20)
        Me.TextBox4.TabIndex = 74
        Me.TextBox4.Text = "Automatically filled"
        Me.TextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TXTwindows
        '
        Me.TXTwindows.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TXTwindows.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TXTwindows.Location = New System.Drawing.Point(639, 105)
        Me.TXTwindows.Name = "TXTwindows"
        Me.TXTwindows.Size = New System.Drawing.Size(91, 20)
        Me.TXTwindows.TabIndex = 73
        Me.TXTwindows.Text = "Borosilicate"
        Me.TXTwindows.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LBLwindows
        '
        Me.LBLwindows.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LBLwindows.Location = New System.Drawing.Point(513, 105)
        Me.LBLwindows.MinimumSize = New System.Drawing.Size(120, 20)
        Me.LBLwindows.Name = "LBLwindows"
        Me.LBLwindows.Size = New System.Drawing.Size(120, 20)
        Me.LBLwindows.TabIndex = 72
        Me.LBLwindows.Text = "Material of windows"
        Me.LBLwindows.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBLalarm2
        '
        Me.LBLalarm2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LBLalarm2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBLalarm2.ForeColor = System.Drawing.Color.Red
        Me.LBLalarm2.Location = New System.Drawing.Point(9, 179)
        Me.LBLalarm2.MinimumSize = New System.Drawing.Size(170, 20)
        Me.LBLalarm2.Name = "LBLalarm2"
        Me.LBLalarm2.Size = New System.Drawing.Size(720, 20)
        Me.LBLalarm2.TabIndex = 71
        Me.LBLalarm2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBLAlarm
        '
        Me.LBLAlarm.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LBLAlarm.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBLAlarm.ForeColor = System.Drawing.Color.Red
        Me.LBLAlarm.Location = New System.Drawing.Point(10, 156)
        Me.LBLAlarm.MinimumSize = New System.Drawing.Size(170, 20)
        Me.LBLAlarm.Name = "LBLAlarm"
        Me.LBLAlarm.Size = New System.Drawing.Size(720, 20)
        Me.LBLAlarm.TabIndex = 70
        Me.LBLAlarm.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(243, 130)
        Me.Label5.MinimumSize = New System.Drawing.Size(0, 20)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(27, 20)
        Me.Label5.TabIndex = 69
        Me.Label5.Text = "mm"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(243, 105)
        Me.Label4.MinimumSize = New System.Drawing.Size(0, 20)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(27, 20)
        Me.Label4.TabIndex = 68
        Me.Label4.Text = "mm"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(243, 80)
        Me.Label3.MinimumSize = New System.Drawing.Size(0, 20)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(27, 20)
        Me.Label3.TabIndex = 67
        Me.Label3.Text = "mm"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.Color.Lime
        Me.TextBox3.Location = New System.Drawing.Point(741, 155)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(195, 20)
        Me.TextBox3.TabIndex = 66
        Me.TextBox3.Text = "Customer input required"
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox2.Location = New System.Drawing.Point(741, 130)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(195, 20)
        Me.TextBox2.TabIndex = 65
        Me.TextBox2.Text = "Customer input possible"
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(703, 80)
        Me.Label2.MinimumSize = New System.Drawing.Size(0, 20)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(27, 20)
        Me.Label2.TabIndex = 64
        Me.Label2.Text = "°C"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.Lime
        Me.TextBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox1.Location = New System.Drawing.Point(639, 80)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(64, 20)
        Me.TextBox1.TabIndex = 63
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LBLtemp
        '
        Me.LBLtemp.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LBLtemp.Location = New System.Drawing.Point(513, 80)
        Me.LBLtemp.MinimumSize = New System.Drawing.Size(120, 20)
        Me.LBLtemp.Name = "LBLtemp"
        Me.LBLtemp.Size = New System.Drawing.Size(120, 20)
        Me.LBLtemp.TabIndex = 62
        Me.LBLtemp.Text = "Operating temperature"
        Me.LBLtemp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Blue
        Me.Label1.Location = New System.Drawing.Point(12, 5)
        Me.Label1.MinimumSize = New System.Drawing.Size(170, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(458, 20)
        Me.Label1.TabIndex = 60
        Me.Label1.Text = "These information should be included in your order"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBLtyp
        '
        Me.LBLtyp.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LBLtyp.Location = New System.Drawing.Point(478, 4)
        Me.LBLtyp.MinimumSize = New System.Drawing.Size(0, 20)
        Me.LBLtyp.Name = "LBLtyp"
        Me.LBLtyp.Size = New System.Drawing.Size(88, 20)
        Me.LBLtyp.TabIndex = 58
        Me.LBLtyp.Text = "RAMS-type"
        Me.LBLtyp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TXTMB3
        '
        Me.TXTMB3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TXTMB3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TXTMB3.Location = New System.Drawing.Point(404, 130)
        Me.TXTMB3.Name = "TXTMB3"
        Me.TXTMB3.Size = New System.Drawing.Size(99, 20)
        Me.TXTMB3.TabIndex = 57
        Me.TXTMB3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TXTMB3.Visible = False
        '
        'TXTMB2
        '
        Me.TXTMB2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TXTMB2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TXTMB2.Location = New System.Drawing.Point(404, 105)
        Me.TXTMB2.Name = "TXTMB2"
        Me.TXTMB2.Size = New System.Drawing.Size(99, 20)
        Me.TXTMB2.TabIndex = 56
        Me.TXTMB2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TXTMB2.Visible = False
        '
        'TXTMB1
        '
        Me.TXTMB1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TXTMB1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TXTMB1.Location = New System.Drawing.Point(404, 80)
        Me.TXTMB1.Name = "TXTMB1"
        Me.TXTMB1.Size = New System.Drawing.Size(99, 20)
        Me.TXTMB1.TabIndex = 55
        Me.TXTMB1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TXTMB1.Visible = False
        '
        'TXTOPL2
        '
        Me.TXTOPL2.BackColor = System.Drawing.Color.White
        Me.TXTOPL2.Location = New System.Drawing.Point(199, 130)
        Me.TXTOPL2.Name = "TXTOPL2"
        Me.TXTOPL2.Size = New System.Drawing.Size(42, 20)
        Me.TXTOPL2.TabIndex = 54
        Me.TXTOPL2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TXTOPL1
        '
        Me.TXTOPL1.BackColor = System.Drawing.Color.White
        Me.TXTOPL1.Location = New System.Drawing.Point(199, 105)
        Me.TXTOPL1.Name = "TXTOPL1"
        Me.TXTOPL1.Size = New System.Drawing.Size(42, 20)
        Me.TXTOPL1.TabIndex = 53
        Me.TXTOPL1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TXTOPL
        '
        Me.TXTOPL.BackColor = System.Drawing.Color.White
        Me.TXTOPL.Location = New System.Drawing.Point(199, 80)
        Me.TXTOPL.Name = "TXTOPL"
        Me.TXTOPL.Size = New System.Drawing.Size(42, 20)
        Me.TXTOPL.TabIndex = 52
        Me.TXTOPL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LBLcal3
        '
        Me.LBLcal3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LBLcal3.Location = New System.Drawing.Point(278, 130)
        Me.LBLcal3.MinimumSize = New System.Drawing.Size(120, 20)
        Me.LBLcal3.Name = "LBLcal3"
        Me.LBLcal3.Size = New System.Drawing.Size(120, 20)
        Me.LBLcal3.TabIndex = 51
        Me.LBLcal3.Text = "Calibration 3"
        Me.LBLcal3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LBLcal3.Visible = False
        '
        'LBLOPL2
        '
        Me.LBLOPL2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LBLOPL2.Location = New System.Drawing.Point(12, 130)
        Me.LBLOPL2.MinimumSize = New System.Drawing.Size(170, 20)
        Me.LBLOPL2.Name = "LBLOPL2"
        Me.LBLOPL2.Size = New System.Drawing.Size(181, 20)
        Me.LBLOPL2.TabIndex = 50
        Me.LBLOPL2.Text = "OPL-Bit at the smaller part of RAMS"
        Me.LBLOPL2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBLcal2
        '
        Me.LBLcal2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LBLcal2.Location = New System.Drawing.Point(278, 105)
        Me.LBLcal2.MinimumSize = New System.Drawing.Size(120, 20)
        Me.LBLcal2.Name = "LBLcal2"
        Me.LBLcal2.Size = New System.Drawing.Size(120, 20)
        Me.LBLcal2.TabIndex = 49
        Me.LBLcal2.Text = "Calibration 2"
        Me.LBLcal2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LBLcal2.Visible = False
        '
        'LBLcal1
        '
        Me.LBLcal1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LBLcal1.Location = New System.Drawing.Point(278, 80)
        Me.LBLcal1.MinimumSize = New System.Drawing.Size(120, 20)
        Me.LBLcal1.Name = "LBLcal1"
        Me.LBLcal1.Size = New System.Drawing.Size(120, 20)
        Me.LBLcal1.TabIndex = 48
        Me.LBLcal1.Text = "Calibration 1"
        Me.LBLcal1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LBLcal1.Visible = False
        '
        'LBLOPL1
        '
        Me.LBLOPL1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LBLOPL1.Location = New System.Drawing.Point(12, 105)
        Me.LBLOPL1.MinimumSize = New System.Drawing.Size(170, 20)
        Me.LBLOPL1.Name = "LBLOPL1"
        Me.LBLOPL1.Size = New System.Drawing.Size(181, 20)
        Me.LBLOPL1.TabIndex = 47
        Me.LBLOPL1.Text = "OPL-Bit at the bigger part of RAMS"
        Me.LBLOPL1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBLOPL
        '
        Me.LBLOPL.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LBLOPL.Location = New System.Drawing.Point(12, 80)
        Me.LBLOPL.MinimumSize = New System.Drawing.Size(170, 20)
        Me.LBLOPL.Name = "LBLOPL"
        Me.LBLOPL.Size = New System.Drawing.Size(181, 20)
        Me.LBLOPL.TabIndex = 46
        Me.LBLOPL.Text = "OPL"
        Me.LBLOPL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TXTnennweite
        '
        Me.TXTnennweite.Location = New System.Drawing.Point(711, 53)
        Me.TXTnennweite.Name = "TXTnennweite"
        Me.TXTnennweite.Size = New System.Drawing.Size(225, 20)
        Me.TXTnennweite.TabIndex = 45
        Me.TXTnennweite.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LBLnennweite
        '
        Me.LBLnennweite.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LBLnennweite.Location = New System.Drawing.Point(711, 31)
        Me.LBLnennweite.MinimumSize = New System.Drawing.Size(170, 20)
        Me.LBLnennweite.Name = "LBLnennweite"
        Me.LBLnennweite.Size = New System.Drawing.Size(225, 20)
        Me.LBLnennweite.TabIndex = 44
        Me.LBLnennweite.Text = "pipe diameter"
        Me.LBLnennweite.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TXTanwendung3
        '
        Me.TXTanwendung3.Location = New System.Drawing.Point(478, 53)
        Me.TXTanwendung3.Name = "TXTanwendung3"
        Me.TXTanwendung3.Size = New System.Drawing.Size(225, 20)
        Me.TXTanwendung3.TabIndex = 43
        Me.TXTanwendung3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TXTanwendung3.Visible = False
        '
        'LBLanwendung3
        '
        Me.LBLanwendung3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LBLanwendung3.Location = New System.Drawing.Point(478, 31)
        Me.LBLanwendung3.MinimumSize = New System.Drawing.Size(170, 20)
        Me.LBLanwendung3.Name = "LBLanwendung3"
        Me.LBLanwendung3.Size = New System.Drawing.Size(225, 20)
        Me.LBLanwendung3.TabIndex = 42
        Me.LBLanwendung3.Text = "Details"
        Me.LBLanwendung3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LBLanwendung3.Visible = False
        '
        'TXTanwendung2
        '
        Me.TXTanwendung2.Location = New System.Drawing.Point(245, 53)
        Me.TXTanwendung2.Name = "TXTanwendung2"
        Me.TXTanwendung2.Size = New System.Drawing.Size(225, 20)
        Me.TXTanwendung2.TabIndex = 41
        Me.TXTanwendung2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TXTanwendung2.Visible = False
        '
        'LBLanwendung2
        '
        Me.LBLanwendung2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LBLanwendung2.Location = New System.Drawing.Point(245, 31)
        Me.LBLanwendung2.MinimumSize = New System.Drawing.Size(170, 20)
        Me.LBLanwendung2.Name = "LBLanwendung2"
        Me.LBLanwendung2.Size = New System.Drawing.Size(225, 20)
        Me.LBLanwendung2.TabIndex = 40
        Me.LBLanwendung2.Text = "depending on"
        Me.LBLanwendung2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LBLanwendung2.Visible = False
        '
        'TXTanwendung
        '
        Me.TXTanwendung.Location = New System.Drawing.Point(12, 53)
        Me.TXTanwendung.Name = "TXTanwendung"
        Me.TXTanwendung.Size = New System.Drawing.Size(225, 20)
        Me.TXTanwendung.TabIndex = 39
        Me.TXTanwendung.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LBLanwendung
        '
        Me.LBLanwendung.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LBLanwendung.Location = New System.Drawing.Point(12, 31)
        Me.LBLanwendung.MinimumSize = New System.Drawing.Size(170, 20)
        Me.LBLanwendung.Name = "LBLanwendung"
        Me.LBLanwendung.Size = New System.Drawing.Size(225, 20)
        Me.LBLanwendung.TabIndex = 38
        Me.LBLanwendung.Text = "Application"
        Me.LBLanwendung.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape12, Me.LineShape11, Me.LineShape10, Me.LineShape9, Me.LineShape8, Me.LineShape7, Me.LineShape6, Me.LineShape5, Me.LineShape4, Me.LineShape3, Me.LineShape2, Me.LineShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(945, 203)
        Me.ShapeContainer1.TabIndex = 61
        Me.ShapeContainer1.TabStop = False
        '
        'LineShape12
        '
        Me.LineShape12.BorderColor = System.Drawing.Color.Blue
        Me.LineShape12.BorderWidth = 2
        Me.LineShape12.Name = "LineShape12"
        Me.LineShape12.X1 = -1
        Me.LineShape12.X2 = 736
        Me.LineShape12.Y1 = 152
        Me.LineShape12.Y2 = 152
        '
        'LineShape11
        '
        Me.LineShape11.BorderColor = System.Drawing.Color.Blue
        Me.LineShape11.BorderWidth = 2
        Me.LineShape11.Name = "LineShape11"
        Me.LineShape11.X1 = 735
        Me.LineShape11.X2 = 735
        Me.LineShape11.Y1 = 76
        Me.LineShape11.Y2 = 203
        '
        'LineShape10
        '
        Me.LineShape10.BorderColor = System.Drawing.Color.Blue
        Me.LineShape10.BorderWidth = 2
        Me.LineShape10.Name = "LineShape10"
        Me.LineShape10.X1 = 508
        Me.LineShape10.X2 = 508
        Me.LineShape10.Y1 = 76
        Me.LineShape10.Y2 = 151
        '
        'LineShape9
        '
        Me.LineShape9.BorderColor = System.Drawing.Color.Blue
        Me.LineShape9.BorderWidth = 2
        Me.LineShape9.Name = "LineShape9"
        Me.LineShape9.X1 = 272
        Me.LineShape9.X2 = 272
        Me.LineShape9.Y1 = 76
        Me.LineShape9.Y2 = 151
        '
        'LineShape8
        '
        Me.LineShape8.BorderColor = System.Drawing.Color.Blue
        Me.LineShape8.BorderWidth = 2
        Me.LineShape8.Name = "LineShape8"
        Me.LineShape8.X1 = 240
        Me.LineShape8.X2 = 240
        Me.LineShape8.Y1 = 29
        Me.LineShape8.Y2 = 76
        '
        'LineShape7
        '
        Me.LineShape7.BorderColor = System.Drawing.Color.Blue
        Me.LineShape7.BorderWidth = 2
        Me.LineShape7.Name = "LineShape7"
        Me.LineShape7.X1 = -1
        Me.LineShape7.X2 = 736
        Me.LineShape7.Y1 = 127
        Me.LineShape7.Y2 = 127
        '
        'LineShape6
        '
        Me.LineShape6.BorderColor = System.Drawing.Color.Blue
        Me.LineShape6.BorderWidth = 2
        Me.LineShape6.Name = "LineShape6"
        Me.LineShape6.X1 = -1
        Me.LineShape6.X2 = 944
        Me.LineShape6.Y1 = 102
        Me.LineShape6.Y2 = 102
        '
        'LineShape5
        '
        Me.LineShape5.BorderColor = System.Drawing.Color.Blue
        Me.LineShape5.BorderWidth = 2
        Me.LineShape5.Name = "LineShape5"
        Me.LineShape5.X1 = 473
        Me.LineShape5.X2 = 473
        Me.LineShape5.Y1 = -1
        Me.LineShape5.Y2 = 76
        '
        'LineShape4
        '
        Me.LineShape4.BorderColor = System.Drawing.Color.Blue
        Me.LineShape4.BorderWidth = 2
        Me.LineShape4.Name = "LineShape4"
        Me.LineShape4.X1 = 706
        Me.LineShape4.X2 = 706
        Me.LineShape4.Y1 = 29
        Me.LineShape4.Y2 = 76
        '
        'LineShape3
        '
        Me.LineShape3.BorderColor = System.Drawing.Color.Blue
        Me.LineShape3.BorderWidth = 2
        Me.LineShape3.Name = "LineShape3"
        Me.LineShape3.X1 = -1
        Me.LineShape3.X2 = 945
        Me.LineShape3.Y1 = 76
        Me.LineShape3.Y2 = 76
        '
        'LineShape2
        '
        Me.LineShape2.BorderColor = System.Drawing.Color.Blue
        Me.LineShape2.BorderWidth = 2
        Me.LineShape2.Name = "LineShape2"
        Me.LineShape2.X1 = 0
        Me.LineShape2.X2 = 946
        Me.LineShape2.Y1 = 28
        Me.LineShape2.Y2 = 28
        '
        'LineShape1
        '
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 945
        Me.LineShape1.X2 = 1020
        Me.LineShape1.Y1 = 28
        Me.LineShape1.Y2 = 51
        '
        'BTNready
        '
        Me.BTNready.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BTNready.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BTNready.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTNready.Location = New System.Drawing.Point(145, 376)
        Me.BTNready.Name = "BTNready"
        Me.BTNready.Size = New System.Drawing.Size(101, 34)
        Me.BTNready.TabIndex = 19
        Me.BTNready.Text = "Continue"
        Me.BTNready.UseVisualStyleBackColor = False
        Me.BTNready.Visible = False
        '
        'BTNprint
        '
        Me.BTNprint.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BTNprint.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BTNprint.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTNprint.Location = New System.Drawing.Point(21, 415)
        Me.BTNprint.Name = "BTNprint"
        Me.BTNprint.Size = New System.Drawing.Size(101, 34)
        Me.BTNprint.TabIndex = 20
        Me.BTNprint.Text = "Print"
        Me.BTNprint.UseVisualStyleBackColor = False
        Me.BTNprint.Visible = False
        '
        'M1
        '
        Me.M1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Mmenu})
        Me.M1.Location = New System.Drawing.Point(0, 0)
        Me.M1.Name = "M1"
        Me.M1.Size = New System.Drawing.Size(972, 24)
        Me.M1.TabIndex = 21
        Me.M1.Text = "Menue"
        '
        'Mmenu
        '
        Me.Mmenu.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Mmenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Mlang, Me.Mend})
        Me.Mmenu.Name = "Mmenu"
        Me.Mmenu.Size = New System.Drawing.Size(51, 20)
        Me.Mmenu.Text = "Menue"
        '
        'Mlang
        '
        Me.Mlang.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Men, Me.Mde})
        Me.Mlang.Name = "Mlang"
        Me.Mlang.Size = New System.Drawing.Size(164, 22)
        Me.Mlang.Text = "Select Language"
        '
        'Men
        '
        Me.Men.Image = CType(resources.GetObject("Men.Image"), System.Drawing.Image)
        Me.Men.Name = "Men"
        Me.Men.Size = New System.Drawing.Size(122, 22)
        Me.Men.Text = "English"
        '
        'Mde
        '
        Me.Mde.Image = CType(resources.GetObject("Mde.Image"), System.Drawing.Image)
        Me.Mde.Name = "Mde"
        Me.Mde.Size = New System.Drawing.Size(122, 22)
        Me.Mde.Text = "German"
        '
        'Mend
        '
        Me.Mend.Name = "Mend"
        Me.Mend.Size = New System.Drawing.Size(164, 22)
        Me.Mend.Text = "End program"
        '
        'Btnend
        '
        Me.Btnend.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Btnend.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btnend.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btnend.Location = New System.Drawing.Point(145, 415)
        Me.Btnend.Name = "Btnend"
        Me.Btnend.Size = New System.Drawing.Size(101, 34)
        Me.Btnend.TabIndex = 22
        Me.Btnend.Text = "End program"
        Me.Btnend.UseVisualStyleBackColor = False
        Me.Btnend.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.MT
        Me.PictureBox1.Location = New System.Drawing.Point(-314, 250)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(195, 158)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 23
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.MT
        Me.PictureBox2.Location = New System.Drawing.Point(442, 372)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(226, 110)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 23
        Me.PictureBox2.TabStop = False
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(741, 106)
        Me.Label6.MinimumSize = New System.Drawing.Size(120, 20)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(195, 20)
        Me.Label6.TabIndex = 76
        Me.Label6.Text = "Explanation"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnreset
        '
        Me.btnreset.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnreset.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnreset.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnreset.Location = New System.Drawing.Point(21, 376)
        Me.btnreset.Name = "btnreset"
        Me.btnreset.Size = New System.Drawing.Size(101, 34)
        Me.btnreset.TabIndex = 24
        Me.btnreset.Text = "Reset"
        Me.btnreset.UseVisualStyleBackColor = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(972, 666)
        Me.Controls.Add(Me.btnreset)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.Btnend)
        Me.Controls.Add(Me.BTNprint)
        Me.Controls.Add(Me.BTNready)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.LBLdn)
        Me.Controls.Add(Me.Pdn)
        Me.Controls.Add(Me.LBLfreshwater)
        Me.Controls.Add(Me.Pfreshwater)
        Me.Controls.Add(Me.LBLtrub)
        Me.Controls.Add(Me.Ptrub)
        Me.Controls.Add(Me.LBLfarbe)
        Me.Controls.Add(Me.LBLwas)
        Me.Controls.Add(Me.LBLnach)
        Me.Controls.Add(Me.LBLanw)
        Me.Controls.Add(Me.Pfarbe)
        Me.Controls.Add(Me.PPhasen)
        Me.Controls.Add(Me.Pnach)
        Me.Controls.Add(Me.Panw)
        Me.Controls.Add(Me.M1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.M1
        Me.Name = "Form1"
        Me.Text = "RAMS measuring point configuration"
        Me.Panw.ResumeLayout(False)
        Me.Panw.PerformLayout()
        Me.Pnach.ResumeLayout(False)
        Me.Pnach.PerformLayout()
        Me.PPhasen.ResumeLayout(False)
        Me.PPhasen.PerformLayout()
        Me.Pfarbe.ResumeLayout(False)
        Me.Pfarbe.PerformLayout()
        Me.Ptrub.ResumeLayout(False)
        Me.Ptrub.PerformLayout()
        Me.Pfreshwater.ResumeLayout(False)
        Me.Pfreshwater.PerformLayout()
        Me.Pdn.ResumeLayout(False)
        Me.Pdn.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.M1.ResumeLayout(False)
        Me.M1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class

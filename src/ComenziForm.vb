Option Strict Off
Option Explicit On


Partial Public Class Comenzi
    Inherits System.Windows.Forms.Form

#Region "Metode ale formei"

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Comenzi))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.nPERS = New System.Windows.Forms.Button
        Me.refreshprogress = New System.Windows.Forms.ProgressBar
        Me.PictureBox15 = New System.Windows.Forms.PictureBox
        Me.Crefresh = New System.Windows.Forms.PictureBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Utilizator = New System.Windows.Forms.Label
        Me.PinBox = New System.Windows.Forms.TextBox
        Me._1 = New System.Windows.Forms.Button
        Me._2 = New System.Windows.Forms.Button
        Me._3 = New System.Windows.Forms.Button
        Me._6 = New System.Windows.Forms.Button
        Me._5 = New System.Windows.Forms.Button
        Me._4 = New System.Windows.Forms.Button
        Me._9 = New System.Windows.Forms.Button
        Me._8 = New System.Windows.Forms.Button
        Me._7 = New System.Windows.Forms.Button
        Me._C = New System.Windows.Forms.Button
        Me._PONT = New System.Windows.Forms.Button
        Me._0 = New System.Windows.Forms.Button
        Me.OK = New System.Windows.Forms.Button
        Me.actComanda = New System.Windows.Forms.ListView
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.sendBtn = New System.Windows.Forms.PictureBox
        Me.deleteBtn = New System.Windows.Forms.PictureBox
        Me.SelectPers = New System.Windows.Forms.PictureBox
        Me.PictureBox7 = New System.Windows.Forms.PictureBox
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.SelPersTotal = New System.Windows.Forms.Label
        Me.nMASA = New System.Windows.Forms.Label
        Me.nZONA = New System.Windows.Forms.Label
        Me.PictureBox13 = New System.Windows.Forms.PictureBox
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.backBtn = New System.Windows.Forms.PictureBox
        Me.PCRight = New System.Windows.Forms.PictureBox
        Me.PCLeft = New System.Windows.Forms.PictureBox
        Me.sb3 = New System.Windows.Forms.Button
        Me.sb10 = New System.Windows.Forms.Button
        Me.sb6 = New System.Windows.Forms.Button
        Me.sb2 = New System.Windows.Forms.Button
        Me.sb8 = New System.Windows.Forms.Button
        Me.sb9 = New System.Windows.Forms.Button
        Me.sb5 = New System.Windows.Forms.Button
        Me.sb1 = New System.Windows.Forms.Button
        Me.sb4 = New System.Windows.Forms.Button
        Me.sb11 = New System.Windows.Forms.Button
        Me.sb12 = New System.Windows.Forms.Button
        Me.sb7 = New System.Windows.Forms.Button
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.b12 = New System.Windows.Forms.Button
        Me.b8 = New System.Windows.Forms.Button
        Me.b4 = New System.Windows.Forms.Button
        Me.b11 = New System.Windows.Forms.Button
        Me.b7 = New System.Windows.Forms.Button
        Me.b3 = New System.Windows.Forms.Button
        Me.b10 = New System.Windows.Forms.Button
        Me.b6 = New System.Windows.Forms.Button
        Me.b2 = New System.Windows.Forms.Button
        Me.b9 = New System.Windows.Forms.Button
        Me.b5 = New System.Windows.Forms.Button
        Me.b1 = New System.Windows.Forms.Button
        Me.CRight = New System.Windows.Forms.PictureBox
        Me.CLeft = New System.Windows.Forms.PictureBox
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.Ping = New System.Windows.Forms.Timer(Me.components)
        Me.PingIcon = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.txtCantitate = New System.Windows.Forms.TextBox
        Me.minus = New System.Windows.Forms.Button
        Me._procesat = New System.Windows.Forms.PictureBox
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Crefresh, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.sendBtn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deleteBtn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SelectPers, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5.SuspendLayout()
        CType(Me.backBtn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PCRight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PCLeft, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        CType(Me.CRight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CLeft, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel6.SuspendLayout()
        CType(Me._procesat, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.nPERS)
        Me.Panel1.Controls.Add(Me.refreshprogress)
        Me.Panel1.Controls.Add(Me.PictureBox15)
        Me.Panel1.Controls.Add(Me.Crefresh)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Controls.Add(Me.Utilizator)
        Me.Panel1.Controls.Add(Me.PinBox)
        Me.Panel1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1.Location = New System.Drawing.Point(248, 544)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(544, 48)
        Me.Panel1.TabIndex = 0
        '
        'nPERS
        '
        Me.nPERS.BackColor = System.Drawing.SystemColors.Desktop
        Me.nPERS.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nPERS.Location = New System.Drawing.Point(8, 8)
        Me.nPERS.Name = "nPERS"
        Me.nPERS.Size = New System.Drawing.Size(72, 32)
        Me.nPERS.TabIndex = 7
        Me.nPERS.Text = "nPERS"
        Me.nPERS.UseVisualStyleBackColor = False
        '
        'refreshprogress
        '
        Me.refreshprogress.Location = New System.Drawing.Point(296, 8)
        Me.refreshprogress.Name = "refreshprogress"
        Me.refreshprogress.Size = New System.Drawing.Size(128, 32)
        Me.refreshprogress.TabIndex = 5
        Me.refreshprogress.Visible = False
        '
        'PictureBox15
        '
        Me.PictureBox15.Image = CType(resources.GetObject("PictureBox15.Image"), System.Drawing.Image)
        Me.PictureBox15.Location = New System.Drawing.Point(440, 8)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox15.TabIndex = 4
        Me.PictureBox15.TabStop = False
        '
        'Crefresh
        '
        Me.Crefresh.Image = CType(resources.GetObject("Crefresh.Image"), System.Drawing.Image)
        Me.Crefresh.Location = New System.Drawing.Point(88, 8)
        Me.Crefresh.Name = "Crefresh"
        Me.Crefresh.Size = New System.Drawing.Size(32, 32)
        Me.Crefresh.TabIndex = 3
        Me.Crefresh.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(480, 8)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'Utilizator
        '
        Me.Utilizator.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Utilizator.ForeColor = System.Drawing.Color.DarkGreen
        Me.Utilizator.Location = New System.Drawing.Point(128, 16)
        Me.Utilizator.Name = "Utilizator"
        Me.Utilizator.Size = New System.Drawing.Size(160, 24)
        Me.Utilizator.TabIndex = 6
        Me.Utilizator.Text = "Utilizator :"
        '
        'PinBox
        '
        Me.PinBox.Location = New System.Drawing.Point(136, 16)
        Me.PinBox.Name = "PinBox"
        Me.PinBox.Size = New System.Drawing.Size(128, 20)
        Me.PinBox.TabIndex = 15
        Me.PinBox.Text = "TextBox1"
        '
        '_1
        '
        Me._1.BackColor = System.Drawing.SystemColors.Control
        Me._1.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._1.Location = New System.Drawing.Point(8, 388)
        Me._1.Name = "_1"
        Me._1.Size = New System.Drawing.Size(71, 35)
        Me._1.TabIndex = 1
        Me._1.Text = "1"
        Me._1.UseVisualStyleBackColor = False
        '
        '_2
        '
        Me._2.BackColor = System.Drawing.SystemColors.Control
        Me._2.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._2.ForeColor = System.Drawing.SystemColors.ControlText
        Me._2.Location = New System.Drawing.Point(88, 388)
        Me._2.Name = "_2"
        Me._2.Size = New System.Drawing.Size(71, 35)
        Me._2.TabIndex = 2
        Me._2.Text = "2"
        Me._2.UseVisualStyleBackColor = False
        '
        '_3
        '
        Me._3.BackColor = System.Drawing.SystemColors.Control
        Me._3.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._3.ForeColor = System.Drawing.SystemColors.ControlText
        Me._3.Location = New System.Drawing.Point(168, 388)
        Me._3.Name = "_3"
        Me._3.Size = New System.Drawing.Size(71, 35)
        Me._3.TabIndex = 3
        Me._3.Text = "3"
        Me._3.UseVisualStyleBackColor = False
        '
        '_6
        '
        Me._6.BackColor = System.Drawing.SystemColors.Control
        Me._6.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._6.ForeColor = System.Drawing.SystemColors.ControlText
        Me._6.Location = New System.Drawing.Point(168, 429)
        Me._6.Name = "_6"
        Me._6.Size = New System.Drawing.Size(71, 35)
        Me._6.TabIndex = 6
        Me._6.Text = "6"
        Me._6.UseVisualStyleBackColor = False
        '
        '_5
        '
        Me._5.BackColor = System.Drawing.SystemColors.Control
        Me._5.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._5.ForeColor = System.Drawing.SystemColors.ControlText
        Me._5.Location = New System.Drawing.Point(88, 429)
        Me._5.Name = "_5"
        Me._5.Size = New System.Drawing.Size(71, 35)
        Me._5.TabIndex = 5
        Me._5.Text = "5"
        Me._5.UseVisualStyleBackColor = False
        '
        '_4
        '
        Me._4.BackColor = System.Drawing.SystemColors.Control
        Me._4.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._4.ForeColor = System.Drawing.SystemColors.ControlText
        Me._4.Location = New System.Drawing.Point(8, 429)
        Me._4.Name = "_4"
        Me._4.Size = New System.Drawing.Size(71, 35)
        Me._4.TabIndex = 4
        Me._4.Text = "4"
        Me._4.UseVisualStyleBackColor = False
        '
        '_9
        '
        Me._9.BackColor = System.Drawing.SystemColors.Control
        Me._9.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._9.ForeColor = System.Drawing.SystemColors.ControlText
        Me._9.Location = New System.Drawing.Point(168, 470)
        Me._9.Name = "_9"
        Me._9.Size = New System.Drawing.Size(71, 35)
        Me._9.TabIndex = 9
        Me._9.Text = "9"
        Me._9.UseVisualStyleBackColor = False
        '
        '_8
        '
        Me._8.BackColor = System.Drawing.SystemColors.Control
        Me._8.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._8.ForeColor = System.Drawing.SystemColors.ControlText
        Me._8.Location = New System.Drawing.Point(88, 470)
        Me._8.Name = "_8"
        Me._8.Size = New System.Drawing.Size(71, 35)
        Me._8.TabIndex = 8
        Me._8.Text = "8"
        Me._8.UseVisualStyleBackColor = False
        '
        '_7
        '
        Me._7.BackColor = System.Drawing.SystemColors.Control
        Me._7.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._7.ForeColor = System.Drawing.SystemColors.ControlText
        Me._7.Location = New System.Drawing.Point(8, 470)
        Me._7.Name = "_7"
        Me._7.Size = New System.Drawing.Size(71, 35)
        Me._7.TabIndex = 7
        Me._7.Text = "7"
        Me._7.UseVisualStyleBackColor = False
        '
        '_C
        '
        Me._C.BackColor = System.Drawing.SystemColors.Control
        Me._C.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._C.ForeColor = System.Drawing.SystemColors.ControlText
        Me._C.Location = New System.Drawing.Point(8, 554)
        Me._C.Name = "_C"
        Me._C.Size = New System.Drawing.Size(71, 35)
        Me._C.TabIndex = 12
        Me._C.Text = "C"
        Me._C.UseVisualStyleBackColor = False
        '
        '_PONT
        '
        Me._PONT.BackColor = System.Drawing.SystemColors.Control
        Me._PONT.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._PONT.ForeColor = System.Drawing.SystemColors.ControlText
        Me._PONT.Location = New System.Drawing.Point(88, 511)
        Me._PONT.Name = "_PONT"
        Me._PONT.Size = New System.Drawing.Size(71, 35)
        Me._PONT.TabIndex = 11
        Me._PONT.Text = "."
        Me._PONT.UseVisualStyleBackColor = False
        '
        '_0
        '
        Me._0.BackColor = System.Drawing.SystemColors.Control
        Me._0.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._0.Location = New System.Drawing.Point(8, 511)
        Me._0.Name = "_0"
        Me._0.Size = New System.Drawing.Size(71, 35)
        Me._0.TabIndex = 10
        Me._0.Text = "0"
        Me._0.UseVisualStyleBackColor = False
        '
        'OK
        '
        Me.OK.BackColor = System.Drawing.SystemColors.Control
        Me.OK.Enabled = False
        Me.OK.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OK.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OK.Location = New System.Drawing.Point(88, 554)
        Me.OK.Name = "OK"
        Me.OK.Size = New System.Drawing.Size(151, 35)
        Me.OK.TabIndex = 13
        Me.OK.Text = "OK"
        Me.OK.UseVisualStyleBackColor = False
        '
        'actComanda
        '
        Me.actComanda.BackColor = System.Drawing.Color.Gold
        Me.actComanda.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.actComanda.FullRowSelect = True
        Me.actComanda.Location = New System.Drawing.Point(0, 0)
        Me.actComanda.MultiSelect = False
        Me.actComanda.Name = "actComanda"
        Me.actComanda.Size = New System.Drawing.Size(232, 288)
        Me.actComanda.TabIndex = 14
        Me.actComanda.UseCompatibleStateImageBehavior = False
        Me.actComanda.View = System.Windows.Forms.View.Details
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Panel2.Controls.Add(Me.sendBtn)
        Me.Panel2.Controls.Add(Me.deleteBtn)
        Me.Panel2.Controls.Add(Me.SelectPers)
        Me.Panel2.Controls.Add(Me._procesat)
        Me.Panel2.Controls.Add(Me.PictureBox7)
        Me.Panel2.Location = New System.Drawing.Point(8, 304)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(232, 44)
        Me.Panel2.TabIndex = 15
        '
        'sendBtn
        '
        Me.sendBtn.Image = CType(resources.GetObject("sendBtn.Image"), System.Drawing.Image)
        Me.sendBtn.Location = New System.Drawing.Point(100, 8)
        Me.sendBtn.Name = "sendBtn"
        Me.sendBtn.Size = New System.Drawing.Size(32, 32)
        Me.sendBtn.TabIndex = 38
        Me.sendBtn.TabStop = False
        '
        'deleteBtn
        '
        Me.deleteBtn.Image = CType(resources.GetObject("deleteBtn.Image"), System.Drawing.Image)
        Me.deleteBtn.Location = New System.Drawing.Point(146, 8)
        Me.deleteBtn.Name = "deleteBtn"
        Me.deleteBtn.Size = New System.Drawing.Size(32, 32)
        Me.deleteBtn.TabIndex = 37
        Me.deleteBtn.TabStop = False
        '
        'SelectPers
        '
        Me.SelectPers.Image = CType(resources.GetObject("SelectPers.Image"), System.Drawing.Image)
        Me.SelectPers.Location = New System.Drawing.Point(54, 8)
        Me.SelectPers.Name = "SelectPers"
        Me.SelectPers.Size = New System.Drawing.Size(32, 32)
        Me.SelectPers.TabIndex = 36
        Me.SelectPers.TabStop = False
        '
        'PictureBox7
        '
        Me.PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), System.Drawing.Image)
        Me.PictureBox7.Location = New System.Drawing.Point(8, 8)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox7.TabIndex = 34
        Me.PictureBox7.TabStop = False
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel3.Controls.Add(Me.SelPersTotal)
        Me.Panel3.Controls.Add(Me.nMASA)
        Me.Panel3.Controls.Add(Me.nZONA)
        Me.Panel3.Controls.Add(Me.PictureBox13)
        Me.Panel3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel3.Location = New System.Drawing.Point(248, 8)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(544, 48)
        Me.Panel3.TabIndex = 16
        '
        'SelPersTotal
        '
        Me.SelPersTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelPersTotal.ForeColor = System.Drawing.Color.Blue
        Me.SelPersTotal.Location = New System.Drawing.Point(384, 16)
        Me.SelPersTotal.Name = "SelPersTotal"
        Me.SelPersTotal.Size = New System.Drawing.Size(152, 24)
        Me.SelPersTotal.TabIndex = 5
        Me.SelPersTotal.Text = "Pers."
        '
        'nMASA
        '
        Me.nMASA.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.nMASA.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nMASA.ForeColor = System.Drawing.Color.Red
        Me.nMASA.Location = New System.Drawing.Point(224, 16)
        Me.nMASA.Name = "nMASA"
        Me.nMASA.Size = New System.Drawing.Size(144, 24)
        Me.nMASA.TabIndex = 4
        Me.nMASA.Text = "Masa : MASA 1"
        '
        'nZONA
        '
        Me.nZONA.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.nZONA.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nZONA.ForeColor = System.Drawing.Color.DarkGreen
        Me.nZONA.Location = New System.Drawing.Point(48, 16)
        Me.nZONA.Name = "nZONA"
        Me.nZONA.Size = New System.Drawing.Size(168, 24)
        Me.nZONA.TabIndex = 3
        Me.nZONA.Text = "Zona : TERASA"
        '
        'PictureBox13
        '
        Me.PictureBox13.Image = CType(resources.GetObject("PictureBox13.Image"), System.Drawing.Image)
        Me.PictureBox13.Location = New System.Drawing.Point(8, 8)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox13.TabIndex = 2
        Me.PictureBox13.TabStop = False
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.DarkOrange
        Me.Panel5.Controls.Add(Me.backBtn)
        Me.Panel5.Controls.Add(Me.PCRight)
        Me.Panel5.Controls.Add(Me.PCLeft)
        Me.Panel5.Controls.Add(Me.sb3)
        Me.Panel5.Controls.Add(Me.sb10)
        Me.Panel5.Controls.Add(Me.sb6)
        Me.Panel5.Controls.Add(Me.sb2)
        Me.Panel5.Controls.Add(Me.sb8)
        Me.Panel5.Controls.Add(Me.sb9)
        Me.Panel5.Controls.Add(Me.sb5)
        Me.Panel5.Controls.Add(Me.sb1)
        Me.Panel5.Controls.Add(Me.sb4)
        Me.Panel5.Controls.Add(Me.sb11)
        Me.Panel5.Controls.Add(Me.sb12)
        Me.Panel5.Controls.Add(Me.sb7)
        Me.Panel5.Location = New System.Drawing.Point(248, 304)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(544, 232)
        Me.Panel5.TabIndex = 18
        '
        'backBtn
        '
        Me.backBtn.Image = CType(resources.GetObject("backBtn.Image"), System.Drawing.Image)
        Me.backBtn.Location = New System.Drawing.Point(504, 16)
        Me.backBtn.Name = "backBtn"
        Me.backBtn.Size = New System.Drawing.Size(32, 32)
        Me.backBtn.TabIndex = 35
        Me.backBtn.TabStop = False
        '
        'PCRight
        '
        Me.PCRight.Image = CType(resources.GetObject("PCRight.Image"), System.Drawing.Image)
        Me.PCRight.Location = New System.Drawing.Point(504, 56)
        Me.PCRight.Name = "PCRight"
        Me.PCRight.Size = New System.Drawing.Size(32, 32)
        Me.PCRight.TabIndex = 34
        Me.PCRight.TabStop = False
        '
        'PCLeft
        '
        Me.PCLeft.Image = CType(resources.GetObject("PCLeft.Image"), System.Drawing.Image)
        Me.PCLeft.Location = New System.Drawing.Point(504, 96)
        Me.PCLeft.Name = "PCLeft"
        Me.PCLeft.Size = New System.Drawing.Size(32, 32)
        Me.PCLeft.TabIndex = 33
        Me.PCLeft.TabStop = False
        '
        'sb3
        '
        Me.sb3.BackColor = System.Drawing.SystemColors.ControlText
        Me.sb3.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sb3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.sb3.Location = New System.Drawing.Point(8, 120)
        Me.sb3.Name = "sb3"
        Me.sb3.Size = New System.Drawing.Size(160, 48)
        Me.sb3.TabIndex = 51
        Me.sb3.UseVisualStyleBackColor = False
        '
        'sb10
        '
        Me.sb10.BackColor = System.Drawing.SystemColors.ControlText
        Me.sb10.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sb10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.sb10.Location = New System.Drawing.Point(336, 64)
        Me.sb10.Name = "sb10"
        Me.sb10.Size = New System.Drawing.Size(152, 48)
        Me.sb10.TabIndex = 50
        Me.sb10.UseVisualStyleBackColor = False
        '
        'sb6
        '
        Me.sb6.BackColor = System.Drawing.SystemColors.ControlText
        Me.sb6.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sb6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.sb6.Location = New System.Drawing.Point(176, 64)
        Me.sb6.Name = "sb6"
        Me.sb6.Size = New System.Drawing.Size(152, 48)
        Me.sb6.TabIndex = 49
        Me.sb6.UseVisualStyleBackColor = False
        '
        'sb2
        '
        Me.sb2.BackColor = System.Drawing.SystemColors.ControlText
        Me.sb2.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sb2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.sb2.Location = New System.Drawing.Point(8, 64)
        Me.sb2.Name = "sb2"
        Me.sb2.Size = New System.Drawing.Size(160, 48)
        Me.sb2.TabIndex = 48
        Me.sb2.UseVisualStyleBackColor = False
        '
        'sb8
        '
        Me.sb8.BackColor = System.Drawing.SystemColors.ControlText
        Me.sb8.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sb8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.sb8.Location = New System.Drawing.Point(176, 176)
        Me.sb8.Name = "sb8"
        Me.sb8.Size = New System.Drawing.Size(152, 48)
        Me.sb8.TabIndex = 55
        Me.sb8.Tag = ""
        Me.sb8.UseVisualStyleBackColor = False
        '
        'sb9
        '
        Me.sb9.BackColor = System.Drawing.SystemColors.ControlText
        Me.sb9.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sb9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.sb9.Location = New System.Drawing.Point(336, 8)
        Me.sb9.Name = "sb9"
        Me.sb9.Size = New System.Drawing.Size(152, 48)
        Me.sb9.TabIndex = 47
        Me.sb9.UseVisualStyleBackColor = False
        '
        'sb5
        '
        Me.sb5.BackColor = System.Drawing.SystemColors.ControlText
        Me.sb5.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sb5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.sb5.Location = New System.Drawing.Point(176, 8)
        Me.sb5.Name = "sb5"
        Me.sb5.Size = New System.Drawing.Size(152, 48)
        Me.sb5.TabIndex = 46
        Me.sb5.UseVisualStyleBackColor = False
        '
        'sb1
        '
        Me.sb1.BackColor = System.Drawing.SystemColors.ControlText
        Me.sb1.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sb1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.sb1.Location = New System.Drawing.Point(8, 8)
        Me.sb1.Name = "sb1"
        Me.sb1.Size = New System.Drawing.Size(160, 48)
        Me.sb1.TabIndex = 45
        Me.sb1.UseVisualStyleBackColor = False
        '
        'sb4
        '
        Me.sb4.BackColor = System.Drawing.SystemColors.ControlText
        Me.sb4.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sb4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.sb4.Location = New System.Drawing.Point(8, 176)
        Me.sb4.Name = "sb4"
        Me.sb4.Size = New System.Drawing.Size(160, 48)
        Me.sb4.TabIndex = 54
        Me.sb4.UseVisualStyleBackColor = False
        '
        'sb11
        '
        Me.sb11.BackColor = System.Drawing.SystemColors.ControlText
        Me.sb11.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sb11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.sb11.Location = New System.Drawing.Point(336, 120)
        Me.sb11.Name = "sb11"
        Me.sb11.Size = New System.Drawing.Size(152, 48)
        Me.sb11.TabIndex = 53
        Me.sb11.UseVisualStyleBackColor = False
        '
        'sb12
        '
        Me.sb12.BackColor = System.Drawing.SystemColors.ControlText
        Me.sb12.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sb12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.sb12.Location = New System.Drawing.Point(336, 176)
        Me.sb12.Name = "sb12"
        Me.sb12.Size = New System.Drawing.Size(152, 48)
        Me.sb12.TabIndex = 56
        Me.sb12.UseVisualStyleBackColor = False
        '
        'sb7
        '
        Me.sb7.BackColor = System.Drawing.SystemColors.ControlText
        Me.sb7.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sb7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.sb7.Location = New System.Drawing.Point(176, 120)
        Me.sb7.Name = "sb7"
        Me.sb7.Size = New System.Drawing.Size(152, 48)
        Me.sb7.TabIndex = 52
        Me.sb7.UseVisualStyleBackColor = False
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.DarkOrange
        Me.Panel4.Controls.Add(Me.b12)
        Me.Panel4.Controls.Add(Me.b8)
        Me.Panel4.Controls.Add(Me.b4)
        Me.Panel4.Controls.Add(Me.b11)
        Me.Panel4.Controls.Add(Me.b7)
        Me.Panel4.Controls.Add(Me.b3)
        Me.Panel4.Controls.Add(Me.b10)
        Me.Panel4.Controls.Add(Me.b6)
        Me.Panel4.Controls.Add(Me.b2)
        Me.Panel4.Controls.Add(Me.b9)
        Me.Panel4.Controls.Add(Me.b5)
        Me.Panel4.Controls.Add(Me.b1)
        Me.Panel4.Controls.Add(Me.CRight)
        Me.Panel4.Controls.Add(Me.CLeft)
        Me.Panel4.Location = New System.Drawing.Point(248, 64)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(544, 232)
        Me.Panel4.TabIndex = 31
        '
        'b12
        '
        Me.b12.BackColor = System.Drawing.SystemColors.ControlText
        Me.b12.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.b12.Location = New System.Drawing.Point(336, 176)
        Me.b12.Name = "b12"
        Me.b12.Size = New System.Drawing.Size(152, 48)
        Me.b12.TabIndex = 44
        Me.b12.UseVisualStyleBackColor = False
        '
        'b8
        '
        Me.b8.BackColor = System.Drawing.SystemColors.ControlText
        Me.b8.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.b8.Location = New System.Drawing.Point(176, 176)
        Me.b8.Name = "b8"
        Me.b8.Size = New System.Drawing.Size(152, 48)
        Me.b8.TabIndex = 43
        Me.b8.UseVisualStyleBackColor = False
        '
        'b4
        '
        Me.b4.BackColor = System.Drawing.SystemColors.ControlText
        Me.b4.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.b4.Location = New System.Drawing.Point(8, 176)
        Me.b4.Name = "b4"
        Me.b4.Size = New System.Drawing.Size(160, 48)
        Me.b4.TabIndex = 42
        Me.b4.UseVisualStyleBackColor = False
        '
        'b11
        '
        Me.b11.BackColor = System.Drawing.SystemColors.ControlText
        Me.b11.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.b11.Location = New System.Drawing.Point(336, 120)
        Me.b11.Name = "b11"
        Me.b11.Size = New System.Drawing.Size(152, 48)
        Me.b11.TabIndex = 41
        Me.b11.UseVisualStyleBackColor = False
        '
        'b7
        '
        Me.b7.BackColor = System.Drawing.SystemColors.ControlText
        Me.b7.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.b7.Location = New System.Drawing.Point(176, 120)
        Me.b7.Name = "b7"
        Me.b7.Size = New System.Drawing.Size(152, 48)
        Me.b7.TabIndex = 40
        Me.b7.UseVisualStyleBackColor = False
        '
        'b3
        '
        Me.b3.BackColor = System.Drawing.SystemColors.ControlText
        Me.b3.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.b3.Location = New System.Drawing.Point(8, 120)
        Me.b3.Name = "b3"
        Me.b3.Size = New System.Drawing.Size(160, 48)
        Me.b3.TabIndex = 39
        Me.b3.UseVisualStyleBackColor = False
        '
        'b10
        '
        Me.b10.BackColor = System.Drawing.SystemColors.ControlText
        Me.b10.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.b10.Location = New System.Drawing.Point(336, 64)
        Me.b10.Name = "b10"
        Me.b10.Size = New System.Drawing.Size(152, 48)
        Me.b10.TabIndex = 38
        Me.b10.UseVisualStyleBackColor = False
        '
        'b6
        '
        Me.b6.BackColor = System.Drawing.SystemColors.ControlText
        Me.b6.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.b6.Location = New System.Drawing.Point(176, 64)
        Me.b6.Name = "b6"
        Me.b6.Size = New System.Drawing.Size(152, 48)
        Me.b6.TabIndex = 37
        Me.b6.UseVisualStyleBackColor = False
        '
        'b2
        '
        Me.b2.BackColor = System.Drawing.SystemColors.ControlText
        Me.b2.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.b2.Location = New System.Drawing.Point(8, 64)
        Me.b2.Name = "b2"
        Me.b2.Size = New System.Drawing.Size(160, 48)
        Me.b2.TabIndex = 36
        Me.b2.UseVisualStyleBackColor = False
        '
        'b9
        '
        Me.b9.BackColor = System.Drawing.SystemColors.ControlText
        Me.b9.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.b9.Location = New System.Drawing.Point(336, 8)
        Me.b9.Name = "b9"
        Me.b9.Size = New System.Drawing.Size(152, 48)
        Me.b9.TabIndex = 35
        Me.b9.UseVisualStyleBackColor = False
        '
        'b5
        '
        Me.b5.BackColor = System.Drawing.SystemColors.ControlText
        Me.b5.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.b5.Location = New System.Drawing.Point(176, 8)
        Me.b5.Name = "b5"
        Me.b5.Size = New System.Drawing.Size(152, 48)
        Me.b5.TabIndex = 34
        Me.b5.UseVisualStyleBackColor = False
        '
        'b1
        '
        Me.b1.BackColor = System.Drawing.SystemColors.ControlText
        Me.b1.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.b1.Location = New System.Drawing.Point(8, 8)
        Me.b1.Name = "b1"
        Me.b1.Size = New System.Drawing.Size(160, 48)
        Me.b1.TabIndex = 33
        Me.b1.UseVisualStyleBackColor = False
        '
        'CRight
        '
        Me.CRight.Image = CType(resources.GetObject("CRight.Image"), System.Drawing.Image)
        Me.CRight.Location = New System.Drawing.Point(504, 16)
        Me.CRight.Name = "CRight"
        Me.CRight.Size = New System.Drawing.Size(32, 32)
        Me.CRight.TabIndex = 32
        Me.CRight.TabStop = False
        '
        'CLeft
        '
        Me.CLeft.Image = CType(resources.GetObject("CLeft.Image"), System.Drawing.Image)
        Me.CLeft.Location = New System.Drawing.Point(504, 56)
        Me.CLeft.Name = "CLeft"
        Me.CLeft.Size = New System.Drawing.Size(32, 32)
        Me.CLeft.TabIndex = 31
        Me.CLeft.TabStop = False
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.Gold
        Me.Panel6.Controls.Add(Me.actComanda)
        Me.Panel6.Location = New System.Drawing.Point(8, 8)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(232, 288)
        Me.Panel6.TabIndex = 32
        '
        'Ping
        '
        Me.Ping.Interval = 15000
        '
        'PingIcon
        '
        Me.PingIcon.Icon = CType(resources.GetObject("PingIcon.Icon"), System.Drawing.Icon)
        '
        'txtCantitate
        '
        Me.txtCantitate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCantitate.Font = New System.Drawing.Font("Times New Roman", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCantitate.Location = New System.Drawing.Point(8, 354)
        Me.txtCantitate.Multiline = True
        Me.txtCantitate.Name = "txtCantitate"
        Me.txtCantitate.ReadOnly = True
        Me.txtCantitate.Size = New System.Drawing.Size(231, 28)
        Me.txtCantitate.TabIndex = 33
        '
        'minus
        '
        Me.minus.BackColor = System.Drawing.SystemColors.Control
        Me.minus.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.minus.ForeColor = System.Drawing.SystemColors.ControlText
        Me.minus.Location = New System.Drawing.Point(168, 511)
        Me.minus.Name = "minus"
        Me.minus.Size = New System.Drawing.Size(71, 35)
        Me.minus.TabIndex = 34
        Me.minus.Text = "-"
        Me.minus.UseVisualStyleBackColor = False
        '
        '_procesat
        '
        Me._procesat.DataBindings.Add(New System.Windows.Forms.Binding("Enabled", My.MySettings.Default, "bModRet", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me._procesat.Enabled = My.MySettings.Default.bModRet
        Me._procesat.Image = CType(resources.GetObject("_procesat.Image"), System.Drawing.Image)
        Me._procesat.Location = New System.Drawing.Point(192, 8)
        Me._procesat.Name = "_procesat"
        Me._procesat.Size = New System.Drawing.Size(32, 32)
        Me._procesat.TabIndex = 35
        Me._procesat.TabStop = False
        '
        'Comenzi
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.SteelBlue
        Me.ClientSize = New System.Drawing.Size(800, 600)
        Me.ControlBox = False
        Me.Controls.Add(Me.minus)
        Me.Controls.Add(Me.txtCantitate)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.OK)
        Me.Controls.Add(Me._C)
        Me.Controls.Add(Me._PONT)
        Me.Controls.Add(Me._0)
        Me.Controls.Add(Me._9)
        Me.Controls.Add(Me._8)
        Me.Controls.Add(Me._7)
        Me.Controls.Add(Me._6)
        Me.Controls.Add(Me._5)
        Me.Controls.Add(Me._4)
        Me.Controls.Add(Me._3)
        Me.Controls.Add(Me._2)
        Me.Controls.Add(Me._1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel4)
        Me.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Comenzi"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "BriviNia Touch Restaurant"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Crefresh, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        CType(Me.sendBtn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deleteBtn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SelectPers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5.ResumeLayout(False)
        CType(Me.backBtn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PCRight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PCLeft, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        CType(Me.CRight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CLeft, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel6.ResumeLayout(False)
        CType(Me._procesat, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region

#End Region

End Class

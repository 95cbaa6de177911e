<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Npstatus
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Npstatus))
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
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
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.lbnp4 = New System.Windows.Forms.Label
        Me.lbnp3 = New System.Windows.Forms.Label
        Me.lbnp2 = New System.Windows.Forms.Label
        Me.lbnp12 = New System.Windows.Forms.Label
        Me.lbnp11 = New System.Windows.Forms.Label
        Me.lbnp9 = New System.Windows.Forms.Label
        Me.lbnp10 = New System.Windows.Forms.Label
        Me.lbnp8 = New System.Windows.Forms.Label
        Me.lbnp7 = New System.Windows.Forms.Label
        Me.lbnp5 = New System.Windows.Forms.Label
        Me.lbnp6 = New System.Windows.Forms.Label
        Me.lbnp1 = New System.Windows.Forms.Label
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
        Me.ZONA = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.lbns4 = New System.Windows.Forms.Label
        Me.BNS3 = New System.Windows.Forms.Button
        Me.lbns3 = New System.Windows.Forms.Label
        Me.BNS10 = New System.Windows.Forms.Button
        Me.lbns2 = New System.Windows.Forms.Label
        Me.BNS6 = New System.Windows.Forms.Button
        Me.lbns12 = New System.Windows.Forms.Label
        Me.BNS2 = New System.Windows.Forms.Button
        Me.lbns11 = New System.Windows.Forms.Label
        Me.BNS8 = New System.Windows.Forms.Button
        Me.lbns9 = New System.Windows.Forms.Label
        Me.BNS9 = New System.Windows.Forms.Button
        Me.lbns10 = New System.Windows.Forms.Label
        Me.BNS5 = New System.Windows.Forms.Button
        Me.lbns8 = New System.Windows.Forms.Label
        Me.BNS1 = New System.Windows.Forms.Button
        Me.lbns7 = New System.Windows.Forms.Label
        Me.BNS4 = New System.Windows.Forms.Button
        Me.lbns5 = New System.Windows.Forms.Label
        Me.BNS11 = New System.Windows.Forms.Button
        Me.lbns6 = New System.Windows.Forms.Label
        Me.lbns1 = New System.Windows.Forms.Label
        Me.BNS12 = New System.Windows.Forms.Button
        Me.BNS7 = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.PictureBox7 = New System.Windows.Forms.PictureBox
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.btnsostot = New System.Windows.Forms.Button
        Me.Btnpltot = New System.Windows.Forms.Button
        Me.Panel4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.DarkOrange
        Me.Panel4.Controls.Add(Me.Label1)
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
        Me.Panel4.Location = New System.Drawing.Point(8, 2)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(517, 264)
        Me.Panel4.TabIndex = 35
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(8, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(256, 16)
        Me.Label1.TabIndex = 45
        Me.Label1.Text = "Selectare chelner"
        '
        'b12
        '
        Me.b12.BackColor = System.Drawing.SystemColors.ControlText
        Me.b12.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.b12.Location = New System.Drawing.Point(336, 200)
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
        Me.b8.Location = New System.Drawing.Point(176, 200)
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
        Me.b4.Location = New System.Drawing.Point(8, 200)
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
        Me.b11.Location = New System.Drawing.Point(336, 144)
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
        Me.b7.Location = New System.Drawing.Point(176, 144)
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
        Me.b3.Location = New System.Drawing.Point(8, 144)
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
        Me.b10.Location = New System.Drawing.Point(336, 88)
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
        Me.b6.Location = New System.Drawing.Point(176, 88)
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
        Me.b2.Location = New System.Drawing.Point(8, 88)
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
        Me.b9.Location = New System.Drawing.Point(336, 32)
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
        Me.b5.Location = New System.Drawing.Point(176, 32)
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
        Me.b1.Location = New System.Drawing.Point(8, 32)
        Me.b1.Name = "b1"
        Me.b1.Size = New System.Drawing.Size(160, 48)
        Me.b1.TabIndex = 33
        Me.b1.UseVisualStyleBackColor = False
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.DarkOrange
        Me.Panel5.Controls.Add(Me.lbnp4)
        Me.Panel5.Controls.Add(Me.lbnp3)
        Me.Panel5.Controls.Add(Me.lbnp2)
        Me.Panel5.Controls.Add(Me.lbnp12)
        Me.Panel5.Controls.Add(Me.lbnp11)
        Me.Panel5.Controls.Add(Me.lbnp9)
        Me.Panel5.Controls.Add(Me.lbnp10)
        Me.Panel5.Controls.Add(Me.lbnp8)
        Me.Panel5.Controls.Add(Me.lbnp7)
        Me.Panel5.Controls.Add(Me.lbnp5)
        Me.Panel5.Controls.Add(Me.lbnp6)
        Me.Panel5.Controls.Add(Me.lbnp1)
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
        Me.Panel5.Controls.Add(Me.ZONA)
        Me.Panel5.Location = New System.Drawing.Point(423, 276)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(359, 261)
        Me.Panel5.TabIndex = 36
        '
        'lbnp4
        '
        Me.lbnp4.BackColor = System.Drawing.Color.Yellow
        Me.lbnp4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbnp4.ForeColor = System.Drawing.Color.Red
        Me.lbnp4.Location = New System.Drawing.Point(8, 238)
        Me.lbnp4.Name = "lbnp4"
        Me.lbnp4.Size = New System.Drawing.Size(116, 16)
        Me.lbnp4.TabIndex = 69
        '
        'lbnp3
        '
        Me.lbnp3.BackColor = System.Drawing.Color.Yellow
        Me.lbnp3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbnp3.ForeColor = System.Drawing.Color.Red
        Me.lbnp3.Location = New System.Drawing.Point(8, 181)
        Me.lbnp3.Name = "lbnp3"
        Me.lbnp3.Size = New System.Drawing.Size(116, 16)
        Me.lbnp3.TabIndex = 68
        '
        'lbnp2
        '
        Me.lbnp2.BackColor = System.Drawing.Color.Yellow
        Me.lbnp2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbnp2.ForeColor = System.Drawing.Color.Red
        Me.lbnp2.Location = New System.Drawing.Point(8, 125)
        Me.lbnp2.Name = "lbnp2"
        Me.lbnp2.Size = New System.Drawing.Size(116, 16)
        Me.lbnp2.TabIndex = 67
        '
        'lbnp12
        '
        Me.lbnp12.BackColor = System.Drawing.Color.Yellow
        Me.lbnp12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbnp12.ForeColor = System.Drawing.Color.Red
        Me.lbnp12.Location = New System.Drawing.Point(249, 238)
        Me.lbnp12.Name = "lbnp12"
        Me.lbnp12.Size = New System.Drawing.Size(103, 16)
        Me.lbnp12.TabIndex = 66
        '
        'lbnp11
        '
        Me.lbnp11.BackColor = System.Drawing.Color.Yellow
        Me.lbnp11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbnp11.ForeColor = System.Drawing.Color.Red
        Me.lbnp11.Location = New System.Drawing.Point(249, 181)
        Me.lbnp11.Name = "lbnp11"
        Me.lbnp11.Size = New System.Drawing.Size(103, 16)
        Me.lbnp11.TabIndex = 65
        '
        'lbnp9
        '
        Me.lbnp9.BackColor = System.Drawing.Color.Yellow
        Me.lbnp9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbnp9.ForeColor = System.Drawing.Color.Red
        Me.lbnp9.Location = New System.Drawing.Point(249, 70)
        Me.lbnp9.Name = "lbnp9"
        Me.lbnp9.Size = New System.Drawing.Size(103, 16)
        Me.lbnp9.TabIndex = 64
        '
        'lbnp10
        '
        Me.lbnp10.BackColor = System.Drawing.Color.Yellow
        Me.lbnp10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbnp10.ForeColor = System.Drawing.Color.Red
        Me.lbnp10.Location = New System.Drawing.Point(249, 125)
        Me.lbnp10.Name = "lbnp10"
        Me.lbnp10.Size = New System.Drawing.Size(103, 16)
        Me.lbnp10.TabIndex = 63
        '
        'lbnp8
        '
        Me.lbnp8.BackColor = System.Drawing.Color.Yellow
        Me.lbnp8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbnp8.ForeColor = System.Drawing.Color.Red
        Me.lbnp8.Location = New System.Drawing.Point(132, 239)
        Me.lbnp8.Name = "lbnp8"
        Me.lbnp8.Size = New System.Drawing.Size(110, 16)
        Me.lbnp8.TabIndex = 62
        '
        'lbnp7
        '
        Me.lbnp7.BackColor = System.Drawing.Color.Yellow
        Me.lbnp7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbnp7.ForeColor = System.Drawing.Color.Red
        Me.lbnp7.Location = New System.Drawing.Point(132, 182)
        Me.lbnp7.Name = "lbnp7"
        Me.lbnp7.Size = New System.Drawing.Size(110, 16)
        Me.lbnp7.TabIndex = 60
        '
        'lbnp5
        '
        Me.lbnp5.BackColor = System.Drawing.Color.Yellow
        Me.lbnp5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbnp5.ForeColor = System.Drawing.Color.Red
        Me.lbnp5.Location = New System.Drawing.Point(132, 70)
        Me.lbnp5.Name = "lbnp5"
        Me.lbnp5.Size = New System.Drawing.Size(110, 16)
        Me.lbnp5.TabIndex = 59
        '
        'lbnp6
        '
        Me.lbnp6.BackColor = System.Drawing.Color.Yellow
        Me.lbnp6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbnp6.ForeColor = System.Drawing.Color.Red
        Me.lbnp6.Location = New System.Drawing.Point(132, 126)
        Me.lbnp6.Name = "lbnp6"
        Me.lbnp6.Size = New System.Drawing.Size(110, 16)
        Me.lbnp6.TabIndex = 58
        '
        'lbnp1
        '
        Me.lbnp1.BackColor = System.Drawing.Color.Yellow
        Me.lbnp1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbnp1.ForeColor = System.Drawing.Color.Red
        Me.lbnp1.Location = New System.Drawing.Point(8, 70)
        Me.lbnp1.Name = "lbnp1"
        Me.lbnp1.Size = New System.Drawing.Size(116, 16)
        Me.lbnp1.TabIndex = 57
        '
        'sb3
        '
        Me.sb3.BackColor = System.Drawing.SystemColors.ControlText
        Me.sb3.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sb3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.sb3.Location = New System.Drawing.Point(8, 144)
        Me.sb3.Name = "sb3"
        Me.sb3.Size = New System.Drawing.Size(116, 36)
        Me.sb3.TabIndex = 51
        Me.sb3.UseVisualStyleBackColor = False
        '
        'sb10
        '
        Me.sb10.BackColor = System.Drawing.SystemColors.ControlText
        Me.sb10.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sb10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.sb10.Location = New System.Drawing.Point(249, 88)
        Me.sb10.Name = "sb10"
        Me.sb10.Size = New System.Drawing.Size(103, 36)
        Me.sb10.TabIndex = 50
        Me.sb10.UseVisualStyleBackColor = False
        '
        'sb6
        '
        Me.sb6.BackColor = System.Drawing.SystemColors.ControlText
        Me.sb6.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sb6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.sb6.Location = New System.Drawing.Point(132, 88)
        Me.sb6.Name = "sb6"
        Me.sb6.Size = New System.Drawing.Size(110, 36)
        Me.sb6.TabIndex = 49
        Me.sb6.UseVisualStyleBackColor = False
        '
        'sb2
        '
        Me.sb2.BackColor = System.Drawing.SystemColors.ControlText
        Me.sb2.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sb2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.sb2.Location = New System.Drawing.Point(8, 88)
        Me.sb2.Name = "sb2"
        Me.sb2.Size = New System.Drawing.Size(116, 36)
        Me.sb2.TabIndex = 48
        Me.sb2.UseVisualStyleBackColor = False
        '
        'sb8
        '
        Me.sb8.BackColor = System.Drawing.SystemColors.ControlText
        Me.sb8.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sb8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.sb8.Location = New System.Drawing.Point(132, 200)
        Me.sb8.Name = "sb8"
        Me.sb8.Size = New System.Drawing.Size(110, 36)
        Me.sb8.TabIndex = 55
        Me.sb8.UseVisualStyleBackColor = False
        '
        'sb9
        '
        Me.sb9.BackColor = System.Drawing.SystemColors.ControlText
        Me.sb9.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sb9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.sb9.Location = New System.Drawing.Point(249, 32)
        Me.sb9.Name = "sb9"
        Me.sb9.Size = New System.Drawing.Size(103, 36)
        Me.sb9.TabIndex = 47
        Me.sb9.UseVisualStyleBackColor = False
        '
        'sb5
        '
        Me.sb5.BackColor = System.Drawing.SystemColors.ControlText
        Me.sb5.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sb5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.sb5.Location = New System.Drawing.Point(132, 32)
        Me.sb5.Name = "sb5"
        Me.sb5.Size = New System.Drawing.Size(110, 36)
        Me.sb5.TabIndex = 46
        Me.sb5.UseVisualStyleBackColor = False
        '
        'sb1
        '
        Me.sb1.BackColor = System.Drawing.SystemColors.ControlText
        Me.sb1.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sb1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.sb1.Location = New System.Drawing.Point(8, 32)
        Me.sb1.Name = "sb1"
        Me.sb1.Size = New System.Drawing.Size(116, 36)
        Me.sb1.TabIndex = 45
        Me.sb1.UseVisualStyleBackColor = False
        '
        'sb4
        '
        Me.sb4.BackColor = System.Drawing.SystemColors.ControlText
        Me.sb4.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sb4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.sb4.Location = New System.Drawing.Point(8, 200)
        Me.sb4.Name = "sb4"
        Me.sb4.Size = New System.Drawing.Size(116, 36)
        Me.sb4.TabIndex = 54
        Me.sb4.UseVisualStyleBackColor = False
        '
        'sb11
        '
        Me.sb11.BackColor = System.Drawing.SystemColors.ControlText
        Me.sb11.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sb11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.sb11.Location = New System.Drawing.Point(249, 144)
        Me.sb11.Name = "sb11"
        Me.sb11.Size = New System.Drawing.Size(103, 36)
        Me.sb11.TabIndex = 53
        Me.sb11.UseVisualStyleBackColor = False
        '
        'sb12
        '
        Me.sb12.BackColor = System.Drawing.SystemColors.ControlText
        Me.sb12.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sb12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.sb12.Location = New System.Drawing.Point(249, 200)
        Me.sb12.Name = "sb12"
        Me.sb12.Size = New System.Drawing.Size(103, 36)
        Me.sb12.TabIndex = 56
        Me.sb12.UseVisualStyleBackColor = False
        '
        'sb7
        '
        Me.sb7.BackColor = System.Drawing.SystemColors.ControlText
        Me.sb7.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sb7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.sb7.Location = New System.Drawing.Point(132, 144)
        Me.sb7.Name = "sb7"
        Me.sb7.Size = New System.Drawing.Size(110, 36)
        Me.sb7.TabIndex = 52
        Me.sb7.UseVisualStyleBackColor = False
        '
        'ZONA
        '
        Me.ZONA.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZONA.ForeColor = System.Drawing.Color.White
        Me.ZONA.Location = New System.Drawing.Point(8, 8)
        Me.ZONA.Name = "ZONA"
        Me.ZONA.Size = New System.Drawing.Size(212, 16)
        Me.ZONA.TabIndex = 46
        Me.ZONA.Text = "Note  imprimate netrimise"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.DarkOrange
        Me.Panel1.Controls.Add(Me.lbns4)
        Me.Panel1.Controls.Add(Me.BNS3)
        Me.Panel1.Controls.Add(Me.lbns3)
        Me.Panel1.Controls.Add(Me.BNS10)
        Me.Panel1.Controls.Add(Me.lbns2)
        Me.Panel1.Controls.Add(Me.BNS6)
        Me.Panel1.Controls.Add(Me.lbns12)
        Me.Panel1.Controls.Add(Me.BNS2)
        Me.Panel1.Controls.Add(Me.lbns11)
        Me.Panel1.Controls.Add(Me.BNS8)
        Me.Panel1.Controls.Add(Me.lbns9)
        Me.Panel1.Controls.Add(Me.BNS9)
        Me.Panel1.Controls.Add(Me.lbns10)
        Me.Panel1.Controls.Add(Me.BNS5)
        Me.Panel1.Controls.Add(Me.lbns8)
        Me.Panel1.Controls.Add(Me.BNS1)
        Me.Panel1.Controls.Add(Me.lbns7)
        Me.Panel1.Controls.Add(Me.BNS4)
        Me.Panel1.Controls.Add(Me.lbns5)
        Me.Panel1.Controls.Add(Me.BNS11)
        Me.Panel1.Controls.Add(Me.lbns6)
        Me.Panel1.Controls.Add(Me.lbns1)
        Me.Panel1.Controls.Add(Me.BNS12)
        Me.Panel1.Controls.Add(Me.BNS7)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Location = New System.Drawing.Point(11, 276)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(367, 261)
        Me.Panel1.TabIndex = 57
        '
        'lbns4
        '
        Me.lbns4.BackColor = System.Drawing.Color.Yellow
        Me.lbns4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbns4.ForeColor = System.Drawing.Color.Red
        Me.lbns4.Location = New System.Drawing.Point(9, 236)
        Me.lbns4.Name = "lbns4"
        Me.lbns4.Size = New System.Drawing.Size(116, 16)
        Me.lbns4.TabIndex = 81
        '
        'BNS3
        '
        Me.BNS3.BackColor = System.Drawing.SystemColors.ControlText
        Me.BNS3.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BNS3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BNS3.Location = New System.Drawing.Point(8, 144)
        Me.BNS3.Name = "BNS3"
        Me.BNS3.Size = New System.Drawing.Size(116, 33)
        Me.BNS3.TabIndex = 51
        Me.BNS3.UseVisualStyleBackColor = False
        '
        'lbns3
        '
        Me.lbns3.BackColor = System.Drawing.Color.Yellow
        Me.lbns3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbns3.ForeColor = System.Drawing.Color.Red
        Me.lbns3.Location = New System.Drawing.Point(9, 179)
        Me.lbns3.Name = "lbns3"
        Me.lbns3.Size = New System.Drawing.Size(116, 16)
        Me.lbns3.TabIndex = 80
        '
        'BNS10
        '
        Me.BNS10.BackColor = System.Drawing.SystemColors.ControlText
        Me.BNS10.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BNS10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BNS10.Location = New System.Drawing.Point(247, 88)
        Me.BNS10.Name = "BNS10"
        Me.BNS10.Size = New System.Drawing.Size(107, 33)
        Me.BNS10.TabIndex = 50
        Me.BNS10.UseVisualStyleBackColor = False
        '
        'lbns2
        '
        Me.lbns2.BackColor = System.Drawing.Color.Yellow
        Me.lbns2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbns2.ForeColor = System.Drawing.Color.Red
        Me.lbns2.Location = New System.Drawing.Point(9, 123)
        Me.lbns2.Name = "lbns2"
        Me.lbns2.Size = New System.Drawing.Size(116, 16)
        Me.lbns2.TabIndex = 79
        '
        'BNS6
        '
        Me.BNS6.BackColor = System.Drawing.SystemColors.ControlText
        Me.BNS6.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BNS6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BNS6.Location = New System.Drawing.Point(129, 88)
        Me.BNS6.Name = "BNS6"
        Me.BNS6.Size = New System.Drawing.Size(110, 33)
        Me.BNS6.TabIndex = 49
        Me.BNS6.UseVisualStyleBackColor = False
        '
        'lbns12
        '
        Me.lbns12.BackColor = System.Drawing.Color.Yellow
        Me.lbns12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbns12.ForeColor = System.Drawing.Color.Red
        Me.lbns12.Location = New System.Drawing.Point(249, 236)
        Me.lbns12.Name = "lbns12"
        Me.lbns12.Size = New System.Drawing.Size(104, 16)
        Me.lbns12.TabIndex = 78
        '
        'BNS2
        '
        Me.BNS2.BackColor = System.Drawing.SystemColors.ControlText
        Me.BNS2.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BNS2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BNS2.Location = New System.Drawing.Point(8, 88)
        Me.BNS2.Name = "BNS2"
        Me.BNS2.Size = New System.Drawing.Size(116, 33)
        Me.BNS2.TabIndex = 48
        Me.BNS2.UseVisualStyleBackColor = False
        '
        'lbns11
        '
        Me.lbns11.BackColor = System.Drawing.Color.Yellow
        Me.lbns11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbns11.ForeColor = System.Drawing.Color.Red
        Me.lbns11.Location = New System.Drawing.Point(249, 179)
        Me.lbns11.Name = "lbns11"
        Me.lbns11.Size = New System.Drawing.Size(104, 16)
        Me.lbns11.TabIndex = 77
        '
        'BNS8
        '
        Me.BNS8.BackColor = System.Drawing.SystemColors.ControlText
        Me.BNS8.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BNS8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BNS8.Location = New System.Drawing.Point(129, 200)
        Me.BNS8.Name = "BNS8"
        Me.BNS8.Size = New System.Drawing.Size(110, 33)
        Me.BNS8.TabIndex = 55
        Me.BNS8.UseVisualStyleBackColor = False
        '
        'lbns9
        '
        Me.lbns9.BackColor = System.Drawing.Color.Yellow
        Me.lbns9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbns9.ForeColor = System.Drawing.Color.Red
        Me.lbns9.Location = New System.Drawing.Point(249, 68)
        Me.lbns9.Name = "lbns9"
        Me.lbns9.Size = New System.Drawing.Size(104, 16)
        Me.lbns9.TabIndex = 76
        '
        'BNS9
        '
        Me.BNS9.BackColor = System.Drawing.SystemColors.ControlText
        Me.BNS9.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BNS9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BNS9.Location = New System.Drawing.Point(247, 32)
        Me.BNS9.Name = "BNS9"
        Me.BNS9.Size = New System.Drawing.Size(107, 33)
        Me.BNS9.TabIndex = 47
        Me.BNS9.UseVisualStyleBackColor = False
        '
        'lbns10
        '
        Me.lbns10.BackColor = System.Drawing.Color.Yellow
        Me.lbns10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbns10.ForeColor = System.Drawing.Color.Red
        Me.lbns10.Location = New System.Drawing.Point(249, 123)
        Me.lbns10.Name = "lbns10"
        Me.lbns10.Size = New System.Drawing.Size(104, 16)
        Me.lbns10.TabIndex = 75
        '
        'BNS5
        '
        Me.BNS5.BackColor = System.Drawing.SystemColors.ControlText
        Me.BNS5.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BNS5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BNS5.Location = New System.Drawing.Point(129, 32)
        Me.BNS5.Name = "BNS5"
        Me.BNS5.Size = New System.Drawing.Size(110, 33)
        Me.BNS5.TabIndex = 46
        Me.BNS5.UseVisualStyleBackColor = False
        '
        'lbns8
        '
        Me.lbns8.BackColor = System.Drawing.Color.Yellow
        Me.lbns8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbns8.ForeColor = System.Drawing.Color.Red
        Me.lbns8.Location = New System.Drawing.Point(133, 237)
        Me.lbns8.Name = "lbns8"
        Me.lbns8.Size = New System.Drawing.Size(110, 16)
        Me.lbns8.TabIndex = 74
        '
        'BNS1
        '
        Me.BNS1.BackColor = System.Drawing.SystemColors.ControlText
        Me.BNS1.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BNS1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BNS1.Location = New System.Drawing.Point(8, 32)
        Me.BNS1.Name = "BNS1"
        Me.BNS1.Size = New System.Drawing.Size(116, 33)
        Me.BNS1.TabIndex = 45
        Me.BNS1.UseVisualStyleBackColor = False
        '
        'lbns7
        '
        Me.lbns7.BackColor = System.Drawing.Color.Yellow
        Me.lbns7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbns7.ForeColor = System.Drawing.Color.Red
        Me.lbns7.Location = New System.Drawing.Point(133, 180)
        Me.lbns7.Name = "lbns7"
        Me.lbns7.Size = New System.Drawing.Size(110, 16)
        Me.lbns7.TabIndex = 73
        '
        'BNS4
        '
        Me.BNS4.BackColor = System.Drawing.SystemColors.ControlText
        Me.BNS4.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BNS4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BNS4.Location = New System.Drawing.Point(8, 200)
        Me.BNS4.Name = "BNS4"
        Me.BNS4.Size = New System.Drawing.Size(116, 33)
        Me.BNS4.TabIndex = 54
        Me.BNS4.UseVisualStyleBackColor = False
        '
        'lbns5
        '
        Me.lbns5.BackColor = System.Drawing.Color.Yellow
        Me.lbns5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbns5.ForeColor = System.Drawing.Color.Red
        Me.lbns5.Location = New System.Drawing.Point(133, 68)
        Me.lbns5.Name = "lbns5"
        Me.lbns5.Size = New System.Drawing.Size(110, 16)
        Me.lbns5.TabIndex = 72
        '
        'BNS11
        '
        Me.BNS11.BackColor = System.Drawing.SystemColors.ControlText
        Me.BNS11.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BNS11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BNS11.Location = New System.Drawing.Point(247, 144)
        Me.BNS11.Name = "BNS11"
        Me.BNS11.Size = New System.Drawing.Size(107, 33)
        Me.BNS11.TabIndex = 53
        Me.BNS11.UseVisualStyleBackColor = False
        '
        'lbns6
        '
        Me.lbns6.BackColor = System.Drawing.Color.Yellow
        Me.lbns6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbns6.ForeColor = System.Drawing.Color.Red
        Me.lbns6.Location = New System.Drawing.Point(133, 124)
        Me.lbns6.Name = "lbns6"
        Me.lbns6.Size = New System.Drawing.Size(110, 16)
        Me.lbns6.TabIndex = 71
        '
        'lbns1
        '
        Me.lbns1.BackColor = System.Drawing.Color.Yellow
        Me.lbns1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbns1.ForeColor = System.Drawing.Color.Red
        Me.lbns1.Location = New System.Drawing.Point(9, 68)
        Me.lbns1.Name = "lbns1"
        Me.lbns1.Size = New System.Drawing.Size(116, 16)
        Me.lbns1.TabIndex = 70
        '
        'BNS12
        '
        Me.BNS12.BackColor = System.Drawing.SystemColors.ControlText
        Me.BNS12.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BNS12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BNS12.Location = New System.Drawing.Point(247, 200)
        Me.BNS12.Name = "BNS12"
        Me.BNS12.Size = New System.Drawing.Size(107, 33)
        Me.BNS12.TabIndex = 56
        Me.BNS12.UseVisualStyleBackColor = False
        '
        'BNS7
        '
        Me.BNS7.BackColor = System.Drawing.SystemColors.ControlText
        Me.BNS7.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BNS7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BNS7.Location = New System.Drawing.Point(129, 144)
        Me.BNS7.Name = "BNS7"
        Me.BNS7.Size = New System.Drawing.Size(110, 33)
        Me.BNS7.TabIndex = 52
        Me.BNS7.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(8, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(204, 16)
        Me.Label2.TabIndex = 46
        Me.Label2.Text = "Note plecate nesosite"
        '
        'Timer1
        '
        Me.Timer1.Interval = 3000
        '
        'PictureBox7
        '
        Me.PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), System.Drawing.Image)
        Me.PictureBox7.Location = New System.Drawing.Point(733, 2)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox7.TabIndex = 58
        Me.PictureBox7.TabStop = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel2.Controls.Add(Me.btnsostot)
        Me.Panel2.Controls.Add(Me.Btnpltot)
        Me.Panel2.Controls.Add(Me.PictureBox7)
        Me.Panel2.Location = New System.Drawing.Point(8, 541)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(771, 40)
        Me.Panel2.TabIndex = 60
        '
        'btnsostot
        '
        Me.btnsostot.BackColor = System.Drawing.Color.Red
        Me.btnsostot.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnsostot.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnsostot.Location = New System.Drawing.Point(11, -1)
        Me.btnsostot.Name = "btnsostot"
        Me.btnsostot.Size = New System.Drawing.Size(218, 37)
        Me.btnsostot.TabIndex = 60
        Me.btnsostot.Text = "Sosit toate"
        Me.btnsostot.UseVisualStyleBackColor = False
        '
        'Btnpltot
        '
        Me.Btnpltot.BackColor = System.Drawing.Color.Red
        Me.Btnpltot.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btnpltot.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Btnpltot.Location = New System.Drawing.Point(422, 1)
        Me.Btnpltot.Name = "Btnpltot"
        Me.Btnpltot.Size = New System.Drawing.Size(218, 37)
        Me.Btnpltot.TabIndex = 59
        Me.Btnpltot.Text = "Pleaca toate"
        Me.Btnpltot.UseVisualStyleBackColor = False
        '
        'Npstatus
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.SteelBlue
        Me.ClientSize = New System.Drawing.Size(800, 600)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel4)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Npstatus"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Panel4.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents b12 As System.Windows.Forms.Button
    Friend WithEvents b8 As System.Windows.Forms.Button
    Friend WithEvents b4 As System.Windows.Forms.Button
    Friend WithEvents b11 As System.Windows.Forms.Button
    Friend WithEvents b7 As System.Windows.Forms.Button
    Friend WithEvents b3 As System.Windows.Forms.Button
    Friend WithEvents b10 As System.Windows.Forms.Button
    Friend WithEvents b6 As System.Windows.Forms.Button
    Friend WithEvents b2 As System.Windows.Forms.Button
    Friend WithEvents b9 As System.Windows.Forms.Button
    Friend WithEvents b5 As System.Windows.Forms.Button
    Friend WithEvents b1 As System.Windows.Forms.Button
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents sb3 As System.Windows.Forms.Button
    Friend WithEvents sb10 As System.Windows.Forms.Button
    Friend WithEvents sb6 As System.Windows.Forms.Button
    Friend WithEvents sb2 As System.Windows.Forms.Button
    Friend WithEvents sb8 As System.Windows.Forms.Button
    Friend WithEvents sb9 As System.Windows.Forms.Button
    Friend WithEvents sb5 As System.Windows.Forms.Button
    Friend WithEvents sb1 As System.Windows.Forms.Button
    Friend WithEvents sb4 As System.Windows.Forms.Button
    Friend WithEvents sb11 As System.Windows.Forms.Button
    Friend WithEvents sb12 As System.Windows.Forms.Button
    Friend WithEvents sb7 As System.Windows.Forms.Button
    Friend WithEvents ZONA As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents BNS3 As System.Windows.Forms.Button
    Friend WithEvents BNS10 As System.Windows.Forms.Button
    Friend WithEvents BNS6 As System.Windows.Forms.Button
    Friend WithEvents BNS2 As System.Windows.Forms.Button
    Friend WithEvents BNS8 As System.Windows.Forms.Button
    Friend WithEvents BNS9 As System.Windows.Forms.Button
    Friend WithEvents BNS5 As System.Windows.Forms.Button
    Friend WithEvents BNS1 As System.Windows.Forms.Button
    Friend WithEvents BNS4 As System.Windows.Forms.Button
    Friend WithEvents BNS11 As System.Windows.Forms.Button
    Friend WithEvents BNS12 As System.Windows.Forms.Button
    Friend WithEvents BNS7 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents btnsostot As System.Windows.Forms.Button
    Friend WithEvents Btnpltot As System.Windows.Forms.Button
    Friend WithEvents lbnp1 As System.Windows.Forms.Label
    Friend WithEvents lbnp8 As System.Windows.Forms.Label
    Friend WithEvents lbnp7 As System.Windows.Forms.Label
    Friend WithEvents lbnp5 As System.Windows.Forms.Label
    Friend WithEvents lbnp6 As System.Windows.Forms.Label
    Friend WithEvents lbnp4 As System.Windows.Forms.Label
    Friend WithEvents lbnp3 As System.Windows.Forms.Label
    Friend WithEvents lbnp2 As System.Windows.Forms.Label
    Friend WithEvents lbnp12 As System.Windows.Forms.Label
    Friend WithEvents lbnp11 As System.Windows.Forms.Label
    Friend WithEvents lbnp9 As System.Windows.Forms.Label
    Friend WithEvents lbnp10 As System.Windows.Forms.Label
    Friend WithEvents lbns4 As System.Windows.Forms.Label
    Friend WithEvents lbns3 As System.Windows.Forms.Label
    Friend WithEvents lbns2 As System.Windows.Forms.Label
    Friend WithEvents lbns12 As System.Windows.Forms.Label
    Friend WithEvents lbns11 As System.Windows.Forms.Label
    Friend WithEvents lbns9 As System.Windows.Forms.Label
    Friend WithEvents lbns10 As System.Windows.Forms.Label
    Friend WithEvents lbns8 As System.Windows.Forms.Label
    Friend WithEvents lbns7 As System.Windows.Forms.Label
    Friend WithEvents lbns5 As System.Windows.Forms.Label
    Friend WithEvents lbns6 As System.Windows.Forms.Label
    Friend WithEvents lbns1 As System.Windows.Forms.Label
End Class

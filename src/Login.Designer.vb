<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Login
    Inherits System.Windows.Forms.Form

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

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.PIN = New System.Windows.Forms.TextBox
        Me.Pinbox = New System.Windows.Forms.TextBox
        Me.OK = New System.Windows.Forms.Button
        Me.btnNote = New System.Windows.Forms.Button
        Me._1 = New System.Windows.Forms.Button
        Me._2 = New System.Windows.Forms.Button
        Me._3 = New System.Windows.Forms.Button
        Me._4 = New System.Windows.Forms.Button
        Me._5 = New System.Windows.Forms.Button
        Me._6 = New System.Windows.Forms.Button
        Me._7 = New System.Windows.Forms.Button
        Me._8 = New System.Windows.Forms.Button
        Me._9 = New System.Windows.Forms.Button
        Me._C = New System.Windows.Forms.Button
        Me._0 = New System.Windows.Forms.Button
        Me.SuspendLayout()
        Me.PIN.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PIN.Location = New System.Drawing.Point(24, 16)
        Me.PIN.Name = "PIN"
        Me.PIN.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.PIN.ReadOnly = True
        Me.PIN.Size = New System.Drawing.Size(238, 44)
        Me.PIN.TabIndex = 0
        Me.PIN.TabStop = False
        Me.Pinbox.Location = New System.Drawing.Point(24, 330)
        Me.Pinbox.Name = "Pinbox"
        Me.Pinbox.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.Pinbox.Size = New System.Drawing.Size(238, 20)
        Me.Pinbox.TabIndex = 1
        Me.OK.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OK.Location = New System.Drawing.Point(190, 216)
        Me.OK.Name = "OK"
        Me.OK.Size = New System.Drawing.Size(72, 40)
        Me.OK.TabIndex = 2
        Me.OK.Text = "OK"
        Me.OK.UseVisualStyleBackColor = True
        Me.btnNote.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNote.Location = New System.Drawing.Point(24, 272)
        Me.btnNote.Name = "btnNote"
        Me.btnNote.Size = New System.Drawing.Size(238, 40)
        Me.btnNote.TabIndex = 14
        Me.btnNote.Text = "Note de plata"
        Me.btnNote.UseVisualStyleBackColor = True
        Me._1.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._1.Location = New System.Drawing.Point(24, 72)
        Me._1.Name = "_1"
        Me._1.Size = New System.Drawing.Size(72, 40)
        Me._1.TabIndex = 3
        Me._1.Text = "1"
        Me._1.UseVisualStyleBackColor = True
        Me._2.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._2.Location = New System.Drawing.Point(107, 72)
        Me._2.Name = "_2"
        Me._2.Size = New System.Drawing.Size(72, 40)
        Me._2.TabIndex = 4
        Me._2.Text = "2"
        Me._2.UseVisualStyleBackColor = True
        Me._3.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._3.Location = New System.Drawing.Point(190, 72)
        Me._3.Name = "_3"
        Me._3.Size = New System.Drawing.Size(72, 40)
        Me._3.TabIndex = 5
        Me._3.Text = "3"
        Me._3.UseVisualStyleBackColor = True
        Me._4.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._4.Location = New System.Drawing.Point(24, 120)
        Me._4.Name = "_4"
        Me._4.Size = New System.Drawing.Size(72, 40)
        Me._4.TabIndex = 6
        Me._4.Text = "4"
        Me._4.UseVisualStyleBackColor = True
        Me._5.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._5.Location = New System.Drawing.Point(107, 120)
        Me._5.Name = "_5"
        Me._5.Size = New System.Drawing.Size(72, 40)
        Me._5.TabIndex = 7
        Me._5.Text = "5"
        Me._5.UseVisualStyleBackColor = True
        Me._6.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._6.Location = New System.Drawing.Point(190, 120)
        Me._6.Name = "_6"
        Me._6.Size = New System.Drawing.Size(72, 40)
        Me._6.TabIndex = 8
        Me._6.Text = "6"
        Me._6.UseVisualStyleBackColor = True
        Me._7.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._7.Location = New System.Drawing.Point(24, 168)
        Me._7.Name = "_7"
        Me._7.Size = New System.Drawing.Size(72, 40)
        Me._7.TabIndex = 9
        Me._7.Text = "7"
        Me._7.UseVisualStyleBackColor = True
        Me._8.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._8.Location = New System.Drawing.Point(107, 168)
        Me._8.Name = "_8"
        Me._8.Size = New System.Drawing.Size(72, 40)
        Me._8.TabIndex = 10
        Me._8.Text = "8"
        Me._8.UseVisualStyleBackColor = True
        Me._9.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._9.Location = New System.Drawing.Point(190, 168)
        Me._9.Name = "_9"
        Me._9.Size = New System.Drawing.Size(72, 40)
        Me._9.TabIndex = 11
        Me._9.Text = "9"
        Me._9.UseVisualStyleBackColor = True
        Me._C.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._C.Location = New System.Drawing.Point(24, 216)
        Me._C.Name = "_C"
        Me._C.Size = New System.Drawing.Size(72, 40)
        Me._C.TabIndex = 12
        Me._C.Text = "C"
        Me._C.UseVisualStyleBackColor = True
        Me._0.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._0.Location = New System.Drawing.Point(107, 216)
        Me._0.Name = "_0"
        Me._0.Size = New System.Drawing.Size(72, 40)
        Me._0.TabIndex = 13
        Me._0.Text = "0"
        Me._0.UseVisualStyleBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.ClientSize = New System.Drawing.Size(286, 366)
        Me.Controls.Add(Me.PIN)
        Me.Controls.Add(Me.Pinbox)
        Me.Controls.Add(Me.OK)
        Me.Controls.Add(Me.btnNote)
        Me.Controls.Add(Me._1)
        Me.Controls.Add(Me._2)
        Me.Controls.Add(Me._3)
        Me.Controls.Add(Me._4)
        Me.Controls.Add(Me._5)
        Me.Controls.Add(Me._6)
        Me.Controls.Add(Me._7)
        Me.Controls.Add(Me._8)
        Me.Controls.Add(Me._9)
        Me.Controls.Add(Me._C)
        Me.Controls.Add(Me._0)
        Me.Name = "Login"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Login"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
    Friend WithEvents PIN As System.Windows.Forms.TextBox
    Friend WithEvents Pinbox As System.Windows.Forms.TextBox
    Friend WithEvents OK As System.Windows.Forms.Button
    Friend WithEvents btnNote As System.Windows.Forms.Button
    Friend WithEvents _1 As System.Windows.Forms.Button
    Friend WithEvents _2 As System.Windows.Forms.Button
    Friend WithEvents _3 As System.Windows.Forms.Button
    Friend WithEvents _4 As System.Windows.Forms.Button
    Friend WithEvents _5 As System.Windows.Forms.Button
    Friend WithEvents _6 As System.Windows.Forms.Button
    Friend WithEvents _7 As System.Windows.Forms.Button
    Friend WithEvents _8 As System.Windows.Forms.Button
    Friend WithEvents _9 As System.Windows.Forms.Button
    Friend WithEvents _C As System.Windows.Forms.Button
    Friend WithEvents _0 As System.Windows.Forms.Button
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SelectMasa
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
        Me.pnlZone = New System.Windows.Forms.FlowLayoutPanel
        Me.pnlMese = New System.Windows.Forms.FlowLayoutPanel
        Me.btnInapoi = New System.Windows.Forms.Button
        Me.SuspendLayout()
        Me.pnlZone.BackColor = System.Drawing.Color.SteelBlue
        Me.pnlZone.Location = New System.Drawing.Point(8, 8)
        Me.pnlZone.Name = "pnlZone"
        Me.pnlZone.Size = New System.Drawing.Size(776, 72)
        Me.pnlZone.TabIndex = 0
        Me.pnlMese.BackColor = System.Drawing.Color.AliceBlue
        Me.pnlMese.Location = New System.Drawing.Point(8, 88)
        Me.pnlMese.Name = "pnlMese"
        Me.pnlMese.Size = New System.Drawing.Size(776, 440)
        Me.pnlMese.TabIndex = 1
        Me.btnInapoi.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.btnInapoi.Location = New System.Drawing.Point(608, 536)
        Me.btnInapoi.Name = "btnInapoi"
        Me.btnInapoi.Size = New System.Drawing.Size(176, 48)
        Me.btnInapoi.TabIndex = 2
        Me.btnInapoi.Text = "Inapoi"
        Me.btnInapoi.UseVisualStyleBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.SteelBlue
        Me.ClientSize = New System.Drawing.Size(792, 592)
        Me.Controls.Add(Me.pnlZone)
        Me.Controls.Add(Me.pnlMese)
        Me.Controls.Add(Me.btnInapoi)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "SelectMasa"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Mese"
        Me.ResumeLayout(False)
    End Sub
    Friend WithEvents pnlZone As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents pnlMese As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents btnInapoi As System.Windows.Forms.Button
End Class

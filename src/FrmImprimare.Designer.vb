Namespace Global.imprimare

    <Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
    Partial Class FrmImprimare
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
            Me.lblNota = New System.Windows.Forms.Label
            Me.btnNota = New System.Windows.Forms.Button
            Me.btnVoucher = New System.Windows.Forms.Button
            Me.btnBon = New System.Windows.Forms.Button
            Me.btnInchide = New System.Windows.Forms.Button
            Me.SuspendLayout()
            Me.lblNota.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
            Me.lblNota.Location = New System.Drawing.Point(12, 9)
            Me.lblNota.Name = "lblNota"
            Me.lblNota.Size = New System.Drawing.Size(256, 40)
            Me.lblNota.TabIndex = 0
            Me.btnNota.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
            Me.btnNota.Location = New System.Drawing.Point(12, 56)
            Me.btnNota.Name = "btnNota"
            Me.btnNota.Size = New System.Drawing.Size(256, 56)
            Me.btnNota.TabIndex = 1
            Me.btnNota.Text = "Nota de plata"
            Me.btnVoucher.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
            Me.btnVoucher.Location = New System.Drawing.Point(12, 120)
            Me.btnVoucher.Name = "btnVoucher"
            Me.btnVoucher.Size = New System.Drawing.Size(256, 56)
            Me.btnVoucher.TabIndex = 2
            Me.btnVoucher.Text = "Voucher"
            Me.btnBon.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
            Me.btnBon.Location = New System.Drawing.Point(12, 184)
            Me.btnBon.Name = "btnBon"
            Me.btnBon.Size = New System.Drawing.Size(256, 56)
            Me.btnBon.TabIndex = 3
            Me.btnBon.Text = "Bon fiscal"
            Me.btnInchide.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
            Me.btnInchide.Location = New System.Drawing.Point(12, 256)
            Me.btnInchide.Name = "btnInchide"
            Me.btnInchide.Size = New System.Drawing.Size(256, 48)
            Me.btnInchide.TabIndex = 4
            Me.btnInchide.Text = "Inchide"
            Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
            Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
            Me.BackColor = System.Drawing.Color.AliceBlue
            Me.ClientSize = New System.Drawing.Size(280, 316)
            Me.Controls.Add(Me.lblNota)
            Me.Controls.Add(Me.btnNota)
            Me.Controls.Add(Me.btnVoucher)
            Me.Controls.Add(Me.btnBon)
            Me.Controls.Add(Me.btnInchide)
            Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
            Me.Name = "FrmImprimare"
            Me.ShowInTaskbar = False
            Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
            Me.Text = "Imprimare"
            Me.ResumeLayout(False)
        End Sub
        Friend WithEvents lblNota As System.Windows.Forms.Label
        Friend WithEvents btnNota As System.Windows.Forms.Button
        Friend WithEvents btnVoucher As System.Windows.Forms.Button
        Friend WithEvents btnBon As System.Windows.Forms.Button
        Friend WithEvents btnInchide As System.Windows.Forms.Button
    End Class

End Namespace

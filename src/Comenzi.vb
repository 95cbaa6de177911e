' A Windows Forms window whose constructor first builds its designer controls, then rearranges the
' buttons when the bMinCant user setting is off: the minus button is hidden, and OK and _C shift
' to take up its place. It also creates one Orderstatus form, tagged with the parent code "COM",
' and one FrmProcesMsg form, and holds both in fields. Dispose releases the designer's component
' container before the base form cleans up.
Partial Public Class Comenzi
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Created together with each form instance, so this field is never Nothing when it is first
    ''' read.
    ''' </summary>
    Private itemcol As New ListViewItem
    Private OrderStatusFrm As Orderstatus
    Private Msgfrm As FrmProcesMsg

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods of this class attach to these controls' events through Handles
    ''' clauses.
    ''' </summary>
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox15 As System.Windows.Forms.PictureBox
    Friend WithEvents Utilizator As System.Windows.Forms.Label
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
    Friend WithEvents actComanda As System.Windows.Forms.ListView
    Friend WithEvents _procesat As System.Windows.Forms.PictureBox
    Friend WithEvents deleteBtn As System.Windows.Forms.PictureBox

    Public Sub New()

        InitializeComponent()
        If Not My.Settings.bMinCant Then
            minus.Visible = False
            ' Order matters here: OK must take _C's position before _C moves onto minus's spot.
            ' Otherwise both buttons would end up where minus was.
            OK.Location = _C.Location
            _C.Location = minus.Location
            ' A fixed width in pixels that is applied only in this reduced layout.
            OK.Width = 231
        End If
        ' Both helper forms exist before any event handler of this form can run.
        OrderStatusFrm = New Orderstatus
        OrderStatusFrm.ParentFRM = "COM"
        Msgfrm = New FrmProcesMsg
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are released only on an explicit Dispose call, not when a finalizer
        ' passes False.
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' Runs whatever the value of disposing, so the base form always frees its own resources.
        MyBase.Dispose(disposing)
    End Sub

End Class

Partial Class Comenzi
    Inherits System.Windows.Forms.Form

    Friend WithEvents sendBtn As System.Windows.Forms.PictureBox
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents nZONA As System.Windows.Forms.Label
    Friend WithEvents nMASA As System.Windows.Forms.Label
    Friend WithEvents _1 As System.Windows.Forms.Button
    Friend WithEvents _2 As System.Windows.Forms.Button
    Friend WithEvents _3 As System.Windows.Forms.Button
    Friend WithEvents _6 As System.Windows.Forms.Button
    Friend WithEvents _5 As System.Windows.Forms.Button
    Friend WithEvents _4 As System.Windows.Forms.Button
    Friend WithEvents _9 As System.Windows.Forms.Button
    Friend WithEvents _8 As System.Windows.Forms.Button
    Friend WithEvents _7 As System.Windows.Forms.Button
    Friend WithEvents _C As System.Windows.Forms.Button
    Friend WithEvents _PONT As System.Windows.Forms.Button
    Friend WithEvents _0 As System.Windows.Forms.Button
    Friend WithEvents OK As System.Windows.Forms.Button
    Friend WithEvents SelectPers As System.Windows.Forms.PictureBox
    Friend WithEvents nPERS As System.Windows.Forms.Button
    Friend WithEvents CLeft As System.Windows.Forms.PictureBox
    Friend WithEvents CRight As System.Windows.Forms.PictureBox
    Friend WithEvents PCRight As System.Windows.Forms.PictureBox
    Friend WithEvents PCLeft As System.Windows.Forms.PictureBox
    Friend WithEvents backBtn As System.Windows.Forms.PictureBox
    Friend WithEvents refreshprogress As System.Windows.Forms.ProgressBar
    Friend WithEvents Crefresh As System.Windows.Forms.PictureBox
    Friend WithEvents SelPersTotal As System.Windows.Forms.Label
    Friend WithEvents Ping As System.Windows.Forms.Timer
    Friend WithEvents PingIcon As System.Windows.Forms.NotifyIcon
    Friend WithEvents txtCantitate As System.Windows.Forms.TextBox
    Friend WithEvents minus As System.Windows.Forms.Button
    Friend WithEvents PinBox As System.Windows.Forms.TextBox

End Class

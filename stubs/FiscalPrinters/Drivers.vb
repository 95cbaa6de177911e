' Stand-ins for the fiscal printer drivers sgonline (BFONLINE), sgelcomm (ELCOMM) and sgfprwin
' (FPRWIN): no device can be had, so IMPRIMABON appends the receipt's commands to the receipts
' file named in the driver's configuration file.
Imports FiscalPrinters

Namespace sgonline

    Public Interface DRVBFONLINE
        ReadOnly Property ROTUNJIRE As Integer
        ReadOnly Property NDECROTCANT As Integer
        ReadOnly Property NDECROT05 As Integer
        ReadOnly Property SCUTNIVEL As Integer
        Property CSALECOMMANDS As String
        ReadOnly Property CERRORMESSAGE As String
        Function CONFIGURE(ByVal cfile As String) As Integer
        Function IMPRIMABON() As Integer
    End Interface

    Public Class DRVBFONLINEClass
        Implements DRVBFONLINE

        Private cfg As New Configuratie

        Public ReadOnly Property ROTUNJIRE As Integer Implements DRVBFONLINE.ROTUNJIRE
            Get
                Return cfg.ROTUNJIRE
            End Get
        End Property
        Public ReadOnly Property NDECROTCANT As Integer Implements DRVBFONLINE.NDECROTCANT
            Get
                Return cfg.NDECROTCANT
            End Get
        End Property
        Public ReadOnly Property NDECROT05 As Integer Implements DRVBFONLINE.NDECROT05
            Get
                Return cfg.NDECROT05
            End Get
        End Property
        Public ReadOnly Property SCUTNIVEL As Integer Implements DRVBFONLINE.SCUTNIVEL
            Get
                Return cfg.SCUTNIVEL
            End Get
        End Property
        Public Property CSALECOMMANDS As String = "" Implements DRVBFONLINE.CSALECOMMANDS
        Public Property CERRORMESSAGE As String = "" Implements DRVBFONLINE.CERRORMESSAGE

        Public Function CONFIGURE(ByVal cfile As String) As Integer Implements DRVBFONLINE.CONFIGURE
            Dim citita As Configuratie = Configuratie.Citeste(cfile, CERRORMESSAGE)
            If citita Is Nothing Then Return -1
            cfg = citita
            Return 0
        End Function

        Public Function IMPRIMABON() As Integer Implements DRVBFONLINE.IMPRIMABON
            If Not cfg.Configurata Then
                CERRORMESSAGE = "Imprimanta BFONLINE neconfigurata"
                Return -1
            End If
            CERRORMESSAGE = cfg.Imprima(CSALECOMMANDS)
            If CERRORMESSAGE Is Nothing Then CERRORMESSAGE = "" : Return 0
            Return -1
        End Function
    End Class

End Namespace

Namespace sgelcomm

    Public Interface DRVELMM
        ReadOnly Property ROTUNJIRE As Integer
        ReadOnly Property NDECROTCANT As Integer
        ReadOnly Property NDECROT05 As Integer
        ReadOnly Property SCUTNIVEL As Integer
        Property CSALECOMMANDS As String
        Property ABORCODES As String
        Function CONFIGURE(ByVal cfile As String) As Integer
        Function IMPRIMABON() As Integer
        Function gettaxlevel(ByVal ptva As Double) As Integer
    End Interface

    Public Class DRVELMMClass
        Implements DRVELMM

        Private cfg As New Configuratie
        Private eroare As String

        Public ReadOnly Property ROTUNJIRE As Integer Implements DRVELMM.ROTUNJIRE
            Get
                Return cfg.ROTUNJIRE
            End Get
        End Property
        Public ReadOnly Property NDECROTCANT As Integer Implements DRVELMM.NDECROTCANT
            Get
                Return cfg.NDECROTCANT
            End Get
        End Property
        Public ReadOnly Property NDECROT05 As Integer Implements DRVELMM.NDECROT05
            Get
                Return cfg.NDECROT05
            End Get
        End Property
        Public ReadOnly Property SCUTNIVEL As Integer Implements DRVELMM.SCUTNIVEL
            Get
                Return cfg.SCUTNIVEL
            End Get
        End Property
        Public Property CSALECOMMANDS As String = "" Implements DRVELMM.CSALECOMMANDS
        Public Property ABORCODES As String = "" Implements DRVELMM.ABORCODES

        Public Function CONFIGURE(ByVal cfile As String) As Integer Implements DRVELMM.CONFIGURE
            Dim citita As Configuratie = Configuratie.Citeste(cfile, eroare)
            If citita Is Nothing Then Return -1
            cfg = citita
            Return 0
        End Function

        Public Function IMPRIMABON() As Integer Implements DRVELMM.IMPRIMABON
            If Not cfg.Configurata Then Return -1
            If cfg.Imprima(CSALECOMMANDS, "--- ABORCODES ---" & Environment.NewLine, ABORCODES) Is Nothing Then Return 0
            Return -1
        End Function

        Public Function gettaxlevel(ByVal ptva As Double) As Integer Implements DRVELMM.gettaxlevel
            Return cfg.NivelTva(ptva)
        End Function
    End Class

End Namespace

Namespace sgfprwin

    Public Class DRVFP
        Private cfg As New Configuratie

        Public ReadOnly Property ROTUNJIRE As Integer
            Get
                Return cfg.ROTUNJIRE
            End Get
        End Property
        Public ReadOnly Property NDECROTCANT As Integer
            Get
                Return cfg.NDECROTCANT
            End Get
        End Property
        Public ReadOnly Property NDECROT05 As Integer
            Get
                Return cfg.NDECROT05
            End Get
        End Property
        Public ReadOnly Property SCUTNIVEL As Integer
            Get
                Return cfg.SCUTNIVEL
            End Get
        End Property
        Public Property CSALECOMMANDS As String = ""
        Public Property CERRORMESSAGE As String = ""

        Public Function CONFIGURE(ByVal cfile As String) As Integer
            Dim citita As Configuratie = Configuratie.Citeste(cfile, CERRORMESSAGE)
            If citita Is Nothing Then Return -1
            cfg = citita
            Return 0
        End Function

        Public Function IMPRIMABON() As Integer
            If Not cfg.Configurata Then
                CERRORMESSAGE = "Imprimanta FPRWIN neconfigurata"
                Return -1
            End If
            CERRORMESSAGE = cfg.Imprima(CSALECOMMANDS)
            If CERRORMESSAGE Is Nothing Then CERRORMESSAGE = "" : Return 0
            Return -1
        End Function

        Public Function gettaxlevel(ByVal ptva As Double) As Integer
            Return cfg.NivelTva(ptva)
        End Function
    End Class

End Namespace

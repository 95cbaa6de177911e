Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace brivinia
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub ISMODULWEBCompletedEventHandler(ByVal sender As Object, ByVal e As ISMODULWEBCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub TESTWEBCompletedEventHandler(ByVal sender As Object, ByVal e As TESTWEBCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub GET_WRCLIEDATAFROMCOMANDACompletedEventHandler(ByVal sender As Object, ByVal e As GET_WRCLIEDATAFROMCOMANDACompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub PUT_WCOMANDACompletedEventHandler(ByVal sender As Object, ByVal e As PUT_WCOMANDACompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub PUT_WCLIENTCompletedEventHandler(ByVal sender As Object, ByVal e As PUT_WCLIENTCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub GET_WCLIENTCompletedEventHandler(ByVal sender As Object, ByVal e As GET_WCLIENTCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub MARC_SOSITCompletedEventHandler(ByVal sender As Object, ByVal e As MARC_SOSITCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub MARC_PLECATCompletedEventHandler(ByVal sender As Object, ByVal e As MARC_PLECATCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub GETNP_NESOSITCompletedEventHandler(ByVal sender As Object, ByVal e As GETNP_NESOSITCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub GETNP_NEPLECATCompletedEventHandler(ByVal sender As Object, ByVal e As GETNP_NEPLECATCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub SETLIVRATFLAGCompletedEventHandler(ByVal sender As Object, ByVal e As SETLIVRATFLAGCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub GETCOMENZINELIVRATECompletedEventHandler(ByVal sender As Object, ByVal e As GETCOMENZINELIVRATECompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub MODIFY_MASA_AACOMENZICompletedEventHandler(ByVal sender As Object, ByVal e As MODIFY_MASA_AACOMENZICompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub GETMASA_AACOMENZICompletedEventHandler(ByVal sender As Object, ByVal e As GETMASA_AACOMENZICompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub GETAM_PRODASXMLCompletedEventHandler(ByVal sender As Object, ByVal e As GETAM_PRODASXMLCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub EXECSQLCompletedEventHandler(ByVal sender As Object, ByVal e As EXECSQLCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub PROCESAREZICompletedEventHandler(ByVal sender As Object, ByVal e As PROCESAREZICompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub PROCESARE_CAMCLIECompletedEventHandler(ByVal sender As Object, ByVal e As PROCESARE_CAMCLIECompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub UnpackCompletedEventHandler(ByVal sender As Object, ByVal e As UnpackCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub CONFIRMARE_SINCCompletedEventHandler(ByVal sender As Object, ByVal e As CONFIRMARE_SINCCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub SINCCompletedEventHandler(ByVal sender As Object, ByVal e As SINCCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub STERGEM_STOCCompletedEventHandler(ByVal sender As Object, ByVal e As STERGEM_STOCCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub MODIFICAM_STOCCompletedEventHandler(ByVal sender As Object, ByVal e As MODIFICAM_STOCCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub ADAUGAM_STOCCompletedEventHandler(ByVal sender As Object, ByVal e As ADAUGAM_STOCCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub GetNr_eviddocvimCompletedEventHandler(ByVal sender As Object, ByVal e As GetNr_eviddocvimCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub DOCVIMINCASARECompletedEventHandler(ByVal sender As Object, ByVal e As DOCVIMINCASARECompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub STERGEIDOCDIVCompletedEventHandler(ByVal sender As Object, ByVal e As STERGEIDOCDIVCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub MODIFICAIDOCDIVCompletedEventHandler(ByVal sender As Object, ByVal e As MODIFICAIDOCDIVCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub ADAUGAIDOCDIVCompletedEventHandler(ByVal sender As Object, ByVal e As ADAUGAIDOCDIVCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub STERGEADOCVIMCompletedEventHandler(ByVal sender As Object, ByVal e As STERGEADOCVIMCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub MODIFICAADOCVIMCompletedEventHandler(ByVal sender As Object, ByVal e As MODIFICAADOCVIMCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub ADAUGAADOCVIMCompletedEventHandler(ByVal sender As Object, ByVal e As ADAUGAADOCVIMCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub STERGEDOCVIMCompletedEventHandler(ByVal sender As Object, ByVal e As STERGEDOCVIMCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub MODIFICADOCVIMCompletedEventHandler(ByVal sender As Object, ByVal e As MODIFICADOCVIMCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub ADAUGADOCVIMCompletedEventHandler(ByVal sender As Object, ByVal e As ADAUGADOCVIMCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub Imprima_Situatia_VoucheruluiCompletedEventHandler(ByVal sender As Object, ByVal e As Imprima_Situatia_VoucheruluiCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub select_acomenzi_to_voucherCompletedEventHandler(ByVal sender As Object, ByVal e As select_acomenzi_to_voucherCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub GetCard_iDCompletedEventHandler(ByVal sender As Object, ByVal e As GetCard_iDCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub GetVoucher_CodCompletedEventHandler(ByVal sender As Object, ByVal e As GetVoucher_CodCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub Sold_voucherCompletedEventHandler(ByVal sender As Object, ByVal e As Sold_voucherCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub STERGEVOUCHERCompletedEventHandler(ByVal sender As Object, ByVal e As STERGEVOUCHERCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub MODIFICAVOUCHERCompletedEventHandler(ByVal sender As Object, ByVal e As MODIFICAVOUCHERCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub ADAUGAVOUCHERCompletedEventHandler(ByVal sender As Object, ByVal e As ADAUGAVOUCHERCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub CamereP_PutImageCompletedEventHandler(ByVal sender As Object, ByVal e As CamereP_PutImageCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub STERGECAMEREPCompletedEventHandler(ByVal sender As Object, ByVal e As STERGECAMEREPCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub MODIFICACAMEREPCompletedEventHandler(ByVal sender As Object, ByVal e As MODIFICACAMEREPCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub ADAUGACAMEREPCompletedEventHandler(ByVal sender As Object, ByVal e As ADAUGACAMEREPCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub STERGETABELPCompletedEventHandler(ByVal sender As Object, ByVal e As STERGETABELPCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub MODIFICATABELPCompletedEventHandler(ByVal sender As Object, ByVal e As MODIFICATABELPCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub ADAUGATABELPCompletedEventHandler(ByVal sender As Object, ByVal e As ADAUGATABELPCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub STERGEMSTOCPRETCompletedEventHandler(ByVal sender As Object, ByVal e As STERGEMSTOCPRETCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub MODIFICAMSTOCPRETCompletedEventHandler(ByVal sender As Object, ByVal e As MODIFICAMSTOCPRETCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub ADAUGAMSTOCPRETCompletedEventHandler(ByVal sender As Object, ByVal e As ADAUGAMSTOCPRETCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub STERGECATUHRCompletedEventHandler(ByVal sender As Object, ByVal e As STERGECATUHRCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub MODIFICACATUHRCompletedEventHandler(ByVal sender As Object, ByVal e As MODIFICACATUHRCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub ADAUGACATUHRCompletedEventHandler(ByVal sender As Object, ByVal e As ADAUGACATUHRCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub STERGETIPUHRCompletedEventHandler(ByVal sender As Object, ByVal e As STERGETIPUHRCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub MODIFICATIPUHRCompletedEventHandler(ByVal sender As Object, ByVal e As MODIFICATIPUHRCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub ADAUGATIPUHRCompletedEventHandler(ByVal sender As Object, ByVal e As ADAUGATIPUHRCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub UhotresP_PutImageCompletedEventHandler(ByVal sender As Object, ByVal e As UhotresP_PutImageCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub STERGEUHOTRESPCompletedEventHandler(ByVal sender As Object, ByVal e As STERGEUHOTRESPCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub MODIFICAUHOTRESPCompletedEventHandler(ByVal sender As Object, ByVal e As MODIFICAUHOTRESPCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub ADAUGAUHOTRESPCompletedEventHandler(ByVal sender As Object, ByVal e As ADAUGAUHOTRESPCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub GetUhr_CodCompletedEventHandler(ByVal sender As Object, ByVal e As GetUhr_CodCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub STERGEUHOTRESCompletedEventHandler(ByVal sender As Object, ByVal e As STERGEUHOTRESCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub MODIFICAUHOTRESCompletedEventHandler(ByVal sender As Object, ByVal e As MODIFICAUHOTRESCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub ADAUGAUHOTRESCompletedEventHandler(ByVal sender As Object, ByVal e As ADAUGAUHOTRESCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub WAKEUPCompletedEventHandler(ByVal sender As Object, ByVal e As WAKEUPCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub GETSEQ_CURVALCompletedEventHandler(ByVal sender As Object, ByVal e As GETSEQ_CURVALCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub GETRECEPTCompletedEventHandler(ByVal sender As Object, ByVal e As GETRECEPTCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub PROCESATCompletedEventHandler(ByVal sender As Object, ByVal e As PROCESATCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub GETCOMANDAMASAGRUPATACompletedEventHandler(ByVal sender As Object, ByVal e As GETCOMANDAMASAGRUPATACompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub TRIMITECOMANDACompletedEventHandler(ByVal sender As Object, ByVal e As TRIMITECOMANDACompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub TRIMITECOMANDAPCCompletedEventHandler(ByVal sender As Object, ByVal e As TRIMITECOMANDAPCCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub TRIMITECOMENZINEPROCESATECompletedEventHandler(ByVal sender As Object, ByVal e As TRIMITECOMENZINEPROCESATECompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub CLEARMONITORCompletedEventHandler(ByVal sender As Object, ByVal e As CLEARMONITORCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub getMonitorasXmlCompletedEventHandler(ByVal sender As Object, ByVal e As getMonitorasXmlCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub GETMONITORDECOMANDACompletedEventHandler(ByVal sender As Object, ByVal e As GETMONITORDECOMANDACompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub GETCOMANDAMASACompletedEventHandler(ByVal sender As Object, ByVal e As GETCOMANDAMASACompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub PUTCOMANDACompletedEventHandler(ByVal sender As Object, ByVal e As PUTCOMANDACompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub GETRESTAURANTCONFIGCompletedEventHandler(ByVal sender As Object, ByVal e As GETRESTAURANTCONFIGCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub SETRESTAURANTCONFIGCompletedEventHandler(ByVal sender As Object, ByVal e As SETRESTAURANTCONFIGCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub GetNr_evidVinzdCompletedEventHandler(ByVal sender As Object, ByVal e As GetNr_evidVinzdCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub VINZDINCASARECompletedEventHandler(ByVal sender As Object, ByVal e As VINZDINCASARECompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub STERGEIVDIVCompletedEventHandler(ByVal sender As Object, ByVal e As STERGEIVDIVCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub MODIFICAIVDIVCompletedEventHandler(ByVal sender As Object, ByVal e As MODIFICAIVDIVCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub ADAUGAIVDIVCompletedEventHandler(ByVal sender As Object, ByVal e As ADAUGAIVDIVCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub STERGEVINZDCompletedEventHandler(ByVal sender As Object, ByVal e As STERGEVINZDCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub MODIFICAVINZDCompletedEventHandler(ByVal sender As Object, ByVal e As MODIFICAVINZDCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub ADAUGAVINZDCompletedEventHandler(ByVal sender As Object, ByVal e As ADAUGAVINZDCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub GETCOD_CLIECompletedEventHandler(ByVal sender As Object, ByVal e As GETCOD_CLIECompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub GETNPTYPECompletedEventHandler(ByVal sender As Object, ByVal e As GETNPTYPECompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub GETNPTYPE_NREVIDCompletedEventHandler(ByVal sender As Object, ByVal e As GETNPTYPE_NREVIDCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub _15PRETACompletedEventHandler(ByVal sender As Object, ByVal e As _15PRETACompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub DECONTARE_CREDITCompletedEventHandler(ByVal sender As Object, ByVal e As DECONTARE_CREDITCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub DECONTARE_CU_VOUCHERCompletedEventHandler(ByVal sender As Object, ByVal e As DECONTARE_CU_VOUCHERCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub CONFIG_ECRCompletedEventHandler(ByVal sender As Object, ByVal e As CONFIG_ECRCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub END_OF_SALE_LOCALCompletedEventHandler(ByVal sender As Object, ByVal e As END_OF_SALE_LOCALCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub FIX_NP_TOTCompletedEventHandler(ByVal sender As Object, ByVal e As FIX_NP_TOTCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub CALC_ECR_TAX_CLIENTCompletedEventHandler(ByVal sender As Object, ByVal e As CALC_ECR_TAX_CLIENTCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub FIX_NPCompletedEventHandler(ByVal sender As Object, ByVal e As FIX_NPCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub FILL_NPCompletedEventHandler(ByVal sender As Object, ByVal e As FILL_NPCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub IMPRIMABF_TOATE_NP_CODCompletedEventHandler(ByVal sender As Object, ByVal e As IMPRIMABF_TOATE_NP_CODCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub IMPRIMABF_TOATE_NREVID_LOCALCompletedEventHandler(ByVal sender As Object, ByVal e As IMPRIMABF_TOATE_NREVID_LOCALCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub IMPRIMABF_TOATE_NREVIDCompletedEventHandler(ByVal sender As Object, ByVal e As IMPRIMABF_TOATE_NREVIDCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub END_OF_SALECompletedEventHandler(ByVal sender As Object, ByVal e As END_OF_SALECompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub IMPRIMABF_TOATECompletedEventHandler(ByVal sender As Object, ByVal e As IMPRIMABF_TOATECompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub IMPRIMABFCompletedEventHandler(ByVal sender As Object, ByVal e As IMPRIMABFCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub CONFIRMARECompletedEventHandler(ByVal sender As Object, ByVal e As CONFIRMARECompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub ART2NPMSTOCCompletedEventHandler(ByVal sender As Object, ByVal e As ART2NPMSTOCCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub ART2NPCompletedEventHandler(ByVal sender As Object, ByVal e As ART2NPCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub NEWNPCompletedEventHandler(ByVal sender As Object, ByVal e As NEWNPCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub GETNPASXMLCompletedEventHandler(ByVal sender As Object, ByVal e As GETNPASXMLCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub GETTOTALVINZARE_LOCALCompletedEventHandler(ByVal sender As Object, ByVal e As GETTOTALVINZARE_LOCALCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub GETTOTALVINZARECompletedEventHandler(ByVal sender As Object, ByVal e As GETTOTALVINZARECompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub TESTSPCompletedEventHandler(ByVal sender As Object, ByVal e As TESTSPCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub CHECKCONSCompletedEventHandler(ByVal sender As Object, ByVal e As CHECKCONSCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub NP2MAGSUBUCompletedEventHandler(ByVal sender As Object, ByVal e As NP2MAGSUBUCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub NP2VINZDCompletedEventHandler(ByVal sender As Object, ByVal e As NP2VINZDCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub PREIMPRIMANTANOTADEPLATACompletedEventHandler(ByVal sender As Object, ByVal e As PREIMPRIMANTANOTADEPLATACompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub IMPRIMANTANOTADEPLATACompletedEventHandler(ByVal sender As Object, ByVal e As IMPRIMANTANOTADEPLATACompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub IMPRIMANTABONFISCAL_CompletedEventHandler(ByVal sender As Object, ByVal e As IMPRIMANTABONFISCAL_CompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub IMPRIMANTABONFISCALCompletedEventHandler(ByVal sender As Object, ByVal e As IMPRIMANTABONFISCALCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub GETNR_EVIDNOTADEPLATACompletedEventHandler(ByVal sender As Object, ByVal e As GETNR_EVIDNOTADEPLATACompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub GETNPPEPERIOADACompletedEventHandler(ByVal sender As Object, ByVal e As GETNPPEPERIOADACompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub GETNOTADEPLATAASHTMLCompletedEventHandler(ByVal sender As Object, ByVal e As GETNOTADEPLATAASHTMLCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub GENERARENPPREVIEWCompletedEventHandler(ByVal sender As Object, ByVal e As GENERARENPPREVIEWCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub GENERARENPCompletedEventHandler(ByVal sender As Object, ByVal e As GENERARENPCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub GENERARENPCREDITCompletedEventHandler(ByVal sender As Object, ByVal e As GENERARENPCREDITCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub GENERARENOTADEPLATACompletedEventHandler(ByVal sender As Object, ByVal e As GENERARENOTADEPLATACompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub STERGEANOTADEPLATACompletedEventHandler(ByVal sender As Object, ByVal e As STERGEANOTADEPLATACompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub STERGENOTADEPLATACompletedEventHandler(ByVal sender As Object, ByVal e As STERGENOTADEPLATACompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub MODIFICAANOTADEPLATACompletedEventHandler(ByVal sender As Object, ByVal e As MODIFICAANOTADEPLATACompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub MODIFICANOTADEPLATACompletedEventHandler(ByVal sender As Object, ByVal e As MODIFICANOTADEPLATACompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub ADAUGAANOTADEPLATACompletedEventHandler(ByVal sender As Object, ByVal e As ADAUGAANOTADEPLATACompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub ADAUGANOTADEPLATACompletedEventHandler(ByVal sender As Object, ByVal e As ADAUGANOTADEPLATACompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub GETNR_EVIDCOMANDACompletedEventHandler(ByVal sender As Object, ByVal e As GETNR_EVIDCOMANDACompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub STERGEACOMENZICompletedEventHandler(ByVal sender As Object, ByVal e As STERGEACOMENZICompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub STERGECOMENZICompletedEventHandler(ByVal sender As Object, ByVal e As STERGECOMENZICompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub MODIFICACANTITATECompletedEventHandler(ByVal sender As Object, ByVal e As MODIFICACANTITATECompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub MODIFICAACOMENZICompletedEventHandler(ByVal sender As Object, ByVal e As MODIFICAACOMENZICompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub MODIFICACOMENZICompletedEventHandler(ByVal sender As Object, ByVal e As MODIFICACOMENZICompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub ADAUGAACOMENZICompletedEventHandler(ByVal sender As Object, ByVal e As ADAUGAACOMENZICompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub ADAUGACOMENZICompletedEventHandler(ByVal sender As Object, ByVal e As ADAUGACOMENZICompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub getzonaValoarePeChelnerasXmlCompletedEventHandler(ByVal sender As Object, ByVal e As getzonaValoarePeChelnerasXmlCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub getvaloareZonaCompletedEventHandler(ByVal sender As Object, ByVal e As getvaloareZonaCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub GETZONAASXMLCompletedEventHandler(ByVal sender As Object, ByVal e As GETZONAASXMLCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub STERGEZONACompletedEventHandler(ByVal sender As Object, ByVal e As STERGEZONACompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub MODIFICAZONACompletedEventHandler(ByVal sender As Object, ByVal e As MODIFICAZONACompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub ADAUGAZONACompletedEventHandler(ByVal sender As Object, ByVal e As ADAUGAZONACompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub GETCATARTASXMLCompletedEventHandler(ByVal sender As Object, ByVal e As GETCATARTASXMLCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub STERGECATARTCompletedEventHandler(ByVal sender As Object, ByVal e As STERGECATARTCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub MODIFICACATARTCompletedEventHandler(ByVal sender As Object, ByVal e As MODIFICACATARTCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub ADAUGACATARTCompletedEventHandler(ByVal sender As Object, ByVal e As ADAUGACATARTCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub GETMASAVALOAREASXMLCompletedEventHandler(ByVal sender As Object, ByVal e As GETMASAVALOAREASXMLCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub GETMASAASXMLCompletedEventHandler(ByVal sender As Object, ByVal e As GETMASAASXMLCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub STERGEMASACompletedEventHandler(ByVal sender As Object, ByVal e As STERGEMASACompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub MODIFICAMASACompletedEventHandler(ByVal sender As Object, ByVal e As MODIFICAMASACompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub ADAUGAMASACompletedEventHandler(ByVal sender As Object, ByVal e As ADAUGAMASACompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub GETLOCPRODMSTOCASXMLCompletedEventHandler(ByVal sender As Object, ByVal e As GETLOCPRODMSTOCASXMLCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub STERGELOCPRODMSTOCCompletedEventHandler(ByVal sender As Object, ByVal e As STERGELOCPRODMSTOCCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub MODIFICALOCPRODMSTOCCompletedEventHandler(ByVal sender As Object, ByVal e As MODIFICALOCPRODMSTOCCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub ADAUGALOCPRODMSTOCCompletedEventHandler(ByVal sender As Object, ByVal e As ADAUGALOCPRODMSTOCCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub GETLOCPRODASXMLCompletedEventHandler(ByVal sender As Object, ByVal e As GETLOCPRODASXMLCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub STERGELOCPRODCompletedEventHandler(ByVal sender As Object, ByVal e As STERGELOCPRODCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub MODIFICALOCPRODCompletedEventHandler(ByVal sender As Object, ByVal e As MODIFICALOCPRODCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub ADAUGALOCPRODCompletedEventHandler(ByVal sender As Object, ByVal e As ADAUGALOCPRODCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub MSTOCATVALIDARECompletedEventHandler(ByVal sender As Object, ByVal e As MSTOCATVALIDARECompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub GetMstocatAsXMLCompletedEventHandler(ByVal sender As Object, ByVal e As GetMstocatAsXMLCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub getMstocatinXML_codCompletedEventHandler(ByVal sender As Object, ByVal e As getMstocatinXML_codCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub GETHMSTOCATASXMLCompletedEventHandler(ByVal sender As Object, ByVal e As GETHMSTOCATASXMLCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub STERGEMSTOCATCompletedEventHandler(ByVal sender As Object, ByVal e As STERGEMSTOCATCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub MODIFICAMSTOCATARTICOLCompletedEventHandler(ByVal sender As Object, ByVal e As MODIFICAMSTOCATARTICOLCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub MODIFICAMSTOCATCATEGORIECompletedEventHandler(ByVal sender As Object, ByVal e As MODIFICAMSTOCATCATEGORIECompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub MODIFICAMSTOCATCompletedEventHandler(ByVal sender As Object, ByVal e As MODIFICAMSTOCATCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub ADAUGAMSTOCATARTICOLCompletedEventHandler(ByVal sender As Object, ByVal e As ADAUGAMSTOCATARTICOLCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub ADAUGAMSTOCATCATEGORIECompletedEventHandler(ByVal sender As Object, ByVal e As ADAUGAMSTOCATCATEGORIECompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub ADAUGAMSTOCATCompletedEventHandler(ByVal sender As Object, ByVal e As ADAUGAMSTOCATCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub STERGEHMSTOCATCompletedEventHandler(ByVal sender As Object, ByVal e As STERGEHMSTOCATCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub MODIFICAHMSTOCATCompletedEventHandler(ByVal sender As Object, ByVal e As MODIFICAHMSTOCATCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub ADAUGAHMSTOCATCompletedEventHandler(ByVal sender As Object, ByVal e As ADAUGAHMSTOCATCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub ResetLoginCompletedEventHandler(ByVal sender As Object, ByVal e As ResetLoginCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub GETCHELNERASXMLCompletedEventHandler(ByVal sender As Object, ByVal e As GETCHELNERASXMLCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub STERGECHELNERCompletedEventHandler(ByVal sender As Object, ByVal e As STERGECHELNERCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub LOG_OUTCompletedEventHandler(ByVal sender As Object, ByVal e As LOG_OUTCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub LOG_INCompletedEventHandler(ByVal sender As Object, ByVal e As LOG_INCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub MODIFICACHELNERCompletedEventHandler(ByVal sender As Object, ByVal e As MODIFICACHELNERCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub ADAUGACHELNERCompletedEventHandler(ByVal sender As Object, ByVal e As ADAUGACHELNERCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub VERSIUNECompletedEventHandler(ByVal sender As Object, ByVal e As VERSIUNECompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
    Public Delegate Sub CONFIGURERESTAURANTCompletedEventHandler(ByVal sender As Object, ByVal e As CONFIGURERESTAURANTCompletedEventArgs)
    
End Namespace

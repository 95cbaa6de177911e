Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace brivinia
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Web.Services.WebServiceBindingAttribute(Name:="briviniarestaurantSoapBinding", [Namespace]:="http://tempuri.org/briviniarestaurant/wsdl/"), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Partial Public Class briviniarestaurant
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Each field here holds the SendOrPostCallback for one web method, paired by name with the
        ''' Completed event of the same prefix further down the class (ISMODULWEB with
        ''' ISMODULWEBCompleted, and so on). A SendOrPostCallback takes a single Object state
        ''' argument. No field is assigned in this declaration, so each one is Nothing until it is
        ''' set. Adding, removing or renaming an operation means changing its field and its event
        ''' together, or the pairing by name breaks.
        ''' </summary>
        Private ISMODULWEBOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The class inherits SoapHttpClientProtocol, which sends its calls as SOAP requests over
        ''' HTTP under the binding named in WebServiceBindingAttribute. DebuggerStepThroughAttribute
        ''' makes the debugger step over its members rather than into them. TESTWEB and TESTSP
        ''' further down are separate fields with separate events, and the shared TEST start does
        ''' not link them.
        ''' </summary>
        Private TESTWEBOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The underscore after GET is part of the identifier, so GETWRCLIEDATAFROMCOMANDA would be
        ''' a different name. GET_WRCLIEDATAFROMCOMANDACompleted must keep the same underscore.
        ''' </summary>
        Private GET_WRCLIEDATAFROMCOMANDAOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is not the same member as PUTCOMANDAOperationCompleted further down. Both the
        ''' underscore and the W differ, and each pairs with its own Completed event and handler
        ''' type.
        ''' </summary>
        Private PUT_WCOMANDAOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' PUT_WCLIENT and GET_WCLIENT just below share the _WCLIENT tail but are two operations
        ''' with two callbacks. Editing one leaves the other untouched.
        ''' </summary>
        Private PUT_WCLIENTOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the GET counterpart of PUT_WCLIENT above and pairs with GET_WCLIENTCompleted.
        ''' Keep the underscore in both spellings.
        ''' </summary>
        Private GET_WCLIENTOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' MARC_SOSIT and MARC_PLECAT form one pair, and GETNP_NESOSIT and GETNP_NEPLECAT form
        ''' another. Each of the four has its own field, so none can be dropped just because a
        ''' similar name remains.
        ''' </summary>
        Private MARC_SOSITOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This pairs with MARC_PLECATCompleted. It is not reused for MARC_SOSIT, even though the
        ''' two names differ only after the underscore.
        ''' </summary>
        Private MARC_PLECATOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The underscore separates GETNP from the rest of the name. GETNPTYPE, GETNPASXML and
        ''' GETNPPEPERIOADA further down begin with the same letters but are unrelated fields.
        ''' </summary>
        Private GETNP_NESOSITOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This pairs with GETNP_NEPLECATCompleted and stays apart from GETNP_NESOSIT just above.
        ''' </summary>
        Private GETNP_NEPLECATOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' SETLIVRATFLAG and GETCOMENZINELIVRATE below are separate operations, and each keeps its
        ''' own field.
        ''' </summary>
        Private SETLIVRATFLAGOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Like every callback here, this is an instance field. Two client objects never share it,
        ''' while all calls made on one object see the same field.
        ''' </summary>
        Private GETCOMENZINELIVRATEOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The name is spelled MODIFY, not MODIFICA like the other change operations, and AACOMENZI
        ''' has a double A. Both spellings must match MODIFY_MASA_AACOMENZICompleted exactly.
        ''' </summary>
        Private MODIFY_MASA_AACOMENZIOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This shares the _AACOMENZI tail with MODIFY_MASA_AACOMENZI above. Here GETMASA has no
        ''' underscore between GET and MASA, while the MODIFY name has one before MASA.
        ''' </summary>
        Private GETMASA_AACOMENZIOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The prefix separates this from GETLOCPRODASXML further down. Many GET names here end in
        ''' ASXML, but none of them shares a callback.
        ''' </summary>
        Private GETAM_PRODASXMLOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' EXECSQL keeps its own callback and event like every other operation here. It is declared
        ''' with the same type as the rest, with no special handling.
        ''' </summary>
        Private EXECSQLOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' PROCESAREZI, PROCESARE_CAMCLIE and PROCESAT all start alike. Each has its own field and
        ''' event, so a search on the prefix finds three operations, not one.
        ''' </summary>
        Private PROCESAREZIOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The underscore is part of the name and must also appear in PROCESARE_CAMCLIECompleted.
        ''' </summary>
        Private PROCESARE_CAMCLIEOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Unpack is one of the few mixed-case names in this list. Visual Basic ignores case in
        ''' identifiers, so a new member that differs from an existing one only by case would clash
        ''' with it.
        ''' </summary>
        Private UnpackOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' CONFIRMARE_SINC, SINC below and CONFIRMARE further down are three separate fields.
        ''' Removing the prefix or the suffix from one name would collide with another.
        ''' </summary>
        Private CONFIRMARE_SINCOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is plain SINC with no prefix, and it is not shared with CONFIRMARE_SINC above.
        ''' </summary>
        Private SINCOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' STERGE, MODIFICA and ADAUGA fields come in groups of three for one target, here M_STOC.
        ''' The underscore after M keeps this group apart from the MSTOCPRET and MSTOCAT groups
        ''' further down.
        ''' </summary>
        Private STERGEM_STOCOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the middle member of the M_STOC group, and its event is MODIFICAM_STOCCompleted.
        ''' </summary>
        Private MODIFICAM_STOCOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the last of the M_STOC group. A fourth operation on M_STOC would need a new
        ''' field beside these three, not the reuse of one of them.
        ''' </summary>
        Private ADAUGAM_STOCOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The name is mixed case. Because Visual Basic ignores case, a new member spelled
        ''' GETNR_EVIDDOCVIM would clash with it. GETNR_EVIDNOTADEPLATA and GETNR_EVIDCOMANDA
        ''' further down do not clash, because their tails differ.
        ''' </summary>
        Private GetNr_eviddocvimOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' DOCVIMINCASARE has the same shape as VINZDINCASARE further down, and each keeps its own
        ''' field and event.
        ''' </summary>
        Private DOCVIMINCASAREOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This opens the IDOCDIV group of three. The IVDIV group further down differs by a few
        ''' letters and has its own fields, so edits to one group do not carry over to the other.
        ''' </summary>
        Private STERGEIDOCDIVOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the middle of the IDOCDIV group and pairs with MODIFICAIDOCDIVCompleted, not
        ''' with MODIFICAIVDIVCompleted.
        ''' </summary>
        Private MODIFICAIDOCDIVOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This closes the IDOCDIV group, and its event is ADAUGAIDOCDIVCompleted.
        ''' </summary>
        Private ADAUGAIDOCDIVOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The ADOCVIM group and the DOCVIM group just below differ only by the A after the verb,
        ''' the same pattern as ACOMENZI and COMENZI further down. All six fields are distinct.
        ''' </summary>
        Private STERGEADOCVIMOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This pairs with MODIFICAADOCVIMCompleted and has the double A, which MODIFICADOCVIM
        ''' below lacks.
        ''' </summary>
        Private MODIFICAADOCVIMOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This closes the ADOCVIM group. Dropping one A from the name would collide with
        ''' ADAUGADOCVIM below.
        ''' </summary>
        Private ADAUGAADOCVIMOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This starts the DOCVIM group, without the A. Its event is STERGEDOCVIMCompleted, not
        ''' STERGEADOCVIMCompleted.
        ''' </summary>
        Private STERGEDOCVIMOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This pairs with MODIFICADOCVIMCompleted, the single-A counterpart of MODIFICAADOCVIM
        ''' above.
        ''' </summary>
        Private MODIFICADOCVIMOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This closes the DOCVIM group, and its event is ADAUGADOCVIMCompleted.
        ''' </summary>
        Private ADAUGADOCVIMOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The name is mixed case with underscores between its parts.
        ''' Imprima_Situatia_VoucheruluiCompleted repeats it exactly, so the case and the
        ''' underscores are kept together.
        ''' </summary>
        Private Imprima_Situatia_VoucheruluiOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The name is all lower case. Case means nothing to Visual Basic, but a member differing
        ''' only in case, such as SELECT_ACOMENZI_TO_VOUCHER, could not sit beside it.
        ''' </summary>
        Private select_acomenzi_to_voucherOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The odd case of iD is kept as it stands. A new member named GetCard_ID would be the same
        ''' identifier and would fail to compile.
        ''' </summary>
        Private GetCard_iDOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetVoucher_Cod and GetUhr_Cod further down share the Get start and the _Cod tail but are
        ''' separate operations.
        ''' </summary>
        Private GetVoucher_CodOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The name is mixed case, and its event Sold_voucherCompleted uses the same spelling.
        ''' </summary>
        Private Sold_voucherOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This starts the VOUCHER group of three. GetVoucher_Cod, Sold_voucher and
        ''' DECONTARE_CU_VOUCHER also contain VOUCHER but are not part of this group.
        ''' </summary>
        Private STERGEVOUCHEROperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the middle of the VOUCHER group and pairs with MODIFICAVOUCHERCompleted.
        ''' </summary>
        Private MODIFICAVOUCHEROperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This closes the VOUCHER group, and its event is ADAUGAVOUCHERCompleted.
        ''' </summary>
        Private ADAUGAVOUCHEROperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' CamereP_PutImage and UhotresP_PutImage further down both end in _PutImage, but their
        ''' prefixes differ, so each has its own field and event.
        ''' </summary>
        Private CamereP_PutImageOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This starts the CAMEREP group of three. CamereP_PutImage above also carries CAMEREP but
        ''' is a separate fourth operation.
        ''' </summary>
        Private STERGECAMEREPOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the middle of the CAMEREP group, paired with MODIFICACAMEREPCompleted.
        ''' </summary>
        Private MODIFICACAMEREPOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This closes the CAMEREP group, and its event is ADAUGACAMEREPCompleted.
        ''' </summary>
        Private ADAUGACAMEREPOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This starts the TABELP group. Its three events use three different handler types, so
        ''' each verb keeps its own callback.
        ''' </summary>
        Private STERGETABELPOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the middle of the TABELP group, paired with MODIFICATABELPCompleted.
        ''' </summary>
        Private MODIFICATABELPOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This closes the TABELP group, and its event is ADAUGATABELPCompleted.
        ''' </summary>
        Private ADAUGATABELPOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This starts the MSTOCPRET group. Its names begin with MSTOC, like the MSTOCAT group
        ''' further down and close to M_STOC above, and only the exact tail tells the groups apart.
        ''' </summary>
        Private STERGEMSTOCPRETOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the middle of the MSTOCPRET group, distinct from MODIFICAMSTOCAT and
        ''' MODIFICAM_STOC.
        ''' </summary>
        Private MODIFICAMSTOCPRETOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This closes the MSTOCPRET group, distinct from ADAUGAMSTOCAT and ADAUGAM_STOC.
        ''' </summary>
        Private ADAUGAMSTOCPRETOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The CATUHR and TIPUHR groups that follow, and the UHOTRESP and UHOTRES groups after
        ''' them, all contain UHR or UHOTRES. They are still separate groups of fields.
        ''' </summary>
        Private STERGECATUHROperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the middle of the CATUHR group, paired with MODIFICACATUHRCompleted.
        ''' </summary>
        Private MODIFICACATUHROperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This closes the CATUHR group, and its event is ADAUGACATUHRCompleted.
        ''' </summary>
        Private ADAUGACATUHROperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This starts the TIPUHR group. TIPUHR and CATUHR differ only in their first three
        ''' letters.
        ''' </summary>
        Private STERGETIPUHROperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the middle of the TIPUHR group, paired with MODIFICATIPUHRCompleted.
        ''' </summary>
        Private MODIFICATIPUHROperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This closes the TIPUHR group, and its event is ADAUGATIPUHRCompleted.
        ''' </summary>
        Private ADAUGATIPUHROperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Uhotres is written in mixed case here. Only the _PutImage tail keeps this field apart
        ''' from the UHOTRESP names below.
        ''' </summary>
        Private UhotresP_PutImageOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This starts the UHOTRESP group. The UHOTRES group after GetUhr_Cod lacks the trailing P
        ''' and is separate.
        ''' </summary>
        Private STERGEUHOTRESPOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the middle of the UHOTRESP group, paired with MODIFICAUHOTRESPCompleted.
        ''' </summary>
        Private MODIFICAUHOTRESPOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This closes the UHOTRESP group. Dropping the P would collide with ADAUGAUHOTRES below.
        ''' </summary>
        Private ADAUGAUHOTRESPOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This sits between the UHOTRESP and UHOTRES groups but belongs to neither, and it has its
        ''' own field and event.
        ''' </summary>
        Private GetUhr_CodOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This starts the UHOTRES group without the P. Its three events end in UHOTRESCompleted,
        ''' not UHOTRESPCompleted.
        ''' </summary>
        Private STERGEUHOTRESOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the middle of the UHOTRES group, distinct from MODIFICAUHOTRESP above.
        ''' </summary>
        Private MODIFICAUHOTRESOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This closes the UHOTRES group, and its event is ADAUGAUHOTRESCompleted.
        ''' </summary>
        Private ADAUGAUHOTRESOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Each field here is Private, so only members of this class can read or set it, including
        ''' members in other Partial parts of the class. Outside callers see only the Public
        ''' Completed events.
        ''' </summary>
        Private WAKEUPOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The underscore in GETSEQ_CURVAL is kept in its event name, GETSEQ_CURVALCompleted.
        ''' </summary>
        Private GETSEQ_CURVALOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GETRECEPT has no verb group around it and stands alone with its own event.
        ''' </summary>
        Private GETRECEPTOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' PROCESAT is separate from PROCESAREZI and PROCESARE_CAMCLIE above, despite the shared
        ''' start.
        ''' </summary>
        Private PROCESATOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GETCOMANDAMASAGRUPATA and GETCOMANDAMASA further down differ only by the GRUPATA tail.
        ''' Both exist, so shortening this name would collide with the other.
        ''' </summary>
        Private GETCOMANDAMASAGRUPATAOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' TRIMITECOMANDA, TRIMITECOMANDAPC and TRIMITECOMENZINEPROCESATE are three operations, and
        ''' the PC tail alone separates the first two.
        ''' </summary>
        Private TRIMITECOMANDAOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The PC tail is what keeps this from colliding with TRIMITECOMANDA above.
        ''' </summary>
        Private TRIMITECOMANDAPCOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the third TRIMITE operation, with its own field and event.
        ''' </summary>
        Private TRIMITECOMENZINEPROCESATEOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' CLEARMONITOR, getMonitorasXml and GETMONITORDECOMANDA all contain MONITOR, and each
        ''' keeps its own field and event.
        ''' </summary>
        Private CLEARMONITOROperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' getMonitorasXml starts with a lower-case letter, unlike GETMONITORDECOMANDA below it.
        ''' Keep the spelling as it stands so it still matches getMonitorasXmlCompleted. Because
        ''' Visual Basic ignores case, a member named GETMONITORASXML could not be added next to it.
        ''' </summary>
        Private getMonitorasXmlOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is separate from getMonitorasXml above. Only the tail after MONITOR differs, and
        ''' the case difference does not count.
        ''' </summary>
        Private GETMONITORDECOMANDAOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the shorter sibling of GETCOMANDAMASAGRUPATA above.
        ''' </summary>
        Private GETCOMANDAMASAOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This differs from PUT_WCOMANDA near the top by the underscore and the W, and the two are
        ''' not interchangeable.
        ''' </summary>
        Private PUTCOMANDAOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GETRESTAURANTCONFIG and SETRESTAURANTCONFIG differ only in the first letter.
        ''' CONFIGURERESTAURANT at the end of the list and CONFIG_ECR are further separate
        ''' operations.
        ''' </summary>
        Private GETRESTAURANTCONFIGOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This pairs with SETRESTAURANTCONFIGCompleted, not with the GET counterpart above.
        ''' </summary>
        Private SETRESTAURANTCONFIGOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The name is mixed case, like GetNr_eviddocvim. A member spelled GETNR_EVIDVINZD would be
        ''' the same identifier and could not be added.
        ''' </summary>
        Private GetNr_evidVinzdOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' VINZDINCASARE has the same shape as DOCVIMINCASARE above, but it is a separate
        ''' operation.
        ''' </summary>
        Private VINZDINCASAREOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This starts the IVDIV group, distinct from the IDOCDIV group above.
        ''' </summary>
        Private STERGEIVDIVOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the middle of the IVDIV group, paired with MODIFICAIVDIVCompleted.
        ''' </summary>
        Private MODIFICAIVDIVOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This closes the IVDIV group, and its event is ADAUGAIVDIVCompleted.
        ''' </summary>
        Private ADAUGAIVDIVOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This starts the VINZD group. NP2VINZD and GetNr_evidVinzd also end in VINZD but are not
        ''' part of it.
        ''' </summary>
        Private STERGEVINZDOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the middle of the VINZD group, paired with MODIFICAVINZDCompleted.
        ''' </summary>
        Private MODIFICAVINZDOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This closes the VINZD group, and its event is ADAUGAVINZDCompleted.
        ''' </summary>
        Private ADAUGAVINZDOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The underscore in GETCOD_CLIE must also appear in GETCOD_CLIECompleted.
        ''' </summary>
        Private GETCOD_CLIEOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GETNPTYPE and GETNPTYPE_NREVID below differ only by the _NREVID tail, a tail that also
        ''' appears in IMPRIMABF_TOATE_NREVID. Each is a separate field.
        ''' </summary>
        Private GETNPTYPEOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Removing _NREVID would collide with GETNPTYPE just above.
        ''' </summary>
        Private GETNPTYPE_NREVIDOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The leading underscore is part of the identifier, because a Visual Basic name cannot
        ''' start with a digit. The matching event is _15PRETACompleted, with the underscore. Any
        ''' rename has to keep the two spelled the same.
        ''' </summary>
        Private _15PRETAOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' DECONTARE_CREDIT and DECONTARE_CU_VOUCHER share the DECONTARE_ start. GENERARENPCREDIT
        ''' further down also contains CREDIT and is separate.
        ''' </summary>
        Private DECONTARE_CREDITOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This name has two underscores after DECONTARE, and its event repeats both.
        ''' </summary>
        Private DECONTARE_CU_VOUCHEROperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' CONFIG_ECR and CALC_ECR_TAX_CLIENT both contain ECR but are two operations.
        ''' </summary>
        Private CONFIG_ECROperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' END_OF_SALE_LOCAL and END_OF_SALE are separate operations, each with its own callback
        ''' and event. Do not merge them.
        ''' </summary>
        Private END_OF_SALE_LOCALOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' FIX_NP_TOT and FIX_NP differ by the _TOT tail. Dropping that tail would collide with
        ''' FIX_NP.
        ''' </summary>
        Private FIX_NP_TOTOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This name has several underscores, and each one must reappear in
        ''' CALC_ECR_TAX_CLIENTCompleted.
        ''' </summary>
        Private CALC_ECR_TAX_CLIENTOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is bare FIX_NP, the shorter sibling of FIX_NP_TOT.
        ''' </summary>
        Private FIX_NPOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' FILL_NP and FIX_NP differ by only two letters, so take care not to swap them when
        ''' editing.
        ''' </summary>
        Private FILL_NPOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the first of five IMPRIMABF fields: _TOATE_NP_COD, _TOATE_NREVID_LOCAL,
        ''' _TOATE_NREVID, _TOATE and bare IMPRIMABF. Each longer name extends a shorter one, so
        ''' cutting a tail would collide with a sibling.
        ''' </summary>
        Private IMPRIMABF_TOATE_NP_CODOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' IMPRIMABF_TOATE_NREVID_LOCAL and IMPRIMABF_TOATE_NREVID are separate operations, each
        ''' with its own callback and event. Keep both.
        ''' </summary>
        Private IMPRIMABF_TOATE_NREVID_LOCALOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This shares the _NREVID tail with GETNPTYPE_NREVID, but the two belong to different
        ''' families.
        ''' </summary>
        Private IMPRIMABF_TOATE_NREVIDOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' END_OF_SALE, with no suffix, stays separate from END_OF_SALE_LOCAL above.
        ''' </summary>
        Private END_OF_SALEOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' IMPRIMABF_TOATE is the stem of the three longer TOATE names above.
        ''' </summary>
        Private IMPRIMABF_TOATEOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the bare IMPRIMABF, the shortest of the five.
        ''' </summary>
        Private IMPRIMABFOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is bare CONFIRMARE, separate from CONFIRMARE_SINC near the top.
        ''' </summary>
        Private CONFIRMAREOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' ART2NPMSTOC extends ART2NP below with MSTOC, and the two are separate. The digit is
        ''' allowed because it does not start the name, unlike in _15PRETA.
        ''' </summary>
        Private ART2NPMSTOCOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' ART2NP is the shorter sibling, paired with ART2NPCompleted.
        ''' </summary>
        Private ART2NPOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' NEWNP stands alone, with its own field and event.
        ''' </summary>
        Private NEWNPOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GETNPASXML uses the ASXML tail shared by many read names here, but it is its own
        ''' operation.
        ''' </summary>
        Private GETNPASXMLOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GETTOTALVINZARE_LOCAL and GETTOTALVINZARE differ only by the suffix. They are still two
        ''' members with two events.
        ''' </summary>
        Private GETTOTALVINZARE_LOCALOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GETTOTALVINZAREOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' TESTSP is separate from TESTWEB near the top.
        ''' </summary>
        Private TESTSPOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' CHECKCONS has no verb group around it and pairs only with CHECKCONSCompleted.
        ''' </summary>
        Private CHECKCONSOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' NP2MAGSUBU and NP2VINZD share the NP2 start. The digit needs no leading underscore
        ''' because the name begins with letters.
        ''' </summary>
        Private NP2MAGSUBUOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the second NP2 name, separate from NP2MAGSUBU above.
        ''' </summary>
        Private NP2VINZDOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' PREIMPRIMANTANOTADEPLATA is IMPRIMANTANOTADEPLATA with a PRE prefix. Both exist, each
        ''' with its own event.
        ''' </summary>
        Private PREIMPRIMANTANOTADEPLATAOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the unprefixed IMPRIMANTANOTADEPLATA, paired with
        ''' IMPRIMANTANOTADEPLATACompleted.
        ''' </summary>
        Private IMPRIMANTANOTADEPLATAOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The trailing underscore makes this field different from
        ''' IMPRIMANTABONFISCALOperationCompleted just below. Its event is
        ''' IMPRIMANTABONFISCAL_Completed, and removing the underscore would give two members the
        ''' same name.
        ''' </summary>
        Private IMPRIMANTABONFISCAL_OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This name has no underscore and belongs to IMPRIMANTABONFISCALCompleted. The
        ''' underscore-suffixed field above belongs to a different operation.
        ''' </summary>
        Private IMPRIMANTABONFISCALOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This name starts with an upper-case GETNR_EVID, unlike GetNr_eviddocvim and
        ''' GetNr_evidVinzd. The three stay apart only through their different tails, not their
        ''' case.
        ''' </summary>
        Private GETNR_EVIDNOTADEPLATAOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GETNPPEPERIOADA starts like the other GETNP names but is unrelated to them.
        ''' </summary>
        Private GETNPPEPERIOADAOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This ends in ASHTML rather than the ASXML tail that many GET names here use.
        ''' </summary>
        Private GETNOTADEPLATAASHTMLOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GENERARENPPREVIEW, GENERARENP and GENERARENPCREDIT share GENERARENP. Removing a tail
        ''' from either longer name would collide with the bare one.
        ''' </summary>
        Private GENERARENPPREVIEWOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the bare GENERARENP, the shortest of the three.
        ''' </summary>
        Private GENERARENPOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The CREDIT tail separates this from GENERARENP.
        ''' </summary>
        Private GENERARENPCREDITOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GENERARENOTADEPLATA is a separate operation from the three GENERARENP fields above.
        ''' </summary>
        Private GENERARENOTADEPLATAOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' STERGEANOTADEPLATA and STERGENOTADEPLATA differ by one letter and are two operations.
        ''' The same holds for the MODIFICA and ADAUGA pairs that follow.
        ''' </summary>
        Private STERGEANOTADEPLATAOperationCompleted As System.Threading.SendOrPostCallback
        
        Private STERGENOTADEPLATAOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' MODIFICAANOTADEPLATA and MODIFICANOTADEPLATA are distinct members, each with its own
        ''' event.
        ''' </summary>
        Private MODIFICAANOTADEPLATAOperationCompleted As System.Threading.SendOrPostCallback
        
        Private MODIFICANOTADEPLATAOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' ADAUGAANOTADEPLATA and ADAUGANOTADEPLATA are distinct members, each with its own event.
        ''' </summary>
        Private ADAUGAANOTADEPLATAOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ADAUGANOTADEPLATAOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GETNR_EVIDCOMANDA joins GETNR_EVIDNOTADEPLATA, and both are upper case throughout.
        ''' </summary>
        Private GETNR_EVIDCOMANDAOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' STERGEACOMENZI and STERGECOMENZI differ by one letter. Each has its own callback and
        ''' Completed event, and the MODIFICA and ADAUGA pairs below follow the same pattern.
        ''' </summary>
        Private STERGEACOMENZIOperationCompleted As System.Threading.SendOrPostCallback
        
        Private STERGECOMENZIOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' MODIFICACANTITATE stands alone between the STERGE and MODIFICA COMENZI pairs.
        ''' </summary>
        Private MODIFICACANTITATEOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' MODIFICAACOMENZI and MODIFICACOMENZI are two operations. MODIFICACANTITATE just above is
        ''' a third, separate one.
        ''' </summary>
        Private MODIFICAACOMENZIOperationCompleted As System.Threading.SendOrPostCallback
        
        Private MODIFICACOMENZIOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' ADAUGAACOMENZI and ADAUGACOMENZI are two operations with separate events.
        ''' </summary>
        Private ADAUGAACOMENZIOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ADAUGACOMENZIOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' getzonaValoarePeChelnerasXml and getvaloareZona use mixed case. Their events are spelled
        ''' the same way, so keep the case when editing either one.
        ''' </summary>
        Private getzonaValoarePeChelnerasXmlOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getvaloareZonaOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GETZONAASXML is followed by its STERGE, MODIFICA and ADAUGA group.
        ''' getzonaValoarePeChelnerasXml and getvaloareZona above also contain zona but keep their
        ''' own callbacks.
        ''' </summary>
        Private GETZONAASXMLOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This starts the ZONA group, paired with STERGEZONACompleted.
        ''' </summary>
        Private STERGEZONAOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the middle of the ZONA group, paired with MODIFICAZONACompleted.
        ''' </summary>
        Private MODIFICAZONAOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This closes the ZONA group, and its event is ADAUGAZONACompleted.
        ''' </summary>
        Private ADAUGAZONAOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' A read field followed by the CATART group of three, the same layout as ZONA above and
        ''' MASA below.
        ''' </summary>
        Private GETCATARTASXMLOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This starts the CATART group, paired with STERGECATARTCompleted.
        ''' </summary>
        Private STERGECATARTOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the middle of the CATART group, paired with MODIFICACATARTCompleted.
        ''' </summary>
        Private MODIFICACATARTOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This closes the CATART group, and its event is ADAUGACATARTCompleted.
        ''' </summary>
        Private ADAUGACATARTOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GETMASAVALOAREASXML and GETMASAASXML differ by VALOARE, and both come before the MASA
        ''' group.
        ''' </summary>
        Private GETMASAVALOAREASXMLOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the shorter MASA read name. It is distinct from GETMASA_AACOMENZI near the top,
        ''' which has an underscore.
        ''' </summary>
        Private GETMASAASXMLOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This starts the MASA group, paired with STERGEMASACompleted.
        ''' </summary>
        Private STERGEMASAOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the middle of the MASA group and is separate from MODIFY_MASA_AACOMENZI near the
        ''' top.
        ''' </summary>
        Private MODIFICAMASAOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This closes the MASA group, and its event is ADAUGAMASACompleted.
        ''' </summary>
        Private ADAUGAMASAOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The LOCPRODMSTOC fields come before the plain LOCPROD fields. The MSTOC tail separates
        ''' each pair, such as STERGELOCPRODMSTOC and STERGELOCPROD.
        ''' </summary>
        Private GETLOCPRODMSTOCASXMLOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This starts the LOCPRODMSTOC group. Dropping MSTOC would collide with STERGELOCPROD
        ''' below.
        ''' </summary>
        Private STERGELOCPRODMSTOCOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the middle of the LOCPRODMSTOC group, paired with MODIFICALOCPRODMSTOCCompleted.
        ''' </summary>
        Private MODIFICALOCPRODMSTOCOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This closes the LOCPRODMSTOC group, and its event is ADAUGALOCPRODMSTOCCompleted.
        ''' </summary>
        Private ADAUGALOCPRODMSTOCOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the plain LOCPROD read field, without the MSTOC tail.
        ''' </summary>
        Private GETLOCPRODASXMLOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This starts the plain LOCPROD group, paired with STERGELOCPRODCompleted.
        ''' </summary>
        Private STERGELOCPRODOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the middle of the LOCPROD group, paired with MODIFICALOCPRODCompleted.
        ''' </summary>
        Private MODIFICALOCPRODOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This closes the LOCPROD group, and its event is ADAUGALOCPRODCompleted.
        ''' </summary>
        Private ADAUGALOCPRODOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This opens the MSTOCAT fields. MSTOCAT differs from MSTOCPRET and M_STOC above by the
        ''' letters after MSTOC.
        ''' </summary>
        Private MSTOCATVALIDAREOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetMstocatAsXML and getMstocatinXML_cod are different names, not case variants of each
        ''' other. They stay distinct even though Visual Basic ignores case.
        ''' </summary>
        Private GetMstocatAsXMLOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getMstocatinXML_codOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The H in HMSTOCAT separates these fields from the MSTOCAT ones. The STERGE, MODIFICA and
        ''' ADAUGA HMSTOCAT fields come after the MSTOCAT variants, not right after this read.
        ''' </summary>
        Private GETHMSTOCATASXMLOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' There is only one STERGE field for MSTOCAT, while MODIFICA and ADAUGA each have three
        ''' variants below.
        ''' </summary>
        Private STERGEMSTOCATOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Four MODIFICAMSTOCAT variants follow: ARTICOL, CATEGORIE, the bare name, and HMSTOCAT
        ''' further down. Each has its own field and event, and none stands in for another.
        ''' </summary>
        Private MODIFICAMSTOCATARTICOLOperationCompleted As System.Threading.SendOrPostCallback
        
        Private MODIFICAMSTOCATCATEGORIEOperationCompleted As System.Threading.SendOrPostCallback
        
        Private MODIFICAMSTOCATOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The ADAUGAMSTOCAT variants, ARTICOL, CATEGORIE and the bare name, each keep their own
        ''' callback and event.
        ''' </summary>
        Private ADAUGAMSTOCATARTICOLOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ADAUGAMSTOCATCATEGORIEOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ADAUGAMSTOCATOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This starts the HMSTOCAT group. Without the H it would collide with STERGEMSTOCAT above.
        ''' </summary>
        Private STERGEHMSTOCATOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the HMSTOCAT variant of MODIFICA, separate from the three MODIFICAMSTOCAT
        ''' fields.
        ''' </summary>
        Private MODIFICAHMSTOCATOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This closes the HMSTOCAT group, and its event is ADAUGAHMSTOCATCompleted.
        ''' </summary>
        Private ADAUGAHMSTOCATOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' ResetLogin is mixed case, unlike LOG_IN and LOG_OUT below. A member named RESETLOGIN
        ''' would clash with it.
        ''' </summary>
        Private ResetLoginOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This read field goes with the CHELNER group, whose three verb fields are not adjacent.
        ''' </summary>
        Private GETCHELNERASXMLOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The CHELNER group is split. STERGECHELNER is here, while MODIFICACHELNER and
        ''' ADAUGACHELNER come after LOG_OUT and LOG_IN.
        ''' </summary>
        Private STERGECHELNEROperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' LOG_OUT and LOG_IN below differ only in the tail after the underscore.
        ''' </summary>
        Private LOG_OUTOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This pairs with LOG_INCompleted, not with LOG_OUTCompleted.
        ''' </summary>
        Private LOG_INOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the middle of the CHELNER group, placed after the LOG fields.
        ''' </summary>
        Private MODIFICACHELNEROperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This closes the CHELNER group, and its event is ADAUGACHELNERCompleted.
        ''' </summary>
        Private ADAUGACHELNEROperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' VERSIUNE stands alone with its own field and event.
        ''' </summary>
        Private VERSIUNEOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the last callback before useDefaultCredentialsSetExplicitly. It is a separate
        ''' operation from GETRESTAURANTCONFIG and SETRESTAURANTCONFIG.
        ''' </summary>
        Private CONFIGURERESTAURANTOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This Boolean is False until something assigns it, because it has no initializer. Unlike
        ''' the fields above it, it is not a callback and has no paired event.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        '''<remarks/>
        Public Event ISMODULWEBCompleted As ISMODULWEBCompletedEventHandler
        
        '''<remarks/>
        Public Event TESTWEBCompleted As TESTWEBCompletedEventHandler
        
        '''<remarks/>
        Public Event GET_WRCLIEDATAFROMCOMANDACompleted As GET_WRCLIEDATAFROMCOMANDACompletedEventHandler
        
        '''<remarks/>
        Public Event PUT_WCOMANDACompleted As PUT_WCOMANDACompletedEventHandler
        
        '''<remarks/>
        Public Event PUT_WCLIENTCompleted As PUT_WCLIENTCompletedEventHandler
        
        '''<remarks/>
        Public Event GET_WCLIENTCompleted As GET_WCLIENTCompletedEventHandler
        
        '''<remarks/>
        Public Event MARC_SOSITCompleted As MARC_SOSITCompletedEventHandler
        
        '''<remarks/>
        Public Event MARC_PLECATCompleted As MARC_PLECATCompletedEventHandler
        
        '''<remarks/>
        Public Event GETNP_NESOSITCompleted As GETNP_NESOSITCompletedEventHandler
        
        '''<remarks/>
        Public Event GETNP_NEPLECATCompleted As GETNP_NEPLECATCompletedEventHandler
        
        '''<remarks/>
        Public Event SETLIVRATFLAGCompleted As SETLIVRATFLAGCompletedEventHandler
        
        '''<remarks/>
        Public Event GETCOMENZINELIVRATECompleted As GETCOMENZINELIVRATECompletedEventHandler
        
        '''<remarks/>
        Public Event MODIFY_MASA_AACOMENZICompleted As MODIFY_MASA_AACOMENZICompletedEventHandler
        
        '''<remarks/>
        Public Event GETMASA_AACOMENZICompleted As GETMASA_AACOMENZICompletedEventHandler
        
        '''<remarks/>
        Public Event GETAM_PRODASXMLCompleted As GETAM_PRODASXMLCompletedEventHandler
        
        '''<remarks/>
        Public Event EXECSQLCompleted As EXECSQLCompletedEventHandler
        
        '''<remarks/>
        Public Event PROCESAREZICompleted As PROCESAREZICompletedEventHandler
        
        '''<remarks/>
        Public Event PROCESARE_CAMCLIECompleted As PROCESARE_CAMCLIECompletedEventHandler
        
        '''<remarks/>
        Public Event UnpackCompleted As UnpackCompletedEventHandler
        
        '''<remarks/>
        Public Event CONFIRMARE_SINCCompleted As CONFIRMARE_SINCCompletedEventHandler
        
        '''<remarks/>
        Public Event SINCCompleted As SINCCompletedEventHandler
        
        '''<remarks/>
        Public Event STERGEM_STOCCompleted As STERGEM_STOCCompletedEventHandler
        
        '''<remarks/>
        Public Event MODIFICAM_STOCCompleted As MODIFICAM_STOCCompletedEventHandler
        
        '''<remarks/>
        Public Event ADAUGAM_STOCCompleted As ADAUGAM_STOCCompletedEventHandler
        
        '''<remarks/>
        Public Event GetNr_eviddocvimCompleted As GetNr_eviddocvimCompletedEventHandler
        
        '''<remarks/>
        Public Event DOCVIMINCASARECompleted As DOCVIMINCASARECompletedEventHandler
        
        '''<remarks/>
        Public Event STERGEIDOCDIVCompleted As STERGEIDOCDIVCompletedEventHandler
        
        '''<remarks/>
        Public Event MODIFICAIDOCDIVCompleted As MODIFICAIDOCDIVCompletedEventHandler
        
        '''<remarks/>
        Public Event ADAUGAIDOCDIVCompleted As ADAUGAIDOCDIVCompletedEventHandler
        
        '''<remarks/>
        Public Event STERGEADOCVIMCompleted As STERGEADOCVIMCompletedEventHandler
        
        '''<remarks/>
        Public Event MODIFICAADOCVIMCompleted As MODIFICAADOCVIMCompletedEventHandler
        
        '''<remarks/>
        Public Event ADAUGAADOCVIMCompleted As ADAUGAADOCVIMCompletedEventHandler
        
        '''<remarks/>
        Public Event STERGEDOCVIMCompleted As STERGEDOCVIMCompletedEventHandler
        
        '''<remarks/>
        Public Event MODIFICADOCVIMCompleted As MODIFICADOCVIMCompletedEventHandler
        
        '''<remarks/>
        Public Event ADAUGADOCVIMCompleted As ADAUGADOCVIMCompletedEventHandler
        
        '''<remarks/>
        Public Event Imprima_Situatia_VoucheruluiCompleted As Imprima_Situatia_VoucheruluiCompletedEventHandler
        
        '''<remarks/>
        Public Event select_acomenzi_to_voucherCompleted As select_acomenzi_to_voucherCompletedEventHandler
        
        '''<remarks/>
        Public Event GetCard_iDCompleted As GetCard_iDCompletedEventHandler
        
        '''<remarks/>
        Public Event GetVoucher_CodCompleted As GetVoucher_CodCompletedEventHandler
        
        '''<remarks/>
        Public Event Sold_voucherCompleted As Sold_voucherCompletedEventHandler
        
        '''<remarks/>
        Public Event STERGEVOUCHERCompleted As STERGEVOUCHERCompletedEventHandler
        
        '''<remarks/>
        Public Event MODIFICAVOUCHERCompleted As MODIFICAVOUCHERCompletedEventHandler
        
        '''<remarks/>
        Public Event ADAUGAVOUCHERCompleted As ADAUGAVOUCHERCompletedEventHandler
        
        '''<remarks/>
        Public Event CamereP_PutImageCompleted As CamereP_PutImageCompletedEventHandler
        
        '''<remarks/>
        Public Event STERGECAMEREPCompleted As STERGECAMEREPCompletedEventHandler
        
        '''<remarks/>
        Public Event MODIFICACAMEREPCompleted As MODIFICACAMEREPCompletedEventHandler
        
        '''<remarks/>
        Public Event ADAUGACAMEREPCompleted As ADAUGACAMEREPCompletedEventHandler
        
        '''<remarks/>
        Public Event STERGETABELPCompleted As STERGETABELPCompletedEventHandler
        
        '''<remarks/>
        Public Event MODIFICATABELPCompleted As MODIFICATABELPCompletedEventHandler
        
        '''<remarks/>
        Public Event ADAUGATABELPCompleted As ADAUGATABELPCompletedEventHandler
        
        '''<remarks/>
        Public Event STERGEMSTOCPRETCompleted As STERGEMSTOCPRETCompletedEventHandler
        
        '''<remarks/>
        Public Event MODIFICAMSTOCPRETCompleted As MODIFICAMSTOCPRETCompletedEventHandler
        
        '''<remarks/>
        Public Event ADAUGAMSTOCPRETCompleted As ADAUGAMSTOCPRETCompletedEventHandler
        
        '''<remarks/>
        Public Event STERGECATUHRCompleted As STERGECATUHRCompletedEventHandler
        
        '''<remarks/>
        Public Event MODIFICACATUHRCompleted As MODIFICACATUHRCompletedEventHandler
        
        '''<remarks/>
        Public Event ADAUGACATUHRCompleted As ADAUGACATUHRCompletedEventHandler
        
        '''<remarks/>
        Public Event STERGETIPUHRCompleted As STERGETIPUHRCompletedEventHandler
        
        '''<remarks/>
        Public Event MODIFICATIPUHRCompleted As MODIFICATIPUHRCompletedEventHandler
        
        '''<remarks/>
        Public Event ADAUGATIPUHRCompleted As ADAUGATIPUHRCompletedEventHandler
        
        '''<remarks/>
        Public Event UhotresP_PutImageCompleted As UhotresP_PutImageCompletedEventHandler
        
        '''<remarks/>
        Public Event STERGEUHOTRESPCompleted As STERGEUHOTRESPCompletedEventHandler
        
        '''<remarks/>
        Public Event MODIFICAUHOTRESPCompleted As MODIFICAUHOTRESPCompletedEventHandler
        
        '''<remarks/>
        Public Event ADAUGAUHOTRESPCompleted As ADAUGAUHOTRESPCompletedEventHandler
        
        '''<remarks/>
        Public Event GetUhr_CodCompleted As GetUhr_CodCompletedEventHandler
        
        '''<remarks/>
        Public Event STERGEUHOTRESCompleted As STERGEUHOTRESCompletedEventHandler
        
        '''<remarks/>
        Public Event MODIFICAUHOTRESCompleted As MODIFICAUHOTRESCompletedEventHandler
        
        '''<remarks/>
        Public Event ADAUGAUHOTRESCompleted As ADAUGAUHOTRESCompletedEventHandler
        
        '''<remarks/>
        Public Event WAKEUPCompleted As WAKEUPCompletedEventHandler
        
        '''<remarks/>
        Public Event GETSEQ_CURVALCompleted As GETSEQ_CURVALCompletedEventHandler
        
        '''<remarks/>
        Public Event GETRECEPTCompleted As GETRECEPTCompletedEventHandler
        
        '''<remarks/>
        Public Event PROCESATCompleted As PROCESATCompletedEventHandler
        
        '''<remarks/>
        Public Event GETCOMANDAMASAGRUPATACompleted As GETCOMANDAMASAGRUPATACompletedEventHandler
        
        '''<remarks/>
        Public Event TRIMITECOMANDACompleted As TRIMITECOMANDACompletedEventHandler
        
        '''<remarks/>
        Public Event TRIMITECOMANDAPCCompleted As TRIMITECOMANDAPCCompletedEventHandler
        
        '''<remarks/>
        Public Event TRIMITECOMENZINEPROCESATECompleted As TRIMITECOMENZINEPROCESATECompletedEventHandler
        
        '''<remarks/>
        Public Event CLEARMONITORCompleted As CLEARMONITORCompletedEventHandler
        
        '''<remarks/>
        Public Event getMonitorasXmlCompleted As getMonitorasXmlCompletedEventHandler
        
        '''<remarks/>
        Public Event GETMONITORDECOMANDACompleted As GETMONITORDECOMANDACompletedEventHandler
        
        '''<remarks/>
        Public Event GETCOMANDAMASACompleted As GETCOMANDAMASACompletedEventHandler
        
        '''<remarks/>
        Public Event PUTCOMANDACompleted As PUTCOMANDACompletedEventHandler
        
        '''<remarks/>
        Public Event GETRESTAURANTCONFIGCompleted As GETRESTAURANTCONFIGCompletedEventHandler
        
        '''<remarks/>
        Public Event SETRESTAURANTCONFIGCompleted As SETRESTAURANTCONFIGCompletedEventHandler
        
        '''<remarks/>
        Public Event GetNr_evidVinzdCompleted As GetNr_evidVinzdCompletedEventHandler
        
        '''<remarks/>
        Public Event VINZDINCASARECompleted As VINZDINCASARECompletedEventHandler
        
        '''<remarks/>
        Public Event STERGEIVDIVCompleted As STERGEIVDIVCompletedEventHandler
        
        '''<remarks/>
        Public Event MODIFICAIVDIVCompleted As MODIFICAIVDIVCompletedEventHandler
        
        '''<remarks/>
        Public Event ADAUGAIVDIVCompleted As ADAUGAIVDIVCompletedEventHandler
        
        '''<remarks/>
        Public Event STERGEVINZDCompleted As STERGEVINZDCompletedEventHandler
        
        '''<remarks/>
        Public Event MODIFICAVINZDCompleted As MODIFICAVINZDCompletedEventHandler
        
        '''<remarks/>
        Public Event ADAUGAVINZDCompleted As ADAUGAVINZDCompletedEventHandler
        
        '''<remarks/>
        Public Event GETCOD_CLIECompleted As GETCOD_CLIECompletedEventHandler
        
        '''<remarks/>
        Public Event GETNPTYPECompleted As GETNPTYPECompletedEventHandler
        
        '''<remarks/>
        Public Event GETNPTYPE_NREVIDCompleted As GETNPTYPE_NREVIDCompletedEventHandler
        
        '''<remarks/>
        Public Event _15PRETACompleted As _15PRETACompletedEventHandler
        
        '''<remarks/>
        Public Event DECONTARE_CREDITCompleted As DECONTARE_CREDITCompletedEventHandler
        
        '''<remarks/>
        Public Event DECONTARE_CU_VOUCHERCompleted As DECONTARE_CU_VOUCHERCompletedEventHandler
        
        '''<remarks/>
        Public Event CONFIG_ECRCompleted As CONFIG_ECRCompletedEventHandler
        
        '''<remarks/>
        Public Event END_OF_SALE_LOCALCompleted As END_OF_SALE_LOCALCompletedEventHandler
        
        '''<remarks/>
        Public Event FIX_NP_TOTCompleted As FIX_NP_TOTCompletedEventHandler
        
        '''<remarks/>
        Public Event CALC_ECR_TAX_CLIENTCompleted As CALC_ECR_TAX_CLIENTCompletedEventHandler
        
        '''<remarks/>
        Public Event FIX_NPCompleted As FIX_NPCompletedEventHandler
        
        '''<remarks/>
        Public Event FILL_NPCompleted As FILL_NPCompletedEventHandler
        
        '''<remarks/>
        Public Event IMPRIMABF_TOATE_NP_CODCompleted As IMPRIMABF_TOATE_NP_CODCompletedEventHandler
        
        '''<remarks/>
        Public Event IMPRIMABF_TOATE_NREVID_LOCALCompleted As IMPRIMABF_TOATE_NREVID_LOCALCompletedEventHandler
        
        '''<remarks/>
        Public Event IMPRIMABF_TOATE_NREVIDCompleted As IMPRIMABF_TOATE_NREVIDCompletedEventHandler
        
        '''<remarks/>
        Public Event END_OF_SALECompleted As END_OF_SALECompletedEventHandler
        
        '''<remarks/>
        Public Event IMPRIMABF_TOATECompleted As IMPRIMABF_TOATECompletedEventHandler
        
        '''<remarks/>
        Public Event IMPRIMABFCompleted As IMPRIMABFCompletedEventHandler
        
        '''<remarks/>
        Public Event CONFIRMARECompleted As CONFIRMARECompletedEventHandler
        
        '''<remarks/>
        Public Event ART2NPMSTOCCompleted As ART2NPMSTOCCompletedEventHandler
        
        '''<remarks/>
        Public Event ART2NPCompleted As ART2NPCompletedEventHandler
        
        '''<remarks/>
        Public Event NEWNPCompleted As NEWNPCompletedEventHandler
        
        '''<remarks/>
        Public Event GETNPASXMLCompleted As GETNPASXMLCompletedEventHandler
        
        '''<remarks/>
        Public Event GETTOTALVINZARE_LOCALCompleted As GETTOTALVINZARE_LOCALCompletedEventHandler
        
        '''<remarks/>
        Public Event GETTOTALVINZARECompleted As GETTOTALVINZARECompletedEventHandler
        
        '''<remarks/>
        Public Event TESTSPCompleted As TESTSPCompletedEventHandler
        
        '''<remarks/>
        Public Event CHECKCONSCompleted As CHECKCONSCompletedEventHandler
        
        '''<remarks/>
        Public Event NP2MAGSUBUCompleted As NP2MAGSUBUCompletedEventHandler
        
        '''<remarks/>
        Public Event NP2VINZDCompleted As NP2VINZDCompletedEventHandler
        
        '''<remarks/>
        Public Event PREIMPRIMANTANOTADEPLATACompleted As PREIMPRIMANTANOTADEPLATACompletedEventHandler
        
        '''<remarks/>
        Public Event IMPRIMANTANOTADEPLATACompleted As IMPRIMANTANOTADEPLATACompletedEventHandler
        
        '''<remarks/>
        Public Event IMPRIMANTABONFISCAL_Completed As IMPRIMANTABONFISCAL_CompletedEventHandler
        
        '''<remarks/>
        Public Event IMPRIMANTABONFISCALCompleted As IMPRIMANTABONFISCALCompletedEventHandler
        
        '''<remarks/>
        Public Event GETNR_EVIDNOTADEPLATACompleted As GETNR_EVIDNOTADEPLATACompletedEventHandler
        
        '''<remarks/>
        Public Event GETNPPEPERIOADACompleted As GETNPPEPERIOADACompletedEventHandler
        
        '''<remarks/>
        Public Event GETNOTADEPLATAASHTMLCompleted As GETNOTADEPLATAASHTMLCompletedEventHandler
        
        '''<remarks/>
        Public Event GENERARENPPREVIEWCompleted As GENERARENPPREVIEWCompletedEventHandler
        
        '''<remarks/>
        Public Event GENERARENPCompleted As GENERARENPCompletedEventHandler
        
        '''<remarks/>
        Public Event GENERARENPCREDITCompleted As GENERARENPCREDITCompletedEventHandler
        
        '''<remarks/>
        Public Event GENERARENOTADEPLATACompleted As GENERARENOTADEPLATACompletedEventHandler
        
        '''<remarks/>
        Public Event STERGEANOTADEPLATACompleted As STERGEANOTADEPLATACompletedEventHandler
        
        '''<remarks/>
        Public Event STERGENOTADEPLATACompleted As STERGENOTADEPLATACompletedEventHandler
        
        '''<remarks/>
        Public Event MODIFICAANOTADEPLATACompleted As MODIFICAANOTADEPLATACompletedEventHandler
        
        '''<remarks/>
        Public Event MODIFICANOTADEPLATACompleted As MODIFICANOTADEPLATACompletedEventHandler
        
        '''<remarks/>
        Public Event ADAUGAANOTADEPLATACompleted As ADAUGAANOTADEPLATACompletedEventHandler
        
        '''<remarks/>
        Public Event ADAUGANOTADEPLATACompleted As ADAUGANOTADEPLATACompletedEventHandler
        
        '''<remarks/>
        Public Event GETNR_EVIDCOMANDACompleted As GETNR_EVIDCOMANDACompletedEventHandler
        
        '''<remarks/>
        Public Event STERGEACOMENZICompleted As STERGEACOMENZICompletedEventHandler
        
        '''<remarks/>
        Public Event STERGECOMENZICompleted As STERGECOMENZICompletedEventHandler
        
        '''<remarks/>
        Public Event MODIFICACANTITATECompleted As MODIFICACANTITATECompletedEventHandler
        
        '''<remarks/>
        Public Event MODIFICAACOMENZICompleted As MODIFICAACOMENZICompletedEventHandler
        
        '''<remarks/>
        Public Event MODIFICACOMENZICompleted As MODIFICACOMENZICompletedEventHandler
        
        '''<remarks/>
        Public Event ADAUGAACOMENZICompleted As ADAUGAACOMENZICompletedEventHandler
        
        '''<remarks/>
        Public Event ADAUGACOMENZICompleted As ADAUGACOMENZICompletedEventHandler
        
        '''<remarks/>
        Public Event getzonaValoarePeChelnerasXmlCompleted As getzonaValoarePeChelnerasXmlCompletedEventHandler
        
        '''<remarks/>
        Public Event getvaloareZonaCompleted As getvaloareZonaCompletedEventHandler
        
        '''<remarks/>
        Public Event GETZONAASXMLCompleted As GETZONAASXMLCompletedEventHandler
        
        '''<remarks/>
        Public Event STERGEZONACompleted As STERGEZONACompletedEventHandler
        
        '''<remarks/>
        Public Event MODIFICAZONACompleted As MODIFICAZONACompletedEventHandler
        
        '''<remarks/>
        Public Event ADAUGAZONACompleted As ADAUGAZONACompletedEventHandler
        
        '''<remarks/>
        Public Event GETCATARTASXMLCompleted As GETCATARTASXMLCompletedEventHandler
        
        '''<remarks/>
        Public Event STERGECATARTCompleted As STERGECATARTCompletedEventHandler
        
        '''<remarks/>
        Public Event MODIFICACATARTCompleted As MODIFICACATARTCompletedEventHandler
        
        '''<remarks/>
        Public Event ADAUGACATARTCompleted As ADAUGACATARTCompletedEventHandler
        
        '''<remarks/>
        Public Event GETMASAVALOAREASXMLCompleted As GETMASAVALOAREASXMLCompletedEventHandler
        
        '''<remarks/>
        Public Event GETMASAASXMLCompleted As GETMASAASXMLCompletedEventHandler
        
        '''<remarks/>
        Public Event STERGEMASACompleted As STERGEMASACompletedEventHandler
        
        '''<remarks/>
        Public Event MODIFICAMASACompleted As MODIFICAMASACompletedEventHandler
        
        '''<remarks/>
        Public Event ADAUGAMASACompleted As ADAUGAMASACompletedEventHandler
        
        '''<remarks/>
        Public Event GETLOCPRODMSTOCASXMLCompleted As GETLOCPRODMSTOCASXMLCompletedEventHandler
        
        '''<remarks/>
        Public Event STERGELOCPRODMSTOCCompleted As STERGELOCPRODMSTOCCompletedEventHandler
        
        '''<remarks/>
        Public Event MODIFICALOCPRODMSTOCCompleted As MODIFICALOCPRODMSTOCCompletedEventHandler
        
        '''<remarks/>
        Public Event ADAUGALOCPRODMSTOCCompleted As ADAUGALOCPRODMSTOCCompletedEventHandler
        
        '''<remarks/>
        Public Event GETLOCPRODASXMLCompleted As GETLOCPRODASXMLCompletedEventHandler
        
        '''<remarks/>
        Public Event STERGELOCPRODCompleted As STERGELOCPRODCompletedEventHandler
        
        '''<remarks/>
        Public Event MODIFICALOCPRODCompleted As MODIFICALOCPRODCompletedEventHandler
        
        '''<remarks/>
        Public Event ADAUGALOCPRODCompleted As ADAUGALOCPRODCompletedEventHandler
        
        '''<remarks/>
        Public Event MSTOCATVALIDARECompleted As MSTOCATVALIDARECompletedEventHandler
        
        '''<remarks/>
        Public Event GetMstocatAsXMLCompleted As GetMstocatAsXMLCompletedEventHandler
        
        '''<remarks/>
        Public Event getMstocatinXML_codCompleted As getMstocatinXML_codCompletedEventHandler
        
        '''<remarks/>
        Public Event GETHMSTOCATASXMLCompleted As GETHMSTOCATASXMLCompletedEventHandler
        
        '''<remarks/>
        Public Event STERGEMSTOCATCompleted As STERGEMSTOCATCompletedEventHandler
        
        '''<remarks/>
        Public Event MODIFICAMSTOCATARTICOLCompleted As MODIFICAMSTOCATARTICOLCompletedEventHandler
        
        '''<remarks/>
        Public Event MODIFICAMSTOCATCATEGORIECompleted As MODIFICAMSTOCATCATEGORIECompletedEventHandler
        
        '''<remarks/>
        Public Event MODIFICAMSTOCATCompleted As MODIFICAMSTOCATCompletedEventHandler
        
        '''<remarks/>
        Public Event ADAUGAMSTOCATARTICOLCompleted As ADAUGAMSTOCATARTICOLCompletedEventHandler
        
        '''<remarks/>
        Public Event ADAUGAMSTOCATCATEGORIECompleted As ADAUGAMSTOCATCATEGORIECompletedEventHandler
        
        '''<remarks/>
        Public Event ADAUGAMSTOCATCompleted As ADAUGAMSTOCATCompletedEventHandler
        
        '''<remarks/>
        Public Event STERGEHMSTOCATCompleted As STERGEHMSTOCATCompletedEventHandler
        
        '''<remarks/>
        Public Event MODIFICAHMSTOCATCompleted As MODIFICAHMSTOCATCompletedEventHandler
        
        '''<remarks/>
        Public Event ADAUGAHMSTOCATCompleted As ADAUGAHMSTOCATCompletedEventHandler
        
        '''<remarks/>
        Public Event ResetLoginCompleted As ResetLoginCompletedEventHandler
        
        '''<remarks/>
        Public Event GETCHELNERASXMLCompleted As GETCHELNERASXMLCompletedEventHandler
        
        '''<remarks/>
        Public Event STERGECHELNERCompleted As STERGECHELNERCompletedEventHandler
        
        '''<remarks/>
        Public Event LOG_OUTCompleted As LOG_OUTCompletedEventHandler
        
        '''<remarks/>
        Public Event LOG_INCompleted As LOG_INCompletedEventHandler
        
        '''<remarks/>
        Public Event MODIFICACHELNERCompleted As MODIFICACHELNERCompletedEventHandler
        
        '''<remarks/>
        Public Event ADAUGACHELNERCompleted As ADAUGACHELNERCompletedEventHandler
        
        '''<remarks/>
        Public Event VERSIUNECompleted As VERSIUNECompletedEventHandler
        
        '''<remarks/>
        Public Event CONFIGURERESTAURANTCompleted As CONFIGURERESTAURANTCompletedEventHandler
        
    End Class
    
End Namespace

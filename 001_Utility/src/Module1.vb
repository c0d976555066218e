''' <summary>
''' Holds program-wide mutable state as public module fields, which Visual Basic makes shared and
''' reachable by bare name from any code in the project. A few string and integer values come first,
''' followed by a long run of Boolean flags grouped by name prefix. The module has no methods, so
''' every read and write comes from outside it, and the value seen depends on which code assigned it
''' last. There is one copy per running process, and access is not locked.
''' </summary>
Public Module Module1
    ''' <summary>
    ''' Starts as an empty string rather than Nothing, unlike the strings below, so String instance
    ''' methods called on it cannot throw NullReferenceException before it is assigned.
    ''' </summary>
    Public Cod_Azi As String = ""
    ''' <summary>
    ''' These strings have no initializer, so they are Nothing until assigned. Instance methods on
    ''' them throw, while a Visual Basic = "" comparison treats Nothing as equal to an empty string.
    ''' </summary>
    Public D_CodCau As String
    Public D_DesCau As String
    Public D_gru As String
    Public D_con As String
    Public D_sot As String
    Public D_des As String
    Public D_codazi As String
    ''' <summary>
    ''' As an Integer with no initializer, it reads 0 until something assigns it.
    ''' </summary>
    Public D_codcli As Integer
    Public D_ragsoc As String
    Public AZI_User As String
    ''' <summary>
    ''' Each flag is set False explicitly, which matches the Boolean default, so a flag reads True
    ''' only after code assigns it.
    ''' </summary>
    Public CO_IncPag As Boolean = False
    Public CO_Scad As Boolean = False
    Public CO_Valuta As Boolean = False
    Public CO_ProgPN As Boolean = False
    Public CO_PC As Boolean = False
    Public CO_CauCon As Boolean = False
    Public CO_Bilancio As Boolean = False
    Public CO_Registri As Boolean = False
    Public CO_Mastrini As Boolean = False
    Public CO_LibroG As Boolean = False
    Public CO_Progressivi As Boolean = False
    Public CO_Liquidazione As Boolean = False
    Public CO_Corrispettivi As Boolean = False
    Public CO_PN As Boolean = False
    Public MA_CodMov As Boolean = False
    Public MA_Elegru As Boolean = False
    Public MA_Dep As Boolean = False
    Public MA_StampM As Boolean = False
    Public MA_Inv As Boolean = False
    Public MA_MovMag As Boolean = False
    Public MA_Art As Boolean = False
    Public VE_Lis As Boolean = False
    Public VE_Brog As Boolean = False
    Public VE_Ddt As Boolean = False
    Public VE_Fac As Boolean = False
    Public VE_Fad As Boolean = False
    Public VE_Fat As Boolean = False
    Public VE_EleFat As Boolean = False

    ''' <summary>
    ''' The flag block continues here with the same False starting value.
    ''' </summary>
    Public OR_statOrd As Boolean = False
    Public OR_FatOrd As Boolean = False
    Public OR_DdtOrd As Boolean = False
    Public OR_ImmOrd As Boolean = False
    Public TB_Asp As Boolean = False
    Public TB_vett As Boolean = False
    Public TB_Prog As Boolean = False
    Public TB_Porto As Boolean = False
    Public TB_CauTra As Boolean = False
    Public TB_EleGru As Boolean = False
    Public TB_Dep As Boolean = False
    Public TB_CodMov As Boolean = False
    Public TB_Serv As Boolean = False
    Public TB_Agen As Boolean = False
    Public TB_For As Boolean = False
    Public TB_Cli As Boolean = False
    Public TB_Pro As Boolean = False
    Public TB_Pag As Boolean = False
    Public TB_Iva As Boolean = False
    Public TB_Ban As Boolean = False
    Public DA_CA As Boolean = False
    Public DA_AA As Boolean = False
    Public ST_Stat As Boolean = False
    Public MR_Matpri As Boolean = False
    Public MR_Falde As Boolean = False
    Public MR_Lavorazioni As Boolean = False
    Public MR_Dipendenti As Boolean = False
    Public TB_Automezzi As Boolean = False
    Public TB_Recupero As Boolean = False
    Public TB_Pericolo As Boolean = False
    Public TB_Cer As Boolean = False
    Public TB_TipoRif As Boolean = False
    Public TB_Smaltimento As Boolean = False
    Public TB_Tipologia As Boolean = False
    Public TB_Tipocli As Boolean = False
    Public TB_Natura As Boolean = False
    Public TB_Fatrif As Boolean = False
    Public TB_Tasse As Boolean = False
    Public ST_Regrif As Boolean = False
    Public TB_numregrif As Boolean = False
    Public TB_ProRegis As Boolean = False
    Public CL_Localita As Boolean = False
    Public MA_Movrif As Boolean = False
    Public TB_Trasp As Boolean = False
    Public TB_detentori As Boolean = False
    Public TB_Destinatari As Boolean = False
    Public FR_Formulario As Boolean = False
    Public TB_MACCHINE As Boolean = False
    Public ST_CONF As Boolean = False
    Public TB_Incpag As Boolean = False
    Public TB_Trasfmat As Boolean = False
    Public MA_Esimag As Boolean = False
    Public MA_Trasflav As Boolean = False
    Public MA_ELEMATPRI As Boolean = False
    Public MA_Carmatpri As Boolean = False
    Public VE_banco As Boolean = False
    Public MA_Scheda As Boolean = False
    Public MA_Blocchi As Boolean = False
    Public MA_Scablo As Boolean = False
    Public MA_STMOVBLO As Boolean = False
    ''' <summary>
    ''' Starts False like the flags above.
    ''' </summary>
    Public G_Admin As Boolean = False
    ''' <summary>
    ''' Nothing until assigned, like the other uninitialized strings.
    ''' </summary>
    Public G_email As String
    Public G_smtp As String
    ''' <summary>
    ''' These have no initializer, yet Boolean fields still start False, so they behave like the
    ''' explicitly initialized flags.
    ''' </summary>
    Public G_azinew As Boolean
    Public G_azivis As Boolean
End Module

''' <summary>
''' Holds the program's shared state as public module fields and named numeric constants (register
''' positions, controller type codes and language codes), plus 4001-slot integer buffers and small
''' log tables that any code can read or change directly.
''' </summary>
Module globalni
    
    ''' <summary>
    ''' VB array bounds are inclusive, so dan holds 7 by 12 Short values and edit_prg holds 7 by 13.
    ''' </summary>
    Public dan(6, 11) As Short, edit_prg(6, 12) As Short

    '*********** Globalne konstante ****************

    '    Module registrov:

    Public Const MODREG_TIP_REG = 3
    Public Const MODREG_SHEMA = 5
    Public Const MODREG_K1_PREK_PRG = 6
    Public Const MODREG_K1_SONCE = 7
    Public Const MODREG_K1_LUNA = 8
    Public Const MODREG_K1_DODATNA = 9
    Public Const MODREG_K1_DOD_CAS = 10
    Public Const MODREG_K1_DOD_TEMP = 11

    ''' <summary>
    ''' Each K2 constant is its K1 counterpart plus 6, so SONCE 7 becomes 13.
    ''' </summary>
    Public Const MODREG_K2_PREK_PRG = 12
    Public Const MODREG_K2_SONCE = 13
    Public Const MODREG_K2_LUNA = 14
    Public Const MODREG_K2_DODATNA = 15
    Public Const MODREG_K2_DOD_CAS = 16
    Public Const MODREG_K2_DOD_TEMP = 17

    Public Const MODREG_SV_PREK_PRG = 18
    Public Const MODREG_SV_VODA = 19
    Public Const MODREG_SV_LUNA = 20
    Public Const MODREG_SV_DODATNA = 21

    ''' <summary>
    ''' WARN_ERR and JEZIK share the value 29, as SIM and SIM_TIPAL share 37, so each pair names the
    ''' same position.
    ''' </summary>
    Public Const MODREG_WARN_ERR = 29
    Public Const MODREG_JEZIK = 29
    Public Const MODREG_PWM23 = 31
    Public Const MODREG_IZHODI_ROCNO = 33
    Public Const MODREG_IZHODI_REZIM = 34
    Public Const MODREG_IZHODI = 35
    Public Const MODREG_SIM = 37
    Public Const MODREG_SIM_TIPAL = 37
    Public Const MODREG_T1 = 38
    Public Const MODREG_T1_IZRAC = 49
    Public Const MODREG_DA23 = 58
    Public Const MODREG_SERVIS_MODE = 100

    Public Const MODREG_LOGGORILNIK = 300
    Public Const MODREG_OBRATCASI = 400
    Public Const MODREG_ENERGIJA = 46


    Public Const KORAK_CAS_OS = 6   'korak, za operacijski sistem. Namreč 16 bitni register šteje in prikazuje čas v 10tinah minute, OS prikazuje čas kot 60 delov, ki se štejejo do 24*6, zato je korak = 6

    '  Tipi registrov
    Public Const REG_WDC = 0
    ''' <summary>
    ''' Within each group of tens the D variant is even and DP adds 1. REG_WDC and REG_SGC below
    ''' reuse 0 and 1.
    ''' </summary>
    Public Const REG_KMS_D = 0
    Public Const REG_KMS_DP = 1
    Public Const REG_KSF_D = 10
    Public Const REG_KSF_DP = 11
    Public Const REG_WXD_10B = 20
    Public Const REG_WXD_10 = 21
    Public Const REG_WXD_20 = 22
    Public Const REG_KXD_10B = 50
    Public Const REG_KXD_10 = 51
    Public Const REG_KXD_20 = 52

    Public Const REG_SGC = 1
    ''' <summary>
    ''' &amp;H80 is 128, so these codes run from 128 to 133, above the decimal codes, which stop at
    ''' 52.
    ''' </summary>
    Public Const REG_KSWE = &H80
    Public Const REG_KSW = &H81
    Public Const REG_KS2W = &H82
    Public Const REG_KS30 = &H83
    Public Const REG_KS40 = &H84
    Public Const REG_KS3W = &H85

    ''' <summary>
    ''' Language codes are not consecutive: 5 and 7 to 11 have no constant here.
    ''' </summary>
    Public Const JEZIK_ENG = 0
    Public Const JEZIK_DEU = 1
    Public Const JEZIK_FRA = 2
    Public Const JEZIK_NIZ = 3
    Public Const JEZIK_ITA = 4
    Public Const JEZIK_SLO = 6
    Public Const JEZIK_HRV = 12

    Public tip_regulatorja As Integer, podtip_regulatorja As Integer
    Public register_rocni_vpis As Short, jezik As Short, prg_editiraj As Short, dodatna_editiraj As Short, izhod_editiraj As Short
    Public usbport As Short, edit_k1_cas_partyeco As Integer
    Public geslo1 As String

    ''' <summary>
    ''' Each array has indexes 0 to 4000, which covers the largest position constant here, 400.
    ''' </summary>
    Public modbus_registri(4000) As Integer, read_modbus_registri(4000) As Integer
    ''' <summary>
    ''' Each table has 17 rows by 7 columns.
    ''' </summary>
    Public log_napak(16, 6) As Integer, log_opozoril(16, 6) As Integer
    Public kaz_log_napak As Integer, kaz_log_opozoril As Integer
    Public maska_err_warn As Integer

    Public wide_modbus As Boolean, all_param As Boolean

End Module

Option Compare Text

Imports Microsoft.VisualBasic.Compatibility.VB6

Partial Module Generali

    Public Ax As New ECSCOMLib.Axes
    Public Cnc As New ECSCOMLib.Cnc
    Public CncArea As New ECSCOMLib.CncArea
    Public CncCnf As New ECSCOMLib.CncCnf
    Public PlcArea As New ECSCOMLib.PlcArea
    Public Program As New ECSCOMLib.Program

    Public frmTimerSistema1 As frmTimerSistema
    Public frmOssiTaglio1 As frmOssiTaglio
    Public frmWaterJet1 As frmWaterJet
    Public frmWaterJetWizardDati1 As frmWizardDati_WaterJet
    Public frmPlasmaHyper1 As frmHyper
    Public frmPlasmaThermal1 As frmThermal
    Public frmPlasmaHyperXPR1 As frmHyperXPR
    Public frmHyperDiagXPR1 As frmHyperDiagXPR
    Public frmHyperConsumabiliXPR1 As frmHyperConsumabiliXPR
    Public frmPlasmaKjellberg1 As frmKjellberg
    Public frmPlasmaKjellbergMonitor1 As frmKjellbergMonitor
    Public frmKjellbergConsumabili1 As frmKjellbergConsumabili
    Public frmPlasmaCylevan1 As frmCylevan
    Public frmCylevanDiag1 As frmCylevanDiag
    Public frmCylevanConsumabili1 As frmCylevanConsumabili
    Public frmCylevanInfoErrori1 As frmCylevanInfoErrori
    Public frmCylevanMarkSpot1 As frmCylevanMarkSpot
    Public frmTrace1 As frmTrace
    Public frmTiming1 As frmTiming

    Public Declare Sub CopyMemory Lib "Kernel32" Alias "RtlMoveMemory" (ByRef Destination As Integer, ByRef Source As Integer, ByVal numbytes As Integer)
    Public Declare Function IsWindowVisible Lib "user32" (ByVal hwnd As Integer) As Integer
    Public Declare Function IsIconic Lib "user32" (ByVal hwnd As Integer) As Integer

    Public Declare Function GetProfileSection Lib "Kernel32" Alias "GetProfileSectionA" (ByVal lpAppName As String, ByVal lpReturnedString As String, ByVal nSize As Integer) As Integer
    Public Declare Function WriteProfileSection Lib "Kernel32" Alias "WriteProfileSectionA" (ByVal lpAppName As String, ByVal lpString As String) As Integer
    Public Declare Function GetProfileString Lib "Kernel32" Alias "GetProfileStringA" (ByVal lpAppName As String, ByVal lpKeyName As String, ByVal lpDefault As String, ByVal lpReturnedString As String, ByVal nSize As Integer) As Integer
    Public Declare Function WritePrivateProfileString Lib "Kernel32" Alias "WritePrivateProfileStringA" (ByVal lpApplicationName As String, ByVal lpKeyName As String, <Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.LPStr)> ByVal lpString As String, ByVal lpFileName As String) As Integer
    Public Declare Function GetPrivateProfileString Lib "Kernel32" Alias "GetPrivateProfileStringA" (ByVal lpApplicationName As String, ByVal lpKeyName As String, ByVal lpDefault As String, ByVal lpReturnedString As String, ByVal nSize As Integer, ByVal lpFileName As String) As Integer
    Public Declare Unicode Function GetPrivateProfileStringW Lib "Kernel32" (ByVal lpApplicationName As String, ByVal lpKeyName As String, <Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.LPStr)> ByVal lpDefault As String, ByVal lpReturnedString As String, ByVal nSize As Integer, ByVal lpFileName As String) As Integer
    Public Declare Function GetPrivateProfileSection Lib "Kernel32" Alias "GetPrivateProfileSectionA" (ByVal lpAppName As String, ByVal lpReturnedString As String, ByVal nSize As Integer, ByVal lpFileName As String) As Integer
    Public Declare Function WritePrivateProfileSection Lib "Kernel32" Alias "WritePrivateProfileSectionA" (ByVal lpAppName As String, ByVal lpString As String, ByVal lpFileName As String) As Boolean
    Public Declare Function GetPrivateProfileSectionNames Lib "Kernel32" Alias "GetPrivateProfileSectionNamesA" (ByVal sReturnBuffer As String, ByVal nSize As Integer, ByVal lpFileName As String) As Boolean

    Public Declare Function GetTickCount Lib "Kernel32" () As Integer
    Public Declare Function QueryPerformanceFrequency Lib "Kernel32" (ByRef X As Long) As Boolean
    Public Declare Function QueryPerformanceCounter Lib "Kernel32" (ByRef X As Long) As Boolean

    Public Declare Function SendMessage Lib "user32" Alias "SendMessageA" (ByVal hwnd As Integer, ByVal wMsg As Integer, ByVal wParam As Integer, ByRef lParam As Integer) As Integer
    Public Declare Function SetWindowPos Lib "user32" (ByVal hwnd As Integer, ByVal hWndInsertAfter As Integer, ByVal X As Integer, ByVal Y As Integer, ByVal cx As Integer, ByVal cy As Integer, ByVal wFlags As Integer) As Integer
    Public Declare Function GetWindowLong Lib "user32" Alias "GetWindowLongA" (ByVal hwnd As Integer, ByVal nIndex As Integer) As Integer

    Public Declare Function ReleaseCapture Lib "user32" () As Integer
    Public Declare Function WinExec Lib "Kernel32" (ByVal lpCmdLine As String, ByVal nCmdShow As Integer) As Integer

    Public Const conHwndTopmost As Short = -1
    Public Const conHwndNoTopmost As Short = -2
    Public Const conSwpNoActivate As Integer = &H10
    Public Const conSwpShowWindow As Integer = &H40
    Public Const SWP_NOSIZE As Integer = &H1
    Public Const SWP_NOMOVE As Integer = &H2
    Public Const vbRed As Integer = &HFF
    Public Const vbAltMask As Short = 4
    Public sCodiciGas As Object

    Public Const GWL_STYLE As Short = -16
    Public Const WS_HSCROLL As Integer = &H100000
    Public Const WS_VSCROLL As Integer = &H200000
    Public Const WM_NCLBUTTONDOWN As Integer = &HA1
    Public Const HTCAPTION As Short = 2

    Public Const SW_SHOWNORMAL As Short = 1
    Public Const SW_SHOWMAXIMIZED As Short = 3

    Public Const C1_MAN As Integer = &H1    'Modo Manual
    Public Const C1_AUTO As Integer = &H2   'Modo Automatico
    Public Const C1_JOG As Integer = &H4    'Modo Jog
    Public Const C1_RIP As Integer = &H8    'Modo Riposo
    Public Const C1_SET As Integer = &H10   'Modo Impostazioni
    Public Const C1_COP As Integer = &H80   'Modo Trasferimento Programmi
    Public Const C1_EXE As Integer = &H100  'In Esecuzione Programma
    Public Const C1_CNT As Integer = &H200  'Editor di contorni
    Public Const C1_FIND As Integer = &H400  'ricerca inizio
    Public Const C1_DNC As Integer = &H800  'ripresa programma a caldo
    Public Const C1_FAST As Integer = &H1000  'spinge rapid a fine corsa
    Public Const C1_KEYIM As Integer = &H200  'Editor di Immagini su chiave

    Public Const C1_KEYSN As Integer = &H4000  'Garante software incompleto su pc senza chiave
    Public Const C1_KEYAS As Integer = &H8000  'applicazione specifica su pc senza chiave

    Public Const C0_HLD As Integer = &H1    'Bloccati assi (feed si stop)
    Public Const C0_HLAX As Integer = &H2   'Bloccati assi (sblocco singolo asse)
    Public Const C0_ASF As Integer = &H4    'Slitta asse sospeso
    Public Const C0_M01 As Integer = &H8    'Sospensione temporanea
    Public Const C0_SKP As Integer = &H10   'Sospensione software
    Public Const C0_ESE As Integer = &H20   'Fine esecuzione
    Public Const C0_COK As Integer = &H40   'Macro attiva

    Public Const C0_LAV As Integer = &H80   'Aggiornamento Look Ahead
    Public Const C0_RES As Integer = &H100  'RESET attivo
    Public Const C0_ALL As Integer = &H200  'Allarmi presenti
    Public Const C0_JPS As Integer = &H400  'Attende Jps
    Public Const C0_JNG As Integer = &H800  'Attende Ring

    Public Const C0_DRF As Integer = &H1000 'Riferimento su offset fini e grandi
    Public Const C0_VL1 As Integer = &H2000 'Macchina Automatica ad Acanto 1
    Public Const C0_VL2 As Integer = &H4000   'Macchina Automatica ad Acanto 2
    Public Const C0_VL3 As Integer = &H8000   'Macchina Automatica ad Acanto 3
    Public Const C0_TWT As Integer = &H10000   'Activating tool wear
    Public Const C0_CUAE As Integer = &H20000   'Movimenti assi in corrispondenza dei tempi di pausa
    Public Const C0_MDG As Integer = &H40000   'mdGui attiva
    Public Const C0_STO As Integer = &H80000   'Scorrimento continuo del programma
    Public Const C0_DNCSL As Integer = &H100000   'Ripresa a caldo nella sub-list corrente
    Public Const C0_DRF1 As Integer = &H200000   'Riferimento su offset fini e grandi Fresa 1
    Public Const C0_DRF2 As Integer = &H400000   'Riferimento su offset fini e grandi Fresa 2
    Public Const C0_DRF3 As Integer = &H800000   'Riferimento su offset fini e grandi Fresa 3

    Public AggiuntaElementoInCorso As Boolean
    Public szElementoSelezionato As String
    Public szComboBOX As String
    Public bCbReadOnly As Boolean
    Public bPermettiResettaSalva As Boolean
    Public bPermettiAggiungiElimina As Boolean
    Public bPermettiModificaDati As Boolean
    Public bPermettiTestGeneratore As Boolean
    Public bPermettiButPlasma As Boolean
    Public bPermettiButOssiTaglio As Boolean
    Public bPermettiButWaterJet As Boolean

    Public cbAttiva As ComboBox
    Public nFileLogNumber As Short
    Public sFileLog As String
    Public bToOpen As Boolean
    Public nProtocolMode_Cylevan As Short

    Public bUnloading As Boolean
    Public bCncIsInReset As Boolean
    Public sConsoleAutomatica As String

    Public bOssiTaglioEnabled As Boolean
    Public bWaterJetEnabled As Boolean
    Public bOpzDbtFullPresente As Boolean
    Public bComunicazioniConfigurate As Boolean
    Public bComPortInizializzata As Boolean
    Public IndexGeneratoreAttuale As Short
    Public tCyc As String

    Public bDebug As Boolean
    Public bTrace As Boolean
    Public bStopTrace As Boolean
    Public bAggiornamentoInCorso As Boolean
    Public bApertoForm As Boolean
    Public SeparatoreDecimali As String
    Public szPathRootCnc As String
    Public Const ConfigFileName = "DorbeFen"
    Public szConfigFilePath As String

    Public Const LeggiTutto As Boolean = True
    Public Const AggiornaTutto As Boolean = True
    Public Const AggiornaSoloDati As Boolean = False
    Public szVersione As String
    Public szPathFileExport As String

    Public bDatiCambiati As Boolean
    Public Const ForeColorUguali = &H80000008
    Public Const ForeColorDiversi = &HFF
    Public Const BackColorUguali = &HFFECE9D8
    Public Const BackColorDiversi = &HFF
    Public nTimeOut As Short


    Public Const BASE_LANG = "LANGUAGES"
    Public nLangID As Integer
    Public sLangID As String
    Public sLangExtension As String

    Public szMsgFilePathDorbeFen As String
    Public szMsgFilePathMateriali As String

    Public MsgDatiCambiati As String
    Public MsgAttenzione As String
    Public MsgRipristinaDatiFactory As String
    Public MsgEliminaCorrente As String
    Public MsgEliminaTipoDiGas As String
    Public MsgEliminaSpessore As String
    Public MsgButAggiungiElementoCorrente As String
    Public MsgButAggiungiElementoGas As String
    Public MsgButAggiungiElementoSpessore As String
    Public MsgButEliminaElementoCorrente As String
    Public MsgButEliminaElementoGas As String
    Public MsgButEliminaElementoSpessore As String

    Public MemFrmGasPlasma As String
    Public MemFrmGasProtezione As String

    Public ReadWordNumeroU As UShort
    Public ReadWordPrimaU As UShort
    Public ReadWordU() As UShort

    Public WriteWordNumeroU As UShort
    Public WriteWordPrimaU As UShort
    Public WriteWordU() As UShort

    Public PlasmaWriteFloatPrimaU_CUT As UShort
    Public PlasmaWriteFloatNumeroU_CUT As UShort
    Public PlasmaWriteFloatPrimaU_MARK As UShort
    Public PlasmaWriteFloatNumeroU_MARK As UShort
    Public OssiTaglioWriteFloatPrimaU As UShort
    Public OssiTaglioWriteFloatNumeroU As UShort
    Public WaterJetWriteFloatNumeroU As UShort
    Public WaterJetWriteFloatPrimaU As UShort

    'PLASMA HYPERTHERM XPR SYSTEM
    Public ReadWordPrimaU_XPR As UShort
    Public ReadWordNumeroU_XPR As UShort
    Public ReadWordU_XPR() As UShort
    Public WriteWordPrimaU_XPR As UShort
    Public WriteWordNumeroU_XPR As UShort
    Public WriteWordU_XPR() As UShort

    Public DigInpWriteWord_Cylevan() As Short
    Public DigInpWriteWordNumero_Cylevan As UShort
    Public DigInpWriteWordPrima_Cylevan As UShort
    Public AnaInpWriteWord_Cylevan() As Short
    Public AnaInpWriteWordNumero_Cylevan As UShort
    Public AnaInpWriteWordPrima_Cylevan As UShort

    Public DigOutReadWord_Cylevan() As Short
    Public DigOutReadWordNumero_Cylevan As UShort
    Public DigOutReadWordPrima_Cylevan As UShort
    Public AnaOutReadWord_Cylevan() As UShort
    Public AnaOutReadWordNumero_Cylevan As UShort
    Public AnaOutReadWordPrima_Cylevan As UShort

    Public DataReadLong_Cylevan() As Long
    Public DataReadLongNumero_Cylevan As UShort
    Public DataReadLongPrima_Cylevan As UShort

    Public DataWriteLong_Cylevan() As Long
    Public DataWriteLongNumero_Cylevan As UShort
    Public DataWriteLongPrima_Cylevan As UShort

    'PLASMADATA XPR SYSTEM
    Public DigInpWriteWord_HyperXPR() As Short
    Public DigInpWriteWordNumero_HyperXPR As UShort
    Public DigInpWriteWordPrima_HyperXPR As UShort
    Public AnaInpWriteWord_HyperXPR() As Short
    Public AnaInpWriteWordNumero_HyperXPR As UShort
    Public AnaInpWriteWordPrima_HyperXPR As UShort

    Public DigOutReadWord_HyperXPR() As Short
    Public DigOutReadWordNumero_HyperXPR As UShort
    Public DigOutReadWordPrima_HyperXPR As UShort
    Public AnaOutReadWord_HyperXPR() As UShort
    Public AnaOutReadWordNumero_HyperXPR As UShort
    Public AnaOutReadWordPrima_HyperXPR As UShort

    Public DataReadLong_HyperXPR() As Long
    Public DataReadLongNumero_HyperXPR As UShort
    Public DataReadLongPrima_HyperXPR As UShort

    Public DataWriteLong_HyperXPR() As Long
    Public DataWriteLongNumero_HyperXPR As UShort
    Public DataWriteLongPrima_HyperXPR As UShort

    Public tAreeR As AREE_R
    Public KjellbergScambio_Prima_R As UShort
    Public KjellbergScambio_Numero_R As UShort
    Public KjellbergDebug_Prima_R As UShort
    Public KjellbergDebug_Numero_R As UShort
    Public KjellbergContourCut_Prima_U As UShort
    Public KjellbergContourCut_Numero_U As UShort

    Public Const ERR_TIMEOUT As Short = 1000
    Public Const ERR_FEWCHAR As Short = 1001
    Public Const ERR_NOTFOUND As Short = 1002
    Public Const ERR_INITGEN As Short = 1003
    Public Const ERR_DAL_GEN As Short = 1004
    Public Const ERR_COM_CONF As Short = 1005
    Public Const ERR_COM_SERIAL As Short = 1006
    Public Const ERR_GEN_OFF As Short = 1007

    Public IN_ABILITAZIONI As UShort
    Public IN_TECNOLOGIA_A_VIDEO As UShort
    Public IN_TECNOLOGIA_DATI As UShort
    Public IN_FUNZIONE_H As Integer
    Public IN_STATO_GEN As UShort
    Public IN_ERRORE_1 As UShort
    Public IN_ERRORE_2 As UShort
    Public IN_ERRORE_3 As UShort
    Public IN_ERRORE_4 As UShort
    Public IN_ERRORE_0 As UShort
    Public IN_ERRORE_5 As UShort
    Public IN_CONFIG As UShort

    Public OUT_NOTIFICHE As UShort
    Public OUT_TECNOLOGIA_A_VIDEO As UShort
    Public OUT_TECNOLOGIA_DATI As UShort
    Public OUT_FUNZIONE_H As Integer
    Public OUT_STATO_GEN As UShort
    Public OUT_ERRORE_1 As UShort
    Public OUT_ERRORE_2 As UShort
    Public OUT_ERRORE_3 As UShort
    Public OUT_ERRORE_4 As UShort
    Public OUT_ERRORE_0 As UShort
    Public OUT_ERRORE_5 As UShort
    Public OUT_CONFIG As UShort

    Public OUT_FUNZIONE_XPR As UShort
    Public IN_ERRORE_XPR As UShort

    '           **************************
    '           *                        *
    '           * BITS DA DORBEFEN A PLC  *
    '           *                        *
    '           **************************

    Public Const VISUALIZZA As UShort = &H1
    Public Const MODIFICA_PROCESSO As UShort = &H2
    Public Const MODIFICA_DATI As UShort = &H4
    Public Const SELEZIONA_PROCESSO As UShort = &H8
    Public Const BUT_INVIO_DATI As UShort = &H20
    Public Const PLC_INVIO_DATI As UShort = &H40
    Public Const TEST_GENERATORE As UShort = &H80
    Public Const ABILITA_WATER As UShort = &H100
    Public Const ABILITA_OSSI As UShort = &H200
    Public Const ABILITA_PLASMA As UShort = &H400
    Public Const MAX_IGN_HEIGHT As UShort = &H800
    Public Const PLC_RESET As Short = &H1000
    Public Const PREMUTO_INVIO_DATI As UShort = &H2000
    Public Const DIAG_APERTA As UShort = &H4000
    Public Const LIVE_BIT As UShort = &H8000

    Public D_IN_ABILITAZIONI As UShort
    Public D_IN_TECNOLOGIA_A_VIDEO As UShort
    Public D_IN_TECNOLOGIA_DATI As UShort
    Public D_IN_FUNZIONE_H As UShort
    Public D_IN_STATO_GEN As UShort
    Public D_IN_ERRORE_1 As UShort
    Public D_IN_ERRORE_2 As UShort
    Public D_IN_ERRORE_3 As UShort
    Public D_IN_ERRORE_4 As UShort
    Public D_IN_ERRORE_0 As UShort
    Public D_IN_ERRORE_5 As Short
    Public D_IN_CONFIG As UShort

    Public D_OUT_NOTIFICHE As UShort
    Public D_OUT_TECNOLOGIA_A_VIDEO As UShort
    Public D_OUT_TECNOLOGIA_DATI As UShort
    Public D_OUT_FUNZIONE_H As UShort
    Public D_OUT_STATO_GEN As UShort
    Public D_OUT_ERRORE_1 As UShort
    Public D_OUT_ERRORE_2 As UShort
    Public D_OUT_ERRORE_3 As UShort
    Public D_OUT_ERRORE_4 As UShort
    Public D_OUT_ERRORE_0 As UShort
    Public D_OUT_ERRORE_5 As UShort
    Public D_OUT_CONFIG As UShort

    Public ListaProcessi_Cylevan() As String
    Public ListaProcessi_Kjellberg() As String
    Public ListaProcessi_Thermal() As String
    Public ListaProcessi_Hyper() As String
    Public ListaProcessi_WaterJet() As String
    Public ListaProcessi_OssiTaglio() As String
    Public ListaProcessi_HyperXPR() As String
    Public ListaProcessi() As String

    '************************************************************************************
    'TOGLIE PERMESSO DI SCRITTURA SOLO CON FRECCE
    Public Sub ComboWriteManage(ByRef cBox As ComboBox, ByRef KeyCode As Short, ByRef Shift As Short)
        If bCbReadOnly Then
            If KeyCode <> Keys.Escape And KeyCode <> Keys.Return _
                And Shift <> 4 _
                And KeyCode <> Keys.Up And KeyCode <> Keys.Down Then
                KeyCode = 0
            End If
        End If
    End Sub

    '************************************************************************************
    'COPIA FILE FAC IN USR
    Sub CopiaFileFacInUsr(ByRef sFileFAC As String, ByRef sFileUSR As String)


        Dim Riga As String
        Dim n As Short

        Dim nFacFile As Object = FreeFile()
        FileOpen(nFacFile, sFileFAC, OpenMode.Input)

        Dim nUsrFile As Object = FreeFile()
        FileOpen(nUsrFile, sFileUSR, OpenMode.Output, OpenAccess.Write)

        Do While Not EOF(nFacFile)
            Riga = LineInput(nFacFile)
            n = InStr(1, Riga, "H2", CompareMethod.Text)
            If n <> 0 Then Mid(Riga, n) = "H1"

            n = InStr(1, Riga, "H4", CompareMethod.Text)
            If n <> 0 Then Mid(Riga, n) = "H3"

            PrintLine(nUsrFile, Riga)

        Loop
        Call FileClose(nFacFile)
        Call FileClose(nUsrFile)

    End Sub

    '************************************************************************************
    Function GetIndexCombo(ByRef cbList As ComboBox, ByRef szText As String) As Short
        Dim n As Short, i As Short, s As String

        If szText = "00" Then szText = "0"

        i = 0
        For n = 0 To cbList.Items.Count - 1
            s = GetItemString(cbList, n)
            If s = szText Then
                i = n
                Exit For
            End If
        Next n

        GetIndexCombo = i
    End Function

    '************************************************************************************
    Sub InitAreeR()
        Call KjellbergGenerali.WriteOneDoubleR(KjellbergScambio_Prima_R, 14, 0)
        Call KjellbergGenerali.WriteOneDoubleR(KjellbergScambio_Prima_R, 15, 0)
        Call KjellbergGenerali.WriteOneDoubleR(KjellbergScambio_Prima_R, 41, 0)
        Call KjellbergGenerali.WriteOneDoubleR(KjellbergScambio_Prima_R, 42, 0)
    End Sub


End Module

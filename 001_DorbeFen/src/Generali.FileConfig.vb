Option Compare Text

Imports System.Threading
Imports System.IO

Partial Module Generali

    ''' <summary>
    ''' Must run before any code that uses the console type or the register ranges, since they are
    ''' all set here. szConfigFilePath and szPathRootCnc must already be set.
    ''' </summary>
    Public Sub LeggiFileConfig()

        Dim Ret As Integer
        Dim A As String
        Dim B As String
        Dim sPath As String

        Dim Str As String

        A = ""
        szVersione = CStr(My.Application.Info.Version.Major) & "." & CStr(My.Application.Info.Version.Minor) & "." & CStr(My.Application.Info.Version.Revision)
        ' Version.ToString gives all four parts, Major.Minor.Build.Revision, and replaces the
        ' three-part value built just above.
        szVersione = My.Application.Info.Version.ToString

        'Leggo il path di esportazione
        B = "PercorsoEsportazione"
        Str = Space(256)
        'Funzione di Windows
        Ret = GetPrivateProfileString("Generale", B, A, Str, 256, szConfigFilePath)
        ' GetPrivateProfileString leaves the value followed by a null terminator in the 256-space
        ' buffer. Trim strips only the space padding, so dropping the last character removes the
        ' terminator. An empty value gives an empty path here.
        sPath = Left(Trim(Str), Len(Trim(Str)) - 1)
        If Mid(sPath, 2, 1) = ":" Then
            szPathFileExport = sPath
            ' The Mid statement replaces only as many characters as the right side has, so just
            ' the drive letter changes: "D:\Export" with the configuration file on "C:\..."
            ' becomes "C:\Export".
            Mid(szPathFileExport, 1, 2) = Mid(szConfigFilePath, 1, 1)
        Else
            ' A relative value is appended as is, so the separator must come from szPathRootCnc or
            ' from the INI value.
            szPathFileExport = szPathRootCnc & sPath
        End If

        ' Dir returns an empty string when the folder does not exist, and only then is it created.
        If Dir(szPathFileExport, vbDirectory) = "" Then MkDir(szPathFileExport)

        'PLASMA ====================================================================================================================================
        'Leggo il tipo di Console Automatica utilizzata
        B = "Plasma"
        Str = Space(256)
        'Funzione di Windows
        Ret = GetPrivateProfileString("Comunicazioni", B, A, Str, 256, szConfigFilePath)

        ' Option Compare Text makes these equality tests case-insensitive. They compare whole
        ' strings, so "HyperThermXPR" never matches the "HyperTherm" branch. Any other value
        ' leaves sConsoleAutomatica empty and no brand-specific section is read.
        If Left(Trim(Str), Len(Trim(Str)) - 1) = "HyperTherm" Then
            sConsoleAutomatica = "H"
        ElseIf Left(Trim(Str), Len(Trim(Str)) - 1) = "ThermaDyne" Then
            sConsoleAutomatica = "T"
        ElseIf Left(Trim(Str), Len(Trim(Str)) - 1) = "Kjellberg" Then
            sConsoleAutomatica = "K"
        ElseIf Left(Trim(Str), Len(Trim(Str)) - 1) = "Cylevan" Then
            sConsoleAutomatica = "C"
        ElseIf Left(Trim(Str), Len(Trim(Str)) - 1) = "HyperThermXPR" Then
            sConsoleAutomatica = "X"
        Else
            sConsoleAutomatica = ""
        End If

        'OssiTaglio ================================================================================================================================
        'Leggo la presenza della macchina di Ossitaglio
        B = "OssiTaglio"
        A = "NO"
        Str = Space(256)
        'Funzione di Windows
        Ret = GetPrivateProfileString("Comunicazioni", B, A, Str, 256, szConfigFilePath)
        ' The stored flag is upper-cased, and only "YES" or "SI" enables the unit. A missing key
        ' falls back to "NO".
        ArrayOssiTaglio.Presente = UCase(Left(Trim(Str), Len(Trim(Str)) - 1))
        If ArrayOssiTaglio.Presente = "YES" Or ArrayOssiTaglio.Presente = "SI" Then
            'Macchina Di Ossitaglio PRESENTE
            bOssiTaglioEnabled = True
        Else
            'Macchina Di Ossitaglio NON presente
            bOssiTaglioEnabled = False
        End If

        'WaterJet ==================================================================================================================================
        'Leggo la presenza della macchina di WaterJet
        B = "WaterJet"
        A = "NO"
        Str = Space(256)
        'Funzione di Windows
        Ret = GetPrivateProfileString("Comunicazioni", B, A, Str, 256, szConfigFilePath)
        tArray_WaterJet.Presente = UCase(Left(Trim(Str), Len(Trim(Str)) - 1))
        If tArray_WaterJet.Presente = "YES" Or tArray_WaterJet.Presente = "SI" Then
            'Macchina Di WaterJet PRESENTE
            bWaterJetEnabled = True
        Else
            'Macchina Di WaterJet NON presente
            bWaterJetEnabled = False
        End If

        'WORD U in Lettura
        B = "Numero"
        Str = Space(256)
        'Funzione di Windows
        Ret = GetPrivateProfileString("WORD U in Lettura", B, A, Str, 256, szConfigFilePath)
        ' Every numeric key must exist and hold an integer in the Short range (-32768 to 32767).
        ' Otherwise CShort throws and the rest of the configuration is not read. A missing key
        ' returns the default still in A ("NO" here), which also fails.
        ReadWordNumeroU = CShort(Left(Trim(Str), Len(Trim(Str)) - 1))

        B = "Prima"
        Str = Space(256)
        'Funzione di Windows
        Ret = GetPrivateProfileString("WORD U in Lettura", B, A, Str, 256, szConfigFilePath)
        ReadWordPrimaU = CShort(Left(Trim(Str), Len(Trim(Str)) - 1))

        'WORD U in Scrittura
        B = "Numero"
        Str = Space(256)
        'Funzione di Windows
        Ret = GetPrivateProfileString("WORD U in Scrittura", B, A, Str, 256, szConfigFilePath)
        WriteWordNumeroU = CShort(Left(Trim(Str), Len(Trim(Str)) - 1))

        B = "Prima"
        Str = Space(256)
        'Funzione di Windows
        Ret = GetPrivateProfileString("WORD U in Scrittura", B, A, Str, 256, szConfigFilePath)
        WriteWordPrimaU = CShort(Left(Trim(Str), Len(Trim(Str)) - 1))

        'Dati per il Taglio --------------------------------------------------------------------------------------------------------------------------
        'FLOAT U in Scrittura - Taglio
        B = "Numero"
        Str = Space(256)
        'Funzione di Windows
        Ret = GetPrivateProfileString("PLASMA-FLOAT U in Scrittura - Taglio", B, A, Str, 256, szConfigFilePath)
        PlasmaWriteFloatNumeroU_CUT = CShort(Left(Trim(Str), Len(Trim(Str)) - 1))

        B = "Prima"
        Str = Space(256)
        'Funzione di Windows
        Ret = GetPrivateProfileString("PLASMA-FLOAT U in Scrittura - Taglio", B, A, Str, 256, szConfigFilePath)
        PlasmaWriteFloatPrimaU_CUT = CShort(Left(Trim(Str), Len(Trim(Str)) - 1))

        'Dati per la Marcatura ----------------------------------------------------------------------------------------------------------------------------
        'FLOAT U in Scrittura - Marcatura
        B = "Numero"
        Str = Space(256)
        'Funzione di Windows
        Ret = GetPrivateProfileString("PLASMA-FLOAT U in Scrittura - Marcatura", B, A, Str, 256, szConfigFilePath)
        PlasmaWriteFloatNumeroU_MARK = CShort(Left(Trim(Str), Len(Trim(Str)) - 1))

        B = "Prima"
        Str = Space(256)
        'Funzione di Windows
        Ret = GetPrivateProfileString("PLASMA-FLOAT U in Scrittura - Marcatura", B, A, Str, 256, szConfigFilePath)
        PlasmaWriteFloatPrimaU_MARK = CShort(Left(Trim(Str), Len(Trim(Str)) - 1))

        'HyperTherm -----------------------------------------------------------------------------------------------------------------------
        Select Case sConsoleAutomatica
            ' Only K, C and X read extra sections; "H" and an empty console match no case. Case K
            ' replaces the default in A, and that default stays in A for the oxy-fuel and waterjet
            ' reads below.
            Case "K"
                'Useremo la word U3 dei digital inputs per lo Scambio Generatore
                A = "...---..."
                B = "Prima"
                Str = Space(256)
                'Funzione di Windows
                Ret = GetPrivateProfileString("KJELLBERG-R scambio-GENERATORE", B, A, Str, 256, szConfigFilePath)
                KjellbergScambio_Prima_R = CShort(Left(Trim(Str), Len(Trim(Str)) - 1))

                B = "Numero"
                Str = Space(256)
                'Funzione di Windows
                Ret = GetPrivateProfileString("KJELLBERG-R scambio-GENERATORE", B, A, Str, 256, szConfigFilePath)
                KjellbergScambio_Numero_R = CShort(Left(Trim(Str), Len(Trim(Str)) - 1))

                'Useremo la word U4 dei digital inputs per il Debug
                B = "Prima"
                Str = Space(256)
                'Funzione di Windows
                Ret = GetPrivateProfileString("KJELLBERG-R debug", B, A, Str, 256, szConfigFilePath)
                KjellbergDebug_Prima_R = CShort(Left(Trim(Str), Len(Trim(Str)) - 1))

                B = "Numero"
                Str = Space(256)
                'Funzione di Windows
                Ret = GetPrivateProfileString("KJELLBERG-R debug", B, A, Str, 256, szConfigFilePath)
                KjellbergDebug_Numero_R = CShort(Left(Trim(Str), Len(Trim(Str)) - 1))

                'KjellbergContourCut
                B = "Prima"
                Str = Space(256)
                'Funzione di Windows
                Ret = GetPrivateProfileString("KJELLBERG-FLOAT U in Scrittura -  ContourCut", B, A, Str, 256, szConfigFilePath)
                KjellbergContourCut_Prima_U = CShort(Left(Trim(Str), Len(Trim(Str)) - 1))

                B = "Numero"
                Str = Space(256)
                'Funzione di Windows
                Ret = GetPrivateProfileString("KJELLBERG-FLOAT U in Scrittura -  ContourCut", B, A, Str, 256, szConfigFilePath)
                KjellbergContourCut_Numero_U = CShort(Left(Trim(Str), Len(Trim(Str)) - 1))

            Case "C"
                'Cylevan      ----------------------------------------------------------------------------------------------------

                'WORD U Digital Inputs in Scrittura
                B = "Prima"
                Str = Space(256)
                'Funzione di Windows
                Ret = GetPrivateProfileString("CYLEVAN-WORD U Digital Inputs in Scrittura", B, A, Str, 256, szConfigFilePath)
                DigInpWriteWordPrima_Cylevan = CShort(Left(Trim(Str), Len(Trim(Str)) - 1))

                'WORD U Digital Inputs in Scrittura
                B = "Numero"
                Str = Space(256)
                'Funzione di Windows
                Ret = GetPrivateProfileString("CYLEVAN-WORD U Digital Inputs in Scrittura", B, A, Str, 256, szConfigFilePath)
                DigInpWriteWordNumero_Cylevan = CShort(Left(Trim(Str), Len(Trim(Str)) - 1))

                'WORD U Analog Inputs in Scrittura
                B = "Prima"
                Str = Space(256)
                'Funzione di Windows
                Ret = GetPrivateProfileString("CYLEVAN-WORD U Analog Inputs in Scrittura", B, A, Str, 256, szConfigFilePath)
                AnaInpWriteWordPrima_Cylevan = CShort(Left(Trim(Str), Len(Trim(Str)) - 1))

                'WORD U Analog Inputs in Scrittura
                B = "Numero"
                Str = Space(256)
                'Funzione di Windows
                Ret = GetPrivateProfileString("CYLEVAN-WORD U Analog Inputs in Scrittura", B, A, Str, 256, szConfigFilePath)
                AnaInpWriteWordNumero_Cylevan = CShort(Left(Trim(Str), Len(Trim(Str)) - 1))

                'WORD U Digital Outputs in Lettura
                B = "Prima"
                Str = Space(256)
                'Funzione di Windows
                Ret = GetPrivateProfileString("CYLEVAN-WORD U Digital Outputs in Lettura", B, A, Str, 256, szConfigFilePath)
                DigOutReadWordPrima_Cylevan = CShort(Left(Trim(Str), Len(Trim(Str)) - 1))

                'WORD U Digital Outputs in Lettura
                B = "Numero"
                Str = Space(256)
                'Funzione di Windows
                Ret = GetPrivateProfileString("CYLEVAN-WORD U Digital Outputs in Lettura", B, A, Str, 256, szConfigFilePath)
                DigOutReadWordNumero_Cylevan = CShort(Left(Trim(Str), Len(Trim(Str)) - 1))

                'WORD U Analog Outputs in Lettura
                B = "Prima"
                Str = Space(256)
                'Funzione di Windows
                Ret = GetPrivateProfileString("CYLEVAN-WORD U Analog Outputs in Lettura", B, A, Str, 256, szConfigFilePath)
                AnaOutReadWordPrima_Cylevan = CShort(Left(Trim(Str), Len(Trim(Str)) - 1))

                'WORD U Analog Outputs in Lettura
                B = "Numero"
                Str = Space(256)
                'Funzione di Windows
                Ret = GetPrivateProfileString("CYLEVAN-WORD U Analog Outputs in Lettura", B, A, Str, 256, szConfigFilePath)
                AnaOutReadWordNumero_Cylevan = CShort(Left(Trim(Str), Len(Trim(Str)) - 1))

                'DOUBLE in Lettura DATI-CAN
                B = "Prima"
                Str = Space(256)
                'Funzione di Windows
                Ret = GetPrivateProfileString("CYLEVAN-DOUBLE in Lettura DATI-CAN", B, A, Str, 256, szConfigFilePath)
                DataReadLongPrima_Cylevan = CShort(Left(Trim(Str), Len(Trim(Str)) - 1))

                'DOUBLE in Lettura DATI-CAN
                B = "Numero"
                Str = Space(256)
                'Funzione di Windows
                Ret = GetPrivateProfileString("CYLEVAN-DOUBLE in Lettura DATI-CAN", B, A, Str, 256, szConfigFilePath)
                DataReadLongNumero_Cylevan = CShort(Left(Trim(Str), Len(Trim(Str)) - 1))

                'DOUBLE in Scrittura DATI-CAN
                B = "Prima"
                Str = Space(256)
                'Funzione di Windows
                Ret = GetPrivateProfileString("CYLEVAN-DOUBLE in Scrittura DATI-CAN", B, A, Str, 256, szConfigFilePath)
                DataWriteLongPrima_Cylevan = CShort(Left(Trim(Str), Len(Trim(Str)) - 1))

                'DOUBLE in Scrittura DATI-CAN
                B = "Numero"
                Str = Space(256)
                'Funzione di Windows
                Ret = GetPrivateProfileString("CYLEVAN-DOUBLE in Scrittura DATI-CAN", B, A, Str, 256, szConfigFilePath)
                DataWriteLongNumero_Cylevan = CShort(Left(Trim(Str), Len(Trim(Str)) - 1))

            Case "X"
                'word U digital input (lock, ignition blow, fault presence)
                B = "Prima"
                Str = Space(256)
                'Funzione di Windows
                Ret = GetPrivateProfileString("HYPERTHERM-XPR WORD U in Lettura", B, A, Str, 256, szConfigFilePath)
                ReadWordPrimaU_XPR = CShort(Left(Trim(Str), Len(Trim(Str)) - 1))

                'word U digital input (lock, ignition blow, fault presence)
                B = "Numero"
                Str = Space(256)
                'Funzione di Windows
                Ret = GetPrivateProfileString("HYPERTHERM-XPR WORD U in Lettura", B, A, Str, 256, szConfigFilePath)
                ReadWordNumeroU_XPR = CShort(Left(Trim(Str), Len(Trim(Str)) - 1))

                'word U digital output (start,...)
                B = "Prima"
                Str = Space(256)
                'Funzione di Windows
                Ret = GetPrivateProfileString("HYPERTHERM-XPR WORD U in Scrittura", B, A, Str, 256, szConfigFilePath)
                WriteWordPrimaU_XPR = CShort(Left(Trim(Str), Len(Trim(Str)) - 1))

                'word U digital output (start,...)
                B = "Numero"
                Str = Space(256)
                'Funzione di Windows
                Ret = GetPrivateProfileString("HYPERTHERM-XPR WORD U in Scrittura", B, A, Str, 256, szConfigFilePath)
                WriteWordNumeroU_XPR = CShort(Left(Trim(Str), Len(Trim(Str)) - 1))

        End Select

        'Dati per l'Ossitaglio FLOAT U in Scrittura --------------------------------------------------------------------------------------------------------------------------
        B = "Numero"
        ' These reads run regardless of the presence flags, so the OSSITAGLIO and WATERJET
        ' sections must exist even when those units are absent.
        Str = Space(256)
        'Funzione di Windows
        Ret = GetPrivateProfileString("OSSITAGLIO-FLOAT U in Scrittura", B, A, Str, 256, szConfigFilePath)
        OssiTaglioWriteFloatNumeroU = CShort(Left(Trim(Str), Len(Trim(Str)) - 1))

        B = "Prima"
        Str = Space(256)
        'Funzione di Windows
        Ret = GetPrivateProfileString("OSSITAGLIO-FLOAT U in Scrittura", B, A, Str, 256, szConfigFilePath)
        OssiTaglioWriteFloatPrimaU = CShort(Left(Trim(Str), Len(Trim(Str)) - 1))

        'Dati per il WaterJet FLOAT U in Scrittura --------------------------------------------------------------------------------------------------------------------------
        B = "Numero"
        Str = Space(256)
        'Funzione di Windows
        Ret = GetPrivateProfileString("WATERJET-FLOAT U in Scrittura", B, A, Str, 256, szConfigFilePath)
        WaterJetWriteFloatNumeroU = CShort(Left(Trim(Str), Len(Trim(Str)) - 1))

        B = "Prima"
        Str = Space(256)
        'Funzione di Windows
        Ret = GetPrivateProfileString("WATERJET-FLOAT U in Scrittura", B, A, Str, 256, szConfigFilePath)
        WaterJetWriteFloatPrimaU = CShort(Left(Trim(Str), Len(Trim(Str)) - 1))

    End Sub

    ''' <summary>
    ''' Changed values are shown in red, unchanged ones in ForeColorUguali, an OLE color value
    ''' converted through ColorTranslator.
    ''' </summary>
    Public Sub SetForeColorDati(ByRef txtBOX As System.Windows.Forms.TextBox, ByRef bCambiato As Boolean)
        If bCambiato Then
            txtBOX.ForeColor = System.Drawing.ColorTranslator.FromOle(vbRed)
        Else
            txtBOX.ForeColor = System.Drawing.ColorTranslator.FromOle(ForeColorUguali)
        End If
    End Sub

    ''' <summary>
    ''' Reads sEntry from the "InComune" section of szMsgFile. A missing entry yields an empty
    ''' sTesto, and a text is at most 255 characters because of the buffer size.
    ''' </summary>
    Public Sub LeggiRecordTesti(ByRef sEntry As String, ByRef sTesto As String, ByRef szMsgFile As String)
        Dim Ret As Integer
        Dim A As String
        Dim B As String

        A = ""
        B = Space(256)
        Ret = GetPrivateProfileString("InComune", sEntry, A, B, 256, szMsgFile)
        sTesto = Left(Trim(B), Len(Trim(B)) - 1)
    End Sub

    ''' <summary>
    ''' Copies in both directions in one call: the read words into the IN_ variables, then the OUT_
    ''' variables into the write words.
    ''' </summary>
    Public Sub AggiornaWords()
        ' Indexes 0 to 11 are fixed positions, so ReadWordU and WriteWordU need at least 12
        ' elements.
        IN_ABILITAZIONI = ReadWordU(0)
        IN_TECNOLOGIA_A_VIDEO = ReadWordU(1)
        IN_TECNOLOGIA_DATI = ReadWordU(2)
        If ReadWordU(3) >= 0 Then
            IN_FUNZIONE_H = ReadWordU(3)
        Else
            ' Maps the signed 16-bit word to 0..65535: -1 becomes 65535 and -32768 becomes 32768,
            ' while non-negative values pass unchanged.
            IN_FUNZIONE_H = &HFFFF + ReadWordU(3) + 1
        End If
        IN_STATO_GEN = ReadWordU(4)
        IN_ERRORE_1 = ReadWordU(5)
        IN_ERRORE_2 = ReadWordU(6)
        IN_ERRORE_3 = ReadWordU(7)
        IN_ERRORE_4 = ReadWordU(8)
        IN_ERRORE_0 = ReadWordU(9)
        IN_ERRORE_5 = ReadWordU(10)
        IN_CONFIG = ReadWordU(11)

        ' The XPR words are exchanged only with an XPR console. Otherwise IN_ERRORE_XPR keeps its
        ' previous value and the XPR write word is not touched.
        If sConsoleAutomatica = "X" Then
            IN_ERRORE_XPR = ReadWordU_XPR(0)
        End If

        WriteWordU(0) = OUT_NOTIFICHE
        WriteWordU(1) = OUT_TECNOLOGIA_A_VIDEO
        WriteWordU(2) = OUT_TECNOLOGIA_DATI
        ' WriteWordU holds unsigned 16-bit words, so OUT_FUNZIONE_H in 0..65535 passes as is.
        If OUT_FUNZIONE_H <= &H7FFF Then
            WriteWordU(3) = CShort(OUT_FUNZIONE_H)
        Else
            WriteWordU(3) = OUT_FUNZIONE_H
        End If
        WriteWordU(4) = OUT_STATO_GEN
        WriteWordU(5) = OUT_ERRORE_1
        WriteWordU(6) = OUT_ERRORE_2
        WriteWordU(7) = OUT_ERRORE_3
        WriteWordU(8) = OUT_ERRORE_4
        WriteWordU(9) = OUT_ERRORE_0
        WriteWordU(10) = OUT_ERRORE_5
        WriteWordU(11) = OUT_CONFIG

        If sConsoleAutomatica = "X" Then
            WriteWordU_XPR(0) = OUT_FUNZIONE_XPR
        End If
    End Sub

    ''' <summary>
    ''' Copies only the bits set in iBit from IN_ABILITAZIONI into OUT_NOTIFICHE and leaves the
    ''' others as they were. Example: OUT 1010, IN 0101, mask 0011 gives 1000 Or 0001 = 1001.
    ''' </summary>
    Public Sub BIT_Copia(ByRef iBit As UShort)
        Dim A As Integer = 0
        A = OUT_NOTIFICHE And Not iBit
        A = A Or (IN_ABILITAZIONI And iBit)
        OUT_NOTIFICHE = A
    End Sub

    ''' <summary>
    ''' Returns 1 when any bit of the mask nBit is set in IN_ABILITAZIONI, not only when all are,
    ''' and 0 otherwise.
    ''' </summary>
    Public Function BIT_IN_Chk(ByRef nBit As Short) As Short
        Dim A As Short = 0
        If (IN_ABILITAZIONI And nBit) Then
            A = 1
        End If
        BIT_IN_Chk = A
    End Function

    ''' <summary>
    ''' The OUT_NOTIFICHE side of BIT_IN_Chk: Set and Clr change the bits of the mask nBit,
    ''' Chk returns 1 when any of them is set and 0 otherwise.
    ''' </summary>
    Public Sub BIT_OUT_Set(ByRef nBit As Short)
        OUT_NOTIFICHE = OUT_NOTIFICHE Or CUShort(nBit)
    End Sub

    Public Sub BIT_OUT_Clr(ByRef nBit As Short)
        OUT_NOTIFICHE = OUT_NOTIFICHE And Not CUShort(nBit)
    End Sub

    Public Function BIT_OUT_Chk(ByRef nBit As Short) As Short
        If (OUT_NOTIFICHE And CUShort(nBit)) Then BIT_OUT_Chk = 1
    End Function

    ''' <summary>
    ''' One pass of the PLC exchange: the U areas (and the Kjellberg R areas) are exchanged, then
    ''' the bits of the configured console are handled; with no plasma console, those of the
    ''' oxy-fuel and waterjet screens.
    ''' </summary>
    Public Sub LoopGenerale()
        Call ScambiaAreeU()
        Select Case sConsoleAutomatica
            Case "H"
                Call BIT_Gestione_Hyper()
            Case "T"
                Call BIT_Gestione_Thermal()
            Case "K"
                Call LeggiAreeR()
                Call BIT_Gestione_Kjellberg()
            Case "C"
                Call BIT_Gestione_Cylevan()
            Case "X"
                Call BIT_Gestione_HyperXPR()
            Case Else
                Call BIT_Gestione_OssiTaglio_WaterJet()
        End Select
    End Sub

    Public Function SetTopmostWindow(ByVal hWnd As Integer) As Integer
        SetTopmostWindow = SetWindowPos(hWnd, conHwndTopmost, 0, 0, 0, 0, SWP_NOMOVE Or SWP_NOSIZE Or conSwpNoActivate Or conSwpShowWindow)
    End Function

    Public Sub SetNoTopmostWindow(ByVal hWnd As Integer)
        SetWindowPos(hWnd, conHwndNoTopmost, 0, 0, 0, 0, SWP_NOMOVE Or SWP_NOSIZE Or conSwpNoActivate Or conSwpShowWindow)
    End Sub

    ''' <summary>
    ''' The decimal separator of the user's regional settings, "," when it cannot be read.
    ''' </summary>
    Public Sub GetSeparatoreDecimali(ByRef Separatore As String)
        Dim tmp As String = ""
        If GestioneRegistri.GetKeyValue(&H80000001, "Control Panel\International", "sDecimal", tmp) Then
            Separatore = tmp
        Else
            Separatore = ","
        End If
    End Sub

End Module

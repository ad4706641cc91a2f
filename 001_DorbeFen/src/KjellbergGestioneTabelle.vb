' Holds the plasma cutting chart tables for up to two generators, with the routines that load,
' split, look up, export and restore them. A chart file is read line by line into a
' FULL_DATI_DATA_BASE_K, and each numeric record line is parsed into a PROCESS_HEADER_K; the
' factory and user copies both live in the FULL table. The CUT and MARK tables are then filled
' from FULL by splitting the records on the commentary text "Markieren". Restoring a record copies
' the factory entry over the user entry in memory, rewrites the user file to match, and changed
' fields are found by comparing the two copies at the same index. Option Compare Text makes every
' string comparison here case-insensitive.
Option Compare Text
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Module KjellbergGestioneTabelle

#Region "Dichiarazione Variabili"
    ''' <summary>
    ''' Number of generators. The per-generator arrays below run from 0 to MAX_GEN_K - 1 and are
    ''' reached with IndexGeneratoreAttuale - 1, so that index must lie between 1 and 2.
    ''' </summary>
    Public Const MAX_GEN_K As Short = 2

    ''' <summary>
    ''' Field separator of the chart files. The reader sets it from the second character of the
    ''' first line only while it is still empty, so the first file read fixes it for every later
    ''' read.
    ''' </summary>
    Public sSeparatore_K As String
    ''' <summary>
    ''' Current selection of each generator, filled by MemProcess_Kjellberg. The restore and
    ''' highlight routines read its sFunzioneH to find the active record.
    ''' </summary>
    Public tArrayGeneratori_Kjellberg(MAX_GEN_K - 1) As PARAMETRI_GENERATORE_KJELLBERG   ' Caratt. Attuali
    Public DatiInviati_Kjellberg(MAX_GEN_K - 1) As PARAMETRI_GENERATORE_KJELLBERG       ' Ultimi dati inviati
    ''' <summary>
    ''' FULL keeps every record of both files. CUT and MARK keep disjoint subsets of it: each FULL
    ''' record lands in exactly one of them, chosen by its commentary.
    ''' </summary>
    Public tDbKjellbergFULL As DATI_GENERATORE_USR_FAC_KJELLBERG
    Public tDbKjellbergCUT As DATI_GENERATORE_USR_FAC_KJELLBERG
    Public tDbKjellbergMARK As DATI_GENERATORE_USR_FAC_KJELLBERG
    Public tDatiVideo_Kjellberg(MAX_GEN_K - 1) As DATI_VISUALIZZATI_KJELLBERG

#End Region

    ''' <summary>
    ''' One chart record. Each field holds the text of one column, and the parser maps columns 0 to
    ''' 48 onto the fields in the order they are declared here, from sProcCutID to sCornerCurrent.
    ''' </summary>
    Public Structure PROCESS_HEADER_K
        Dim sProcCutID As Object             'H             '
        Dim sMaterial As Object
        Dim sThickness As Object            'mm           '
        Dim sCuttingCurrent As Object       'Amps         '
        Dim sCathode As Object
        Dim sGasGuide As Object
        Dim sNozzle As Object
        Dim sNozzleCap As Object
        Dim sSwirlGasCap As Object
        Dim sProtectionCap As Object
        Dim sSpecialPart As Object
        Dim PlasmaGasPG1_txt As Object
        Dim PlasmaGasPG2_txt As Object
        Dim PlasmaGasPG3_txt As Object
        Dim sSwirlGasWG1_txt As Object
        Dim sSwirlGasWG2_txt As Object
        Dim sGasCode_H As Object            'H             '
        Dim sSpecialCode_H As Object
        Dim sTechologyRange As Object
        Dim sCommentary As Object           'Commentary    '

        Dim PlasmaGasPG1 As Object          'lt./min.     '
        Dim PlasmaGasPG2 As Object          'lt./min.     '
        Dim PlasmaGasPG3 As Object          'lt./min.     '
        Dim sSwirlGasWG1 As Object          'lt./min.     '
        Dim sSwirlGasWG2 As Object          'lt./min.     '
        Dim sCuttingPressure As Object      'MPa          '
        Dim sIgnitionHeight As Object       'mm           '
        Dim sCuttingHeight As Object        'mm           '
        Dim sPierceHeight As Object         'mm           '
        Dim sPierceTime As Object           'sec.         '
        Dim sCuttingVoltage As Object       'V            '
        Dim sCuttingSpeed_Quality As Object 'mm/min.      '
        Dim sKerf_Quality As Object         'mm           '
        Dim sMarkingRecord As Object
        Dim sAdditionalHeight As Object     'mm           '
        Dim sUpSlope As Object              'sec.         '
        Dim sDownSlope As Object            'sec.         '
        Dim sGasCode_D As Object
        Dim sSpecialCode_D As Object
        Dim sCoolingTube As Object
        Dim sSwirlGasNozzle As Object
        Dim sIgnitionGasZG As Object
        Dim sCuttingSpeedHole As Object     '[mm/min]     '
        Dim sCuttingSpeedOuterContour As Object '[mm/min]     '
        Dim sKerfOuterContour As Object     ' [mm]          '
        Dim sKerfHole As Object             ' [mm]          '
        Dim sRitardoInserzioneHCS As Object ' [sec.]    '
        Dim sRitardoMovimentoHCS As Object  ' [sec.]    '
        Dim sCornerCurrent As Object        ' [Amps]    '

        ' AGGIUNTA Giugno 2004 x nuovi parametri
        Dim sMaxIgnHeight As Object         ' [mm]          '
        Dim sRitMove As Object              ' [sec.]        '
        Dim sAltTaglio As Object            ' [mm]          '
        Dim sAltSfond As Object             ' [mm]          '
        Dim sPierceIgnHeight As Object      ' [mm]          '
        Dim sTempSfond As Object            ' [mm]          '
        Dim sProcMarkID As Object

        ''' <summary>
        ''' Sets the mapped fields to empty strings so that a fresh record compares and concatenates
        ''' as text. The fields declared after sCornerCurrent are set by neither this method nor the
        ''' parser, so they stay Nothing.
        ''' </summary>
        Public Sub Initialize()
            sProcCutID = ""             'H             '
            sMaterial = ""
            sThickness = ""            'mm           '
            sCuttingCurrent = ""       'Amps         '
            sCathode = ""
            sGasGuide = ""
            sNozzle = ""
            sNozzleCap = ""
            sSwirlGasCap = ""
            sProtectionCap = ""
            sSpecialPart = ""
            PlasmaGasPG1_txt = ""
            PlasmaGasPG2_txt = ""
            PlasmaGasPG3_txt = ""
            sSwirlGasWG1_txt = ""
            sSwirlGasWG2_txt = ""
            sGasCode_H = ""            'H             '
            sSpecialCode_H = ""
            sTechologyRange = ""
            sCommentary = ""           'Commentary    '

            PlasmaGasPG1 = ""          'lt./min.     '
            PlasmaGasPG2 = ""          'lt./min.     '
            PlasmaGasPG3 = ""          'lt./min.     '
            sSwirlGasWG1 = ""          'lt./min.     '
            sSwirlGasWG2 = ""          'lt./min.     '
            sCuttingPressure = ""      'MPa          '
            sIgnitionHeight = ""       'mm           '
            sCuttingHeight = ""        'mm           '
            sPierceHeight = ""         'mm           '
            sPierceTime = ""           'sec.         '
            sCuttingVoltage = ""       'V            '
            sCuttingSpeed_Quality = "" 'mm/min.  '
            sKerf_Quality = ""         'mm           '
            sMarkingRecord = ""
            sAdditionalHeight = ""     'mm           '
            sUpSlope = ""              'sec.         '
            sDownSlope = ""            'sec.         '
            sGasCode_D = ""
            sSpecialCode_D = ""
            sCoolingTube = ""
            sSwirlGasNozzle = ""
            sIgnitionGasZG = ""
            sCuttingSpeedHole = ""      '[mm/min]     '
            sCuttingSpeedOuterContour = ""      '[mm/min]     '
            sKerfOuterContour = ""  ' [mm]          '
            sKerfHole = ""          ' [mm]          '
            sRitardoInserzioneHCS = ""  ' [sec.]    '
            sRitardoMovimentoHCS = ""  ' [sec.]    '
            sCornerCurrent = ""  ' [Amps]    '
        End Sub
    End Structure

    ''' <summary>
    ''' Wrapper around one header. Its Initialize does not call the header's Initialize, so a record
    ''' reset through it keeps whatever its header held before.
    ''' </summary>
    Public Structure DATI_PROCESSI_ID_K
        Dim sHeader As PROCESS_HEADER_K
        Public Sub Initialize()
        End Sub
    End Structure

    ''' <summary>
    ''' Content of one chart file. nNumeroProcessi counts the valid slots at the start of sProcessi,
    ''' and every loop in this module stops at that count rather than at the array bound.
    ''' </summary>
    Public Structure FULL_DATI_DATA_BASE_K
        Dim sDbName As Object
        Dim sRevision As Object
        Dim sRevisionDate As Object
        Dim nNumeroProcessi As Object
        Dim sProcessi() As DATI_PROCESSI_ID_K
        Public Sub Initialize()
            sDbName = ""
            nNumeroProcessi = 0
            sRevision = ""
            sRevisionDate = ""

            ' ReDim (800) gives indices 0 to 800. The CUT and MARK loaders write into these slots
            ' by index without resizing, so their tables hold at most this many records. The file
            ' reader instead replaces the array with one sized to the records it read.
            ReDim sProcessi(800)
            Dim i As Integer = 0
            Do While i < 800
                sProcessi(i).Initialize()
                i = i + 1
            Loop

        End Sub
    End Structure

    ''' <summary>
    ''' Pairs the factory (FAC) and user (USR) copies of one chart so that a record can be compared
    ''' or restored at the same index in both.
    ''' </summary>
    Public Structure DATI_GENERATORE_USR_FAC_KJELLBERG
        Dim USR As FULL_DATI_DATA_BASE_K
        Dim FAC As FULL_DATI_DATA_BASE_K
        Public Sub Initialize()
            USR.Initialize()
            FAC.Initialize()
        End Sub
    End Structure

    ''' <summary>
    ''' Text shown for each parameter of a generator, one string per displayed field.
    ''' </summary>
    Public Structure DATI_VISUALIZZATI_KJELLBERG
        Dim txtVelocita As String
        Dim txtKerf As String
        Dim txtRitardoSfondamento As String
        Dim txtRitardoControlloAltezza As String
        Dim txtAltezzaSfondamento As String
        Dim txtAltezzaInnesco As String
        Dim txtTensioneArco As String
        Dim txtCorrenteArco As String
        Dim txtPressionePG1 As String
        Dim txtPressionePG2 As String
        Dim txtPressionePG3 As String
        Dim txtPressioneWG1 As String
        Dim txtPressioneWG2 As String
        Dim txtAltezzaTaglio As String
        Dim txtRitardoInserzioneHCS As String
        Dim txtRitardoMovimentoHCS As String
        Dim txtCorrenteSpigolo As String
    End Structure

    ''' <summary>
    ''' Selection state of one generator: the H function number, commentary, material and thickness
    ''' of the active process.
    ''' </summary>
    Public Structure PARAMETRI_GENERATORE_KJELLBERG
        Dim bInizializzato As Boolean
        Dim bPresente As Boolean
        Dim sFunzioneH As String
        Dim sMateriale As String
        Dim sSpessore As String
        Dim sCorrente As String
        Dim sTipoTaglio As String
        Sub Initialize()
        End Sub
    End Structure

    ''' <summary>
    ''' Writes a plain-text listing of the user and factory charts into szPathFileExport, creating
    ''' the folder first if needed. Each file has a title, the current date and time, then one
    ''' fixed-width line per record, with a material heading whenever the material changes.
    ''' </summary>
    Public Sub EsportaProcessi_Kjellberg()
        Dim i As Short
        Dim Data As Object
        Dim Str As String
        Dim k, j As Short
        Dim sPathDbFile As String
        Dim sCommento As String
        Dim sCommentario As String
        Dim sTipoCut As String
        Dim sSpessore As String
        Dim nIntensitaArco As String
        Dim tDbParam As FULL_DATI_DATA_BASE_K
        Dim DataOraAtt As String
        Dim sLine As String

        sCommento = ""
        tDbParam.Initialize()

        ' Eighty underscores, printed above each material heading as a separator.
        DataOraAtt = New String("_", 80)

        ' Dir returns "" when the folder is missing. The path is then rebuilt one component at a
        ' time and each missing level is created: "C:\A\B" checks and creates "C:\A", then
        ' "C:\A\B".
        If Dir(szPathFileExport, FileAttribute.Directory) = "" Then
            Data = Split(szPathFileExport, "\")
            Str = Data(0)
            For i = 0 To UBound(Data) - 1
                Str = Str & "\" & Data(i + 1)
                If Dir(Str, FileAttribute.Directory) = "" Then
                    MkDir(Str)
                End If
            Next i
        End If

        ' One output file per table, named KJ_CUTCHART-USR and KJ_CUTCHART-FAC with no extension;
        ' Output mode replaces any earlier export.
        For Each Element As Object In New Object() {"USR", "FAC"}
            sPathDbFile = szPathFileExport & "\" & "KJ_CUTCHART" & "-" & Element
            k = FreeFile

            FileOpen(k, sPathDbFile, OpenMode.Output, OpenAccess.Write)

            Select Case Element
                Case "FAC"
                    sCommento = "Factory"
                    tDbParam = tDbKjellbergFULL.FAC
                Case "USR"
                    sCommento = "User"
                    tDbParam = tDbKjellbergFULL.USR
            End Select

            ' The reader stores the revision as three fields joined by ", ", and this turns it
            ' back into dotted form: "3, 1, 0" is printed as "3.1.0".
            PrintLine(k, "Kjellberg - CutChar Rev " & Replace(tDbParam.sRevision, ", ", "."))
            PrintLine(k, VB6.Format(Now, "Long Date") & " " & VB6.Format(TimeOfDay, "Long Time"))
            PrintLine(k, "")
            PrintLine(k, "")

            Str = ""
            ' A heading is printed each time the material differs from the previous record's, so
            ' records end up grouped only when equal materials are adjacent in the table. Str
            ' starts empty, so the first record always gets a heading.
            For j = 0 To tDbParam.nNumeroProcessi - 1
                If tDbParam.sProcessi(j).sHeader.sMaterial <> Str Then
                    Str = tDbParam.sProcessi(j).sHeader.sMaterial
                    PrintLine(k, DataOraAtt)
                    PrintLine(k, Str)
                End If

                sTipoCut = tDbParam.sProcessi(j).sHeader.sProcCutID
                sSpessore = tDbParam.sProcessi(j).sHeader.sThickness
                nIntensitaArco = tDbParam.sProcessi(j).sHeader.sCuttingCurrent
                sCommentario = tDbParam.sProcessi(j).sHeader.sCommentary

                ' Right(Space(n) & value, n) pads on the left to width n and keeps only the last n
                ' characters of a longer value: a thickness "12" gives "   12" and "123456" gives
                ' "23456". The type column is "User" or "Factory", which fits in 7.
                sLine = "      H" & VB.Right(Space(5) & sTipoCut, 5) & "      " & VB.Right(Space(7) + sCommento, 7) & "      " & VB.Right(Space(5) + sSpessore, 5) & "mm      " & VB.Right(Space(5) + nIntensitaArco, 5) & "amps      " & sCommentario

                PrintLine(k, sLine)

            Next j
            FileClose(k)

        Next

    End Sub

    ''' <summary>
    ''' Rebuilds the factory or user half of the CUT table from FULL, keeping each record whose
    ''' commentary is not "Markieren", packed from index 0 in their original order. The other half
    ''' is left untouched.
    ''' </summary>
    Public Sub LoadDbProcessiFacUsr_CUT_Kjellberg(ByRef bFac As Boolean)
        Dim i As Short
        Dim j As Short

        If bFac Then
            With tDbKjellbergFULL.FAC
                tDbKjellbergCUT.FAC.sDbName = .sDbName
                tDbKjellbergCUT.FAC.sRevision = .sRevision
                tDbKjellbergCUT.FAC.sRevisionDate = .sRevisionDate

                j = 0
                For i = 0 To .nNumeroProcessi - 1
                    If .sProcessi(i).sHeader.sCommentary <> "Markieren" Then
                        ' The destination slots are written by index, so the CUT table's sProcessi
                        ' must already be allocated, for example by its Initialize, and large
                        ' enough for all kept records.
                        tDbKjellbergCUT.FAC.sProcessi(j).Initialize()
                        CloneProcess_Kjellberg(tDbKjellbergFULL.FAC.sProcessi(i), tDbKjellbergCUT.FAC.sProcessi(j))
                        j = j + 1
                    End If
                Next
                ' The new count replaces the old one, so slots past it that remain from an earlier
                ' load are ignored by every loop in the module.
                tDbKjellbergCUT.FAC.nNumeroProcessi = j
            End With
        Else
            With tDbKjellbergFULL.USR
                tDbKjellbergCUT.USR.sDbName = .sDbName
                tDbKjellbergCUT.USR.sRevision = .sRevision
                tDbKjellbergCUT.USR.sRevisionDate = .sRevisionDate

                j = 0
                For i = 0 To .nNumeroProcessi - 1
                    If .sProcessi(i).sHeader.sCommentary <> "Markieren" Then
                        tDbKjellbergCUT.USR.sProcessi(j).Initialize()
                        CloneProcess_Kjellberg(tDbKjellbergFULL.USR.sProcessi(i), tDbKjellbergCUT.USR.sProcessi(j))
                        j = j + 1
                    End If
                Next
                tDbKjellbergCUT.USR.nNumeroProcessi = j
            End With
        End If
    End Sub

    ''' <summary>
    ''' Mirror of the CUT loader: it keeps exactly the records the CUT loader drops, those whose
    ''' commentary equals "Markieren" in any letter case, with the same preconditions on the
    ''' destination array.
    ''' </summary>
    Public Sub LoadDbProcessiFacUsr_MARK_Kjellberg(ByRef bFac As Boolean)
        Dim i As Short
        Dim j As Short

        If bFac Then
            With tDbKjellbergFULL.FAC
                tDbKjellbergMARK.FAC.sDbName = .sDbName
                tDbKjellbergMARK.FAC.sRevision = .sRevision
                tDbKjellbergMARK.FAC.sRevisionDate = .sRevisionDate

                j = 0
                For i = 0 To .nNumeroProcessi - 1
                    If .sProcessi(i).sHeader.sCommentary = "Markieren" Then
                        tDbKjellbergMARK.FAC.sProcessi(j).Initialize()
                        CloneProcess_Kjellberg(tDbKjellbergFULL.FAC.sProcessi(i), tDbKjellbergMARK.FAC.sProcessi(j))
                        j = j + 1
                    End If
                Next
                tDbKjellbergMARK.FAC.nNumeroProcessi = j
            End With
        Else
            With tDbKjellbergFULL.USR
                tDbKjellbergMARK.USR.sDbName = .sDbName
                tDbKjellbergMARK.USR.sRevision = .sRevision
                tDbKjellbergMARK.USR.sRevisionDate = .sRevisionDate

                j = 0
                For i = 0 To .nNumeroProcessi - 1
                    If .sProcessi(i).sHeader.sCommentary = "Markieren" Then
                        tDbKjellbergMARK.USR.sProcessi(j).Initialize()
                        CloneProcess_Kjellberg(tDbKjellbergFULL.USR.sProcessi(i), tDbKjellbergMARK.USR.sProcessi(j))
                        j = j + 1
                    End If
                Next
                tDbKjellbergMARK.USR.nNumeroProcessi = j
            End With
        End If

    End Sub

    ''' <summary>
    ''' Loads one chart file, factory or user by bFac, into tDbPlasmaGEN. It skips a fixed header of
    ''' lines whose fields carry the revision, date and database name, then parses records until end
    ''' of file. Any runtime error, including one raised in the record parser, goes to Err_Routine.
    ''' </summary>
    Public Sub LeggiFileFacUsr_Kjellberg(ByRef tDbPlasmaGEN As FULL_DATI_DATA_BASE_K, ByRef bFac As Boolean)
        Dim uFile As Object
        Dim sStr As String
        Dim nProcess As Object
        Dim sPath As String
        Dim nRisposta As Short
        uFile = FreeFile
        If bFac Then
            sPath = szPathFileFAC_Plasma_Kjellberg
        Else
            sPath = szPathFileUSR_Plasma_Kjellberg
        End If
        On Error GoTo Err_Routine
        ' File-not-found is error 53. Choosing Retry in its message box runs this open again, so
        ' the file can be put in place and the load resumed.
        FileOpen(uFile, sPath, OpenMode.Input)
        tDbPlasmaGEN.nNumeroProcessi = 0

        ' Leggo Header del File
        sStr = LineInput(uFile)  ' $CUTTING CHART anno 1998
        ' The separator is taken from the second character of the first line: a first line
        ' beginning "$;" would set it to ";".
        If sSeparatore_K = "" Then sSeparatore_K = Mid(sStr, 2, 1)
        sStr = LineInput(uFile)  ' Rev. x.y.z   01.01.98
        sStr = LineInput(uFile)  ' DB Name    
        sStr = LineInput(uFile)  ' $
        Dim data As Object
        data = Split(sStr, sSeparatore_K)
        ' Fields 21 to 23 of the fourth line form the revision and field 19 its date. A shorter
        ' line raises an index error, which the error handler reports.
        tDbPlasmaGEN.sRevision = data(21) & ", " & data(22) & ", " & data(23)
        tDbPlasmaGEN.sRevisionDate = data(19)

        sStr = LineInput(uFile)  ' $
        sStr = LineInput(uFile)  ' $CUT CHART ID 
        sStr = LineInput(uFile)  ' $
        sStr = LineInput(uFile)  ' CG01
        data = Split(sStr, sSeparatore_K)
        ' The database name is field 21 of the eleventh line.
        tDbPlasmaGEN.sDbName = data(21)

        sStr = LineInput(uFile)  ' $
        sStr = LineInput(uFile)  ' $
        sStr = LineInput(uFile)  ' $CUTTING CURVES - Legend - Early Fusion
        sStr = LineInput(uFile)  ' $Fz:           Cutting speed                        [mm/min.]
        sStr = LineInput(uFile)  ' $Fs:           Kerf/Cut quality                     [mm]
        sStr = LineInput(uFile)  ' $Fg: to FG:    Volume/Mass Flow rate/Gas pressure   [lt./min.] [bar]
        sStr = LineInput(uFile)  ' $Fc: to FC:    Voltage/Current                      [V]        [Amp.]
        sStr = LineInput(uFile)  ' $Fa: to FA:    Standoff of nozzle/specimen          [mm]  
        sStr = LineInput(uFile)  ' $Ft:           Time                                 [sec.]
        sStr = LineInput(uFile)  ' $FD1:          Pierce heights                       [mm]
        sStr = LineInput(uFile)  ' $FD2:          Approach heights                     [mm]
        sStr = LineInput(uFile)  ' $FS:           Up/down Slope time                   [sec.]
        sStr = LineInput(uFile)  ' $FAi:          Position Selector Setting signals
        sStr = LineInput(uFile)  ' $SP:           Sp ecial parameters
        sStr = LineInput(uFile)  ' $BZ:           Beschriftung marking set
        sStr = LineInput(uFile)  ' $KW:           Kommentarwort commentary
        sStr = LineInput(uFile)  ' $
        sStr = LineInput(uFile)  ' $                     H XXX      XXXXXXXX     XXXXXXXXXXXX       mm         3.00 
        sStr = LineInput(uFile)  ' $   mm         Hauptschnitt --- Cutting current -----------------------------------Amps  
        ' The loop keeps calling the parser until end of file. Each call either fills the current
        ' slot and advances nProcess or returns False after reaching end of file while skipping,
        ' and that last slot is then discarded by the final ReDim.
        nProcess = 0
        Do Until EOF(uFile)
            ' The array grows by one slot per attempt, and Preserve keeps the records already
            ' parsed.
            ReDim Preserve tDbPlasmaGEN.sProcessi(nProcess) ' Alloco un Nuovo Processo
            tDbPlasmaGEN.sProcessi(nProcess).Initialize()
            If FillProcessParam_Kjellberg(tDbPlasmaGEN, uFile, tDbPlasmaGEN.sProcessi(nProcess)) Then
                nProcess = nProcess + 1
            End If
        Loop
        tDbPlasmaGEN.nNumeroProcessi = nProcess

        ' Trims the array to exactly the records read. With no records the bound becomes -1, which
        ' leaves an empty array.
        ReDim Preserve tDbPlasmaGEN.sProcessi(tDbPlasmaGEN.nNumeroProcessi - 1)

        FileClose(uFile)
        Exit Sub
' Errors raised inside FillProcessParam_Kjellberg also arrive here. Only the file-not-found box
' offers Abort, Retry and Ignore. The other boxes return OK (1), which closes the file, and the
' routine ends after the message.
Err_Routine:
        Select Case Err.Number
            Case 53
                nRisposta = MsgBox("File not Found: " & vbCrLf & sPath, MsgBoxStyle.Exclamation Or MsgBoxStyle.AbortRetryIgnore, "KJELLBERG WARNING")
            Case 55
                nRisposta = MsgBox("File already Open: " & vbCrLf & sPath, MsgBoxStyle.Exclamation, "KJELLBERG WARNING")
            Case 62
                nRisposta = MsgBox("Input past end of file: " & vbCrLf & sPath, MsgBoxStyle.Exclamation, "KJELLBERG WARNING")
            Case Else
                nRisposta = MsgBox("File: " & sPath & vbCrLf & _
                       "Run Time Error: " & CStr(Err.Number), MsgBoxStyle.Exclamation, "KJELLBERG WARNING")
        End Select

        Select Case nRisposta
            Case 3        'Premuto abort, esce dall'applicazione
                FileClose(uFile)
                End
            Case 4       'Premuto retry, ricomincia il processo che ha dato errore
                ' Resume runs the failing statement again; Resume Next below continues with the
                ' statement after it.
                Resume
            Case 5       'Premuto ignore, ignora l'errore e va avanti
                Resume Next
            Case Else
                FileClose(uFile)
        End Select
    End Sub

    ''' <summary>
    ''' Reads lines until the first field is numeric, which skips comment and blank lines, then maps
    ''' fields 0 to 48 onto the header. A line with fewer than 49 fields raises an index error.
    ''' Reaching end of file while skipping returns False. Otherwise the function returns True.
    ''' </summary>
    Public Function FillProcessParam_Kjellberg(ByRef tDbPlasmaGEN As FULL_DATI_DATA_BASE_K, ByRef nFileNum As Short, ByRef sArray As DATI_PROCESSI_ID_K) As Boolean
        Dim sStr As String
        Dim data As Object
        Dim bRip As Boolean

        ' Leggo Parametri dl Processo Attuale
        bRip = False
        ' The caller checks end of file before each call, so this first read has at least one line
        ' available.
        sStr = LineInput(nFileNum)
        data = Split(sStr, sSeparatore_K)
        Do While Not IsNumeric(data(0))   ' Cerco ad un certo punto il Processo Successivo
            If EOF(nFileNum) Then Exit Function
            sStr = LineInput(nFileNum)
            data = Split(sStr, sSeparatore_K)
        Loop
        bRip = True
        With sArray.sHeader
            .sProcCutID = data(0)             'H 
            .sMaterial = data(1)
            ' Scaled columns are stored in tenths, and dividing by ten restores the unit: "150"
            ' becomes 15, converted to text before AggiornaPunto is applied. A non-numeric value
            ' in one of these columns raises a conversion error.
            .sThickness = AggiornaPunto(CStr(data(2) / 10))            'mm 
            .sCuttingCurrent = data(3)       'Amps
            .sCathode = data(4)
            .sGasGuide = data(5)
            .sNozzle = data(6)
            .sNozzleCap = data(7)
            .sSwirlGasCap = data(8)
            .sProtectionCap = data(9)
            .sSpecialPart = data(10)
            .PlasmaGasPG1_txt = data(11)
            .PlasmaGasPG2_txt = data(12)
            .PlasmaGasPG3_txt = data(13)
            .sSwirlGasWG1_txt = data(14)
            .sSwirlGasWG2_txt = data(15)
            .sGasCode_H = data(16)            'H
            .sSpecialCode_H = data(17)
            .sTechologyRange = data(18)
            .sCommentary = data(19)           'Commentary    

            .PlasmaGasPG1 = data(20)      'lt./min.   
            .PlasmaGasPG2 = data(21)       'lt./min.   
            .PlasmaGasPG3 = data(22)       'lt./min.   
            .sSwirlGasWG1 = data(23)        'lt./min.   
            .sSwirlGasWG2 = data(24)       'lt./min.   
            .sCuttingPressure = data(25)       'MPa           
            ' Only the columns sent through the division are rescaled. The others, such as the
            ' pierce height in column 28, are stored as the raw text of the file.
            .sIgnitionHeight = AggiornaPunto(CStr(data(26) / 10))        'mm    
            .sCuttingHeight = AggiornaPunto(CStr(data(27) / 10))        'mm    
            .sPierceHeight = data(28)         'mm    
            .sPierceTime = AggiornaPunto(CStr(data(29) / 10))          'sec
            .sCuttingVoltage = data(30)          'V
            .sCuttingSpeed_Quality = data(31)    'mm/min. 
            .sKerf_Quality = AggiornaPunto(CStr(data(32) / 10))            'mm 
            .sMarkingRecord = data(33)
            .sAdditionalHeight = AggiornaPunto(CStr(data(34) / 10))        'mm 
            .sUpSlope = data(35)               'sec.     
            .sDownSlope = data(36)            'sec.   
            .sGasCode_D = data(37)
            .sSpecialCode_D = data(38)
            .sCoolingTube = data(39)
            .sSwirlGasNozzle = data(40)
            .sIgnitionGasZG = data(41)
            .sCuttingSpeedHole = data(42)  'mm/min
            .sCuttingSpeedOuterContour = data(43)  'mm/min
            .sKerfOuterContour = AggiornaPunto(CStr(data(44) / 10))  'mm
            .sKerfHole = AggiornaPunto(CStr(data(45) / 10))  'mm
            .sRitardoInserzioneHCS = data(46)  'sec.
            .sRitardoMovimentoHCS = data(47)  'sec.
            .sCornerCurrent = data(48)  'Amp


        End With
        FillProcessParam_Kjellberg = bRip
    End Function

    ''' <summary>
    ''' Looks up a process by its numeric H function in the full user table and copies its header
    ''' into sArray, returning True when found. The IDs are compared as numbers, so "0012" matches
    ''' 12. nProcIndex is set to the match's index only if the number also appears in
    ''' ArrayProcessi_Kjellberg; otherwise it stays 0 even when the function returns True.
    ''' </summary>
    Public Function LoadProcessParametersCutUSR_Kjellberg(ByRef nProcess As Short, ByRef sArray As DATI_PROCESSI_ID_K, ByRef nProcIndex As Short) As Boolean
        Dim i As Object
        Dim x As Object
        Dim bRip As Boolean
        bRip = False
        nProcIndex = 0
        With tDbKjellbergFULL.USR
            For i = 0 To .nNumeroProcessi - 1
                If CDbl(.sProcessi(i).sHeader.sProcCutID) = nProcess Then
                    sArray.sHeader = .sProcessi(i).sHeader

                    ' Characters 2 to 6 of each entry are read as a number. The loop stops one
                    ' entry before UBound, so the last entry is never checked.
                    For x = 0 To UBound(ArrayProcessi_Kjellberg) - 1
                        If nProcess = CDbl(Mid(ArrayProcessi_Kjellberg(x), 2, 5)) Then
                            nProcIndex = CShort(i)
                            Exit For
                        End If
                    Next

                    bRip = True
                    Exit For
                End If
            Next i
        End With
        LoadProcessParametersCutUSR_Kjellberg = bRip

    End Function

    ''' <summary>
    ''' Same lookup over the user half of the MARK table. Here nProcIndex is always the match's
    ''' index, and that index points into the MARK table, not into FULL.
    ''' </summary>
    Public Function LoadProcessParametersMarkUSR_Kjellberg(ByRef nProcess As Short, ByRef sArray As DATI_PROCESSI_ID_K, ByRef nProcIndex As Short) As Boolean
        Dim i As Short
        Dim bRip As Boolean
        bRip = False
        nProcIndex = 0
        With tDbKjellbergMARK.USR
            For i = 0 To .nNumeroProcessi - 1
                If CDbl(.sProcessi(i).sHeader.sProcCutID) = nProcess Then
                    sArray.sHeader = .sProcessi(i).sHeader
                    nProcIndex = i
                    bRip = True
                    Exit For
                End If
            Next i
        End With
        LoadProcessParametersMarkUSR_Kjellberg = bRip

    End Function

    ''' <summary>
    ''' Records the chosen process as the active one of the current generator.
    ''' IndexGeneratoreAttuale is 1-based here.
    ''' </summary>
    Public Sub MemProcess_Kjellberg(ByRef sArray As DATI_PROCESSI_ID_K)
        With tArrayGeneratori_Kjellberg(IndexGeneratoreAttuale - 1)
            .sFunzioneH = sArray.sHeader.sProcCutID
            .sTipoTaglio = sArray.sHeader.sCommentary
            .sMateriale = sArray.sHeader.sMaterial
            .sSpessore = sArray.sHeader.sThickness
        End With
    End Sub
    ''' <summary>
    ''' Rebuilds the user chart file with one record taken from the factory file. Both files are
    ''' read in lockstep into a temporary file, which then replaces the user file. nIndexProc counts
    ''' record lines after the ",,,," marker line, so the two files must have the same header length
    ''' and the same record order, and FAC.nNumeroProcessi must not exceed the lines available.
    ''' </summary>
    Public Sub RipristinaRecordUsrDaFac(ByRef nIndexProc As Short, ByRef sFileFAC As String, ByRef sFileUSR As String)
        Dim i As Short
        Dim iFacNum As Object
        Dim iUsrNum As Object
        Dim iTmpNum As Object
        Dim sTmpFile As String
        Dim sUsrStr As String
        Dim sFacStr As String
        Dim sNewUsrRec As String
        Dim sArray As Object
        Dim sFlagSet As String

        iFacNum = FreeFile

        FileOpen(iFacNum, sFileFAC, OpenMode.Input)


        iUsrNum = FreeFile

        FileOpen(iUsrNum, sFileUSR, OpenMode.Input)

        iTmpNum = FreeFile

        ' Apro File Temporaneo
        sTmpFile = My.Application.Info.DirectoryPath & "\" & "DbKjellberg" & "\" & "KJ_CUTCHART.TMP"


        ' A leftover temporary file may carry attributes such as read-only; resetting them to
        ' Normal lets the Output open below overwrite it.
        If Dir(sTmpFile, FileAttribute.Normal) <> "" Then
            SetAttr(sTmpFile, FileAttribute.Normal)
        End If


        FileOpen(iTmpNum, sTmpFile, OpenMode.Output, OpenAccess.Write)
        ' Inside the Try, the first ten header lines and then every line up to the marker are
        ' copied from the factory file, while the matching user lines are read and discarded to
        ' keep both readers aligned.
        Try

        ' Scrivo Header nel nuovo File Usr
        For i = 0 To 9
            sUsrStr = LineInput(iUsrNum) ' Leggo Usr una riga
            sFacStr = LineInput(iFacNum) ' Leggo Fac una riga
            PrintLine(iTmpNum, sFacStr) ' Scrivo Fac nel File Tmp
        Next

        Do
            sUsrStr = LineInput(iUsrNum) ' Leggo Usr una riga
            sFacStr = LineInput(iFacNum) ' Leggo Fac una riga
            PrintLine(iTmpNum, sFacStr) ' Scrivo Fac nel File Tmp
            ' The marker is a line whose first four characters are commas. The check is made after
            ' writing, so the marker line itself is copied to the output.
            If InStr(1, Mid(sFacStr, 1, 4), ",,,,") > 0 Then Exit Do
        Loop

        ' Every record line comes from the user file except the one at nIndexProc, which is the
        ' factory line changed as below.
        For i = 0 To tDbKjellbergFULL.FAC.nNumeroProcessi - 1
            sUsrStr = LineInput(iUsrNum) ' Leggo Usr una riga
            sFacStr = LineInput(iFacNum) ' Leggo Fac una riga
            If i <> nIndexProc Then
                PrintLine(iTmpNum, sUsrStr)  ' Scrivo Usr nel File Tmp
            Else
                sFlagSet = CStr(2)
                sArray = Split(sFacStr, ",")
                ' Field 0 is the H function and field 33 the marking record, the same columns the
                ' parser maps to sProcCutID and sMarkingRecord. The first character of field 0
                ' becomes "1", and a leading "2" in field 33 becomes "1", so a factory ID "20"
                ' would be written as "10". This routine always splits on a comma, not on the
                ' separator read from the file.
                Mid(sArray(0), 1, 1) = "1"
                If Mid(sArray(33), 1, 1) = sFlagSet Then Mid(sArray(33), 1, 1) = "1"

                sNewUsrRec = Join(sArray, ",")
                PrintLine(iTmpNum, sNewUsrRec) ' Scrivo Usr nel File Tmp
            End If
        Next
        Catch
            ' On any failure, for instance reading past the end of either file, all three files
            ' are closed and the temporary file is deleted before the error is rethrown, so the
            ' user file is left unchanged.
            FileClose(iUsrNum)
            FileClose(iFacNum)
            FileClose(iTmpNum)
            Kill(sTmpFile)
            Throw
        End Try

        FileClose(iUsrNum)
        FileClose(iFacNum)
        FileClose(iTmpNum)

        ' The user file is replaced only after all three files are closed.
        Kill(sFileUSR)
        Rename(sTmpFile, sFileUSR)

    End Sub

    ''' <summary>
    ''' Restores the active process of the current generator to its factory values. The factory
    ''' record is copied over the user record in memory and given the same first-character edits as
    ''' in the file rewrite, the form is refreshed, then the user file is rewritten and the active
    ''' process saved. bAggiornamentoInCorso is held True for the whole sequence.
    ''' </summary>
    Public Sub RipristinaDatiFactory_Kjellberg()
        Dim sFunzioneH As String    ' Funzione H Attuale
        Dim nIndexProcessoUSR As Short
        Dim nIndexProcessoFAC As Short
        Dim bCallFromCut As Boolean

        bCallFromCut = True

        bAggiornamentoInCorso = True
        sFunzioneH = tArrayGeneratori_Kjellberg(IndexGeneratoreAttuale - 1).sFunzioneH

        nIndexProcessoFAC = FindProcessIndexFULL_USR_Kjellberg(sFunzioneH)
        nIndexProcessoUSR = FindProcessIndexFULL_USR_Kjellberg(sFunzioneH)

        CloneProcess_Kjellberg(tDbKjellbergFULL.FAC.sProcessi(nIndexProcessoFAC), tDbKjellbergFULL.USR.sProcessi(nIndexProcessoFAC))

        Dim sFlagSet As String
        sFlagSet = CStr(2)

        With tDbKjellbergFULL.USR
            ' These edits match those RipristinaRecordUsrDaFac applies to fields 0 and 33, so the
            ' record in memory and the line written to the user file stay identical.
            Mid(.sProcessi(nIndexProcessoFAC).sHeader.sProcCutID, 1, 1) = "1"
            If Mid(.sProcessi(nIndexProcessoFAC).sHeader.sMarkingRecord, 1, 1) = sFlagSet Then Mid(.sProcessi(nIndexProcessoFAC).sHeader.sMarkingRecord, 1, 1) = "1"
        End With


        CloneProcess_Kjellberg(tDbKjellbergFULL.FAC.sProcessi(nIndexProcessoUSR), tDbKjellbergFULL.USR.sProcessi(nIndexProcessoUSR))
        With tDbKjellbergFULL.USR
            Mid(.sProcessi(nIndexProcessoUSR).sHeader.sProcCutID, 1, 1) = "1"
            If Mid(.sProcessi(nIndexProcessoUSR).sHeader.sMarkingRecord, 1, 1) = sFlagSet Then Mid(.sProcessi(nIndexProcessoUSR).sHeader.sMarkingRecord, 1, 1) = "1"
        End With

        ' Visualizzo Parametri Aggiornati
        frmPlasmaKjellberg1.ShowParametriPlasma_Kjellberg(tDbKjellbergFULL.USR.sProcessi(nIndexProcessoFAC), bCallFromCut)

        ' Effettuo Salvataggio in USR.TXT Aggiornato
        RipristinaRecordUsrDaFac(nIndexProcessoUSR, szPathFileFAC_Plasma_Kjellberg, szPathFileUSR_Plasma_Kjellberg)

        ' Effettuo salvataggio su Registry dell'ultimo Processo Attivo
        SalvaProcessoAttuale_Kjellberg()


        bAggiornamentoInCorso = False
    End Sub


    ''' <summary>
    ''' Highlights each displayed parameter whose user value differs from the factory value of the
    ''' active process. Factory and user records are compared at the same index, so both tables must
    ''' list the records in the same order. Only differing fields are touched here; fields that
    ''' match keep whatever colour they already had.
    ''' </summary>
    Public Sub VerificaSeDatiSonoCambiatiSettaColore_Kjellberg()
        Dim sProc As DATI_PROCESSI_ID_K
        Dim nProcessFunzH As UShort
        Dim nProcessRel As Short

        ' CUShort raises an error when the stored H function is empty or not numeric. When the
        ' lookup finds no match, nProcessRel stays 0 and the first record is compared.
        nProcessFunzH = CUShort(tArrayGeneratori_Kjellberg(IndexGeneratoreAttuale - 1).sFunzioneH)
        LoadProcessParametersCutUSR_Kjellberg(nProcessFunzH, sProc, nProcessRel)

        With tDbKjellbergFULL
            ' The fields hold text, so each comparison is a string comparison, case-insensitive
            ' under Option Compare Text: "12.5" and "12.50" count as different.
            If .FAC.sProcessi(nProcessRel).sHeader.sCuttingSpeed_Quality <> .USR.sProcessi(nProcessRel).sHeader.sCuttingSpeed_Quality Then
                SetForeColorDati(frmPlasmaKjellberg1.txtVelocita(IndexGeneratoreAttuale), True)
            End If

            If .FAC.sProcessi(nProcessRel).sHeader.sKerf_Quality <> .USR.sProcessi(nProcessRel).sHeader.sKerf_Quality Then
                SetForeColorDati(frmPlasmaKjellberg1.txtKerf(IndexGeneratoreAttuale), True)
            End If

            If .FAC.sProcessi(nProcessRel).sHeader.sPierceTime <> .USR.sProcessi(nProcessRel).sHeader.sPierceTime Then
                SetForeColorDati(frmPlasmaKjellberg1.txtRitardoSfondamento(IndexGeneratoreAttuale), True)
            End If

            If .FAC.sProcessi(nProcessRel).sHeader.sRitardoInserzioneHCS <> .USR.sProcessi(nProcessRel).sHeader.sRitardoInserzioneHCS Then
                SetForeColorDati(frmPlasmaKjellberg1.txtRitardoInserzioneHCS(IndexGeneratoreAttuale), True)
            End If

            If .FAC.sProcessi(nProcessRel).sHeader.sRitardoMovimentoHCS <> .USR.sProcessi(nProcessRel).sHeader.sRitardoMovimentoHCS Then
                SetForeColorDati(frmPlasmaKjellberg1.txtRitardoMovimentoHCS(IndexGeneratoreAttuale), True)
            End If

            If .FAC.sProcessi(nProcessRel).sHeader.sCuttingHeight <> .USR.sProcessi(nProcessRel).sHeader.sCuttingHeight Then
                SetForeColorDati(frmPlasmaKjellberg1.txtAltezzaTaglio(IndexGeneratoreAttuale), True)
            End If

            If .FAC.sProcessi(nProcessRel).sHeader.sIgnitionHeight <> .USR.sProcessi(nProcessRel).sHeader.sIgnitionHeight Then
                SetForeColorDati(frmPlasmaKjellberg1.txtAltezzaInnesco(IndexGeneratoreAttuale), True)
            End If

            If .FAC.sProcessi(nProcessRel).sHeader.sPierceHeight <> .USR.sProcessi(nProcessRel).sHeader.sPierceHeight Then
                SetForeColorDati(frmPlasmaKjellberg1.txtAltezzaSfondamento(IndexGeneratoreAttuale), True)
            End If

            If .FAC.sProcessi(nProcessRel).sHeader.sCuttingVoltage <> .USR.sProcessi(nProcessRel).sHeader.sCuttingVoltage Then
                SetForeColorDati(frmPlasmaKjellberg1.txtTensioneArco(IndexGeneratoreAttuale), True)
            End If

            If .FAC.sProcessi(nProcessRel).sHeader.sCuttingCurrent <> .USR.sProcessi(nProcessRel).sHeader.sCuttingCurrent Then
                SetForeColorDati(frmPlasmaKjellberg1.txtCorrenteArco(IndexGeneratoreAttuale), True)
            End If

            If .FAC.sProcessi(nProcessRel).sHeader.sCornerCurrent <> .USR.sProcessi(nProcessRel).sHeader.sCornerCurrent Then
                SetForeColorDati(frmPlasmaKjellberg1.txtCorrenteSpigolo(IndexGeneratoreAttuale), True)
            End If

        End With
    End Sub



End Module

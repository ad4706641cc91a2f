' Loads the plasma process tables from the factory (FAC) and user (USR) text files into
' module-level tables, then derives Cut, Mark and Spot subsets from them. The same tables serve
' process lookup by ID, restoring a user process to factory values, a readable export, and
' flagging on the forms each parameter whose user value differs from the factory one.
' LeggiFileFacUsr_Cylevan fills a table per file, splitting each line with a separator found on
' the first header line, and the LoadDbProcessiFacUsr_* subs then copy the rows of one cutting
' type into tDbCylevanCUT, tDbCylevanMARK or tDbCylevanSPOT. Lookups, export and restore all read
' these shared tables. Several of them use one row index for both the FAC and the USR table, so
' the two files must list matching rows in the same order. Option Compare Text makes every string
' comparison here ignore case, including the cutting-type tests and the FAC/USR value checks.
Option Compare Text

Imports Microsoft.VisualBasic.Compatibility

Module CylevanGestioneTabelle
    ''' <summary>
    ''' One slot per generator. MAX_GEN_C is 2, so each array has indexes 0 and 1, and the code
    ''' reaches the current generator with IndexGeneratoreAttuale - 1. LeggiFileFacUsr_Cylevan
    ''' matches file rows only against slot 0.
    ''' </summary>
    Public tArrayGeneratori_Cylevan(CylevanGestioneTabelle.MAX_GEN_C - 1) As PARAMETRI_GENERATORE_CYLEVAN
    Public tDatiInviati_Cylevan(CylevanGestioneTabelle.MAX_GEN_C - 1) As PARAMETRI_GENERATORE_CYLEVAN
    Public tDatiVideoCUT_Cylevan(CylevanGestioneTabelle.MAX_GEN_C - 1) As DATI_VISUALIZZATI_CYLEVAN_CUT
    Public tDatiVideoMARK_Cylevan(CylevanGestioneTabelle.MAX_GEN_C - 1) As DATI_VISUALIZZATI_CYLEVAN_MARK

    ''' <summary>
    ''' Per-generator summary of the selected process, filled by MemProcess_Cylevan. sFunzioneH
    ''' holds the process ID that the restore and change-check subs read back. sTipoTorcia and
    ''' sPlasmaValveConsole are the values that file rows are matched against while loading.
    ''' </summary>
    Public Structure PARAMETRI_GENERATORE_CYLEVAN
        Dim bInizializzato As Boolean ' indica se almeno una volta il database è stato inizializzato
        Dim bPresente As Boolean
        Dim sFunzioneH As String
        Dim sTipoTaglio As String
        Dim sMateriale As String
        Dim sSpessore As String
        Dim sGasUsati As String
        Dim sCorrente As String

        Dim sGasPreflow As String
        Dim sGasCutflow As String
        Dim sGasSecondaryPreflow As String
        Dim sGasSecondaryCutflow As String

        Dim nPlasmaValveConsole As String
        Dim nTipoTorcia As String
        Dim sPlasmaValveConsole As String
        Dim sTipoTorcia As String
        Dim sGasCableLength As String
        Dim sConsumableSet As String
        Sub Initialize()
        End Sub
    End Structure

    Public Structure DATI_VISUALIZZATI_CYLEVAN_CUT
        Dim txtVelocita As String
        Dim txtKerf As String
        Dim txtTempoSfondamento As String
        Dim txtRitardoInserzioneHCS As String
        Dim txtRitardoMovimentoHCS As String
        Dim txtAltezzaTaglio As String
        Dim txtAltezzaTrasferimento As String
        Dim txtAltezzaSfondamento As String
        Dim txtTensioneArco As String
        Dim txtCorrenteArco As String
        Dim txtPressionePreflow As String
        Dim txtPressioneCutflow As String
        Dim txtPressioneSecondaryPreflow As String
        Dim txtPressioneSecondaryCutflow As String
        Dim txtCurrentCorner As String
    End Structure

    Public Structure DATI_VISUALIZZATI_CYLEVAN_MARK

        Dim txtPressionePreflowMark As String
        Dim txtPressioneCutflowMark As String
        Dim txtPressioneSecondaryPreflowMark As String
        Dim txtPressioneSecondaryCutflowMark As String

        Dim txtCorrenteArcoMark As String
    End Structure
    ''' <summary>
    ''' Initialize sizes three material and seven gas entries, the counts LeggiFileFacUsr_Cylevan
    ''' reads.
    ''' </summary>
    Public Structure HEADER_DB_C
        Dim sExport As String
        Dim sVersion As String
        Dim sApplication As String
        Dim sVer As String

        Dim sMaterialCode() As String
        Dim sMaterialName() As String
        Dim sGasCode() As String
        Dim sGasName() As String

        Dim sMachine As String
        Dim sMajorRevision As String
        Dim sMinorRevision As String
        Dim sType As String
        Public Sub Initialize()
            ReDim sMaterialCode(2)
            ReDim sMaterialName(2)
            ReDim sGasCode(6)
            ReDim sGasName(6)
        End Sub
    End Structure

    ''' <summary>
    ''' Initialize sizes sConsumabili to 14 slots (0 to 13), the count FillConsumabili_Cylevan fills.
    ''' </summary>
    Public Structure DATI_PROCESSO_C
        Dim sProcCutID As String
        Dim sId As String
        Dim sMateriale As String
        Dim sGasPreflow As String
        Dim sGasCutflow As String
        Dim sGasSecondaryCutflow As String
        Dim sGasSecondaryPreflow As String
        Dim sCurrentRange As String
        Dim sTorch As String
        Dim sElettrodo As String
        Dim sElettrodo_PN As String
        Dim sDiffusore As String
        Dim sDiffusore_PN As String
        Dim sUgello As String
        Dim sUgello_PN As String
        Dim sPortaUgelloH2O As String
        Dim sPortaUgelloH2O_PN As String
        Dim sProtezioneUgello As String
        Dim sProtezioneUgello_PN As String
        Dim sSupportoUgello As String
        Dim sSupportoUgello_PN As String
        Dim sTuboAcqua As String
        Dim sTuboAcqua_PN As String
        Dim sTipoTaglio As String
        Dim sSpessore As String
        Dim sMu As String
        Dim sCurrentSet As String
        Dim sMu16 As String
        Dim sTensArc As String
        Dim sMu17 As String
        Dim sSpeed As String
        Dim sMu18 As String
        Dim sAltezzaTaglio As String
        Dim sMu19 As String
        Dim sAltezzaTrasferimento As String
        Dim sMu20 As String
        Dim sAltezzaSfondamento As String
        Dim sMu21 As String
        Dim sRitardoSfondamento As String
        Dim sMu22 As String
        Dim s_lPierce As String
        Dim sMu23 As String
        Dim s_iFixedHeight As String
        Dim sMu24 As String
        Dim s_FixedHeight As String
        Dim sMu25 As String
        Dim sKerf As String
        Dim sMu26 As String
        Dim sEdgeStart As String
        Dim sMu27 As String
        Dim sPressionePreflow As String
        Dim sMu28 As String
        Dim sPressioneCutflow As String
        Dim sMu29 As String
        Dim sPressioneSecondaryPreflow As String
        Dim sMu30 As String
        Dim sPressioneSecondaryCutflow As String
        Dim sMu31 As String
        Dim sRitInsHCS As String
        Dim sRitMovHCS As String
        Dim sCurrentCorner As String

        Dim sConsumabili() As String
        Public Sub Initialize()
            ReDim sConsumabili(13)
        End Sub
    End Structure

    ''' <summary>
    ''' One whole process table, in which nNumeroProcessi counts the valid rows of sProcessi.
    ''' Initialize creates 801 slots (indexes 0 to 800) and gives slots 0 to 799 their consumables
    ''' array. The loaders later shrink sProcessi with ReDim Preserve to exactly nNumeroProcessi
    ''' rows. nNumeroProcessi is an Object, so arithmetic and loop bounds on it are late-bound.
    ''' </summary>
    Public Structure FULL_DATI_DATA_BASE_C
        Dim nNumeroProcessi As Object
        Dim sHeader As HEADER_DB_C
        Dim sProcessi() As DATI_PROCESSO_C
        Public Sub Initialize()
            sHeader.Initialize()
            Dim i As Integer
            nNumeroProcessi = 0
            ReDim sProcessi(800)
            For i = 0 To 799
                sProcessi(i).Initialize()
            Next i
        End Sub
    End Structure

    ''' <summary>
    ''' Pairs the user (USR) and factory (FAC) versions of one table; each table declared below
    ''' holds both.
    ''' </summary>
    Public Structure DATI_GENERATORE_USR_FAC_CYLEVAN
        Dim USR As FULL_DATI_DATA_BASE_C
        Dim FAC As FULL_DATI_DATA_BASE_C
        Public Sub Initialize()
            USR.Initialize()
            FAC.Initialize()
        End Sub
    End Structure
    Public Const MAX_GEN_C As Short = 2
    '-----------------------------------------------------------------------------

    Public tDbCylevanFULL As DATI_GENERATORE_USR_FAC_CYLEVAN
    ''' <summary>
    ''' Subsets of tDbCylevanFULL holding only rows whose cutting type is Cut, Mark or Spot, built
    ''' by the LoadDbProcessiFacUsr_* subs. Rows are packed from index 0, so their indexes differ
    ''' from those of the full table.
    ''' </summary>
    Public tDbCylevanCUT As DATI_GENERATORE_USR_FAC_CYLEVAN
    Public tDbCylevanMARK As DATI_GENERATORE_USR_FAC_CYLEVAN
    Public tDbCylevanSPOT As DATI_GENERATORE_USR_FAC_CYLEVAN
    ''' <summary>
    ''' Field separator. It is set once, from the first header line read while it is empty, to
    ''' either ; or , and then kept for every later file read, so the FAC and USR files must use the
    ''' same one.
    ''' </summary>
    Public sSeparatore_C As String

    ''' <summary>
    ''' Writes a readable listing of the Cut table, one file per side: CEB_CUTCHART-USR first, then
    ''' CEB_CUTCHART-FAC, both in szPathFileExport and without extension. It reads tDbCylevanCUT, so
    ''' LoadDbProcessiFacUsr_CUT_Cylevan must have run for both sides first. An existing file of the
    ''' same name is overwritten.
    ''' </summary>
    Sub EsportaProcessi_Cylevan()

        Dim i As Short

        Dim sDataOra As String
        Dim sTipoDB As String
        Dim TipiDB
        Dim vTipoDB
        Dim Tabella
        Dim sToken As String
        Dim sNomeFileCutChart As String
        Dim nFileCutChart As Short
        Dim sRecord As String
        Dim nNumeroProcessi As Short

        Dim nIndexProc As Short
        Dim sGas As String
        Dim sMaterialeIndice As String
        Dim i1 As Short
        Dim sTipoProcesso As String = ""
        Dim sSpessore As String
        Dim sCorrente As String
        Dim sTipoTaglio As String
        Dim sLeggiColSet As String
        Dim sLeggiColTipo As String
        Dim sLeggiColMateriale As String
        Dim sLeggiColCorrenteNominale As String
        Dim sLeggiColSpessore As String
        Dim sLine As String = New String("_", 81)
        Dim tDbCylevan As FULL_DATI_DATA_BASE_C

        tDbCylevan.Initialize()

        ' Dir returns an empty string when the folder is missing. The path is then checked level
        ' by level from the drive segment: for C:\A\B, C:\A is created if missing, then C:\A\B.
        If Dir(szPathFileExport, FileAttribute.Directory) = "" Then
            Tabella = Split(szPathFileExport, "\")
            sToken = Tabella(0)
            For i = 0 To UBound(Tabella) - 1
                sToken = sToken & "\" & Tabella(i + 1)
                If Dir(sToken, FileAttribute.Directory) = "" Then
                    MkDir(sToken)
                End If
            Next
        End If

        TipiDB = New Object() {"USR", "FAC"}
        ' USR is handled first, then FAC. sTipoProcesso puts User or Factory on every row of the
        ' matching file.
        For Each vTipoDB In TipiDB
            sNomeFileCutChart = szPathFileExport & "\" & "CEB_CUTCHART" & "-" & vTipoDB
            nFileCutChart = FreeFile()
            FileOpen(nFileCutChart, sNomeFileCutChart, OpenMode.Output, OpenAccess.Write)
            Select Case vTipoDB
                Case "FAC"
                    sTipoProcesso = "Factory"
                    ' Assigning the structure copies its fields, but sProcessi is an array, so
                    ' tDbCylevan refers to the same rows as tDbCylevanCUT. This sub only reads
                    ' them.
                    tDbCylevan = tDbCylevanCUT.FAC
                Case "USR"
                    sTipoProcesso = "User"
                    tDbCylevan = tDbCylevanCUT.USR
            End Select
            PrintLine(nFileCutChart, "Cylevan - CutChar " & tDbCylevan.sHeader.sMachine & " - Version " & tDbCylevan.sHeader.sMajorRevision & "." & tDbCylevan.sHeader.sMinorRevision)
            PrintLine(nFileCutChart, VB6.Format(Now, "Long Date") & " " & VB6.Format(TimeOfDay, "Long Time"))
            ' Column labels come from the message file and are read again for each output file.
            Generali.LeggiRecordTesti("colSet", sLeggiColSet, szMsgFilePathDorbeFen)
            Generali.LeggiRecordTesti("colTipo", sLeggiColTipo, szMsgFilePathDorbeFen)
            Generali.LeggiRecordTesti("colMateriale", sLeggiColMateriale, szMsgFilePathDorbeFen)
            Generali.LeggiRecordTesti("colCorrenteNominale", sLeggiColCorrenteNominale, szMsgFilePathDorbeFen)
            Generali.LeggiRecordTesti("colSpessore", sLeggiColSpessore, szMsgFilePathDorbeFen)
            ' Fixed-width columns of 8, 10, 15, 10, 10 and 10 characters. The Mid statement below
            ' overwrites from position 1 without changing the length. A longer label is therefore
            ' cut, and a shorter one keeps the remaining spaces; for example, a 12-character label
            ' in a 10-wide column keeps its first 10 characters.
            sDataOra = Space(8)
            sTipoDB = Space(10)
            sTipoTaglio = Space(15)
            sSpessore = Space(10)
            sCorrente = Space(10)
            sGas = Space(10)
            Mid(sDataOra, 1) = sLeggiColSet
            Mid(sTipoDB, 1) = sLeggiColTipo
            Mid(sTipoTaglio, 1) = sLeggiColMateriale
            Mid(sSpessore, 1) = sLeggiColSpessore
            Mid(sCorrente, 1) = sLeggiColCorrenteNominale
            Mid(sGas, 1) = "VQ2"

            ' RTrim drops the trailing padding of the last column only.
            sRecord = RTrim((sDataOra + sTipoDB + sTipoTaglio + sSpessore + sCorrente + sGas))
            PrintLine(nFileCutChart, sRecord)
            PrintLine(nFileCutChart, "")
            PrintLine(nFileCutChart, "")
            PrintLine(nFileCutChart, sLine)
            ' Last index to write. With 0 processes it is -1, and the loop writes no row.
            nNumeroProcessi = tDbCylevan.nNumeroProcessi - 1
            For nIndexProc = 0 To nNumeroProcessi
                sMaterialeIndice = tDbCylevan.sProcessi(nIndexProc).sMateriale
                sToken = tDbCylevan.sProcessi(nIndexProc).sProcCutID
                sSpessore = tDbCylevan.sProcessi(nIndexProc).sSpessore
                sCorrente = tDbCylevan.sProcessi(nIndexProc).sCurrentSet
                sTipoTaglio = tDbCylevan.sProcessi(nIndexProc).sTipoTaglio
                ' Right(spaces & value, n) right-aligns each value in n characters and keeps only
                ' the last n characters of a longer one. For ID 42 and thickness 6, the row starts
                ' with "H   42" and shows the thickness as "    6mm". The cutting type goes last,
                ' unpadded.
                sRecord = "H" & Right(New String(" ", 5) & sToken, 5) &
                            "      " & Right(New String(" ", 7) & sTipoProcesso, 7) &
                            "      " & Right(New String(" ", 15) & sMaterialeIndice, 15) &
                            "      " & Right(New String(" ", 5) & sSpessore, 5) & "mm" &
                            "      " & Right(New String(" ", 5) & sCorrente, 5) & "amps" &
                            "      " & sTipoTaglio
                PrintLine(nFileCutChart, sRecord)
            Next
            FileClose(nFileCutChart)
        Next
        Exit Sub

    End Sub

    ''' <summary>
    ''' Copies the header text fields and each row of type Cut into the matching side of
    ''' tDbCylevanCUT: from the full FAC table when bFac is True, otherwise from the full USR table.
    ''' Rows are packed from index 0 in their original order. The header's material and gas arrays
    ''' are not copied. Rows go into slots that must already exist, so the destination needs at
    ''' least as many slots as there are matching rows, as Initialize provides (801).
    ''' </summary>
    Sub LoadDbProcessiFacUsr_CUT_Cylevan(ByRef bFac As Boolean)

        Dim nIndexProcessoOrigine As Short
        Dim nIndexProcessoDestinazione As Short
        '
        If bFac Then
            '
            With tDbCylevanFULL.FAC
                tDbCylevanCUT.FAC.sHeader.sExport = .sHeader.sExport
                tDbCylevanCUT.FAC.sHeader.sVersion = .sHeader.sVersion
                tDbCylevanCUT.FAC.sHeader.sApplication = .sHeader.sApplication
                tDbCylevanCUT.FAC.sHeader.sVer = .sHeader.sVer
                tDbCylevanCUT.FAC.sHeader.sMachine = .sHeader.sMachine
                tDbCylevanCUT.FAC.sHeader.sMajorRevision = .sHeader.sMajorRevision
                tDbCylevanCUT.FAC.sHeader.sMinorRevision = .sHeader.sMinorRevision
                tDbCylevanCUT.FAC.sHeader.sType = .sHeader.sType
                '
                nIndexProcessoDestinazione = 0
                '
                For nIndexProcessoOrigine = 0 To .nNumeroProcessi - 1
                    ' Option Compare Text makes this test ignore case, so "cut" or "CUT" also
                    ' qualify.
                    If .sProcessi(nIndexProcessoOrigine).sTipoTaglio = "Cut" Then
                        tDbCylevanCUT.FAC.sProcessi(nIndexProcessoDestinazione).Initialize()
                        ' Each destination slot is initialized first, which gives it a fresh
                        ' 14-slot consumables array before CloneProcess_Cylevan is called with the
                        ' source row.
                        CloneProcess_Cylevan(tDbCylevanFULL.FAC.sProcessi(nIndexProcessoOrigine), tDbCylevanCUT.FAC.sProcessi(nIndexProcessoDestinazione))
                        nIndexProcessoDestinazione = nIndexProcessoDestinazione + 1

                    End If
                Next

                '
                ReDim Preserve tDbCylevanCUT.FAC.sProcessi(nIndexProcessoDestinazione - 1)
                ' The table has just been trimmed to the copied rows. With no Cut row the upper
                ' bound is -1, which gives an empty array and a count of 0.
                tDbCylevanCUT.FAC.nNumeroProcessi = nIndexProcessoDestinazione
            End With
        Else
            '
            With tDbCylevanFULL.USR
                tDbCylevanCUT.USR.sHeader.sExport = .sHeader.sExport
                tDbCylevanCUT.USR.sHeader.sVersion = .sHeader.sVersion
                tDbCylevanCUT.USR.sHeader.sApplication = .sHeader.sApplication
                tDbCylevanCUT.USR.sHeader.sVer = .sHeader.sVer
                tDbCylevanCUT.USR.sHeader.sMachine = .sHeader.sMachine
                tDbCylevanCUT.USR.sHeader.sMajorRevision = .sHeader.sMajorRevision
                tDbCylevanCUT.USR.sHeader.sMinorRevision = .sHeader.sMinorRevision
                tDbCylevanCUT.USR.sHeader.sType = .sHeader.sType

                '
                nIndexProcessoDestinazione = 0
                '
                For nIndexProcessoOrigine = 0 To .nNumeroProcessi - 1
                    If .sProcessi(nIndexProcessoOrigine).sTipoTaglio = "Cut" Then
                        tDbCylevanCUT.USR.sProcessi(nIndexProcessoDestinazione).Initialize()
                        CloneProcess_Cylevan(tDbCylevanFULL.USR.sProcessi(nIndexProcessoOrigine), tDbCylevanCUT.USR.sProcessi(nIndexProcessoDestinazione))
                        nIndexProcessoDestinazione = nIndexProcessoDestinazione + 1

                    End If
                Next

                '
                ReDim Preserve tDbCylevanCUT.USR.sProcessi(nIndexProcessoDestinazione - 1)
                tDbCylevanCUT.USR.nNumeroProcessi = nIndexProcessoDestinazione
            End With

            '
        End If

    End Sub

    ''' <summary>
    ''' Works like the Cut loader, but selects rows of type Mark and fills tDbCylevanMARK, with the
    ''' same slot and trimming rules.
    ''' </summary>
    Sub LoadDbProcessiFacUsr_MARK_Cylevan(ByRef bFac As Boolean)

        Dim nIndexProcessoOrigine As Short
        Dim nIndexProcessoDestinazione As Short
        '
        If bFac Then
            '
            With tDbCylevanFULL.FAC
                tDbCylevanMARK.FAC.sHeader.sExport = .sHeader.sExport
                tDbCylevanMARK.FAC.sHeader.sVersion = .sHeader.sVersion
                tDbCylevanMARK.FAC.sHeader.sApplication = .sHeader.sApplication
                tDbCylevanMARK.FAC.sHeader.sVer = .sHeader.sVer
                tDbCylevanMARK.FAC.sHeader.sMachine = .sHeader.sMachine
                tDbCylevanMARK.FAC.sHeader.sMajorRevision = .sHeader.sMajorRevision
                tDbCylevanMARK.FAC.sHeader.sMinorRevision = .sHeader.sMinorRevision
                tDbCylevanMARK.FAC.sHeader.sType = .sHeader.sType
                '
                nIndexProcessoDestinazione = 0
                '
                For nIndexProcessoOrigine = 0 To .nNumeroProcessi - 1
                    If .sProcessi(nIndexProcessoOrigine).sTipoTaglio = "Mark" Then
                        tDbCylevanMARK.FAC.sProcessi(nIndexProcessoDestinazione).Initialize()
                        CloneProcess_Cylevan(tDbCylevanFULL.FAC.sProcessi(nIndexProcessoOrigine), tDbCylevanMARK.FAC.sProcessi(nIndexProcessoDestinazione))
                        nIndexProcessoDestinazione = nIndexProcessoDestinazione + 1

                    End If
                Next

                '
                ReDim Preserve tDbCylevanMARK.FAC.sProcessi(nIndexProcessoDestinazione - 1)
                tDbCylevanMARK.FAC.nNumeroProcessi = nIndexProcessoDestinazione
            End With
        Else
            '
            With tDbCylevanFULL.USR
                tDbCylevanMARK.USR.sHeader.sExport = .sHeader.sExport
                tDbCylevanMARK.USR.sHeader.sVersion = .sHeader.sVersion
                tDbCylevanMARK.USR.sHeader.sApplication = .sHeader.sApplication
                tDbCylevanMARK.USR.sHeader.sVer = .sHeader.sVer
                tDbCylevanMARK.USR.sHeader.sMachine = .sHeader.sMachine
                tDbCylevanMARK.USR.sHeader.sMajorRevision = .sHeader.sMajorRevision
                tDbCylevanMARK.USR.sHeader.sMinorRevision = .sHeader.sMinorRevision
                tDbCylevanMARK.USR.sHeader.sType = .sHeader.sType

                '
                nIndexProcessoDestinazione = 0
                '
                For nIndexProcessoOrigine = 0 To .nNumeroProcessi - 1
                    If .sProcessi(nIndexProcessoOrigine).sTipoTaglio = "Mark" Then
                        tDbCylevanMARK.USR.sProcessi(nIndexProcessoDestinazione).Initialize()
                        CloneProcess_Cylevan(tDbCylevanFULL.USR.sProcessi(nIndexProcessoOrigine), tDbCylevanMARK.USR.sProcessi(nIndexProcessoDestinazione))
                        nIndexProcessoDestinazione = nIndexProcessoDestinazione + 1

                    End If
                Next

                '
                ReDim Preserve tDbCylevanMARK.USR.sProcessi(nIndexProcessoDestinazione - 1)
                tDbCylevanMARK.USR.nNumeroProcessi = nIndexProcessoDestinazione
            End With

            '
        End If

    End Sub
    ''' <summary>
    ''' Works like the Cut loader, but selects rows of type Spot and fills tDbCylevanSPOT, with the
    ''' same slot and trimming rules.
    ''' </summary>
    Sub LoadDbProcessiFacUsr_SPOT_Cylevan(ByRef bFac As Boolean)

        Dim nIndexProcessoOrigine As Short
        Dim nIndexProcessoDestinazione As Short
        '
        If bFac Then
            '
            With tDbCylevanFULL.FAC
                tDbCylevanSPOT.FAC.sHeader.sExport = .sHeader.sExport
                tDbCylevanSPOT.FAC.sHeader.sVersion = .sHeader.sVersion
                tDbCylevanSPOT.FAC.sHeader.sApplication = .sHeader.sApplication
                tDbCylevanSPOT.FAC.sHeader.sVer = .sHeader.sVer
                tDbCylevanSPOT.FAC.sHeader.sMachine = .sHeader.sMachine
                tDbCylevanSPOT.FAC.sHeader.sMajorRevision = .sHeader.sMajorRevision
                tDbCylevanSPOT.FAC.sHeader.sMinorRevision = .sHeader.sMinorRevision
                tDbCylevanSPOT.FAC.sHeader.sType = .sHeader.sType
                '
                nIndexProcessoDestinazione = 0
                '
                For nIndexProcessoOrigine = 0 To .nNumeroProcessi - 1
                    If .sProcessi(nIndexProcessoOrigine).sTipoTaglio = "Spot" Then
                        tDbCylevanSPOT.FAC.sProcessi(nIndexProcessoDestinazione).Initialize()
                        CloneProcess_Cylevan(tDbCylevanFULL.FAC.sProcessi(nIndexProcessoOrigine), tDbCylevanSPOT.FAC.sProcessi(nIndexProcessoDestinazione))
                        nIndexProcessoDestinazione = nIndexProcessoDestinazione + 1

                    End If
                Next

                '
                ReDim Preserve tDbCylevanSPOT.FAC.sProcessi(nIndexProcessoDestinazione - 1)
                tDbCylevanSPOT.FAC.nNumeroProcessi = nIndexProcessoDestinazione
            End With
        Else
            '
            With tDbCylevanFULL.USR
                tDbCylevanSPOT.USR.sHeader.sExport = .sHeader.sExport
                tDbCylevanSPOT.USR.sHeader.sVersion = .sHeader.sVersion
                tDbCylevanSPOT.USR.sHeader.sApplication = .sHeader.sApplication
                tDbCylevanSPOT.USR.sHeader.sVer = .sHeader.sVer
                tDbCylevanSPOT.USR.sHeader.sMachine = .sHeader.sMachine
                tDbCylevanSPOT.USR.sHeader.sMajorRevision = .sHeader.sMajorRevision
                tDbCylevanSPOT.USR.sHeader.sMinorRevision = .sHeader.sMinorRevision
                tDbCylevanSPOT.USR.sHeader.sType = .sHeader.sType

                '
                nIndexProcessoDestinazione = 0
                '
                For nIndexProcessoOrigine = 0 To .nNumeroProcessi - 1
                    If .sProcessi(nIndexProcessoOrigine).sTipoTaglio = "Spot" Then
                        tDbCylevanSPOT.USR.sProcessi(nIndexProcessoDestinazione).Initialize()
                        CloneProcess_Cylevan(tDbCylevanFULL.USR.sProcessi(nIndexProcessoOrigine), tDbCylevanSPOT.USR.sProcessi(nIndexProcessoDestinazione))
                        nIndexProcessoDestinazione = nIndexProcessoDestinazione + 1

                    End If
                Next

                '
                ReDim Preserve tDbCylevanSPOT.USR.sProcessi(nIndexProcessoDestinazione - 1)
                tDbCylevanSPOT.USR.nNumeroProcessi = nIndexProcessoDestinazione
            End With

            '
        End If

    End Sub
    ''' <summary>
    ''' Reads the FAC file when bFac is True, otherwise the USR file, into tDbPlasmaGEN. The file
    ''' starts with 3 material lines, 7 gas lines and a header line. Each later line is either a
    ''' consumables row, whose first 5 characters are 00000, or a process row. Only process rows
    ''' whose console field (12) equals generator slot 0's console are kept. The latest matching
    ''' consumables row is stored with every kept process row that follows it, so it must come
    ''' before them in the file.
    ''' </summary>
    Sub LeggiFileFacUsr_Cylevan(ByRef tDbPlasmaGEN As CylevanGestioneTabelle.FULL_DATI_DATA_BASE_C, ByRef bFac As Boolean)
        '
        Dim sRecord As String
        Dim sTipoDB As String
        Dim Tabella
        Dim nTipoMessaggio As Short
        Dim sNomeFileFac As String
        Dim nFileFac As Object
        Dim i As Object
        Dim j As Object
        Dim nNumeroProcessi As Object
        Dim nIndexProcesso As Object
        Dim nIndexProcessoOriginale As Object
        Dim nIndexSecondario As Object
        Dim nIndiceConsumabili As Object
        Dim ln As Object
        Dim sProcesso As String
        Dim sRet As String
        ' Current consumables, shared by every kept process row until the next matching 00000 row
        ' replaces them. They are unset until such a row is read.
        Dim sConsumabili(13) As String
        '
        ' Vengono caricati i dati del file FAC
        '
        On Error GoTo FileBad
        '
        nFileFac = FreeFile()
        If bFac Then
            sNomeFileFac = szPathFileFAC_Plasma_Cylevan
        Else
            sNomeFileFac = szPathFileUSR_Plasma_Cylevan
        End If
        ' 
        On Error GoTo FileBad

        FileOpen(nFileFac, sNomeFileFac, OpenMode.Input)

        tDbPlasmaGEN.nNumeroProcessi = 0
        '
        For i = 0 To 2
            sRecord = LineInput(nFileFac)
            ' Only a line read while sSeparatore_C is empty sets it, and the first ; or , in that
            ' line wins. For example, a line "A;B,C" gives ;.
            If sSeparatore_C = "" Then
                For ln = 1 To Len(sRecord)
                    sRet = Mid(sRecord, ln, 1)
                    If (sRet = ";") Or (sRet = ",") Then
                        sSeparatore_C = sRet
                        Exit For
                    End If
                Next
            End If
            Tabella = Split(sRecord, sSeparatore_C)
            ' Fields 4 and 5 of each material line hold its code and name. A line with fewer than
            ' 6 fields raises an index error, which goes to FileBad.
            tDbPlasmaGEN.sHeader.sMaterialCode(i) = Tabella(4)
            tDbPlasmaGEN.sHeader.sMaterialName(i) = Tabella(5)
        Next
        '
        For i = 0 To 6
            sRecord = LineInput(nFileFac)
            Tabella = Split(sRecord, sSeparatore_C)
            ' On the gas lines the code and name are in fields 6 and 7.
            tDbPlasmaGEN.sHeader.sGasCode(i) = Tabella(6)
            tDbPlasmaGEN.sHeader.sGasName(i) = Tabella(7)
        Next

        ' The eleventh line is the header. Its fields 5 to 8 are skipped.
        sRecord = LineInput(nFileFac)
        Tabella = Split(sRecord, sSeparatore_C)
        tDbPlasmaGEN.sHeader.sExport = Tabella(1)
        tDbPlasmaGEN.sHeader.sVersion = Tabella(2)
        tDbPlasmaGEN.sHeader.sApplication = Tabella(3)
        tDbPlasmaGEN.sHeader.sVer = Tabella(4)
        tDbPlasmaGEN.sHeader.sMachine = Tabella(9)
        tDbPlasmaGEN.sHeader.sMajorRevision = Tabella(10)
        tDbPlasmaGEN.sHeader.sMinorRevision = Tabella(11)
        tDbPlasmaGEN.sHeader.sType = Tabella(12)
        '
        nNumeroProcessi = 0
        '
Leggi: '
        ' The first pass here examines the header line just read, not a new one. It does not start
        ' with 00000, so it takes the process-row branch and is kept only if its field 12 matches
        ' the console.
        Tabella = Split(sRecord, sSeparatore_C)
        If (Mid(sRecord, 1, 5) = "00000") Then

            ' Consumables apply only when both the torch (field 20) and the console (field 12)
            ' equal those of generator slot 0. Otherwise the row is skipped, and the previous
            ' consumables stay in use.
            If (Tabella(20) = tArrayGeneratori_Cylevan(0).sTipoTorcia) And (Tabella(12) = tArrayGeneratori_Cylevan(0).sPlasmaValveConsole) Then
                Call FillConsumabili_Cylevan((Tabella), (sConsumabili))
            End If
        Else
            '
            ReDim Preserve tDbPlasmaGEN.sProcessi(nNumeroProcessi)
            ' The ReDim above grows the array to nNumeroProcessi + 1 slots for every process row,
            ' even one that does not match. Because the count only advances on a match, an
            ' unmatched row's slot is overwritten by the next matching row.
            If (Tabella(12) = tArrayGeneratori_Cylevan(0).sPlasmaValveConsole) Then

                ' FillProcessoParam_Cylevan always returns True, so every row whose console matches
                ' is counted.
                If FillProcessoParam_Cylevan(sRecord, tDbPlasmaGEN, sConsumabili, nFileFac, tDbPlasmaGEN.sProcessi(nNumeroProcessi)) Then
                    nNumeroProcessi = nNumeroProcessi + 1
                End If
            End If
            '
        End If
        ' The GoTo loop reads the next line and classifies it again until the end of the file.
        If EOF(nFileFac) = False Then
            sRecord = LineInput(nFileFac)
            GoTo Leggi
        End If
        '
        '
        tDbPlasmaGEN.nNumeroProcessi = nNumeroProcessi
        '
        ReDim Preserve tDbPlasmaGEN.sProcessi(tDbPlasmaGEN.nNumeroProcessi - 1)
        ' The table has just been trimmed to the kept rows. With no kept row it is an empty array
        ' and the count stays 0.
        FileClose(nFileFac)
        Exit Sub
FileBad:
        ' Error 53 is file not found, 55 file already open and 62 input past end of file. Any
        ' other number, such as an index beyond the fields of a short row, reaches Case Else.
        Select Case Err.Number
            Case 53
                ' Only this message offers Abort, Retry and Ignore. The others show just an OK
                ' button, whose result reaches Case Else below, which closes the file, so control
                ' leaves the sub without resuming.
                nTipoMessaggio = MsgBox("File not Found: " & vbCrLf & sNomeFileFac, MsgBoxStyle.AbortRetryIgnore Or MsgBoxStyle.Critical, "CYLEVAN WARNING")
            Case 55
                nTipoMessaggio = MsgBox("File already Open: " & vbCrLf & sNomeFileFac, MsgBoxStyle.Exclamation, "CYLEVAN WARNING")
            Case 62
                nTipoMessaggio = MsgBox("Input past end of file: " & vbCrLf & sNomeFileFac, MsgBoxStyle.Exclamation, "CYLEVAN WARNING")
            Case Else
                nTipoMessaggio = MsgBox("File: " & sNomeFileFac & vbCrLf & "Run Time Error: " & Err.Number, MsgBoxStyle.Exclamation, "CYLEVAN WARNING")
        End Select
        Select Case nTipoMessaggio
            ' Abort closes the file, and End then stops the whole application. Retry runs the
            ' failing statement again, for example reopening a file that was missing. Ignore
            ' continues with the statement after the one that failed.
            Case MsgBoxResult.Abort
                FileClose(nFileFac)
                End
            Case MsgBoxResult.Retry
                Resume
            Case MsgBoxResult.Ignore
                Resume Next
            Case Else
                FileClose(nFileFac)
        End Select
    End Sub
    ''' <summary>
    ''' Copies fields 21 to 34 of a consumables row into the 14 slots of sConsumabili, from field 21
    ''' into slot 0 through field 34 into slot 13. These are the same positions a process row uses
    ''' for sElettrodo through sTuboAcqua_PN. The row must have at least 35 fields.
    ''' </summary>
    Sub FillConsumabili_Cylevan(ByRef sReturnBuffer() As String, ByRef sConsumabili() As String)
        '
        sConsumabili(0) = sReturnBuffer(21)
        sConsumabili(1) = sReturnBuffer(22)
        sConsumabili(2) = sReturnBuffer(23)
        sConsumabili(3) = sReturnBuffer(24)
        sConsumabili(4) = sReturnBuffer(25)
        sConsumabili(5) = sReturnBuffer(26)
        sConsumabili(6) = sReturnBuffer(27)
        sConsumabili(7) = sReturnBuffer(28)
        sConsumabili(8) = sReturnBuffer(29)
        sConsumabili(9) = sReturnBuffer(30)
        sConsumabili(10) = sReturnBuffer(31)
        sConsumabili(11) = sReturnBuffer(32)
        sConsumabili(12) = sReturnBuffer(33)
        sConsumabili(13) = sReturnBuffer(34)

    End Sub
    ''' <summary>
    ''' Maps one process row into sArrayProcesso by fixed field position. Field 0 is the ID, fields
    ''' 13 to 34 hold identity and part fields, field 35 the cutting type, and fields 36 to 72 the
    ''' parameters, most of them followed by an sMu field. The row must have at least 73 fields, or
    ''' indexing raises an error that is handled by the caller's FileBad. Fields 1 to 12 are not
    ''' stored.
    ''' </summary>
    Function FillProcessoParam_Cylevan(ByRef sReturnBuffer As String, ByRef tDbPlasmaGEN As CylevanGestioneTabelle.FULL_DATI_DATA_BASE_C, ByRef sConsumabili() As String, ByRef nFileNum As Short, ByRef sArrayProcesso As CylevanGestioneTabelle.DATI_PROCESSO_C) As Boolean

        '
        ' Elencazione variabili locali del modulo

        Dim Tabella
        Dim bInseriscoProcesso As Boolean
        Dim bCaricaRecordFileUsr As Boolean
        Dim sProcessoFile As String
        Dim sProcessoRif As String
        Dim i As Short
        Dim nAppProc As Short
        Dim nLen As Short
        Dim sRecord As String
        Dim sCorrente As String
        Dim sMateriale As String
        Dim sSpessore As String
        Dim sTipoTaglio As String
        '
        '
        Tabella = Split(sReturnBuffer, sSeparatore_C)
        bInseriscoProcesso = True
        '
        With sArrayProcesso
            .sProcCutID = Tabella(0)


            .sId = Tabella(13)
            .sMateriale = Tabella(14)
            .sGasCutflow = Tabella(15)
            .sGasPreflow = Tabella(16)
            .sGasSecondaryCutflow = Tabella(17)
            .sGasSecondaryPreflow = Tabella(18)
            .sCurrentRange = Tabella(19)

            .sTorch = Tabella(20)
            .sElettrodo = Tabella(21)
            .sElettrodo_PN = Tabella(22)
            .sDiffusore = Tabella(23)
            .sDiffusore_PN = Tabella(24)
            .sUgello = Tabella(25)
            .sUgello_PN = Tabella(26)
            .sPortaUgelloH2O = Tabella(27)
            .sPortaUgelloH2O_PN = Tabella(28)
            .sProtezioneUgello = Tabella(29)
            .sProtezioneUgello_PN = Tabella(30)
            .sSupportoUgello = Tabella(31)
            .sSupportoUgello_PN = Tabella(32)
            .sTuboAcqua = Tabella(33)
            .sTuboAcqua_PN = Tabella(34)
            '
            nLen = Len(Tabella(35))
            ' The type text is field 35 without its first 3 and last 3 characters, so a
            ' 9-character field "abcCutxyz" gives "Cut". A field shorter than 6 characters makes
            ' the length negative, and Mid then raises an error.
            .sTipoTaglio = Mid(Tabella(35), 4, nLen - 6)
            '
            .sSpessore = Tabella(36)
            .sMu = Tabella(37)
            .sCurrentSet = Tabella(38)
            .sMu16 = Tabella(39)
            .sTensArc = Tabella(40)
            .sMu17 = Tabella(41)
            .sSpeed = Tabella(42)
            .sMu18 = Tabella(43)
            .sAltezzaTaglio = Tabella(44)
            .sMu19 = Tabella(45)
            .sAltezzaTrasferimento = Tabella(46)
            .sMu20 = Tabella(47)
            .sAltezzaSfondamento = Tabella(48)
            .sMu21 = Tabella(49)
            .sRitardoSfondamento = Tabella(50)
            .sMu22 = Tabella(51)
            .s_lPierce = Tabella(52)
            .sMu23 = Tabella(53)
            .s_iFixedHeight = Tabella(54)
            .sMu24 = Tabella(55)
            .s_FixedHeight = Tabella(56)
            .sMu25 = Tabella(57)
            .sKerf = Tabella(58)
            .sMu26 = Tabella(59)
            .sEdgeStart = Tabella(60)
            .sMu27 = Tabella(61)
            .sPressionePreflow = Tabella(62)
            .sMu28 = Tabella(63)
            .sPressioneCutflow = Tabella(64)
            .sMu29 = Tabella(65)
            .sPressioneSecondaryPreflow = Tabella(66)
            .sMu30 = Tabella(67)
            .sPressioneSecondaryCutflow = Tabella(68)
            .sMu31 = Tabella(69)
            .sRitInsHCS = Tabella(70)
            .sRitMovHCS = Tabella(71)
            .sCurrentCorner = Tabella(72)
            '
            .sConsumabili = VB6.CopyArray(sConsumabili)
        End With
        '
        FillProcessoParam_Cylevan = bInseriscoProcesso
        '
    End Function

    ''' <summary>
    ''' Looks up process nProcess in the user Cut table. On a match, the row is copied into sArray
    ''' and the result is True. Otherwise sArray is left as passed, nProcIndex is 0 and the result
    ''' is False. Only the first row with the ID is used.
    ''' </summary>
    Function LoadProcessParametersCutUSR_Cylevan(ByRef nProcess As Short, ByRef sArray As CylevanGestioneTabelle.DATI_PROCESSO_C, ByRef nProcIndex As Short) As Boolean

        Dim i As Object
        Dim j As Object

        Dim bRetVal As Boolean
        Dim sAppo As String
        Dim nIndexProc As Short
        Dim nAppProc As Short

        bRetVal = False
        nProcIndex = 0

        With tDbCylevanCUT.USR
            For i = 0 To .nNumeroProcessi - 1
                ' sProcCutID is a String and nProcess a Short, so this comparison is numeric. The
                ' text is converted to Double, "00042" equals 42, and text that is not a number
                ' raises an error. The Spot search compares CStr(nProcess) as text instead,
                ' where "00042" does not equal "42".
                If .sProcessi(i).sProcCutID = nProcess Then
                    sArray = .sProcessi(i)
                    ' nProcIndex is the position in the CUT user table. It is set only if the ID
                    ' also appears as characters 2 to 6 of an entry of ArrayProcessi_Cylevan.
                    ' Otherwise it stays 0, while the function still returns True.
                    For j = 0 To UBound(CylevanGenerali.ArrayProcessi_Cylevan)
                        '
                        If CStr(nProcess) = Mid(CylevanGenerali.ArrayProcessi_Cylevan(j), 2, 5) Then
                            nProcIndex = i
                            Exit For
                        End If
                    Next
                    bRetVal = True
                    Exit For
                End If
            Next
        End With
        LoadProcessParametersCutUSR_Cylevan = bRetVal
    End Function

    ''' <summary>
    ''' Finds the Mark row of process nProcess in the full user table. Val reads the leading number
    ''' of the ID text, so "00042" gives 42, and text with no leading digits gives 0. The returned
    ''' index points into tDbCylevanFULL, and callers also apply it to the FAC side.
    ''' </summary>
    Function LoadProcessParametersMarkFULL_Cylevan(ByRef nProcess As Short, ByRef sArrayProcesso As CylevanGestioneTabelle.DATI_PROCESSO_C, ByRef nProcIndex As Short) As Boolean

        Dim i As Short
        Dim bRetVal As Boolean
        Dim sAppo As String
        '
        bRetVal = False
        nProcIndex = 0
        With tDbCylevanFULL.USR
            For i = 0 To .nNumeroProcessi - 1
                If Val(.sProcessi(i).sProcCutID) = nProcess Then
                    ' Starting from the first row with the requested ID, this moves forward to the
                    ' next Mark row without checking the ID again. The Mark row must therefore
                    ' follow its cut row in file order. If no Mark row follows, the search ends
                    ' and the function returns False.
                    Do Until i >= CInt(.nNumeroProcessi) OrElse .sProcessi(i).sTipoTaglio = "Mark"
                        i = i + 1
                    Loop
                    If i >= CInt(.nNumeroProcessi) Then Exit For
                    sArrayProcesso = .sProcessi(i)
                    nProcIndex = i
                    bRetVal = True
                    Exit For
                End If
            Next
        End With
        LoadProcessParametersMarkFULL_Cylevan = bRetVal
    End Function

    ''' <summary>
    ''' Finds the Spot row of process nProcess in the full user table, matching the ID as text. From
    ''' the first row with that ID it moves forward to the next Spot row, so a Spot row must follow
    ''' that row in file order.
    ''' </summary>
    Function LoadProcessParametersSpotFULL_Cylevan(ByRef nProcess As Short, ByRef sArrayProcesso As CylevanGestioneTabelle.DATI_PROCESSO_C, ByRef nProcIndex As Short) As Boolean
        '
        Dim i As Short
        Dim bRetVal As Boolean
        Dim sAppo As String
        '
        bRetVal = False
        nProcIndex = 0
        With tDbCylevanFULL.USR
            For i = 0 To .nNumeroProcessi - 1
                If .sProcessi(i).sProcCutID = CStr(nProcess) Then
                    Do Until .sProcessi(i).sTipoTaglio = "Spot"
                        i = i + 1
                    Loop
                    sArrayProcesso = .sProcessi(i)
                    nProcIndex = i
                    bRetVal = True
                    Exit For
                End If
            Next
        End With
        LoadProcessParametersSpotFULL_Cylevan = bRetVal
    End Function
    ''' <summary>
    ''' Stores a summary of the given process in the current generator's slot.
    ''' IndexGeneratoreAttuale counts from 1, hence the - 1. sGasUsati joins the cutflow and
    ''' secondary cutflow gases, so A and B give "A/B".
    ''' </summary>
    Sub MemProcess_Cylevan(ByRef sArrayProcesso As CylevanGestioneTabelle.DATI_PROCESSO_C)
        Dim sAppo As String
        '
        With tArrayGeneratori_Cylevan(IndexGeneratoreAttuale - 1)
            .sFunzioneH = sArrayProcesso.sProcCutID
            .sTipoTaglio = sArrayProcesso.sTipoTaglio
            .sMateriale = sArrayProcesso.sMateriale
            .sSpessore = sArrayProcesso.sSpessore
            sAppo = sArrayProcesso.sGasCutflow
            sAppo = sAppo & "/" & sArrayProcesso.sGasSecondaryCutflow
            .sGasUsati = sAppo
            .sCorrente = sArrayProcesso.sCurrentSet
            .sGasPreflow = sArrayProcesso.sGasPreflow
            .sGasCutflow = sArrayProcesso.sGasCutflow
            .sGasSecondaryPreflow = sArrayProcesso.sGasSecondaryPreflow
            .sGasSecondaryCutflow = sArrayProcesso.sGasSecondaryCutflow
        End With
        '
    End Sub
    ''' <summary>
    ''' Rewrites the USR file so that rows whose first 5 characters equal sProcess are taken from
    ''' the FAC file, with their first character set to 1. All other rows stay as they are in the
    ''' USR file. Both files are read line by line in step, so row N of one must correspond to row N
    ''' of the other. The result goes to a temporary file that then replaces the USR file.
    ''' </summary>
    Sub RipristinaRecordUsrDaFac(ByRef sProcess As String, ByRef sFileFAC As String, ByRef sFileUSR As String)

        Dim RecordFAC As String
        Dim RecordUSR As String
        Dim nFileFAC As Object
        Dim nFileUSR As Object
        Dim nFileCUT As Object
        Dim sNomeFileCUT As String
        Dim i As Short
        Dim sTemp As String

        nFileFAC = FreeFile()
        FileOpen(nFileFAC, sFileFAC, OpenMode.Input)

        nFileUSR = FreeFile()
        FileOpen(nFileUSR, sFileUSR, OpenMode.Input)
        nFileCUT = FreeFile()
        '
        sNomeFileCUT = My.Application.Info.DirectoryPath & "\DbCylevan\" & "CEB_CUTCHART.TMP"
        '
        If Dir(sNomeFileCUT) <> "" Then
            '
            SetAttr(sNomeFileCUT, FileAttribute.Normal)
        End If


        ' A leftover temporary file had its attributes reset to Normal above, so a read-only
        ' attribute cannot block opening it for output, which overwrites it.
        FileOpen(nFileCUT, sNomeFileCUT, OpenMode.Output, OpenAccess.Write)
        ' The first 10 lines are the 3 material and 7 gas lines that LeggiFileFacUsr_Cylevan
        ' reads. They are taken from FAC; the USR lines are read only to keep both files in step.
        For i = 0 To 9
            RecordUSR = LineInput(nFileUSR)
            RecordFAC = LineInput(nFileFAC)

            PrintLine(nFileCUT, RecordFAC)
        Next


        ' The loop stops at the end of the FAC file. The header, the eleventh line, is the first
        ' one handled here, and it comes from USR unless its first 5 characters equal sProcess.
        Do While EOF(nFileFAC) = False
            RecordUSR = LineInput(nFileUSR)
            RecordFAC = LineInput(nFileFAC)
            If Mid(RecordUSR, 1, 5) <> sProcess Then

                PrintLine(nFileCUT, RecordUSR)
            Else
                ' The restored row gets 1 as its first character, the same change
                ' RipristinaDatiFactory_Cylevan makes to the in-memory IDs.
                Mid(RecordFAC, 1, 1) = "1"
                'Output data to file
                PrintLine(nFileCUT, RecordFAC)
            End If
        Loop


        FileClose(nFileUSR)
        FileClose(nFileFAC)
        FileClose(nFileCUT)
        ' All three files are closed first, so no handle remains open on the USR file when it is
        ' deleted and replaced by the temporary one.
        Kill(sFileUSR)
        Rename(sNomeFileCUT, sFileUSR)

    End Sub

    ''' <summary>
    ''' Restores the current generator's selected process to factory values in memory: first its Cut
    ''' row and full row, then its Mark row. It shows them on the forms, rewrites the USR file the
    ''' same way and saves the current process. bAggiornamentoInCorso stays True for the whole run.
    ''' </summary>
    Sub RipristinaDatiFactory_Cylevan()
        Dim usProcessoSelezionato As UShort
        Dim sCutID As String
        Dim nIndexProcessoCutUsr As Short
        Dim nIndexProcessoFullUsr As Short
        Dim sArray As CylevanGestioneTabelle.DATI_PROCESSO_C


        Dim nIndexProcessoMark As Short
        Dim bCaricaRecordFileUsr As Boolean
        '
        bCaricaRecordFileUsr = True
        bAggiornamentoInCorso = True
        ' sCutID is captured before the Mid assignments below change the first character of the
        ' in-memory IDs, so the file restore matches on the ID as it was.
        sCutID = tArrayGeneratori_Cylevan(Generali.IndexGeneratoreAttuale - 1).sFunzioneH
        ' *****
        ' RIPRISTINO I PARAMETRI DI TAGLIO PER IL PROCESSO SELEZIONATO E PER L'UTENTE

        nIndexProcessoCutUsr = FindProcessIndexCUT_USR_Cylevan(sCutID)
        nIndexProcessoFullUsr = FindProcessIndexFULL_USR_Cylevan(sCutID)

        ' The same index is used for the FAC and the USR table, which relies on both tables
        ' holding their rows in the same order.
        CloneProcess_Cylevan(tDbCylevanCUT.FAC.sProcessi(nIndexProcessoCutUsr), tDbCylevanCUT.USR.sProcessi(nIndexProcessoCutUsr))
        Mid(tDbCylevanCUT.USR.sProcessi(nIndexProcessoCutUsr).sProcCutID, 1, 1) = "1"

        CloneProcess_Cylevan(tDbCylevanFULL.FAC.sProcessi(nIndexProcessoFullUsr), tDbCylevanFULL.USR.sProcessi(nIndexProcessoFullUsr))
        Mid(tDbCylevanFULL.USR.sProcessi(nIndexProcessoFullUsr).sProcCutID, 1, 1) = "1"
        ' DISPLAY DEL PROCESSO SELEZIONATO
        frmPlasmaCylevan1.ShowParametriPlasma_Cylevan(tDbCylevanCUT.USR.sProcessi(nIndexProcessoCutUsr), bCaricaRecordFileUsr)

        ' *****
        ' RIPRISTINO I PARAMETRI DI MARK PER IL PROCESSO SELEZIONATO E PER L'UTENTE
        usProcessoSelezionato = CType(tArrayGeneratori_Cylevan(Generali.IndexGeneratoreAttuale - 1).sFunzioneH, UShort)
        ' RICERCA INDICE PER PROCESSO MARK
        If LoadProcessParametersMarkFULL_Cylevan(CType(usProcessoSelezionato, Short), sArray, nIndexProcessoMark) Then
            ' The Mark index comes from the full user table and is applied to the full FAC table
            ' as well. The ID text was converted to a number above, so "00042" is searched for as
            ' 42, and text that is not a number raises an error in that conversion.
            CloneProcess_Cylevan(tDbCylevanFULL.FAC.sProcessi(nIndexProcessoMark), tDbCylevanFULL.USR.sProcessi(nIndexProcessoMark))
        End If
        ' DISPLAY DEL PROCESSO SELEZIONATO
        Call frmCylevanMarkSpot1.ShowParametriMarcatura_Cylevan(tDbCylevanFULL.USR.sProcessi(nIndexProcessoMark))

        ' *****
        ' RIPRISTINO FILE USR DAL FILE FAC
        Call RipristinaRecordUsrDaFac(sCutID, szPathFileFAC_Plasma_Cylevan, szPathFileUSR_Plasma_Cylevan)
        ' *****
        ' SALVATAGGIO PROCESSO ATTUALE
        Call SalvaProcessoAttuale_Cylevan()
        ' *****
        bAggiornamentoInCorso = False

    End Sub
    ''' <summary>
    ''' Colors each displayed parameter of the current process by whether its user value differs
    ''' from its factory value: SetForeColorDati gets True for a difference and False otherwise.
    ''' Values are compared as text, ignoring case, so 1.5 and 1.50 count as different. The Cut
    ''' fields use one index in both tDbCylevanCUT.FAC and .USR, so both tables must hold the same
    ''' rows in the same order.
    ''' </summary>
    Sub VerificaSeDatiSonoCambiatiSettaColore_Cylevan()

        Dim usProcessoSelezionato As UShort
        Dim sArrayFAC_Taglio As CylevanGestioneTabelle.DATI_PROCESSO_C
        Dim nIndexProcessoFAC_Taglio As Short
        Dim sArrayFAC_Mark As CylevanGestioneTabelle.DATI_PROCESSO_C
        Dim nIndexProcessoFAC_Mark As Short

        ' The ID text becomes a number here, so "00042" gives 42. Text that is not a number raises
        ' an error.
        usProcessoSelezionato = CType(tArrayGeneratori_Cylevan(Generali.IndexGeneratoreAttuale - 1).sFunzioneH, UShort)

        ' CONFRONTO DATI PROCESSO DI TAGLIO

        Call LoadProcessParametersCutUSR_Cylevan(CType(usProcessoSelezionato, Short), sArrayFAC_Taglio, nIndexProcessoFAC_Taglio)

        ' The Cut text boxes are indexed by IndexGeneratoreAttuale itself, while the generator
        ' slots use IndexGeneratoreAttuale - 1. When the process is not found, the index stays 0
        ' and the first rows of both tables are compared.
        With tDbCylevanCUT
            If .FAC.sProcessi(nIndexProcessoFAC_Taglio).sSpeed <> .USR.sProcessi(nIndexProcessoFAC_Taglio).sSpeed Then
                Call Generali.SetForeColorDati(frmPlasmaCylevan1.txtVelocita(CType(IndexGeneratoreAttuale, Short)), True)
            Else
                Call Generali.SetForeColorDati(frmPlasmaCylevan1.txtVelocita(CType(IndexGeneratoreAttuale, Short)), False)
            End If
            If .FAC.sProcessi(nIndexProcessoFAC_Taglio).sKerf <> .USR.sProcessi(nIndexProcessoFAC_Taglio).sKerf Then
                Call Generali.SetForeColorDati(frmPlasmaCylevan1.txtKerf(CType(IndexGeneratoreAttuale, Short)), True)
            Else
                Call Generali.SetForeColorDati(frmPlasmaCylevan1.txtKerf(CType(IndexGeneratoreAttuale, Short)), False)
            End If
            If .FAC.sProcessi(nIndexProcessoFAC_Taglio).sRitardoSfondamento <> .USR.sProcessi(nIndexProcessoFAC_Taglio).sRitardoSfondamento Then
                Call Generali.SetForeColorDati(frmPlasmaCylevan1.txtTempoSfondamento(CType(IndexGeneratoreAttuale, Short)), True)
            Else
                Call Generali.SetForeColorDati(frmPlasmaCylevan1.txtTempoSfondamento(CType(IndexGeneratoreAttuale, Short)), False)
            End If
            If .FAC.sProcessi(nIndexProcessoFAC_Taglio).sRitInsHCS <> .USR.sProcessi(nIndexProcessoFAC_Taglio).sRitInsHCS Then
                Call Generali.SetForeColorDati(frmPlasmaCylevan1.txtRitardoInserzioneHCS(CType(IndexGeneratoreAttuale, Short)), True)
            Else
                Call Generali.SetForeColorDati(frmPlasmaCylevan1.txtRitardoInserzioneHCS(CType(IndexGeneratoreAttuale, Short)), False)
            End If
            If .FAC.sProcessi(nIndexProcessoFAC_Taglio).sRitMovHCS <> .USR.sProcessi(nIndexProcessoFAC_Taglio).sRitMovHCS Then
                Call Generali.SetForeColorDati(frmPlasmaCylevan1.txtRitardoMovimentoHCS(CType(IndexGeneratoreAttuale, Short)), True)
            Else
                Call Generali.SetForeColorDati(frmPlasmaCylevan1.txtRitardoMovimentoHCS(CType(IndexGeneratoreAttuale, Short)), False)
            End If
            If .FAC.sProcessi(nIndexProcessoFAC_Taglio).sAltezzaTaglio <> .USR.sProcessi(nIndexProcessoFAC_Taglio).sAltezzaTaglio Then
                Call Generali.SetForeColorDati(frmPlasmaCylevan1.txtAltezzaTaglio(CType(IndexGeneratoreAttuale, Short)), True)
            Else
                Call Generali.SetForeColorDati(frmPlasmaCylevan1.txtAltezzaTaglio(CType(IndexGeneratoreAttuale, Short)), False)
            End If
            If .FAC.sProcessi(nIndexProcessoFAC_Taglio).sAltezzaSfondamento <> .USR.sProcessi(nIndexProcessoFAC_Taglio).sAltezzaSfondamento Then
                Call Generali.SetForeColorDati(frmPlasmaCylevan1.txtAltezzaSfondamento(CType(IndexGeneratoreAttuale, Short)), True)
            Else
                Call Generali.SetForeColorDati(frmPlasmaCylevan1.txtAltezzaSfondamento(CType(IndexGeneratoreAttuale, Short)), False)
            End If
            If .FAC.sProcessi(nIndexProcessoFAC_Taglio).sAltezzaTrasferimento <> .USR.sProcessi(nIndexProcessoFAC_Taglio).sAltezzaTrasferimento Then
                Call Generali.SetForeColorDati(frmPlasmaCylevan1.txtAltezzaTrasferimento(CType(IndexGeneratoreAttuale, Short)), True)
            Else
                Call Generali.SetForeColorDati(frmPlasmaCylevan1.txtAltezzaTrasferimento(CType(IndexGeneratoreAttuale, Short)), False)
            End If
            If .FAC.sProcessi(nIndexProcessoFAC_Taglio).sTensArc <> .USR.sProcessi(nIndexProcessoFAC_Taglio).sTensArc Then
                Call Generali.SetForeColorDati(frmPlasmaCylevan1.txtTensioneArco(CType(IndexGeneratoreAttuale, Short)), True)
            Else
                Call Generali.SetForeColorDati(frmPlasmaCylevan1.txtTensioneArco(CType(IndexGeneratoreAttuale, Short)), False)
            End If
            If .FAC.sProcessi(nIndexProcessoFAC_Taglio).sCurrentSet <> .USR.sProcessi(nIndexProcessoFAC_Taglio).sCurrentSet Then
                Call Generali.SetForeColorDati(frmPlasmaCylevan1.txtCorrenteArco(CType(IndexGeneratoreAttuale, Short)), True)
            Else
                Call Generali.SetForeColorDati(frmPlasmaCylevan1.txtCorrenteArco(CType(IndexGeneratoreAttuale, Short)), False)
            End If
            If .FAC.sProcessi(nIndexProcessoFAC_Taglio).sCurrentCorner <> .USR.sProcessi(nIndexProcessoFAC_Taglio).sCurrentCorner Then
                Call Generali.SetForeColorDati(frmPlasmaCylevan1.txtCorrenteSpigolo(CType(IndexGeneratoreAttuale, Short)), True)
            Else
                Call Generali.SetForeColorDati(frmPlasmaCylevan1.txtCorrenteSpigolo(CType(IndexGeneratoreAttuale, Short)), False)
            End If
            If .FAC.sProcessi(nIndexProcessoFAC_Taglio).sPressionePreflow <> .USR.sProcessi(nIndexProcessoFAC_Taglio).sPressionePreflow Then
                Call Generali.SetForeColorDati(frmPlasmaCylevan1.txtPressionePreflow(CType(IndexGeneratoreAttuale, Short)), True)
            Else
                Call Generali.SetForeColorDati(frmPlasmaCylevan1.txtPressionePreflow(CType(IndexGeneratoreAttuale, Short)), False)
            End If
            If .FAC.sProcessi(nIndexProcessoFAC_Taglio).sPressioneCutflow <> .USR.sProcessi(nIndexProcessoFAC_Taglio).sPressioneCutflow Then
                Call Generali.SetForeColorDati(frmPlasmaCylevan1.txtPressioneCutflow(CType(IndexGeneratoreAttuale, Short)), True)
            Else
                Call Generali.SetForeColorDati(frmPlasmaCylevan1.txtPressioneCutflow(CType(IndexGeneratoreAttuale, Short)), False)
            End If
            If .FAC.sProcessi(nIndexProcessoFAC_Taglio).sPressioneSecondaryPreflow <> .USR.sProcessi(nIndexProcessoFAC_Taglio).sPressioneSecondaryPreflow Then
                Call Generali.SetForeColorDati(frmPlasmaCylevan1.txtPressioneSecondaryPreflow(CType(IndexGeneratoreAttuale, Short)), True)
            Else
                Call Generali.SetForeColorDati(frmPlasmaCylevan1.txtPressioneSecondaryPreflow(CType(IndexGeneratoreAttuale, Short)), False)
            End If
            If .FAC.sProcessi(nIndexProcessoFAC_Taglio).sPressioneSecondaryCutflow <> .USR.sProcessi(nIndexProcessoFAC_Taglio).sPressioneSecondaryCutflow Then
                Call Generali.SetForeColorDati(frmPlasmaCylevan1.txtPressioneSecondaryCutflow(CType(IndexGeneratoreAttuale, Short)), True)
            Else
                Call Generali.SetForeColorDati(frmPlasmaCylevan1.txtPressioneSecondaryCutflow(CType(IndexGeneratoreAttuale, Short)), False)
            End If

        End With

        ' CONFRONTO DATI PROCESSO DI MARK
        ' RICERCA INDICE PER PROCESSO MARK
        Call LoadProcessParametersMarkFULL_Cylevan(CType(usProcessoSelezionato, Short), sArrayFAC_Mark, nIndexProcessoFAC_Mark)
        ' sArrayFAC_Mark holds the row copied from the full user table, so each test compares the
        ' factory Mark row with the user Mark row at the same index.
        With tDbCylevanFULL
            If .FAC.sProcessi(nIndexProcessoFAC_Mark).sPressionePreflow <> sArrayFAC_Mark.sPressionePreflow Then
                Call Generali.SetForeColorDati(frmCylevanMarkSpot1.txtPressionePreflowMark, True)
            Else
                Call Generali.SetForeColorDati(frmCylevanMarkSpot1.txtPressionePreflowMark, False)
            End If
            If .FAC.sProcessi(nIndexProcessoFAC_Mark).sPressioneCutflow <> sArrayFAC_Mark.sPressioneCutflow Then
                Call Generali.SetForeColorDati(frmCylevanMarkSpot1.txtPressioneCutflowMark, True)
            Else
                Call Generali.SetForeColorDati(frmCylevanMarkSpot1.txtPressioneCutflowMark, False)
            End If
            If .FAC.sProcessi(nIndexProcessoFAC_Mark).sPressioneSecondaryPreflow <> sArrayFAC_Mark.sPressioneSecondaryPreflow Then
                Call Generali.SetForeColorDati(frmCylevanMarkSpot1.txtPressioneSecondaryPreflowMark, True)
            Else
                Call Generali.SetForeColorDati(frmCylevanMarkSpot1.txtPressioneSecondaryPreflowMark, False)
            End If
            If .FAC.sProcessi(nIndexProcessoFAC_Mark).sPressioneSecondaryCutflow <> sArrayFAC_Mark.sPressioneSecondaryCutflow Then
                Call Generali.SetForeColorDati(frmCylevanMarkSpot1.txtPressioneSecondaryCutflowMark, True)
            Else
                Call Generali.SetForeColorDati(frmCylevanMarkSpot1.txtPressioneSecondaryCutflowMark, False)
            End If
            If .FAC.sProcessi(nIndexProcessoFAC_Mark).sCurrentSet <> sArrayFAC_Mark.sCurrentSet Then
                Call Generali.SetForeColorDati(frmCylevanMarkSpot1.txtCorrenteArcoMark, True)
            Else
                Call Generali.SetForeColorDati(frmCylevanMarkSpot1.txtCorrenteArcoMark, False)
            End If
        End With


    End Sub

End Module

' Loads plasma cutting-chart databases from a factory (FAC) text file and a user (USR) text file,
' derives filtered cut and mark views from them, and moves single processes between those views,
' per-generator settings, an export report and the user file. LeggiFileFacUsr_Thermal parses one
' file into a FULL_DATI_DATA_BASE_T: seventeen header records, then one separator-delimited line
' per process handled by FillProcessParam_Thermal. The LoadDbProcessi routines read the two halves
' of tDbThermalFULL and pack the matching processes into tDbThermalCUT or tDbThermalMARK, which
' the lookup, export and restore routines then read by position. Option Compare Text makes every
' string comparison in the module case-insensitive, including =, Select Case and InStr calls that
' give no compare method.
Option Compare Text

Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6

Module ThermalGestioneTabelle

    ''' <summary>
    ''' Sets the size of the three per-generator arrays: with 4 they run from index 0 to 3, and
    ''' MemProcess_Thermal indexes them with IndexGeneratoreAttuale - 1, so the active generator
    ''' number must be 1 to 4.
    ''' </summary>
    Public Const MAX_GEN_T As Short = 4
    ''' <summary>
    ''' Field separator used by every Split in the module; LeggiFileFacUsr_Thermal fills it once
    ''' from the first line it reads, and it is never cleared, so later files, including
    ''' FillProcessParam_Thermal reads, are split with that first separator.
    ''' </summary>
    Public sSeparatore_T As String
    ''' <summary>
    ''' Complete factory and user databases with processes in file order; source for the cut and
    ''' mark views and for the factory restore, and its process indices match line positions in the
    ''' files.
    ''' </summary>
    Public tDbThermalFULL As DATI_GENERATORE_USR_FAC_THERMAL
    ''' <summary>
    ''' Cut view: only type "C" processes whose units flag matches bInch, packed from index 0, so an
    ''' index here usually differs from the same process's index in tDbThermalFULL.
    ''' </summary>
    Public tDbThermalCUT As DATI_GENERATORE_USR_FAC_THERMAL
    ''' <summary>
    ''' Mark view: only type "M" processes, packed from index 0, with no units filtering.
    ''' </summary>
    Public tDbThermalMARK As DATI_GENERATORE_USR_FAC_THERMAL
    ''' <summary>
    ''' One entry of readable settings per generator, written by MemProcess_Thermal and read by
    ''' RipristinaDatiFactory_Thermal through sFunzioneH.
    ''' </summary>
    Public ArrayGeneratori_Thermal(MAX_GEN_T - 1) As PARAMETRI_GENERATORE_THERMAL
    Public DatiInviati_Thermal(MAX_GEN_T - 1) As PARAMETRI_GENERATORE_THERMAL
    Public tDatiVideo_Thermal(MAX_GEN_T - 1) As DATI_VISUALIZZATI_THERMAL

    ''' <summary>
    ''' Header of one process line, filled from fields 0 to 34 of the split line in declaration
    ''' order; sBFEM is the exception, holding the text looked up from sBestFastCode rather than the
    ''' raw letter. Every value stays a string, so checks such as sUnits = 0 or sMateriale used as
    ''' an index depend on Visual Basic converting the text to a number at run time.
    ''' </summary>
    Public Structure PROCESS_HEADER_T
        Dim sType As String
        Dim sProcCutID As String
        Dim sProcMarkID As String
        Dim sMateriale As String
        Dim sSpessore As String
        Dim sUnits As String
        Dim sInch As String
        Dim sBFEM As String
        Dim MaterialReserved1 As String
        Dim MaterialReserved2 As String
        Dim Electrode As String
        Dim PlasmaGD As String
        Dim Tip As String
        Dim SecGD As String
        Dim ShieldCap As String
        Dim Cartridge As String
        Dim ShieldCup As String
        Dim Retainer As String
        Dim TorchReserved1 As String
        Dim TorchReserved2 As String
        Dim TorchReserved3 As String
        Dim sSpeed As String
        Dim sKerf As String
        Dim CNCReserved1 As String
        Dim CNCReserved2 As String
        ' PRIMA -> 4 PARAMETRI CNC   serve solo per scrivere ma come si chiamino non so
        ' sAltTaglio che si affianca a sTensArc per mostrare;
        ' sAltSfond che si affianca a sTempSfond per mostrare
        Dim sMaxIgnHeight As String
        Dim sRitMove As String
        Dim sAltTaglio As String
        Dim sTensArc As String
        Dim sAltSfond As String
        Dim sRitIns As String

        Dim THCReserved1 As String

        Dim THCReserved2 As String
        Dim sPierceIgnHeight As String
        Dim sTempSfond As String

    End Structure
    ''' <summary>
    ''' Block of 34 strings (ReDim 33 gives indices 0 to 33) filled from line fields 35 to 68; entry
    ''' 20 is read as the current by the export and by MemProcess_Thermal. VBFixedArray does not
    ''' allocate the array inside a .NET structure, so Initialize must run before sData is written.
    ''' </summary>
    Public Structure DataParam6400
        <VBFixedArray(33)> Dim sData() As String
        Public Sub Initialize()
            ReDim sData(33)
        End Sub
    End Structure
    ''' <summary>
    ''' Same size as the 6400 block; receives a copy of that block's values in
    ''' LoadProcessParametersMarkUSR_Thermal.
    ''' </summary>
    Public Structure DataParam6912
        <VBFixedArray(33)> Dim sData() As String
        Public Sub Initialize()
            ReDim sData(33)
        End Sub
    End Structure
    ''' <summary>
    ''' Block of 9 strings (indices 0 to 8) filled from line fields 69 to 77; MemProcess_Thermal
    ''' reads entries 0, 1 and 2 as gas code numbers.
    ''' </summary>
    Public Structure DataParam10496
        <VBFixedArray(8)> Dim sData() As String
        Public Sub Initialize()
            ReDim sData(8)
        End Sub
    End Structure
    ''' <summary>
    ''' Same size as the 10496 block; receives a copy of its values in
    ''' LoadProcessParametersMarkUSR_Thermal.
    ''' </summary>
    Public Structure DataParam11008
        <VBFixedArray(8)> Dim sData() As String
        Public Sub Initialize()
            ReDim sData(8)
        End Sub
    End Structure
    ''' <summary>
    ''' Block of 21 strings (indices 0 to 20) filled from line fields 78 to 98.
    ''' </summary>
    Public Structure DataParam14592
        <VBFixedArray(20)> Dim sData() As String
        Public Sub Initialize()
            ReDim sData(20)
        End Sub
    End Structure
    ''' <summary>
    ''' Block of 21 strings filled from line fields 99 to 119.
    ''' </summary>
    Public Structure DataParam14656
        <VBFixedArray(20)> Dim sData() As String
        Public Sub Initialize()
            ReDim sData(20)
        End Sub
    End Structure
    ''' <summary>
    ''' Block of 21 strings filled from line fields 120 to 140.
    ''' </summary>
    Public Structure DataParam14720
        <VBFixedArray(20)> Dim sData() As String
        Public Sub Initialize()
            ReDim sData(20)
        End Sub
    End Structure
    ''' <summary>
    ''' Block of 21 strings filled from line fields 141 to 161.
    ''' </summary>
    Public Structure DataParam14784
        <VBFixedArray(20)> Dim sData() As String
        Public Sub Initialize()
            ReDim sData(20)
        End Sub
    End Structure
    ''' <summary>
    ''' Block of 21 strings filled from line fields 162 to 182, the last field read from a process
    ''' line.
    ''' </summary>
    Public Structure DataParam14848
        <VBFixedArray(20)> Dim sData() As String
        Public Sub Initialize()
            ReDim sData(20)
        End Sub
    End Structure
    ''' <summary>
    ''' Receives the values of the 14592 block in LoadProcessParametersMarkUSR_Thermal.
    ''' </summary>
    Public Structure DataParam15104
        <VBFixedArray(20)> Dim sData() As String
        Public Sub Initialize()
            ReDim sData(20)
        End Sub
    End Structure
    ''' <summary>
    ''' Receives the values of the 14656 block in LoadProcessParametersMarkUSR_Thermal.
    ''' </summary>
    Public Structure DataParam15168
        <VBFixedArray(20)> Dim sData() As String
        Public Sub Initialize()
            ReDim sData(20)
        End Sub
    End Structure
    ''' <summary>
    ''' Receives the values of the 14720 block in LoadProcessParametersMarkUSR_Thermal.
    ''' </summary>
    Public Structure DataParam15232
        <VBFixedArray(20)> Dim sData() As String
        Public Sub Initialize()
            ReDim sData(20)
        End Sub
    End Structure
    ''' <summary>
    ''' Receives the values of the 14784 block in LoadProcessParametersMarkUSR_Thermal.
    ''' </summary>
    Public Structure DataParam15296
        <VBFixedArray(20)> Dim sData() As String
        Public Sub Initialize()
            ReDim sData(20)
        End Sub
    End Structure
    ''' <summary>
    ''' Receives the values of the 14848 block in LoadProcessParametersMarkUSR_Thermal.
    ''' </summary>
    Public Structure DataParam15360
        <VBFixedArray(20)> Dim sData() As String
        Public Sub Initialize()
            ReDim sData(20)
        End Sub
    End Structure
    ''' <summary>
    ''' One process: its header plus fourteen parameter blocks, seven filled from the file and seven
    ''' that the mark lookup fills from them.
    ''' </summary>
    Public Structure DATI_PROCESSI_ID_T

        Dim sHeader As PROCESS_HEADER_T
        Dim sParam6400 As DataParam6400
        Dim sParam10496 As DataParam10496
        Dim sParam14592 As DataParam14592
        Dim sParam14656 As DataParam14656
        Dim sParam14720 As DataParam14720
        Dim sParam14784 As DataParam14784
        Dim sParam14848 As DataParam14848
        Dim sParam6912 As DataParam6912
        Dim sParam11008 As DataParam11008
        Dim sParam15104 As DataParam15104
        Dim sParam15168 As DataParam15168
        Dim sParam15232 As DataParam15232
        Dim sParam15296 As DataParam15296
        Dim sParam15360 As DataParam15360
        ''' <summary>
        ''' Allocates all fourteen block arrays but leaves the header alone, so a reused slot keeps
        ''' its previous header strings until they are overwritten.
        ''' </summary>
        Public Sub Initialize()
            sParam6400.Initialize()
            sParam10496.Initialize()
            sParam14592.Initialize()
            sParam14656.Initialize()
            sParam14720.Initialize()
            sParam14784.Initialize()
            sParam14848.Initialize()
            sParam6912.Initialize()
            sParam11008.Initialize()
            sParam15104.Initialize()
            sParam15168.Initialize()
            sParam15232.Initialize()
            sParam15296.Initialize()
            sParam15360.Initialize()
        End Sub
    End Structure
    ''' <summary>
    ''' One whole database. The seventeen Object fields hold the string arrays produced by splitting
    ''' the header lines (empty strings after Initialize), and the shown lookups address them by
    ''' position from index 2 upward, e.g. sMaterialCode(2 + material number). nNumeroProcessi
    ''' counts the valid entries at the start of sProcessi.
    ''' </summary>
    Public Structure FULL_DATI_DATA_BASE_T

        Dim sDbName As Object
        Dim sRevision As Object
        Dim sRevisionDate As Object
        Dim sMarking As Object
        Dim sCutting As Object
        Dim sNumeri As Object
        Dim sMaterialCode As Object
        Dim sGasCode As Object
        Dim sUnitsCode As Object
        Dim sTorchCode As Object
        Dim sBestFastCode As Object
        Dim sLeadLengths As Object
        Dim sDPCToTorch As Object
        Dim sHeightControllerChoices As Object
        Dim sParamID As Object
        Dim sCC As Object
        Dim sDataType As Object
        Dim nNumeroProcessi As Object
        Dim sProcessi() As DATI_PROCESSI_ID_T
        ''' <summary>
        ''' Resets the header records and the count, then allocates sProcessi with 801 slots (0 to
        ''' 800) and allocates the blocks of slots 0 to 799; the LoadDbProcessi routines write into
        ''' these slots by position without resizing, so this sets the capacity of the cut and mark
        ''' views.
        ''' </summary>
        Public Sub Initialize()
            Dim i As Integer
            sDbName = ""
            nNumeroProcessi = 0
            sRevision = ""
            sRevisionDate = ""
            sMarking = ""
            sCutting = ""
            sNumeri = ""
            sMaterialCode = ""
            sGasCode = ""
            sUnitsCode = ""
            sTorchCode = ""
            sBestFastCode = ""
            sLeadLengths = ""
            sDPCToTorch = ""
            sHeightControllerChoices = ""
            sParamID = ""
            sCC = ""
            sDataType = ""
            ReDim sProcessi(800)
            For i = 0 To 799
                sProcessi(i).Initialize()
            Next i
        End Sub

    End Structure

    ''' <summary>
    ''' Factory and user halves of one database; Initialize prepares both, so each instance
    ''' preallocates two sets of process slots.
    ''' </summary>
    Public Structure DATI_GENERATORE_USR_FAC_THERMAL
        Dim USR As FULL_DATI_DATA_BASE_T
        Dim FAC As FULL_DATI_DATA_BASE_T
        Public Sub Initialize()
            USR.Initialize()
            FAC.Initialize()
        End Sub
    End Structure

    Public Structure DATI_VISUALIZZATI_THERMAL
        Dim txtVelocita As String
        Dim txtKerf As String
        Dim txtTempoSfondamento As String
        Dim txtRitardoInserzione As String
        Dim txtRitardoMovimento As String
        Dim txtAltezzaTaglio As String
        Dim txtAltezzaTrasferimento As String
        Dim txtAltezzaSfondamento As String
        Dim txtTensioneArco As String
        Dim txtCorrenteArco As String
        Dim txtPressionePreflusso As String
        Dim txtPressioneTaglio As String
        Dim txtPressioneProtezione As String
    End Structure

    ''' <summary>
    ''' Readable settings of one generator as filled by MemProcess_Thermal: names from the material
    ''' and gas header records rather than code numbers, the cut ID in sFunzioneH, and the current
    ''' from entry 20 of the 6400 block.
    ''' </summary>
    Public Structure PARAMETRI_GENERATORE_THERMAL
        Dim bInizializzato As Boolean
        Dim bPresente As Boolean
        Dim sFunzioneH As String
        Dim sMateriale As String
        Dim sSpessore As String
        Dim sGasUsati As String
        Dim sPilotGas As String
        Dim sCutGas As String
        Dim sShieldGas As String
        Dim sShieldGasH2O As String
        Dim sCorrente As String
        Dim sTipoTaglio As String
        Sub Initialize()
        End Sub
    End Structure

    ''' <summary>
    ''' Writes two text reports, CUTCHART-USR and CUTCHART-FAC, into szPathFileExport from the cut
    ''' view, so LoadDbProcessiFacUsr_CUT_Thermal must have filled both halves of tDbThermalCUT
    ''' first. Each report has a revision line and a timestamp, then for each of the five material
    ''' positions a separator line, the material name and one row per cut process of that material.
    ''' </summary>
    Public Sub EsportaProcessi_Thermal()

        Dim nConta As Short
        Dim vRet

        Dim sProc As String

        Dim i As Short
        Dim nProcesso As Short
        Dim nProcessoInt As Short
        Dim sPosName As String
        Dim sFile As String

        Dim sTipoTaglio As String

        Dim sCorrente As String
        Dim sSpessore As String
        Dim sRigaArray As String = ""

        Dim sTestoRiga As String
        Dim tDbEXP As FULL_DATI_DATA_BASE_T
        Dim NameElem1 As String

        Dim sRigaCaratteriUguali As String

        Dim chDB As Object
        Dim chDBtipo As Object

        Dim nFile As Short


        ' Eighty underscores, printed before each material group.
        sRigaCaratteriUguali = New String("_", 80)

        tDbEXP.Initialize()
        ' Creates the export folder one level at a time when it is missing: for C:\A\B, Split
        ' gives C:, A and B, and the loop builds C:\A and then C:\A\B, creating each prefix that
        ' Dir does not find; the drive element alone is never checked.
        If Dir(szPathFileExport, FileAttribute.Directory) = "" Then
            vRet = Split(szPathFileExport, "\")
            NameElem1 = vRet(0)
            For nConta = 0 To UBound(vRet) - 1
                NameElem1 = NameElem1 & "\" & vRet(nConta + 1)
                If Dir(NameElem1, FileAttribute.Directory) = "" Then MkDir(NameElem1)
            Next nConta
        End If


        ' Sources are handled in the order USR then FAC; the code is appended to the file name
        ' with no extension, giving CUTCHART-USR and CUTCHART-FAC.
        chDB = New Object() {"USR", "FAC"}



        For Each chDBtipo In chDB

            sFile = szPathFileExport & "\CUTCHART-" & chDBtipo

            ' FreeFile returns an unused handle number; the Try/Finally closes it even when a
            ' conversion in the loop throws, so the handle is released before the error
            ' propagates.
            nFile = FreeFile()

            FileOpen(nFile, sFile, OpenMode.Output, OpenAccess.Write)
            Try
            ' chDBtipo is an Object, so the comparison is late-bound text comparison; sRigaArray
            ' becomes the seven-character column label, "User" or "Factory", printed on every row.
            Select Case chDBtipo
                Case "FAC"
                    sRigaArray = "Factory"
                    tDbEXP = tDbThermalCUT.FAC

                Case "USR"
                    sRigaArray = "User"
                    tDbEXP = tDbThermalCUT.USR

            End Select
            ' Revision line joins fields 3, 4 and 5 of the revision record with dots, so fields
            ' "2", "1" and "0" print as Rev 2.1.0; the record must have at least six fields or an
            ' index error is raised.
            PrintLine(nFile, "MelviFen - CutChar Rev " & tDbEXP.sRevision(3) & "." & tDbEXP.sRevision(4) & "." & tDbEXP.sRevision(5))
            ' Date and time are formatted with the current culture's long date and long time
            ' patterns.
            PrintLine(nFile, VB6.Format(Now, "Long Date") & " " & VB6.Format(TimeOfDay, "Long Time"))
            PrintLine(nFile, "")
            PrintLine(nFile, "")
            ' Material groups: i runs over sMaterialCode positions 2 to 6, and a process joins a
            ' group when its sMateriale equals i - 2, so sMateriale "1" prints under
            ' sMaterialCode(3); processes with a material number outside 0 to 4 appear in no
            ' group, and each group rescans every process.
            For i = 2 To 6
                sProc = tDbEXP.sMaterialCode(i)
                PrintLine(nFile, sRigaCaratteriUguali)
                PrintLine(nFile, sProc)
                For nProcesso = 0 To tDbEXP.nNumeroProcessi - 1
                    ' The material text is converted to Short here; non-numeric text raises an
                    ' invalid cast that leaves the loop, closes the file in Finally and propagates
                    ' to the caller.
                    nProcessoInt = tDbEXP.sProcessi(nProcesso).sHeader.sMateriale
                    If nProcessoInt = i - 2 Then

                        sPosName = tDbEXP.sProcessi(nProcesso).sHeader.sProcCutID
                        sSpessore = tDbEXP.sProcessi(nProcesso).sHeader.sSpessore
                        ' Current comes from entry 20 of the 6400 block, which
                        ' FillProcessParam_Thermal fills from line field 55.
                        sCorrente = tDbEXP.sProcessi(nProcesso).sParam6400.sData(20)
                        sTipoTaglio = tDbEXP.sProcessi(nProcesso).sHeader.sBFEM

                        ' Each value is right-aligned by prefixing spaces and keeping the
                        ' rightmost characters: ID "123" becomes "  123" in five columns, while
                        ' "123456" becomes "23456", losing its leading character. Columns are ID
                        ' 5, label 7 (exactly the length of "Factory"), thickness 5 plus "mm",
                        ' current 5 plus "amps", then the cut type text unpadded.
                        sTestoRiga = "      H" & Right(New String(" ", 5) & sPosName, 5) & "      " & Right(New String(" ", 7) & sRigaArray, 7) & "      " & Right(New String(" ", 5) & sSpessore, 5) & "mm" & "      " & Right(New String(" ", 5) & sCorrente, 5) & "amps" & "      " & sTipoTaglio
                        PrintLine(nFile, sTestoRiga)
                    End If
                Next nProcesso
            Next i
            Finally
                FileClose(nFile)
            End Try
        Next chDBtipo
        ' Aprire File

        ' Scrivere Riga di Testo
        ' Parametri 
        '       Nome del Tavolo
        '       usr o fac
        '       Materiale nelle 5 posizioni successive
        '       poi spessori, tipo di taglio, corrente


        ' Chiudere File

    End Sub
    ''' <summary>
    ''' Builds the cut view for one source, bFac choosing FAC or USR (it is not changed despite
    ''' ByRef). All seventeen header records are carried over, then processes of type "C" whose
    ''' sUnits matches the unit mode are cloned into consecutive slots in file order. Needs the
    ''' target slots to exist from tDbThermalCUT.Initialize; more matching processes than slots
    ''' raises an index error.
    ''' </summary>
    Public Sub LoadDbProcessiFacUsr_CUT_Thermal(ByRef bFac As Boolean)
        Dim i As Short
        Dim nProc As Short
        '------------------------------------------------------------------------------
        ' Crea Array di Processi di Taglio 
        '------------------------------------------------------------------------------

        If bFac = True Then
            With tDbThermalFULL.FAC
                tDbThermalCUT.FAC.sDbName = .sDbName
                tDbThermalCUT.FAC.sRevision = .sRevision
                tDbThermalCUT.FAC.sRevisionDate = .sRevisionDate
                tDbThermalCUT.FAC.sMarking = .sMarking
                tDbThermalCUT.FAC.sCutting = .sCutting
                tDbThermalCUT.FAC.sNumeri = .sNumeri
                tDbThermalCUT.FAC.sMaterialCode = .sMaterialCode
                tDbThermalCUT.FAC.sGasCode = .sGasCode
                tDbThermalCUT.FAC.sUnitsCode = .sUnitsCode
                tDbThermalCUT.FAC.sTorchCode = .sTorchCode
                tDbThermalCUT.FAC.sBestFastCode = .sBestFastCode
                tDbThermalCUT.FAC.sLeadLengths = .sLeadLengths
                tDbThermalCUT.FAC.sDPCToTorch = .sDPCToTorch
                tDbThermalCUT.FAC.sHeightControllerChoices = .sHeightControllerChoices
                tDbThermalCUT.FAC.sParamID = .sParamID
                tDbThermalCUT.FAC.sCC = .sCC
                tDbThermalCUT.FAC.sDataType = .sDataType
                nProc = 0
                For i = 0 To .nNumeroProcessi - 1
                    ' With Option Compare Text, a type field of "c" also matches.
                    If .sProcessi(i).sHeader.sType = "C" Then
                        ' The two unit tests are mutually exclusive: with bInch True only sUnits
                        ' "0" passes, with bInch False only sUnits "1" passes, so each process is
                        ' cloned at most once and any other units value is dropped.
                        If bInch And .sProcessi(i).sHeader.sUnits = 0 Then
                            ' The slot's blocks are allocated before CloneProcess_Thermal fills
                            ' it, so a slot left over from an earlier, longer load is also
                            ' re-prepared.
                            tDbThermalCUT.FAC.sProcessi(nProc).Initialize()
                            CloneProcess_Thermal(tDbThermalFULL.FAC.sProcessi(i), tDbThermalCUT.FAC.sProcessi(nProc))
                            nProc = nProc + 1
                        End If
                        If Not bInch And .sProcessi(i).sHeader.sUnits = 1 Then
                            tDbThermalCUT.FAC.sProcessi(nProc).Initialize()
                            CloneProcess_Thermal(tDbThermalFULL.FAC.sProcessi(i), tDbThermalCUT.FAC.sProcessi(nProc))
                            nProc = nProc + 1
                        End If
                    End If
                Next i
                ' The count marks the packed length; slots past it may still hold processes from
                ' an earlier load, so every reader must bound its loops by nNumeroProcessi.
                tDbThermalCUT.FAC.nNumeroProcessi = nProc
            End With
        Else
            ' User branch, identical to the factory branch but reading tDbThermalFULL.USR and
            ' writing tDbThermalCUT.USR.
            With tDbThermalFULL.USR
                tDbThermalCUT.USR.sDbName = .sDbName
                tDbThermalCUT.USR.sRevision = .sRevision
                tDbThermalCUT.USR.sRevisionDate = .sRevisionDate
                tDbThermalCUT.USR.sMarking = .sMarking
                tDbThermalCUT.USR.sCutting = .sCutting
                tDbThermalCUT.USR.sNumeri = .sNumeri
                tDbThermalCUT.USR.sMaterialCode = .sMaterialCode
                tDbThermalCUT.USR.sGasCode = .sGasCode
                tDbThermalCUT.USR.sUnitsCode = .sUnitsCode
                tDbThermalCUT.USR.sTorchCode = .sTorchCode
                tDbThermalCUT.USR.sBestFastCode = .sBestFastCode
                tDbThermalCUT.USR.sLeadLengths = .sLeadLengths
                tDbThermalCUT.USR.sDPCToTorch = .sDPCToTorch
                tDbThermalCUT.USR.sHeightControllerChoices = .sHeightControllerChoices
                tDbThermalCUT.USR.sParamID = .sParamID
                tDbThermalCUT.USR.sCC = .sCC
                tDbThermalCUT.USR.sDataType = .sDataType
                nProc = 0
                For i = 0 To .nNumeroProcessi - 1
                    If .sProcessi(i).sHeader.sType = "C" Then
                        If bInch And .sProcessi(i).sHeader.sUnits = 0 Then
                            tDbThermalCUT.USR.sProcessi(nProc).Initialize()
                            CloneProcess_Thermal(tDbThermalFULL.USR.sProcessi(i), tDbThermalCUT.USR.sProcessi(nProc))
                            nProc = nProc + 1
                        End If
                        If Not bInch And .sProcessi(i).sHeader.sUnits = 1 Then
                            tDbThermalCUT.USR.sProcessi(nProc).Initialize()
                            CloneProcess_Thermal(tDbThermalFULL.USR.sProcessi(i), tDbThermalCUT.USR.sProcessi(nProc))
                            nProc = nProc + 1
                        End If
                    End If

                Next i
                tDbThermalCUT.USR.nNumeroProcessi = nProc
            End With
        End If


    End Sub
    ''' <summary>
    ''' Builds the mark view for one source the same way as the cut view, but keeps only type "M"
    ''' processes and applies no units filter, so it holds processes of both unit systems in file
    ''' order.
    ''' </summary>
    Public Sub LoadDbProcessiFacUsr_MARK_Thermal(ByRef bFac As Boolean)
        Dim i As Short
        Dim nProc As Short

        ' bFac True reads the factory half, otherwise the user half; the target must have been
        ' preallocated by tDbThermalMARK.Initialize.
        If bFac = True Then
            With tDbThermalFULL.FAC
                tDbThermalMARK.FAC.sDbName = .sDbName
                tDbThermalMARK.FAC.sRevision = .sRevision
                tDbThermalMARK.FAC.sRevisionDate = .sRevisionDate
                tDbThermalMARK.FAC.sMarking = .sMarking
                tDbThermalMARK.FAC.sCutting = .sCutting
                tDbThermalMARK.FAC.sNumeri = .sNumeri
                tDbThermalMARK.FAC.sMaterialCode = .sMaterialCode
                tDbThermalMARK.FAC.sGasCode = .sGasCode
                tDbThermalMARK.FAC.sUnitsCode = .sUnitsCode
                tDbThermalMARK.FAC.sTorchCode = .sTorchCode
                tDbThermalMARK.FAC.sBestFastCode = .sBestFastCode
                tDbThermalMARK.FAC.sLeadLengths = .sLeadLengths
                tDbThermalMARK.FAC.sDPCToTorch = .sDPCToTorch
                tDbThermalMARK.FAC.sHeightControllerChoices = .sHeightControllerChoices
                tDbThermalMARK.FAC.sParamID = .sParamID
                tDbThermalMARK.FAC.sCC = .sCC
                tDbThermalMARK.FAC.sDataType = .sDataType
                nProc = 0
                For i = 0 To .nNumeroProcessi - 1
                    If .sProcessi(i).sHeader.sType = "M" Then
                        tDbThermalMARK.FAC.sProcessi(nProc).Initialize()
                        CloneProcess_Thermal(tDbThermalFULL.FAC.sProcessi(i), tDbThermalMARK.FAC.sProcessi(nProc))
                        nProc = nProc + 1
                    End If
                Next i
                ' Packed count of mark processes; slots beyond it are not cleared.
                tDbThermalMARK.FAC.nNumeroProcessi = nProc
            End With
        Else
            With tDbThermalFULL.USR
                tDbThermalMARK.USR.sDbName = .sDbName
                tDbThermalMARK.USR.sRevision = .sRevision
                tDbThermalMARK.USR.sRevisionDate = .sRevisionDate
                tDbThermalMARK.USR.sMarking = .sMarking
                tDbThermalMARK.USR.sCutting = .sCutting
                tDbThermalMARK.USR.sNumeri = .sNumeri
                tDbThermalMARK.USR.sMaterialCode = .sMaterialCode
                tDbThermalMARK.USR.sGasCode = .sGasCode
                tDbThermalMARK.USR.sUnitsCode = .sUnitsCode
                tDbThermalMARK.USR.sTorchCode = .sTorchCode
                tDbThermalMARK.USR.sBestFastCode = .sBestFastCode
                tDbThermalMARK.USR.sLeadLengths = .sLeadLengths
                tDbThermalMARK.USR.sDPCToTorch = .sDPCToTorch
                tDbThermalMARK.USR.sHeightControllerChoices = .sHeightControllerChoices
                tDbThermalMARK.USR.sParamID = .sParamID
                tDbThermalMARK.USR.sCC = .sCC
                tDbThermalMARK.USR.sDataType = .sDataType
                nProc = 0
                For i = 0 To .nNumeroProcessi - 1
                    If .sProcessi(i).sHeader.sType = "M" Then
                        tDbThermalMARK.USR.sProcessi(nProc).Initialize()
                        CloneProcess_Thermal(tDbThermalFULL.USR.sProcessi(i), tDbThermalMARK.USR.sProcessi(nProc))
                        nProc = nProc + 1
                    End If

                Next i
                tDbThermalMARK.USR.nNumeroProcessi = nProc
            End With
        End If
        ' Crea Array di Processi di Marcatura 

    End Sub

    ''' <summary>
    ''' Reads the FAC or USR file chosen by bFac into tDbPlasmaGEN: seventeen header lines in a
    ''' fixed order, each split into a string array, then process lines until end of file or a line
    ''' whose first two fields are "EOF". It then checks the record sizes with CheckFileDB_Thermal
    ''' and strips the unit suffix from the thickness of every cut process. Runtime errors jump to
    ''' SUB_ERR, which asks the user how to go on.
    ''' </summary>
    Public Sub LeggiFileFacUsr_Thermal(ByRef tDbPlasmaGEN As FULL_DATI_DATA_BASE_T, ByRef bFac As Boolean)

        Dim n As Object
        Dim sTmp As String
        Dim nPosMUP As Object
        Dim sTxt As String
        Dim nFile As Object
        Dim nIndex As Object
        Dim sNomeFile As String

        On Error GoTo SUB_ERR
        nFile = FreeFile()
        If bFac = True Then
            sNomeFile = szPathFileFAC_Plasma_Thermal
        Else
            sNomeFile = szPathFileUSR_Plasma_Thermal
        End If

        On Error GoTo SUB_ERR
        FileOpen(nFile, sNomeFile, OpenMode.Input)


        ' Count starts at zero so a file with no process lines ends with an empty process list.
        tDbPlasmaGEN.nNumeroProcessi = 0

        'Controlla se il file è un Data Base valido o meno
        sTxt = LineInput(nFile)
        ' Carica il nome del database, la revisione. 
        ' Se il separatore non è ancora stato inizializzato, cerca di capire quale sia il separatore ( in teoria è "," ma per sicurezza usa carattere 2)
        ' Il carattere 1 è sempre lo zero.
        If sSeparatore_T = "" Then sSeparatore_T = Mid(sTxt, 2, 1)
        tDbPlasmaGEN.sDbName = Split(sTxt, sSeparatore_T)

        ' The header lines must appear in exactly this order; RipristinaRecordUsrDaFac copies the
        ' same seventeen lines verbatim from the factory file.
        sTxt = LineInput(nFile)
        tDbPlasmaGEN.sRevision = Split(sTxt, sSeparatore_T)
        sTxt = LineInput(nFile)
        tDbPlasmaGEN.sRevisionDate = Split(sTxt, sSeparatore_T)
        sTxt = LineInput(nFile)


        tDbPlasmaGEN.sMarking = Split(sTxt, sSeparatore_T)
        sTxt = LineInput(nFile)
        tDbPlasmaGEN.sCutting = Split(sTxt, sSeparatore_T)
        sTxt = LineInput(nFile)
        tDbPlasmaGEN.sNumeri = Split(sTxt, sSeparatore_T)
        sTxt = LineInput(nFile)
        tDbPlasmaGEN.sMaterialCode = Split(sTxt, sSeparatore_T)
        sTxt = LineInput(nFile)
        tDbPlasmaGEN.sGasCode = Split(sTxt, sSeparatore_T)
        sTxt = LineInput(nFile)
        tDbPlasmaGEN.sUnitsCode = Split(sTxt, sSeparatore_T)
        sTxt = LineInput(nFile)
        tDbPlasmaGEN.sTorchCode = Split(sTxt, sSeparatore_T)
        sTxt = LineInput(nFile)
        tDbPlasmaGEN.sBestFastCode = Split(sTxt, sSeparatore_T)
        sTxt = LineInput(nFile)
        tDbPlasmaGEN.sLeadLengths = Split(sTxt, sSeparatore_T)
        sTxt = LineInput(nFile)
        tDbPlasmaGEN.sDPCToTorch = Split(sTxt, sSeparatore_T)
        sTxt = LineInput(nFile)
        tDbPlasmaGEN.sHeightControllerChoices = Split(sTxt, sSeparatore_T)
        sTxt = LineInput(nFile)
        tDbPlasmaGEN.sParamID = Split(sTxt, sSeparatore_T)
        sTxt = LineInput(nFile)
        tDbPlasmaGEN.sCC = Split(sTxt, sSeparatore_T)
        sTxt = LineInput(nFile)
        tDbPlasmaGEN.sDataType = Split(sTxt, sSeparatore_T)

        ' Definisce la zona dove memorizzerà i vari processi.

        nIndex = 0
        ' Each pass grows sProcessi by one slot with ReDim Preserve, prepares it and lets
        ' FillProcessParam_Thermal read one line; the terminator line returns False, so nIndex
        ' does not move and that slot is reused or trimmed. Example: three process lines plus the
        ' EOF line fill slots 0 to 2, allocate slot 3 for the terminator, leave nIndex at 3 and
        ' trim back to 0 to 2.
        While Not EOF(nFile)
            ReDim Preserve tDbPlasmaGEN.sProcessi(nIndex)
            tDbPlasmaGEN.sProcessi(nIndex).Initialize()
            If FillProcessParam_Thermal(tDbPlasmaGEN, nFile, tDbPlasmaGEN.sProcessi(nIndex)) Then nIndex += 1
        End While
        tDbPlasmaGEN.nNumeroProcessi = nIndex
        ' Trims the array to the count; with no processes the upper bound is -1, giving an empty
        ' array.
        ReDim Preserve tDbPlasmaGEN.sProcessi(tDbPlasmaGEN.nNumeroProcessi - 1)

        FileClose(nFile)

        ' Controllo se il data base carica se sufficiente a tutto il gestionale.
        CheckFileDB_Thermal(tDbPlasmaGEN, sNomeFile)

        ' Normalises the thickness of cut processes so only the number text is kept: units 0 cuts
        ' at " in" or, failing that, at "ga"; other units cut at "mm". For example "0.25 in"
        ' becomes "0.25", "16ga" becomes "16", "6mm" becomes "6", and "6 mm" keeps a trailing
        ' space as "6 ".
        For n = 0 To tDbPlasmaGEN.nNumeroProcessi - 1
            If tDbPlasmaGEN.sProcessi(n).sHeader.sType = "C" Then
                ' Crea l'induce dalle sezioni Cut/Mark: si riferisce al solo nome.
                If tDbPlasmaGEN.sProcessi(n).sHeader.sUnits = 0 Then
                    ' InStr with text comparison also finds " IN" or " In"; when the suffix is at
                    ' position 1 the result is an empty string.
                    nPosMUP = InStr(1, tDbPlasmaGEN.sProcessi(n).sHeader.sSpessore, " in", CompareMethod.Text)
                    If nPosMUP > 0 Then
                        sTmp = Mid(tDbPlasmaGEN.sProcessi(n).sHeader.sSpessore, 1, nPosMUP - 1)
                    Else
                        nPosMUP = InStr(1, tDbPlasmaGEN.sProcessi(n).sHeader.sSpessore, "ga", CompareMethod.Text)
                        ' When the suffix is absent, InStr returns 0 and the whole text is kept.
                        If nPosMUP = 0 Then nPosMUP = Len(tDbPlasmaGEN.sProcessi(n).sHeader.sSpessore) + 1
                        sTmp = Mid(tDbPlasmaGEN.sProcessi(n).sHeader.sSpessore, 1, nPosMUP - 1)
                    End If
                Else
                    ' Metric branch; when "mm" is absent, the length plus one makes Mid keep the
                    ' whole text.
                    nPosMUP = InStr(1, tDbPlasmaGEN.sProcessi(n).sHeader.sSpessore, "mm", CompareMethod.Text)
                    If nPosMUP = 0 Then nPosMUP = Len(tDbPlasmaGEN.sProcessi(n).sHeader.sSpessore) + 1
                    sTmp = Mid(tDbPlasmaGEN.sProcessi(n).sHeader.sSpessore, 1, nPosMUP - 1)
                End If
                ' Only type "C" processes are rewritten; mark processes keep their thickness text
                ' exactly as read.
                tDbPlasmaGEN.sProcessi(n).sHeader.sSpessore = sTmp
            End If
        Next n
        Exit Sub
' Maps common file errors to messages: 53 file not found, 55 file already open, 62 input past end
' of file, anything else by number. Only the not-found message offers Abort, Retry and Ignore; the
' others show just OK, which falls to Case Else, closes the handle and leaves the sub with
' whatever was read so far.
SUB_ERR:
        Select Case Err.Number
            Case 53
                n = MsgBox("File not Found: " & vbCr & vbLf & sNomeFile, MsgBoxStyle.Exclamation + MsgBoxStyle.AbortRetryIgnore, "MELVIFEN WARNING")
            Case 55
                n = MsgBox("File already Open: " & vbCr & vbLf & sNomeFile, MsgBoxStyle.Exclamation, "MELVIFEN WARNING")
            Case 62
                n = MsgBox("Input past end of file: " & vbCr & vbLf & sNomeFile, MsgBoxStyle.Exclamation, "MELVIFEN WARNING")
            Case Else
                n = MsgBox("File: " & sNomeFile & vbCr & vbLf & "Run Time Error: " & Err.Number, MsgBoxStyle.Exclamation, "MELVIFEN WARNING")
        End Select
        Select Case n
            ' Abort closes the file and the End statement stops the whole application.
            Case MsgBoxResult.Abort
                FileClose(nFile)
                End
            ' Retry re-executes the statement that failed, e.g. FileOpen again after the file has
            ' been put in place.
            Case MsgBoxResult.Retry
                Resume

            ' Ignore continues with the statement after the one that failed, so later reads run on
            ' the partly loaded data.
            Case MsgBoxResult.Ignore
                Resume Next
            Case Else
                FileClose(nFile)
        End Select
    End Sub

    ''' <summary>
    ''' Validates the shape of a loaded database: each of the seventeen header records must have
    ''' split into exactly 184 fields, and every process's fourteen blocks must have 9, 21 or 34
    ''' entries as their type requires. The first mismatch shows one message naming the record and
    ''' both counts and returns False; True is returned only when every check passes. The return
    ''' type is undeclared, so the Boolean is returned as an Object.
    ''' </summary>
    Public Function CheckFileDB_Thermal(ByRef tDbPlasmaGEN As FULL_DATI_DATA_BASE_T, ByRef sFileName As String)

        Dim bCheck As Boolean
        Dim i As Short
        Dim nParams As Short

        bCheck = False
        ' Field count is UBound plus one: a line with 183 separators splits into 184 fields and
        ' passes, while a line of 150 fields reports "Parameters Found: 150".
        nParams = UBound(tDbPlasmaGEN.sBestFastCode) + 1
        If 184 <> nParams Then
            MsgBox("Wrong Parameters Number" & vbCr & vbLf & "File: " & sFileName & vbCr & vbLf & "Record: BestFastCode" & vbCr & vbLf & "Parameters Required: " & 184 & vbCr & vbLf & "Parameters Found: " & nParams, MsgBoxStyle.Exclamation, "MELVIFEN WARNING")
            GoTo There_Error
        End If
        nParams = UBound(tDbPlasmaGEN.sCC) + 1
        If 184 <> nParams Then
            MsgBox("Wrong Parameters Number" & vbCr & vbLf & "File: " & sFileName & vbCr & vbLf & "Record: CC" & vbCr & vbLf & "Parameters Required: " & 184 & vbCr & vbLf & "Parameters Found: " & nParams, MsgBoxStyle.Exclamation, "MELVIFEN WARNING")
            GoTo There_Error
        End If
        nParams = UBound(tDbPlasmaGEN.sCutting) + 1
        If 184 <> nParams Then
            MsgBox("Wrong Parameters Number" & vbCr & vbLf & "File: " & sFileName & vbCr & vbLf & "Record: sCutting" & vbCr & vbLf & "Parameters Required: " & 184 & vbCr & vbLf & "Parameters Found: " & nParams, MsgBoxStyle.Exclamation, "MELVIFEN WARNING")
            GoTo There_Error
        End If
        nParams = UBound(tDbPlasmaGEN.sDataType) + 1
        If 184 <> nParams Then
            MsgBox("Wrong Parameters Number" & vbCr & vbLf & "File: " & sFileName & vbCr & vbLf & "Record: DataType" & vbCr & vbLf & "Parameters Required: " & 184 & vbCr & vbLf & "Parameters Found: " & nParams, MsgBoxStyle.Exclamation, "MELVIFEN WARNING")
            GoTo There_Error
        End If
        nParams = UBound(tDbPlasmaGEN.sDbName) + 1
        If 184 <> nParams Then
            MsgBox("Wrong Parameters Number" & vbCr & vbLf & "File: " & sFileName & vbCr & vbLf & "Record: DbName" & vbCr & vbLf & "Parameters Required: " & 184 & vbCr & vbLf & "Parameters Found: " & nParams, MsgBoxStyle.Exclamation, "MELVIFEN WARNING")
            GoTo There_Error
        End If
        nParams = UBound(tDbPlasmaGEN.sDPCToTorch) + 1
        If 184 <> nParams Then
            MsgBox("Wrong Parameters Number" & vbCr & vbLf & "File: " & sFileName & vbCr & vbLf & "Record: DPCToTorch" & vbCr & vbLf & "Parameters Required: " & 184 & vbCr & vbLf & "Parameters Found: " & nParams, MsgBoxStyle.Exclamation, "MELVIFEN WARNING")
            GoTo There_Error
        End If
        nParams = UBound(tDbPlasmaGEN.sGasCode) + 1
        If 184 <> nParams Then
            MsgBox("Wrong Parameters Number" & vbCr & vbLf & "File: " & sFileName & vbCr & vbLf & "Record: GasCode" & vbCr & vbLf & "Parameters Required: " & 184 & vbCr & vbLf & "Parameters Found: " & nParams, MsgBoxStyle.Exclamation, "MELVIFEN WARNING")
            GoTo There_Error
        End If
        nParams = UBound(tDbPlasmaGEN.sHeightControllerChoices) + 1
        If 184 <> nParams Then
            MsgBox("Wrong Parameters Number" & vbCr & vbLf & "File: " & sFileName & vbCr & vbLf & "Record: HeightControllerChoices" & vbCr & vbLf & "Parameters Required: " & 184 & vbCr & vbLf & "Parameters Found: " & nParams, MsgBoxStyle.Exclamation, "MELVIFEN WARNING")
            GoTo There_Error
        End If
        nParams = UBound(tDbPlasmaGEN.sLeadLengths) + 1
        If 184 <> nParams Then
            MsgBox("Wrong Parameters Number" & vbCr & vbLf & "File: " & sFileName & vbCr & vbLf & "Record: LeadLengths" & vbCr & vbLf & "Parameters Required: " & 184 & vbCr & vbLf & "Parameters Found: " & nParams, MsgBoxStyle.Exclamation, "MELVIFEN WARNING")
            GoTo There_Error
        End If
        nParams = UBound(tDbPlasmaGEN.sMarking) + 1
        If 184 <> nParams Then
            MsgBox("Wrong Parameters Number" & vbCr & vbLf & "File: " & sFileName & vbCr & vbLf & "Record: Marking" & vbCr & vbLf & "Parameters Required: " & 184 & vbCr & vbLf & "Parameters Found: " & nParams, MsgBoxStyle.Exclamation, "MELVIFEN WARNING")
            GoTo There_Error
        End If

        nParams = UBound(tDbPlasmaGEN.sMaterialCode) + 1
        If 184 <> nParams Then
            MsgBox("Wrong Parameters Number" & vbCr & vbLf & "File: " & sFileName & vbCr & vbLf & "Record: MaterialCode" & vbCr & vbLf & "Parameters Required: " & 184 & vbCr & vbLf & "Parameters Found: " & nParams, MsgBoxStyle.Exclamation, "MELVIFEN WARNING")
            GoTo There_Error
        End If
        nParams = UBound(tDbPlasmaGEN.sNumeri) + 1
        If 184 <> nParams Then
            MsgBox("Wrong Parameters Number" & vbCr & vbLf & "File: " & sFileName & vbCr & vbLf & "Record: Numeri" & vbCr & vbLf & "Parameters Required: " & 184 & vbCr & vbLf & "Parameters Found: " & nParams, MsgBoxStyle.Exclamation, "MELVIFEN WARNING")
            GoTo There_Error
        End If
        nParams = UBound(tDbPlasmaGEN.sParamID) + 1
        If 184 <> nParams Then
            MsgBox("Wrong Parameters Number" & vbCr & vbLf & "File: " & sFileName & vbCr & vbLf & "Record: ParamID" & vbCr & vbLf & "Parameters Required: " & 184 & vbCr & vbLf & "Parameters Found: " & nParams, MsgBoxStyle.Exclamation, "MELVIFEN WARNING")
            GoTo There_Error
        End If
        nParams = UBound(tDbPlasmaGEN.sRevision) + 1
        If 184 <> nParams Then
            MsgBox("Wrong Parameters Number" & vbCr & vbLf & "File: " & sFileName & vbCr & vbLf & "Record: Revision" & vbCr & vbLf & "Parameters Required: " & 184 & vbCr & vbLf & "Parameters Found: " & nParams, MsgBoxStyle.Exclamation, "MELVIFEN WARNING")
            GoTo There_Error
        End If
        nParams = UBound(tDbPlasmaGEN.sRevisionDate) + 1
        If 184 <> nParams Then
            MsgBox("Wrong Parameters Number" & vbCr & vbLf & "File: " & sFileName & vbCr & vbLf & "Record: RevisionDate" & vbCr & vbLf & "Parameters Required: " & 184 & vbCr & vbLf & "Parameters Found: " & nParams, MsgBoxStyle.Exclamation, "MELVIFEN WARNING")
            GoTo There_Error
        End If
        nParams = UBound(tDbPlasmaGEN.sTorchCode) + 1
        If 184 <> nParams Then
            MsgBox("Wrong Parameters Number" & vbCr & vbLf & "File: " & sFileName & vbCr & vbLf & "Record: TorchCode" & vbCr & vbLf & "Parameters Required: " & 184 & vbCr & vbLf & "Parameters Found: " & nParams, MsgBoxStyle.Exclamation, "MELVIFEN WARNING")
            GoTo There_Error
        End If

        nParams = UBound(tDbPlasmaGEN.sUnitsCode) + 1
        If 184 <> nParams Then
            MsgBox("Wrong Parameters Number" & vbCr & vbLf & "File: " & sFileName & vbCr & vbLf & "Record: UnitsCode" & vbCr & vbLf & "Parameters Required: " & 184 & vbCr & vbLf & "Parameters Found: " & nParams, MsgBoxStyle.Exclamation, "MELVIFEN WARNING")
            GoTo There_Error
        End If


        ' Block sizes are those set by the ReDim in each block's Initialize: upper bound 8 gives 9
        ' entries, 20 gives 21 and 33 gives 34; UBound on a block whose array was never allocated
        ' raises an error instead of a message.
        For i = 0 To (tDbPlasmaGEN.nNumeroProcessi - 1)

            nParams = UBound(tDbPlasmaGEN.sProcessi(i).sParam10496.sData) + 1

            If nParams <> 9 Then
                MsgBox("Wrong Parameters Number" & vbCr & vbLf & vbCr & vbLf & "File: " & sFileName & vbCr & vbLf & "Parameters 10496" & vbCr & vbLf & "Parameters Required: " & 9 & vbCr & vbLf & "Parameters Found: " & nParams, MsgBoxStyle.Exclamation, "MELVIFEN WARNING")
                GoTo There_Error
            End If
            nParams = UBound(tDbPlasmaGEN.sProcessi(i).sParam11008.sData) + 1
            If nParams <> 9 Then
                MsgBox("Wrong Parameters Number" & vbCr & vbLf & vbCr & vbLf & "File: " & sFileName & vbCr & vbLf & "Parameters 11008" & vbCr & vbLf & "Parameters Required: " & 9 & vbCr & vbLf & "Parameters Found: " & nParams, MsgBoxStyle.Exclamation, "MELVIFEN WARNING")
                GoTo There_Error
            End If

            nParams = UBound(tDbPlasmaGEN.sProcessi(i).sParam14592.sData) + 1
            If nParams <> 21 Then
                MsgBox("Wrong Parameters Number" & vbCr & vbLf & vbCr & vbLf & "File: " & sFileName & vbCr & vbLf & "Parameters 14592" & vbCr & vbLf & "Parameters Required: " & 21 & vbCr & vbLf & "Parameters Found: " & nParams, MsgBoxStyle.Exclamation, "MELVIFEN WARNING")
                GoTo There_Error
            End If
            nParams = UBound(tDbPlasmaGEN.sProcessi(i).sParam14656.sData) + 1
            If nParams <> 21 Then
                MsgBox("Wrong Parameters Number" & vbCr & vbLf & vbCr & vbLf & "File: " & sFileName & vbCr & vbLf & "Parameters 14656" & vbCr & vbLf & "Parameters Required: " & 21 & vbCr & vbLf & "Parameters Found: " & nParams, MsgBoxStyle.Exclamation, "MELVIFEN WARNING")
                GoTo There_Error
            End If
            nParams = UBound(tDbPlasmaGEN.sProcessi(i).sParam14720.sData) + 1
            If nParams <> 21 Then
                MsgBox("Wrong Parameters Number" & vbCr & vbLf & vbCr & vbLf & "File: " & sFileName & vbCr & vbLf & "Parameters 14720" & vbCr & vbLf & "Parameters Required: " & 21 & vbCr & vbLf & "Parameters Found: " & nParams, MsgBoxStyle.Exclamation, "MELVIFEN WARNING")
                GoTo There_Error
            End If
            nParams = UBound(tDbPlasmaGEN.sProcessi(i).sParam14784.sData) + 1
            If nParams <> 21 Then
                MsgBox("Wrong Parameters Number" & vbCr & vbLf & vbCr & vbLf & "File: " & sFileName & vbCr & vbLf & "Parameters 14784" & vbCr & vbLf & "Parameters Required: " & 21 & vbCr & vbLf & "Parameters Found: " & nParams, MsgBoxStyle.Exclamation, "MELVIFEN WARNING")
                GoTo There_Error
            End If
            nParams = UBound(tDbPlasmaGEN.sProcessi(i).sParam14848.sData) + 1
            If nParams <> 21 Then
                MsgBox("Wrong Parameters Number" & vbCr & vbLf & vbCr & vbLf & "File: " & sFileName & vbCr & vbLf & "Parameters 14848" & vbCr & vbLf & "Parameters Required: " & 21 & vbCr & vbLf & "Parameters Found: " & nParams, MsgBoxStyle.Exclamation, "MELVIFEN WARNING")
                GoTo There_Error
            End If
            ' Fine modifica Per Parametri 17/01/2014
            nParams = UBound(tDbPlasmaGEN.sProcessi(i).sParam15104.sData) + 1
            If nParams <> 21 Then
                MsgBox("Wrong Parameters Number" & vbCr & vbLf & vbCr & vbLf & "File: " & sFileName & vbCr & vbLf & "Parameters 15104" & vbCr & vbLf & "Parameters Required: " & 21 & vbCr & vbLf & "Parameters Found: " & nParams, MsgBoxStyle.Exclamation, "MELVIFEN WARNING")
                GoTo There_Error
            End If
            nParams = UBound(tDbPlasmaGEN.sProcessi(i).sParam15168.sData) + 1
            If nParams <> 21 Then
                MsgBox("Wrong Parameters Number" & vbCr & vbLf & vbCr & vbLf & "File: " & sFileName & vbCr & vbLf & "Parameters 15168" & vbCr & vbLf & "Parameters Required: " & 21 & vbCr & vbLf & "Parameters Found: " & nParams, MsgBoxStyle.Exclamation, "MELVIFEN WARNING")
                GoTo There_Error
            End If
            nParams = UBound(tDbPlasmaGEN.sProcessi(i).sParam15232.sData) + 1
            If nParams <> 21 Then
                MsgBox("Wrong Parameters Number" & vbCr & vbLf & vbCr & vbLf & "File: " & sFileName & vbCr & vbLf & "Parameters 15232" & vbCr & vbLf & "Parameters Required: " & 21 & vbCr & vbLf & "Parameters Found: " & nParams, MsgBoxStyle.Exclamation, "MELVIFEN WARNING")
                GoTo There_Error
            End If
            nParams = UBound(tDbPlasmaGEN.sProcessi(i).sParam15296.sData) + 1
            If nParams <> 21 Then
                MsgBox("Wrong Parameters Number" & vbCr & vbLf & vbCr & vbLf & "File: " & sFileName & vbCr & vbLf & "Parameters 15296" & vbCr & vbLf & "Parameters Required: " & 21 & vbCr & vbLf & "Parameters Found: " & nParams, MsgBoxStyle.Exclamation, "MELVIFEN WARNING")
                GoTo There_Error
            End If
            nParams = UBound(tDbPlasmaGEN.sProcessi(i).sParam15360.sData) + 1
            If nParams <> 21 Then
                MsgBox("Wrong Parameters Number" & vbCr & vbLf & vbCr & vbLf & "File: " & sFileName & vbCr & vbLf & "Parameters 15360" & vbCr & vbLf & "Parameters Required: " & 21 & vbCr & vbLf & "Parameters Found: " & nParams, MsgBoxStyle.Exclamation, "MELVIFEN WARNING")
                GoTo There_Error
            End If
            nParams = UBound(tDbPlasmaGEN.sProcessi(i).sParam6400.sData) + 1
            ' Array per CUTCHAR
            If nParams <> 34 Then
                MsgBox("Wrong Parameters Number" & vbCr & vbLf & vbCr & vbLf & "File: " & sFileName & vbCr & vbLf & "Parameters 6400" & vbCr & vbLf & "Parameters Required: " & 34 & vbCr & vbLf & "Parameters Found: " & nParams, MsgBoxStyle.Exclamation, "MELVIFEN WARNING")
                GoTo There_Error
            End If
            nParams = UBound(tDbPlasmaGEN.sProcessi(i).sParam6912.sData) + 1
            ' Array per MARKCHAR
            If nParams <> 34 Then
                MsgBox("Wrong Parameters Number" & vbCr & vbLf & vbCr & vbLf & "File: " & sFileName & vbCr & vbLf & "Parameters 6912" & vbCr & vbLf & "Parameters Required: " & 34 & vbCr & vbLf & "Parameters Found: " & nParams, MsgBoxStyle.Exclamation, "MELVIFEN WARNING")
                GoTo There_Error
            End If

        Next i
        bCheck = True

' Single exit: every GoTo lands here with bCheck still False.
There_Error:
        CheckFileDB_Thermal = bCheck

    End Function

    ''' <summary>
    ''' Reads one line from nFileNum, splits it on sSeparatore_T and fills the header and the seven
    ''' file-side blocks of sArray by position, returning True. The terminator line returns False
    ''' and leaves sArray untouched. A process line needs at least 183 fields (indices 0 to 182); a
    ''' shorter one raises an index error that the caller's SUB_ERR handles. The seven mark-side
    ''' blocks keep only what Initialize allocated.
    ''' </summary>
    Public Function FillProcessParam_Thermal(ByRef tDbPlasmaGEN As FULL_DATI_DATA_BASE_T, ByRef nFileNum As Short, ByRef sArray As DATI_PROCESSI_ID_T) As Boolean
        Dim sTmp As String
        Dim sRecord As Object
        Dim J As Object

        sTmp = LineInput(nFileNum)
        sRecord = Split(sTmp, sSeparatore_T)
        FillProcessParam_Thermal = False

        ' And evaluates both operands, so even the terminator line needs at least two fields; with
        ' Option Compare Text "eof" also ends the list.
        If sRecord(0) = "EOF" And sRecord(1) = "EOF" Then Exit Function
        FillProcessParam_Thermal = True
        With sArray.sHeader
            .sType = sRecord(0)
            .sProcCutID = sRecord(1)
            .sProcMarkID = sRecord(2)
            .sMateriale = sRecord(3)
            .sSpessore = sRecord(4)
            .sUnits = sRecord(5)
            .sInch = sRecord(6)
            ' Field 7 is a letter choosing the cut type text from sBestFastCode: B takes position
            ' 2, F 3, E 4, M 5, R 6, and anything else stores a single space. For example "F"
            ' stores sBestFastCode(3), and because comparison is by text "f" does the same; the
            ' export prints this text directly.
            Select Case sRecord(7)
                Case "B"
                    .sBFEM = tDbPlasmaGEN.sBestFastCode(2)

                Case "F"
                    .sBFEM = tDbPlasmaGEN.sBestFastCode(3)

                Case "E"
                    .sBFEM = tDbPlasmaGEN.sBestFastCode(4)

                Case "M"
                    .sBFEM = tDbPlasmaGEN.sBestFastCode(5)

                Case "R"
                    .sBFEM = tDbPlasmaGEN.sBestFastCode(6)


                Case Else
                    .sBFEM = " "


            End Select


            .MaterialReserved1 = sRecord(8)
            .MaterialReserved2 = sRecord(9)
            .Electrode = sRecord(10)
            .PlasmaGD = sRecord(11)
            .Tip = sRecord(12)
            .SecGD = sRecord(13)
            .ShieldCap = sRecord(14)
            .Cartridge = sRecord(15)
            .ShieldCup = sRecord(16)
            .Retainer = sRecord(17)
            .TorchReserved1 = sRecord(18)
            .TorchReserved2 = sRecord(19)
            .TorchReserved3 = sRecord(20)
            .sSpeed = sRecord(21)
            .sKerf = sRecord(22)

            .CNCReserved1 = sRecord(23)
            .CNCReserved2 = sRecord(24)
            .sMaxIgnHeight = sRecord(25)
            .sRitMove = sRecord(26)
            .sAltTaglio = sRecord(27)
            .sTensArc = sRecord(28)
            .sAltSfond = sRecord(29)
            .sRitIns = sRecord(30)

            .THCReserved1 = sRecord(31)
            .THCReserved2 = sRecord(32)
            .sPierceIgnHeight = sRecord(33)
            .sTempSfond = sRecord(34)

        End With

        ' Fixed field layout: the 6400 block takes fields 35 to 68, the 10496 block 69 to 77, then
        ' the five 21-entry blocks take 78 to 98, 99 to 119, 120 to 140, 141 to 161 and 162 to
        ' 182. Each loop subtracts its start so the block is zero-based; e.g. field 55 lands in
        ' sParam6400.sData(20), the value later shown as the current.
        sArray.sParam6400.Initialize()
        For J = 35 To 35 + 33
            sArray.sParam6400.sData(J - 35) = sRecord(J)
        Next
        sArray.sParam10496.Initialize()
        For J = 69 To 69 + 8
            sArray.sParam10496.sData(J - 69) = sRecord(J)
        Next
        sArray.sParam14592.Initialize()
        For J = 78 To 78 + 20
            sArray.sParam14592.sData(J - 78) = sRecord(J)
        Next
        sArray.sParam14656.Initialize()
        For J = 99 To 99 + 20
            sArray.sParam14656.sData(J - 99) = sRecord(J)
        Next
        sArray.sParam14720.Initialize()
        For J = 120 To 120 + 20
            sArray.sParam14720.sData(J - 120) = sRecord(J)
        Next
        sArray.sParam14784.Initialize()
        For J = 141 To 141 + 20
            sArray.sParam14784.sData(J - 141) = sRecord(J)
        Next
        sArray.sParam14848.Initialize()
        For J = 162 To 162 + 20
            sArray.sParam14848.sData(J - 162) = sRecord(J)
        Next
    End Function

    ''' <summary>
    ''' Searches the user cut view for the first process whose sProcCutID equals nProcess after
    ''' numeric conversion, copies its header and seven file-side blocks into sArray and returns
    ''' True; the mark-side blocks of sArray are not touched. When nothing matches, sArray is
    ''' unchanged, nProcIndex is 0 and the result is False.
    ''' </summary>
    Public Function LoadProcessParametersCutUSR_Thermal(ByRef nProcess As Short, ByRef sArray As DATI_PROCESSI_ID_T, ByRef nProcIndex As Short) As Boolean
        Dim n As Object
        Dim i As Object
        Dim bFound As Boolean

        bFound = False
        nProcIndex = 0

        With tDbThermalCUT.USR

            For n = 0 To .nNumeroProcessi - 1
                If nProcess = .sProcessi(n).sHeader.sProcCutID Then
                    sArray.sHeader = .sProcessi(n).sHeader
                    sArray.sParam6400 = .sProcessi(n).sParam6400
                    sArray.sParam10496 = .sProcessi(n).sParam10496
                    sArray.sParam14592 = .sProcessi(n).sParam14592
                    sArray.sParam14656 = .sProcessi(n).sParam14656
                    sArray.sParam14720 = .sProcessi(n).sParam14720
                    sArray.sParam14784 = .sProcessi(n).sParam14784
                    sArray.sParam14848 = .sProcessi(n).sParam14848
                    ' nProcIndex becomes the cut-view position only when nProcess also appears as
                    ' characters 2 to 6 of an ArrayProcessi_Thermal entry, e.g. an entry whose
                    ' characters 2 to 6 are "00123" matches process 123 after conversion;
                    ' otherwise it stays 0 even though the process was found.
                    For i = 0 To UBound(ArrayProcessi_Thermal) - 1
                        If nProcess = Mid$(ArrayProcessi_Thermal(i), 2, 5) Then
                            nProcIndex = n
                            Exit For
                        End If
                    Next i
                    bFound = True
                    Exit For
                End If
            Next n
        End With
        LoadProcessParametersCutUSR_Thermal = bFound
    End Function

    ''' <summary>
    ''' Searches the user mark view by sProcCutID and, on the first match, copies the header and
    ''' moves the values of each file-side block into its mark-side partner: 6400 to 6912, 10496 to
    ''' 11008, 14592 to 15104, 14656 to 15168, 14720 to 15232, 14784 to 15296 and 14848 to 15360.
    ''' nProcIndex is set to the mark-view position; on no match it stays 0 and the result is False.
    ''' </summary>
    Public Function LoadProcessParametersMarkUSR_Thermal(ByRef nProcess As Short, ByRef sArray As DATI_PROCESSI_ID_T, ByRef nProcIndex As Short) As Boolean
        Dim n As Short
        Dim i As Short
        Dim bFound As Boolean

        bFound = False
        nProcIndex = 0
        With tDbThermalMARK.USR
            For n = 0 To .nNumeroProcessi - 1
                If nProcess = .sProcessi(n).sHeader.sProcCutID Then
                    sArray.sHeader = .sProcessi(n).sHeader
                    ' Each target block is re-allocated before the element loop so its size (34, 9
                    ' or 21) equals the source's and the loop, bounded by the source's UBound,
                    ' stays in range.
                    sArray.sParam6912.Initialize()
                    For i = 0 To UBound(.sProcessi(n).sParam6400.sData)
                        sArray.sParam6912.sData(i) = .sProcessi(n).sParam6400.sData(i)
                    Next i
                    sArray.sParam11008.Initialize()
                    For i = 0 To UBound(.sProcessi(n).sParam10496.sData)
                        sArray.sParam11008.sData(i) = .sProcessi(n).sParam10496.sData(i)
                    Next i
                    sArray.sParam15104.Initialize()
                    For i = 0 To UBound(.sProcessi(n).sParam14592.sData)
                        sArray.sParam15104.sData(i) = .sProcessi(n).sParam14592.sData(i)
                    Next i
                    sArray.sParam15168.Initialize()
                    For i = 0 To UBound(.sProcessi(n).sParam14656.sData)
                        sArray.sParam15168.sData(i) = .sProcessi(n).sParam14656.sData(i)
                    Next i
                    sArray.sParam15232.Initialize()
                    For i = 0 To UBound(.sProcessi(n).sParam14720.sData)
                        sArray.sParam15232.sData(i) = .sProcessi(n).sParam14720.sData(i)
                    Next i
                    sArray.sParam15296.Initialize()
                    For i = 0 To UBound(.sProcessi(n).sParam14784.sData)
                        sArray.sParam15296.sData(i) = .sProcessi(n).sParam14784.sData(i)
                    Next i
                    sArray.sParam15360.Initialize()
                    For i = 0 To UBound(.sProcessi(n).sParam14848.sData)
                        sArray.sParam15360.sData(i) = .sProcessi(n).sParam14848.sData(i)
                    Next i
                    nProcIndex = n
                    bFound = True
                    Exit For
                End If
            Next n
        End With
        LoadProcessParametersMarkUSR_Thermal = bFound
    End Function

    ''' <summary>
    ''' Turns the code numbers of sArray into readable settings for the active generator slot
    ''' IndexGeneratoreAttuale - 1, using the material and gas records of the user cut view. Entries
    ''' 0, 1 and 2 of the 10496 block are taken as cut, pilot and shield gas codes, each looked up
    ''' at 2 + code; e.g. codes "1", "0" and "4" give pilot sGasCode(2), cut sGasCode(3), shield
    ''' sGasCode(6) and sGasUsati sGasCode(3) &amp; "/" &amp; sGasCode(6).
    ''' </summary>
    Public Sub MemProcess_Thermal(ByRef sArray As DATI_PROCESSI_ID_T)
        Dim Gas As String

        With ArrayGeneratori_Thermal(IndexGeneratoreAttuale - 1)

            ' sFunzioneH keeps the cut ID, which RipristinaDatiFactory_Thermal later uses to find
            ' this process again.
            .sFunzioneH = sArray.sHeader.sProcCutID
            ' Material name is taken at 2 + the material number, the same offset the export uses,
            ' so material 0 maps to sMaterialCode(2).
            .sMateriale = tDbThermalCUT.USR.sMaterialCode(2 + sArray.sHeader.sMateriale)
            .sSpessore = sArray.sHeader.sSpessore
            Gas = tDbThermalCUT.USR.sGasCode(2 + sArray.sParam10496.sData(0))
            Gas = Gas & "/" & tDbThermalCUT.USR.sGasCode(2 + sArray.sParam10496.sData(2))
            .sGasUsati = Gas
            .sPilotGas = tDbThermalCUT.USR.sGasCode(2 + sArray.sParam10496.sData(1))
            .sCutGas = tDbThermalCUT.USR.sGasCode(2 + sArray.sParam10496.sData(0))
            .sShieldGas = tDbThermalCUT.USR.sGasCode(2 + sArray.sParam10496.sData(2))
            .sTipoTaglio = sArray.sHeader.sBFEM
            .sCorrente = sArray.sParam6400.sData(20)
        End With
    End Sub


    ''' <summary>
    ''' Rebuilds the user file from both files read line by line in step: the seventeen header lines
    ''' come from the factory file, each process line comes from the user file except position
    ''' nIndexProc, which is the factory line with two characters set to "1", and the single line
    ''' after the processes comes from the user file. The result goes to a temporary file that then
    ''' replaces the user file. nIndexProc is a position in tDbThermalFULL, so both files must hold
    ''' the same process lines in the same order for the factory line to replace the right record.
    ''' </summary>
    Public Sub RipristinaRecordUsrDaFac(ByRef nIndexProc As Short, ByRef sFileFAC As String, ByRef sFileUSR As String)
        Dim nFileFAC As Object
        Dim nFileUSR As Object
        Dim nFileDest As Object
        Dim sRecord As String
        Dim sNewReco As String
        Dim nProc As Short
        Dim szFileDestTEMP As String



        Try
        ' Apre il file FACTORY
        nFileFAC = FreeFile()
        FileOpen(nFileFAC, sFileFAC, OpenMode.Input)
        ' apre il File USER
        nFileUSR = FreeFile()
        FileOpen(nFileUSR, sFileUSR, OpenMode.Input)
        ' Apre il File DEST

        nFileDest = FreeFile()
        ' The temp file sits beside the USR file, as in SalvaProcessoAttuale_Thermal.
        szFileDestTEMP = My.Application.Info.DirectoryPath & "\DbThermaDyne" & "\CUTCHART.TMP"

        ' Clears attributes such as read-only on a leftover temporary file so that opening it for
        ' output can overwrite it.
        If Dir(szFileDestTEMP) <> "" Then SetAttr(szFileDestTEMP, FileAttribute.Normal)

        FileOpen(nFileDest, szFileDestTEMP, OpenMode.Output, OpenAccess.Write)

        ' Header pass: both readers advance together to stay aligned line for line, and the user
        ' header lines are read only to skip them.
        For nProc = 0 To 16
            sNewReco = LineInput(nFileUSR)
            sRecord = LineInput(nFileFAC)
            PrintLine(nFileDest, sRecord)
        Next nProc

        ' The number of process lines is taken from the factory database count, so both files must
        ' contain at least that many process lines.
        For nProc = 0 To tDbThermalFULL.FAC.nNumeroProcessi - 1


            sNewReco = LineInput(nFileUSR)
            sRecord = LineInput(nFileFAC)
            If nProc <> nIndexProc Then

                PrintLine(nFileDest, sNewReco)
            Else


                ' The Mid$ statement overwrites characters in place; when the type field is one
                ' character, the separator one character and the cut ID five characters, positions
                ' 3 and 9 are the first characters of the cut and mark IDs, so "C,01234,05678,..."
                ' becomes "C,11234,15678,...", the same edit RipristinaDatiFactory_Thermal makes
                ' in memory.
                Mid$(sRecord, 3, 1) = "1"
                Mid$(sRecord, 9, 1) = "1"


                PrintLine(nFileDest, sRecord)

            End If
        Next nProc

        ' The line after the processes, normally the EOF terminator, is taken from the user file;
        ' the matching factory line is read only to keep the readers aligned.
        sNewReco = LineInput(nFileUSR)
        sRecord = LineInput(nFileFAC)
        PrintLine(nFileDest, sNewReco)


        FileClose(nFileUSR)
        FileClose(nFileFAC)
        FileClose(nFileDest)
        Catch
            If nFileFAC IsNot Nothing Then FileClose(nFileFAC)
            If nFileUSR IsNot Nothing Then FileClose(nFileUSR)
            If nFileDest IsNot Nothing Then FileClose(nFileDest)
            Throw
        End Try
        ' The user file is replaced only after all three handles are closed; between Kill and
        ' Rename no user file exists on disk.
        Kill(sFileUSR)

        Rename(szFileDestTEMP, sFileUSR)

    End Sub

    ''' <summary>
    ''' Restores the active generator's current process to its factory values in memory, on screen
    ''' and in the user file. The process is found by its cut ID in both the user cut view and the
    ''' full user database, because the filtered view usually gives a different index; the factory
    ''' entry at each index then overwrites the user entry. Both lookups use user indices on factory
    ''' arrays, which holds only while factory and user list the same processes in the same order.
    ''' </summary>
    Public Sub RipristinaDatiFactory_Thermal()
        Dim sFunzioneH As String

        Dim nIndexProc As Short
        Dim nIndexProcFull As Short

        Dim bVarCorrente As Boolean = True


        ' bAggiornamentoInCorso stays True for the whole restore and is reset at the end.
        bAggiornamentoInCorso = True

        ' sFunzioneH holds the cut ID stored by MemProcess_Thermal, so both lookups search by cut
        ' ID.
        sFunzioneH = ArrayGeneratori_Thermal(IndexGeneratoreAttuale - 1).sFunzioneH
        nIndexProc = FindProcessIndexCUT_USR_Thermal(sFunzioneH)
        nIndexProcFull = FindProcessIndexFULL_USR_Thermal(sFunzioneH)

        CloneProcess_Thermal(tDbThermalCUT.FAC.sProcessi(nIndexProc), tDbThermalCUT.USR.sProcessi(nIndexProc))

        With tDbThermalCUT.USR
            ' Sets the first character of both IDs to "1", e.g. "01234" becomes "11234", matching
            ' the edit RipristinaRecordUsrDaFac makes to the line written to file.
            Mid$(.sProcessi(nIndexProc).sHeader.sProcCutID, 1, 1) = "1"
            Mid$(.sProcessi(nIndexProc).sHeader.sProcMarkID, 1, 1) = "1"

        End With

        ' The full database receives the same restore so a later rebuild of the views shows the
        ' factory values.
        CloneProcess_Thermal(tDbThermalFULL.FAC.sProcessi(nIndexProcFull), tDbThermalFULL.USR.sProcessi(nIndexProcFull))

        With tDbThermalFULL.USR
            Mid$(.sProcessi(nIndexProcFull).sHeader.sProcCutID, 1, 1) = "1"
            Mid$(.sProcessi(nIndexProcFull).sHeader.sProcMarkID, 1, 1) = "1"

        End With


        ' The form is refreshed from the restored cut-view entry before the file is rewritten;
        ' bVarCorrente is always True here.
        frmPlasmaThermal1.ShowParametriPlasma_Thermal(tDbThermalCUT.USR.sProcessi(nIndexProc), bVarCorrente)

        ' The file rewrite takes the full-database index, because process lines in the file are in
        ' full-database order, not cut-view order.
        RipristinaRecordUsrDaFac(nIndexProcFull, szPathFileFAC_Plasma_Thermal, szPathFileUSR_Plasma_Thermal)

        SalvaProcessoAttuale_Thermal()

        ' Fine della ripristin

        bAggiornamentoInCorso = False


    End Sub

    Public Sub VerificaSeDatiSonoCambiatiSettaColore_Thermal()
        Dim ArrayProcessoCorrente As DATI_PROCESSI_ID_T
        Dim nColor As UShort
        Dim nProcessoAttualeCambiato As Short
        Dim nProcessoAttualeID As Short
        Dim bModificato As Boolean
        Dim ripristino As System.Windows.Forms.TextBox

        Dim bEsistePilota As Boolean
        Dim bEsisteManualeCalibro As Boolean
        Dim bEsisteManualeTester As Boolean
        Dim bEsisteComp30 As Boolean
        Dim bEsisteDerivazione1 As Boolean
        Dim bEsisteDerivazione2 As Boolean
        Dim bEsisteDerivazione3 As Boolean
        Dim bEsistecurvatura As Boolean
        Dim bEsisteRimbalzo As Boolean
        Dim bEsisteVelocita As Boolean
        Dim bEsisteKerf As Boolean
        Dim bEsisteSfondamento As Boolean
        Dim bEsisteRitardo As Boolean
        Dim bEsisteAltezza As Boolean
        Dim bEsisteTensione As Boolean
        Dim bEsisteCorrente As Boolean
        Dim bEsistePressione As Boolean


    End Sub

End Module

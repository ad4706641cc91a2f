' Loads cut-process records from a factory (FAC) and a user (USR) text table into module-level
' arrays. It fills the cascading material, current, gas, thickness and cut-type combo boxes of
' frmPlasmaHyperXPR1 from them, shows the selected process in the form's text boxes and writes
' edited values back. Each record is one text line whose columns map by fixed position onto
' DATI_PROCESSO_XPR, and the cut ID in column 0 is the key for lookups and for replacing a line on
' save. Per-generator state lives in ArrayGeneratori_HyperXPR (choices) and
' ArrayDatiGeneratori_HyperXPR (the selected record), indexed by IndexGeneratoreAttuale - 1 or by
' the selected tab index. The combo updates filter the USR table by the text already selected in
' earlier combos, so each reads the choices made before it in the order material, current, gas,
' thickness, cut type.
Option Compare Text

Imports Microsoft.VisualBasic.Compatibility.VB6

Module HyperGestioneTabelleXPR
    'Definizioni TypeDef per gestione Database
    Public Const MAX_GEN_X As Short = 2
    ''' <summary>
    ''' Per-generator selection: the chosen torch type, material, current, gas, thickness and cut
    ''' type, the option lists for the combos, and the selected cut ID (sFunzioneH) and column-5
    ''' process ID (sFunzXPR) taken from the matching USR line.
    ''' </summary>
    Public ArrayGeneratori_HyperXPR(MAX_GEN_X - 1) As PARAMETRI_GENERATORE_XPR
    ''' <summary>
    ''' Per-generator copy of the full selected record, filled by RiempiArrayDati_HyperXPR, shown by
    ''' VisualizzaArrayDatiUSR_Plasma_HyperXPR and updated from the text boxes by
    ''' SalvaProcessoAttuale_HyperXPR before the line is saved.
    ''' </summary>
    Public ArrayDatiGeneratori_HyperXPR(MAX_GEN_X - 1) As DATI_PROCESSO_XPR
    Public sArrayProcessoCUT As DATI_PROCESSO_XPR
    ''' <summary>
    ''' Column separator for the table files. It is detected from the first line read while still
    ''' empty and then kept for every later read, so the FAC and USR files must share it. Several
    ''' routines below split on a literal comma instead of this value.
    ''' </summary>
    Public sSeparatore_X As String
    ''' <summary>
    ''' Four table sets, each with a USR and a FAC part; only tDbHyperXPR_FULL is read or written by
    ''' the routines in this module.
    ''' </summary>
    Public tDbHyperXPR_FULL, tDbHyperXPR_CUT, tDbHyperXPR_MARK, tDbHyperXPR_UNDERWATER As DATI_GENERATORE_USR_FAC_XPR


#Region "INIT Variables PARAMETRI_GENERATORE"
    ''' <summary>
    ''' Generator state kept between calls: the sArray members hold the values offered in the
    ''' combos, and the single-value members hold the current choice, which is matched against combo
    ''' items as text.
    ''' </summary>
    Public Structure PARAMETRI_GENERATORE_XPR
        Dim bPresente As String
        Dim bInizializzato As String
        Dim sTipoTorcia As String
        Dim sMateriale As String
        Dim sCorrente As String
        Dim sTipoGas As String
        Dim sSpessore As String
        Dim sCutType As String
        Dim sArrayMateriali() As String
        Dim sArrayCorrenti() As String
        Dim sArrayTipiDiGas() As String
        Dim sArraySpessori() As String
        Dim sArrayCutType() As String
        Dim sFunzioneH As String
        Dim sFunzXPR As String
        Sub Initialize()
        End Sub
    End Structure

    ''' <summary>
    ''' One loaded table. Every loop here uses nNumeroProcessi as the record count, not the array
    ''' bound, so the two must stay consistent when records are added or removed.
    ''' </summary>
    Public Structure FULL_DATI_DATABASE_XPR
        Dim nNumeroProcessi As Object
        Dim sProcessi() As DATI_PROCESSO_XPR ' Dichiara una matrice di strutture


        ''' <summary>
        ''' Preallocates 2001 empty records; LeggiFileFacUsr_HyperXPR later resizes the array to
        ''' exactly the number of lines read.
        ''' </summary>
        Sub Initialize()
            nNumeroProcessi = 0
            ReDim sProcessi(2000)
        End Sub

    End Structure

    ''' <summary>
    ''' Pairs the factory table (FAC) with the table that SalvaProcessoAttuale_HyperXPR rewrites
    ''' (USR); Initialize prepares both.
    ''' </summary>
    Public Structure DATI_GENERATORE_USR_FAC_XPR
        Dim USR As FULL_DATI_DATABASE_XPR
        Dim FAC As FULL_DATI_DATABASE_XPR
        Sub Initialize()
            FAC.Initialize()
            USR.Initialize()
        End Sub
    End Structure

    ''' <summary>
    ''' One record split into four groups. All values are strings exactly as read from the file;
    ''' number formatting is converted only when shown (AggiornaPunto) or stored and saved
    ''' (MettiPunto).
    ''' </summary>
    Public Structure DATI_PROCESSO_XPR
        Dim sDatiGeneratore As DATI_GENERATORE_XPR
        Dim sDatiConsumabili As DATI_CONSUMABILI_XPR
        Dim sDatiDORDANOR As DATI_DORDANOR_XPR
        Dim sDatiUnused As DATI_UNUSED_XPR
        Sub Initialize()
        End Sub
    End Structure

    Public Structure DATI_CONSUMABILI_XPR
        Dim sTorch As String
        Dim sWaterTube As String
        Dim sElectrode As String
        Dim sSwirlRing As String
        Dim sNozzle As String
        Dim sNozRetCap As String
        Dim sShield As String
        Dim sShldRetCap As String
    End Structure

    ''' <summary>
    ''' sProcCutID holds column 0 of the line, the key used by ScriviRecordFileUSR_HyperXPR,
    ''' FindXPRprocessID and FindAndLoadProcessFacUsrDaFunzioneH_HyperXPR. The two delays come from
    ''' the last columns of the line, whose positions depend on the field count.
    ''' </summary>
    Public Structure DATI_DORDANOR_XPR
        Dim sProcCutID As String
        Dim sRitInsHCS As String
        Dim sRitMovHCS As String
    End Structure

    ''' <summary>
    ''' Filled from columns 1 to 37 in declaration order. SalvaProcessoAttuale_HyperXPR edits
    ''' columns 14 and 28 to 35 of the raw line directly, so those positions must stay aligned with
    ''' these members.
    ''' </summary>
    Public Structure DATI_GENERATORE_XPR
        Dim sRevisionNum As String
        Dim sRecordID As String
        Dim sTorchType As String
        Dim sCutType As String
        Dim sXPRProcessID As String
        Dim sXPRProcessDescription As String
        Dim sXPRProcessFeatures As String
        Dim sUNITS As String
        Dim sMaterialType As String
        Dim sThickNessDecimal As String
        Dim sThickNessNominal As String
        Dim sThickNessDisplay As String
        Dim sMinRequiredConsole As String
        Dim sNominalCurrent As String
        Dim sPlasmaGAS As String
        Dim sShieldGAS As String
        Dim sShieldPiercePressureDef As String
        Dim sPlasmaCutflowDef As String
        Dim sShieldCutflowDef As String
        Dim sMixedGAS1Def As String
        Dim sMixedGAS2Def As String
        Dim sMixedGAS3Def As String
        Dim sPlasmaFlowRate As String
        Dim sShieldFlowRate As String
        Dim sPlasmaMixedGas1_H2_FR As String
        Dim sPlasmaMixedGas2_Ar_FR As String
        Dim sPlasmaMixedGas3_N2_FR As String
        Dim sSpeed As String
        Dim sKerfWidth As String
        Dim sXferHt As String
        Dim sPierceHt As String
        Dim sCutHt As String
        Dim sArcVolt As String
        Dim sPierceType As String
        Dim sPierceDelay As String
        Dim sMinimumPrePierceOnTime As String
        Dim sSpecificMaterialType As String

    End Structure

    Public Structure DATI_UNUSED_XPR
        Dim sArMarkingXprProcessID As String
        Dim sN2MarkingXprProcessID As String
        Dim sArMarkingWidth As String
        Dim sN2MarkingWidth As String
        Dim sTrueBevel As String
        Dim sTrueHoleProcessID As String
        Dim sTrueHoleDiameter As String
        Dim sTH_TT_CutHeight As String
        Dim sTH_TT_PierceHeight As String
        Dim sTH_TT_TransferHeight As String
        Dim sTH_TT_PierceTime As String
        Dim sTH_LevelA_KerfWidth As String
        Dim sTH_2SigmaClearance As String
        Dim sTH_CircleKerfWidth As String
        Dim sTH_CutOffTimeh As String
        Dim sTH_LeadinRad As String
        Dim sTH_AngleSegment1 As String
        Dim sTH_Speed1C3 As String
        Dim sTH_Speed1C2 As String
        Dim sTH_Speed1C1 As String
        Dim sTH_Speed1C0 As String
        Dim sTH_AngleSegment2 As String
        Dim sTH_Speed2C3 As String
        Dim sTH_Speed2C2 As String
        Dim sTH_Speed2C1 As String
        Dim sTH_Speed2C0 As String
        Dim sTH_AngleSegment3 As String
        Dim sTH_Speed3C3 As String
        Dim sTH_Speed3C2 As String
        Dim sTH_Speed3C1 As String
        Dim sTH_Speed3C0 As String
        Dim sTH_AngleSegment4 As String
        Dim sTH_Speed4C3 As String
        Dim sTH_Speed4C2 As String
        Dim sTH_Speed4C1 As String
        Dim sTH_Speed4C0 As String
        Dim sTH_AngleSegment5 As String
        Dim sTH_Speed5C3 As String
        Dim sTH_Speed5C2 As String
        Dim sTH_Speed5C1 As String
        Dim sTH_Speed5C0 As String
        Dim sTH_AngleSegment6 As String
        Dim sTH_Speed6C3 As String
        Dim sTH_Speed6C2 As String
        Dim sTH_Speed6C1 As String
        Dim sTH_Speed6C0 As String
        Dim sTH_AngleSegment7 As String
        Dim sTH_Speed7C3 As String
        Dim sTH_Speed7C2 As String
        Dim sTH_Speed761 As String
        Dim sTH_Speed7C0 As String
        Dim sArgonAssistPierce As String
        ''' <summary>
        ''' Receives column 98 only on lines with at least 101 fields; on shorter lines it is set to
        ''' an empty string.
        ''' </summary>
        Dim sUpdated As String
    End Structure

#End Region

#Region "Sub ESPORTAZIONE DATI XPR"
    ''' <summary>
    ''' For each cut-chart file (FAC, then USR) found in a subfolder beside the executable, writes
    ''' an export file to Generali.szPathFileExport, named from the first generator's torch type
    ''' with the table kind as extension. The export folder path is created first when it does not
    ''' exist. One header call to EsportaUnProcesso_HyperXPR with True comes first, followed by one
    ''' call per material entry, each followed by a blank line.
    ''' </summary>
    Public Sub EsportaProcessi_HyperXPR()

        Dim nIndex, nIndexX As Short
        Dim nColIndexOrigine, nColIndexXdest, nRowIndexOrigine, nRowIndexXdest, nColIndexH, nRowIndexH As Short
        Dim szNomeFileExportATV, sEsportSTR, sPathX, sDatoDaScrivere As String, i As Short
        Dim nFileNum As Short
        Dim sPlasmaProcTable(0), sGasTable(0), sCorrentiTable(0), sSpessoriTable(0), sArrayCutType(0) As String
        Dim sPath As String, sArray
        Dim sTipo As Object
        Dim sRecord, sAziona As String
        Dim sContents As String
        Dim nValues As Object
        Dim tNomeFile As String


        'POINTER nomi Configurazione file TABELLE x primo generatore
        If Dir(Generali.szPathFileExport, FileAttribute.Directory) = "" Then
            ' Example: a path C:\A\B splits into C:, A and B. The loop then tests C:\A and C:\A\B
            ' in turn and creates each one that is missing, building the path one level at a time
            ' from the drive.
            sArray = Split(Generali.szPathFileExport, "\")
            sDatoDaScrivere = sArray(0)
            For i = 0 To UBound(sArray) - 1 'escludo drive
                sDatoDaScrivere = sDatoDaScrivere & "\" & sArray(i + 1)
                If Dir(sDatoDaScrivere, FileAttribute.Directory) = "" Then
                    Call MkDir(sDatoDaScrivere)
                End If
            Next
        End If

        ' Table kinds to export, in order; each value is both the extension of the source file and
        ' the extension of the export file.
        nValues = {"FAC", "USR"}

        For Each sTipo In nValues

            sPath = My.Application.Info.DirectoryPath & "\DbHyperThermXPR\XPR_CUTCHART." & sTipo

            ' A missing source file skips that kind silently, and no export file is created for
            ' it.
            If Dir(sPath, FileAttribute.Normal) <> "" Then

                'Carico le tabelle se esistenti
                Call RiempiArrayMaterialiDisponibili_HyperXPR(sPath, sPlasmaProcTable)
                ' These fill routines do not read the path they are given. Materials and cut types
                ' are fixed lists and the others are built from tDbHyperXPR_FULL.FAC, so that
                ' table must already be loaded and hold at least one record.
                Call RiempiArrayCorrentiDisponibili_HyperXPR(sPath, sGasTable)
                Call RiempiArrayTipiDiGasDisponibili_HyperXPR(sPath, sCorrentiTable)
                Call RiempiArraySpessoriDisponibili_HyperXPR(sPath, sSpessoriTable)
                Call RiempiArrayCutTypeDisponibili_HyperXPR(sPath, sArrayCutType)


                ' The name always uses generator slot 0's torch type, whichever generator is
                ' current, and is rebuilt for each kind.
                tNomeFile = Generali.szPathFileExport & "\HYPERTHERM" & "-" & ArrayGeneratori_HyperXPR(0).sTipoTorcia & "." & sTipo

                ' OpenMode.Output creates the file or empties an existing one; the Finally block
                ' releases the handle even when an export call throws.
                nFileNum = FreeFile()
                FileOpen(nFileNum, tNomeFile, OpenMode.Output, OpenAccess.Write)
                Try
                Call EsportaUnProcesso_HyperXPR(True, sPlasmaProcTable(0), sGasTable(0), sCorrentiTable(0), sSpessoriTable(0), nFileNum, sPath)


                ' One call per entry of the materials list, three fixed entries, each followed by
                ' an empty line that separates the blocks in the export file.
                For nIndex = 0 To UBound(sPlasmaProcTable)
                    Call EsportaUnProcesso_HyperXPR(False, sPlasmaProcTable(nIndex), sSpessoriTable(nColIndexOrigine), sCorrentiTable(nRowIndexOrigine), sGasTable(nColIndexXdest), nFileNum, sPath)
                    PrintLine(nFileNum, "")
                Next

                Finally
                FileClose(nFileNum)
                End Try

            End If

        Next

    End Sub
#End Region

    ''' <summary>
    ''' Reads every line of the FAC or USR file, chosen by bFac, into tDbPlasmaGEN: one record per
    ''' line, no header skipped, with nNumeroProcessi set to the line count. Errors anywhere in the
    ''' read go to the handler at the end, including those raised inside the fill routines it calls.
    ''' An empty file fails on the first LineInput, which leaves nNumeroProcessi at 0.
    ''' </summary>
    Public Sub LeggiFileFacUsr_HyperXPR(ByRef tDbPlasmaGEN As FULL_DATI_DATABASE_XPR, ByRef bFac As Boolean)

        Dim szSeparator As String
        Dim x As Object, a As String
        Dim ReturnBuffer As String, szLine As String
        Dim BACK_SLASH As String
        Dim i As Object
        Dim RecordIndex As Object
        Dim nFileNum As Object
        Dim sPath As String
        Dim response As Short
        Dim nNumeroAree As Short
        Dim sCampi As Object
        Dim ConsumabiliProcess(7) As String
        Dim ArrayProcesso As DATI_PROCESSO_XPR

        'apertura file parametri base per prelevare i seguenti items :


        On Error GoTo L_Errori_File_OpenXPR

        ' The handle number is taken before the path is chosen; FreeFile only reports a free
        ' number, which becomes reserved when FileOpen succeeds.
        nFileNum = FreeFile

        If bFac Then
            sPath = HyperGeneraliXPR.szPathFileFAC_PlasmaXPR
        Else
            sPath = HyperGeneraliXPR.szPathFileUSR_PlasmaXPR
        End If

        On Error GoTo L_Errori_File_OpenXPR

        FileOpen(nFileNum, sPath, OpenMode.Input)

        tDbPlasmaGEN.nNumeroProcessi = 0

        ' The first line is read before the loop so the separator can be detected from it; the
        ' loop then stores this same line as record 0.
        ReturnBuffer = LineInput(nFileNum)

        ' Detection runs only while the separator is still empty, and the first ';' or ',' from
        ' the left wins: for a line beginning 101,A;B the separator becomes ','. A line with
        ' neither leaves it empty, and Split with an empty delimiter then returns the whole line
        ' as one field.
        If sSeparatore_X = "" Then
            For x = 1 To Len(ReturnBuffer)
                a = Mid(ReturnBuffer, x, 1)
                If a = ";" Or a = "," Then
                    sSeparatore_X = a
                    Exit For
                End If
            Next
        End If

        RecordIndex = 0

        Do

            ' FillConsumabili_HyperXPR reads indexes 39 to 46 of this split, so a line with fewer
            ' than 47 fields raises an index error that ends up in the handler.
            sCampi = Split(ReturnBuffer, sSeparatore_X)
            Call FillConsumabili_HyperXPR(sCampi, ConsumabiliProcess)
            ' Grows the array by one slot per line while keeping earlier records; the first pass
            ' shrinks the 2001 slots set by Initialize down to one.
            ReDim Preserve tDbPlasmaGEN.sProcessi(RecordIndex)
            ' The record is filled in place through the ByRef array slot, so nothing has to be
            ' copied back afterwards.
            Call FillProcessoParam_HyperXPR(ReturnBuffer, tDbPlasmaGEN, ConsumabiliProcess, nFileNum, tDbPlasmaGEN.sProcessi(RecordIndex))

            'succ
            RecordIndex = RecordIndex + 1
            ' EOF is tested after the current line is stored, so the last line is kept and nothing
            ' is read past the end.
            If EOF(nFileNum) = False Then
                ReturnBuffer = LineInput(nFileNum)
            Else
                Exit Do
            End If

        Loop


        ' Example: a three-line file leaves RecordIndex at 3, so nNumeroProcessi is 3 and the
        ' array ends at index 2.
        tDbPlasmaGEN.nNumeroProcessi = RecordIndex
        ReDim Preserve tDbPlasmaGEN.sProcessi(tDbPlasmaGEN.nNumeroProcessi - 1)

        FileClose(nFileNum)

        ' Keeps the normal path from falling into the handler below.
        Exit Sub

        '-------------------------------------------------------------------------------------------------------------------------------------------------
L_Errori_File_OpenXPR:
        '-------------------------------------------------------------------------------------------------------------------------------------------------
        Select Case Err.Number
            ' Only file-not-found offers Abort, Retry and Ignore. The other messages have a single
            ' OK button, so the sub closes the file and returns. nNumeroProcessi keeps the
            ' 0 set above when the error came before the loop ended.
            Case 53
                response = MsgBox("File not Found: " & vbCrLf & sPath, MsgBoxStyle.Exclamation + MsgBoxStyle.AbortRetryIgnore, "XPR WARNING")
            Case 55
                response = MsgBox("File already Open: " & vbCrLf & sPath, MsgBoxStyle.Exclamation, "XPR WARNING")
            Case 62
                response = MsgBox("Input past end of file: " & vbCrLf & sPath, MsgBoxStyle.Exclamation, "XPR WARNING")
            Case Else
                response = MsgBox("File: " & sPath & vbCrLf & "Run Time Error: " & Err.Number, MsgBoxStyle.Exclamation, "XPR WARNING")
        End Select
        ' Retry runs the failing statement again, for example the FileOpen after the file has been
        ' put back. Ignore continues with the next statement, which can leave the current record
        ' partly filled. Abort closes the file and stops the whole application with End.
        Select Case response

            Case MsgBoxResult.Abort

                FileClose(nFileNum)
                End

            Case MsgBoxResult.Retry

                Resume

            Case MsgBoxResult.Ignore

                Resume Next

            Case Else

                FileClose(nFileNum)

        End Select

    End Sub

    ''' <summary>
    ''' Copies the eight fields at split indexes 39 to 46 into sConsumabili(0 to 7) by position. The
    ''' source must have at least 47 entries and the destination at least 8, otherwise an index
    ''' error is raised.
    ''' </summary>
    Public Sub FillConsumabili_HyperXPR(ByRef sReturnBuffer() As String, ByRef sConsumabili() As String)

        sConsumabili(0) = sReturnBuffer(39) 'Consumabili
        sConsumabili(1) = sReturnBuffer(40) 'Consumabili
        sConsumabili(2) = sReturnBuffer(41) 'Consumabili
        sConsumabili(3) = sReturnBuffer(42) 'Consumabili
        sConsumabili(4) = sReturnBuffer(43) 'Consumabili
        sConsumabili(5) = sReturnBuffer(44) 'Consumabili
        sConsumabili(6) = sReturnBuffer(45) 'Consumabili
        sConsumabili(7) = sReturnBuffer(46) 'Consumabili

    End Sub

    ''' <summary>
    ''' Splits the line again with sSeparatore_X and writes every column into sArrayProcesso by
    ''' fixed index. It returns True whenever it finishes; a short line does not yield False but
    ''' raises an out-of-range error at the first missing index.
    ''' </summary>
    Public Function FillProcessoParam_HyperXPR(ByRef sReturnBuffer As String, ByRef tDbPlasmaGEN As FULL_DATI_DATABASE_XPR, ByRef sConsumabili() As String, ByRef nFileNum As Short, ByRef sArrayProcesso As DATI_PROCESSO_XPR) As Boolean

        Dim x As Object
        Dim RetOper As Boolean

        ' Fields are taken by fixed position after splitting on the separator found when the first
        ' file was opened. Column 0 is the process cut ID, 1 to 37 the generator data, 38 to 45
        ' the consumables and 46 to 97 the DATI_UNUSED_XPR block. After those come the optional
        ' column 98 and the two DORDANOR delays.
        x = Split(sReturnBuffer, sSeparatore_X)

        RetOper = True

        With sArrayProcesso.sDatiGeneratore
            .sRevisionNum = x(1)
            .sRecordID = x(2)
            .sTorchType = x(3)
            .sCutType = x(4)
            .sXPRProcessID = x(5)
            .sXPRProcessDescription = x(6)
            .sXPRProcessFeatures = x(7)
            .sUNITS = x(8)
            .sMaterialType = x(9)
            .sThickNessDecimal = x(10)
            .sThickNessNominal = x(11)
            .sThickNessDisplay = x(12)
            .sMinRequiredConsole = x(13)
            .sNominalCurrent = x(14)
            .sPlasmaGAS = x(15)
            .sShieldGAS = x(16)
            .sShieldPiercePressureDef = x(17)
            .sPlasmaCutflowDef = x(18)
            .sShieldCutflowDef = x(19)
            .sMixedGAS1Def = x(20)
            .sMixedGAS2Def = x(21)
            .sMixedGAS3Def = x(22)
            .sPlasmaFlowRate = x(23)
            .sShieldFlowRate = x(24)
            .sPlasmaMixedGas1_H2_FR = x(25)
            .sPlasmaMixedGas2_Ar_FR = x(26)
            .sPlasmaMixedGas3_N2_FR = x(27)
            .sSpeed = x(28)
            .sKerfWidth = x(29)
            .sXferHt = x(30)
            .sPierceHt = x(31)
            .sCutHt = x(32)
            .sArcVolt = x(33)
            .sPierceType = x(34)
            .sPierceDelay = x(35)
            .sMinimumPrePierceOnTime = x(36)
            .sSpecificMaterialType = x(37)
        End With

        With sArrayProcesso.sDatiConsumabili
            .sTorch = x(38)
            .sWaterTube = x(39)
            .sElectrode = x(40)
            .sSwirlRing = x(41)
            .sNozzle = x(42)
            .sNozRetCap = x(43)
            .sShield = x(44)
            .sShldRetCap = x(45)
        End With

        With sArrayProcesso.sDatiUnused
            .sArMarkingXprProcessID = x(46)
            .sN2MarkingXprProcessID = x(47)
            .sArMarkingWidth = x(48)
            .sN2MarkingWidth = x(49)
            .sTrueBevel = x(50)
            .sTrueHoleProcessID = x(51)
            .sTrueHoleDiameter = x(52)
            .sTH_TT_CutHeight = x(53)
            .sTH_TT_PierceHeight = x(54)
            .sTH_TT_TransferHeight = x(55)
            .sTH_TT_PierceTime = x(56)
            .sTH_LevelA_KerfWidth = x(57)
            .sTH_2SigmaClearance = x(58)
            .sTH_CircleKerfWidth = x(59)
            .sTH_CutOffTimeh = x(60)
            .sTH_LeadinRad = x(61)
            .sTH_AngleSegment1 = x(62)
            .sTH_Speed1C3 = x(63)
            .sTH_Speed1C2 = x(64)
            .sTH_Speed1C1 = x(65)
            .sTH_Speed1C0 = x(66)
            .sTH_AngleSegment2 = x(67)
            .sTH_Speed2C3 = x(68)
            .sTH_Speed2C2 = x(69)
            .sTH_Speed2C1 = x(70)
            .sTH_Speed2C0 = x(71)
            .sTH_AngleSegment3 = x(72)
            .sTH_Speed3C3 = x(73)
            .sTH_Speed3C2 = x(74)
            .sTH_Speed3C1 = x(75)
            .sTH_Speed3C0 = x(76)
            .sTH_AngleSegment4 = x(77)
            .sTH_Speed4C3 = x(78)
            .sTH_Speed4C2 = x(79)
            .sTH_Speed4C1 = x(80)
            .sTH_Speed4C0 = x(81)
            .sTH_AngleSegment5 = x(82)
            .sTH_Speed5C3 = x(83)
            .sTH_Speed5C2 = x(84)
            .sTH_Speed5C1 = x(85)
            .sTH_Speed5C0 = x(86)
            .sTH_AngleSegment6 = x(87)
            .sTH_Speed6C3 = x(88)
            .sTH_Speed6C2 = x(89)
            .sTH_Speed6C1 = x(90)
            .sTH_Speed6C0 = x(91)
            .sTH_AngleSegment7 = x(92)
            .sTH_Speed7C3 = x(93)
            .sTH_Speed7C2 = x(94)
            .sTH_Speed761 = x(95)
            .sTH_Speed7C0 = x(96)
            .sArgonAssistPierce = x(97)

            ' A UBound of 100 or more means at least 101 fields, where column 98 is taken as
            ' sUpdated; on a 100-field line column 98 is the first delay, so sUpdated is left
            ' empty.
            If UBound(x) >= 100 Then
                .sUpdated = x(98)
            Else
                .sUpdated = ""
            End If

        End With

        With sArrayProcesso.sDatiDORDANOR
            .sProcCutID = x(0)
            ' The two DORDANOR delays are always the last two columns: 99 and 100 on a 101-field line,
            ' 98 and 99 on a 100-field line. A line with fewer than 100 fields raises an index
            ' error here or earlier.
            If UBound(x) >= 100 Then
                .sRitInsHCS = x(99)
                .sRitMovHCS = x(100)
            Else
                .sRitInsHCS = x(98)
                .sRitMovHCS = x(99)
            End If
        End With

        Return RetOper

    End Function

    ''' <summary>
    ''' Rebuilds Generali.ListaProcessi_HyperXPR from the USR table: one description per record with
    ''' a non-empty cut ID, then sorted. A record with cut ID 101, process ID 7, material Mild
    ''' Steel, thickness 6, description D and cut type Cut gives "H101 - 7 - Mild Steel - 6mm - D -
    ''' Cut". FromProcessToDescription finds entries by the H plus cut ID prefix, so that prefix
    ''' must stay first.
    ''' </summary>
    Public Sub MemAndSortListaProcessi_HyperXPR()

        Dim sDescrizione As String 'descrizione del processo
        Dim nIndex, nCicli As Short 'variabile contatore
        Dim t As String 'valore stringa campo
        Dim g(0) As String 'lista ordinata dei processi del generatore attuale

        Dim sPrenumeroCut As String
        Const IndexListaProcessi As Integer = 0
        Dim szSeparator As String
        Dim szString As String
        Dim sMat, sCur, sGas, sCutT As String
        Dim bTroviamo As Boolean

        ' The list starts with one empty slot; if no record qualifies, that single empty slot is
        ' what gets sorted and kept.
        nCicli = 0
        ReDim Generali.ListaProcessi_HyperXPR(nCicli)

        With tDbHyperXPR_FULL.USR
            For nIndex = 0 To .nNumeroProcessi - 1

                sPrenumeroCut = .sProcessi(nIndex).sDatiDORDANOR.sProcCutID

                ' Records without a cut ID are left out of the list.
                If sPrenumeroCut <> vbNullString Then

                    sMat = .sProcessi(nIndex).sDatiGeneratore.sMaterialType
                    t = .sProcessi(nIndex).sDatiGeneratore.sThickNessDecimal
                    sCur = .sProcessi(nIndex).sDatiGeneratore.sNominalCurrent
                    sGas = .sProcessi(nIndex).sDatiGeneratore.sXPRProcessDescription
                    sCutT = .sProcessi(nIndex).sDatiGeneratore.sCutType
                    sDescrizione = "H" & sPrenumeroCut & " - " & .sProcessi(nIndex).sDatiGeneratore.sXPRProcessID & " - " & _
                            sMat & " - " & t & "mm" & " - " & sGas & " - " & sCutT

                    'può leggere solo 254 caratteri x riga
                    ReDim Preserve Generali.ListaProcessi_HyperXPR(nCicli)
                    Generali.ListaProcessi_HyperXPR(nCicli) = sDescrizione
                    nCicli = nCicli + 1

                Else
                    sPrenumeroCut = "12345"
                End If
            Next
        End With

        'SORT alfabetic
        Call SortString(Generali.ListaProcessi_HyperXPR, g)
        ' SortString writes the sorted copy into g, which then replaces the list.
        Generali.ListaProcessi_HyperXPR = CopyArray(g)

    End Sub

    ''' <summary>
    ''' Fills the torch-type combo of generator nG with the single value stored under key TipoTorcia
    ''' in section "Generatore nG" of the XPR config file. It then selects the entry that matches
    ''' the stored torch type.
    ''' </summary>
    Public Sub RiempiComboBoxTipoTorciaDisponibili_HyperXPR(ByVal nG As Integer)

        Dim x As Long
        Dim sSezione, Chiave As String, Str As String, Retour As String
        Dim ReturnBuffer As String, bPresente As String
        Const Separator As String = ","
        Dim sPath As String
        Dim Trimed As String
        Dim CR As String

        With Generali.frmPlasmaHyperXPR1

            'Pulisco
            .cbTipoTorcia(nG).Items.Clear()

            Str = ""

            sSezione = "Generatore " & nG
            Chiave = "TipoTorcia"

            'PULISCO ; CombBoxtipocorrente
            .cbTipoTorcia(nG).Items.Clear()

            ' Buffer of 256 spaces passed for GetPrivateProfileString to fill, matching the size
            ' argument of 256 in the call.
            Retour = Space(256)
            x = Generali.GetPrivateProfileString(sSezione, Chiave, Str, Retour, 256, HyperGeneraliXPR.szConfigFilePathHyperXPR)

            If (x >= 0) Then
                '-------------------------------------------------------------------------
                'TROVA LA LUNGHEZZA DELLA STRINGA PRIMA DEL NULL
                '-------------------------------------------------------------------------

                .cbTipoTorcia(nG).Items.Add(Left(Trim(Retour), Len(Trim(Retour)) - 1))
                ' The selection uses the stored torch type of IndexGeneratoreAttuale, not of nG,
                ' so it matches only when nG is the current generator.
                .cbTipoTorcia(nG).SelectedIndex = CInt(Generali.GetIndexCombo(.cbTipoTorcia(nG), ArrayGeneratori_HyperXPR(IndexGeneratoreAttuale - 1).sTipoTorcia))

            End If

        End With
    End Sub

    ''' <summary>
    ''' Lists the current generator's sArrayMateriali in combo nG and selects the stored sMateriale
    ''' through GetIndexCombo. The selection is skipped on an empty list, where no index would be
    ''' valid.
    ''' </summary>
    Public Sub RiempiComboBoxMaterialiDisponibili_HyperXPR(ByVal nG As Integer)

        Dim i As Integer

        'Pulisco
        frmPlasmaHyperXPR1.cbMateriale(nG).Items.Clear()

        For i = 0 To UBound(ArrayGeneratori_HyperXPR(IndexGeneratoreAttuale - 1).sArrayMateriali)
            frmPlasmaHyperXPR1.cbMateriale(nG).Items.Add(ArrayGeneratori_HyperXPR(IndexGeneratoreAttuale - 1).sArrayMateriali(i))
        Next i

        With ArrayGeneratori_HyperXPR(IndexGeneratoreAttuale - 1)
            If frmPlasmaHyperXPR1.cbMateriale(nG).Items.Count > 0 Then
                frmPlasmaHyperXPR1.cbMateriale(nG).SelectedIndex = CInt(GetIndexCombo(frmPlasmaHyperXPR1.cbMateriale(nG), .sMateriale))
            End If

        End With
    End Sub

    ''' <summary>
    ''' Same pattern as the materials combo, using sArrayCorrenti and the stored sCorrente.
    ''' </summary>
    Public Sub RiempiComboBoxCorrenti_HyperXPR(ByVal nG As Short)

        Dim i As Short

        'Pulisco
        frmPlasmaHyperXPR1.cbCorrente(nG).Items.Clear()

        For i = 0 To UBound(ArrayGeneratori_HyperXPR(IndexGeneratoreAttuale - 1).sArrayCorrenti)
            frmPlasmaHyperXPR1.cbCorrente(nG).Items.Add(ArrayGeneratori_HyperXPR(IndexGeneratoreAttuale - 1).sArrayCorrenti(i))
        Next i

        With ArrayGeneratori_HyperXPR(IndexGeneratoreAttuale - 1)

            If frmPlasmaHyperXPR1.cbCorrente(nG).Items.Count > 0 Then
                frmPlasmaHyperXPR1.cbCorrente(nG).SelectedIndex = CInt(GetIndexCombo(frmPlasmaHyperXPR1.cbCorrente(nG), .sCorrente))
            End If

        End With
    End Sub

    ''' <summary>
    ''' Same pattern as the materials combo, using sArrayTipiDiGas and the stored sTipoGas.
    ''' </summary>
    Public Sub RiempiComboBoxTipiDiGas_HyperXPR(ByVal nG As Short)

        Dim i As Short

        'Pulisco
        frmPlasmaHyperXPR1.cbTipoGas(nG).Items.Clear()

        For i = 0 To UBound(ArrayGeneratori_HyperXPR(IndexGeneratoreAttuale - 1).sArrayTipiDiGas)
            frmPlasmaHyperXPR1.cbTipoGas(nG).Items.Add(ArrayGeneratori_HyperXPR(IndexGeneratoreAttuale - 1).sArrayTipiDiGas(i))
        Next i

        With ArrayGeneratori_HyperXPR(IndexGeneratoreAttuale - 1)

            If frmPlasmaHyperXPR1.cbTipoGas(nG).Items.Count > 0 Then
                frmPlasmaHyperXPR1.cbTipoGas(nG).SelectedIndex = CInt(GetIndexCombo(frmPlasmaHyperXPR1.cbTipoGas(nG), .sTipoGas))
            End If

        End With
    End Sub

    ''' <summary>
    ''' Same pattern as the materials combo, using sArraySpessori and the stored sSpessore; the
    ''' While loop visits indexes 0 to UBound as a For loop would.
    ''' </summary>
    Public Sub RiempiComboBoxSpessore_HyperXPR(ByVal nG As Short)

        Dim nValue, i As Short

        'Pulisco
        frmPlasmaHyperXPR1.cbSpessore(nG).Items.Clear()

        i = 0

        While i <= UBound(ArrayGeneratori_HyperXPR(IndexGeneratoreAttuale - 1).sArraySpessori)
            frmPlasmaHyperXPR1.cbSpessore(nG).Items.Add(ArrayGeneratori_HyperXPR(IndexGeneratoreAttuale - 1).sArraySpessori(i))
            i = i + 1
        End While

        With ArrayGeneratori_HyperXPR(IndexGeneratoreAttuale - 1)
            If frmPlasmaHyperXPR1.cbSpessore(nG).Items.Count > 0 Then
                nValue = CShort(GetIndexCombo(frmPlasmaHyperXPR1.cbSpessore(nG), .sSpessore))
                frmPlasmaHyperXPR1.cbSpessore(nG).SelectedIndex = nValue

            End If
        End With

    End Sub

    ''' <summary>
    ''' Offers the two fixed cut types whatever the generator arrays hold, then selects the stored
    ''' sCutType by matching its text.
    ''' </summary>
    Public Sub RiempiComboBoxCutType_HyperXPR(ByVal nG As Short)

        Dim nValue As Integer

        With frmPlasmaHyperXPR1
            'Pulisco
            .cbCutType(nG).Items.Clear()

            .cbCutType(nG).Items.Add("Cut")
            .cbCutType(nG).Items.Add("Underwater")

        End With

        With ArrayGeneratori_HyperXPR(IndexGeneratoreAttuale - 1)
            If frmPlasmaHyperXPR1.cbCutType(nG).Items.Count > 0 Then
                nValue = GetIndexCombo(frmPlasmaHyperXPR1.cbCutType(nG), .sCutType)
                frmPlasmaHyperXPR1.cbCutType(nG).SelectedIndex = nValue
            End If
        End With

    End Sub

    ''' <summary>
    ''' Leaves in sDato the first FAC line whose material, current, gas, thickness and cut type
    ''' match the current generator's selection. When no line matches, sDato holds a default of
    ''' nParam zero fields. The default is appended to sDato as passed, so callers pass an empty
    ''' string, as RiempiArrayDati_HyperXPR does.
    ''' </summary>
    Public Sub LeggiRecordDatiFAC_HyperXPR(ByRef sDato As String, ByRef nParam As Short)
        'axRsGeneratore
        'axRsVelocita
        'axRsKerfWidth
        'axRsAltezzaTaglio
        ',axRsAltezzaAvvicinamento
        'axRsAltezzaSfondamento

        'VariabileContenent Datoletto
        Dim nFileNum As Short
        Dim index, i As Short 'Variabile contatore

        Dim nVelocita As String
        Dim nKerfWidth As String
        Dim nAltezzaTrasf As String
        Dim nAltezzaSfond As String
        Dim nAltersGeneratore As String
        Dim nTempoSfondamento As String
        Dim nArcVoltage As String
        Dim nCut, nC, nP, nV, nR, nH, nF As String
        Dim sLine As String
        Dim sLines() As String
        Dim sLinea As String
        Dim sPlas() As String

        ' nParam - 1 fields with a trailing comma plus one final field give nParam fields: nParam
        ' 3 yields 0,0,0, and nParam 101 yields a line that splits to UBound 100.
        For i = 0 To nParam - 2
            sDato = sDato & "0,"
        Next

        sDato = sDato & "0"  'ultimo campo

        ' The outputs arrive in parameter order: nC cut ID, nP process ID, nV material, nR
        ' current, nH gas, nF thickness, nCut cut type. Current and thickness have already passed
        ' through MettiPunto.
        Call GetSelezioneProcessoAttuale_HyperXPR(nC, nP, nV, nR, nH, nF, nCut)

        nFileNum = FreeFile()
        FileOpen(nFileNum, HyperGeneraliXPR.szPathFileFAC_PlasmaXPR, OpenMode.Input)
        Try

        While EOF(nFileNum) = False 'SCANDISCE FILE DI CONFIGURAZIONE
            sLine = LineInput(nFileNum)
            ' Lines are split on a literal comma here, independent of sSeparatore_X.
            sLines = Split(sLine, ",")
            sLinea = sLines(0)
            ' Column 6 is split at spaces. Its first word, minus its last character, is compared
            ' with the current, and its second word with the gas: for 80x N the pair is 80 and N.
            ' A column 6 without a space, or with an empty first word, raises an error here.
            sPlas = Split(sLines(6), " ")

            nKerfWidth = Mid(sPlas(0), 1, Len(sPlas(0)) - 1)
            index = InStr(sPlas(1), " ")
            nVelocita = sPlas(1)
            nTempoSfondamento = sLines(4)

            ' A line matches when column 9 equals the material, the trimmed first word the
            ' current, the second word the gas, column 10 the thickness and column 4 the cut type.
            ' All are compared as text, ignoring case under Option Compare Text, and the first
            ' matching line wins.
            If nV = sLines(9) And nR = nKerfWidth And nH = nVelocita And nF = sLines(10) And sLines(4) = nCut Then
                ' Left with the full trimmed length gives the trimmed line itself, which replaces
                ' the default entirely.
                sDato = Left(Trim(sLine), Len(Trim(sLine)))
                Exit While
            End If

        End While

        Finally
        FileClose(nFileNum)
        End Try

    End Sub

    ''' <summary>
    ''' Same lookup as LeggiRecordDatiFAC_HyperXPR but on the USR file. sDato is cleared first, so
    ''' the result is either the matching USR line or exactly nParam zero fields.
    ''' </summary>
    Public Sub LeggiRecordDatiUSR_HyperXPR(ByRef sDato As String, ByRef nParam As Short)
        'axRsGeneratore
        'axRsVelocita
        'axRsKerfWidth
        'axRsAltezzaTaglio
        'axRsAltezzaAvvicinamento
        'axRsAltezzaSfondamento

        'VariabileContenent Datoletto
        Dim nFileNum As Short
        Dim index, i As Short 'Variabile contatore

        Dim nVelocita As String
        Dim nKerfWidth As String
        Dim nAltezzaTrasf As String
        Dim nAltezzaSfond As String
        Dim nAltersGeneratore As String
        Dim nTempoSfondamento As String
        Dim nArcVoltage As String
        Dim sLine As String
        Dim sLines() As String
        Dim sLinea, nCut, nC, nP, nV, nR, nH, nF As String, sPlas() As String
        Dim nBevel As Short

        sDato = ""

        For i = 0 To nParam - 2
            sDato = sDato & "0,"
        Next

        sDato = sDato & "0"  'ultimo campo

        Call GetSelezioneProcessoAttuale_HyperXPR(nC, nP, nV, nR, nH, nF, nCut)

        nFileNum = FreeFile()
        FileOpen(nFileNum, HyperGeneraliXPR.szPathFileUSR_PlasmaXPR, OpenMode.Input)
        Try

        While EOF(nFileNum) = False 'SCANDISCE FILE DI CONFIGURAZIONE
            sLine = LineInput(nFileNum)
            sLines = Split(sLine, ",")
            sLinea = sLines(0)
            sPlas = Split(sLines(6), " ")

            ' The variable names differ from the FAC version, but the comparisons are the same:
            ' the trimmed first word of column 6 is checked against the current and the second
            ' word against the gas.
            nVelocita = Mid(sPlas(0), 1, Len(sPlas(0)) - 1)
            nBevel = InStr(sPlas(1), " ")
            nKerfWidth = sPlas(1)
            nTempoSfondamento = sLines(4)

            If nV = sLines(9) And nR = nVelocita And nH = nKerfWidth And nF = sLines(10) And sLines(4) = nCut Then
                sDato = Left(Trim(sLine), Len(Trim(sLine)))
                Exit While
            End If

        End While

        Finally
        FileClose(nFileNum)
        End Try

    End Sub

    ''' <summary>
    ''' Fills a fixed list of three materials, whatever file is passed.
    ''' </summary>
    Public Sub RiempiArrayMaterialiDisponibili_HyperXPR(ByRef szFile As String, ByRef sArrayOutput() As String)

        ReDim sArrayOutput(2)

        sArrayOutput(0) = "Aluminum"
        sArrayOutput(1) = "Mild Steel"
        sArrayOutput(2) = "Stainless Steel"

    End Sub

    ''' <summary>
    ''' Builds the distinct thickness values (column 10) of the FAC table, sorted by
    ''' SortCurrencyDOWN. Values are collected in a comma-wrapped string so membership can be tested
    ''' by searching for ,value, with the commas included. For records 6, 16, 6 the string grows
    ''' from ,6, to ,6,16,, and the second 6 is found and skipped, while 16 is never mistaken for 6.
    ''' </summary>
    Public Sub RiempiArraySpessoriDisponibili_HyperXPR(ByRef szFile As String, ByRef sArrayOutput() As String)

        Dim sSpessore As String
        Dim sSpecial As Short
        Dim sPlasma As String

        Dim sS() As Decimal
        Dim nElement As Integer
        Dim bTroviamo As Boolean
        Dim nIndex, i As Short
        Dim nValue As Object
        Dim sSearch As String
        Dim nPos As Short
        Dim sTemp As String
        ReDim sS(0)
        ReDim sArrayOutput(1)

        'Analisy
        nElement = 0

        With tDbHyperXPR_FULL.FAC
            For nIndex = 0 To .nNumeroProcessi - 1

                With .sProcessi(nIndex).sDatiGeneratore

                    sSpessore = .sThickNessDecimal

                    ' sTemp starts as Nothing, whose length is 0, so the first record opens the
                    ' list.
                    If Len(sTemp) = 0 Then
                        sTemp = "," & sSpessore & ","
                    Else
                        sSearch = sSpessore & ","
                        If InStr(sTemp, "," & sSearch) = 0 Then
                            'Aggiunge
                            sTemp = sTemp & sSearch
                        Else
                            nElement = nElement + 1
                        End If
                    End If

                End With
            Next


            'Elimina at beginning e end ","
            sSearch = Mid(sTemp, 2, Len(sTemp) - 2)

            ' Mid from position 2 with length Len - 2 has removed the outer commas, so ,6,16,
            ' becomes 6,16. With an empty FAC table sTemp is empty, the length is -2 and Mid
            ' raises an error, so at least one record is required.
            Call SortCurrencyDOWN(sSearch, sS)
            ReDim sArrayOutput(UBound(sS))

            For i = 0 To UBound(sS)
                ' Each sorted Decimal is turned back into text with the current culture's number
                ' format, so an item's text can differ from how the value is written in the file.
                sArrayOutput(i) = (sS(i))
            Next

        End With

    End Sub

    ''' <summary>
    ''' Builds the distinct gas descriptions from column 6 of the FAC table, keeping the text after
    ''' the first space and sorting it with SortString. For A B C the kept text is B C. A
    ''' description without a space is kept whole, because InStr then returns 0 and Mid starts at 1.
    ''' Duplicates are skipped with the same comma-wrapped search as the thickness list.
    ''' </summary>
    Public Sub RiempiArrayTipiDiGasDisponibili_HyperXPR(ByRef szFile As String, ByRef sArrayOutput() As String)
        ReDim sArrayOutput(1)

        Dim sMixGas As String
        Dim sSpecial1 As String
        Dim sPlasma As String
        Dim sShield As String

        Dim sGas() As String
        Dim sS() As String
        Dim nElement As Integer
        Dim nPos1, nPos2, nPos3 As Short

        Dim bTroviamo As Boolean
        Dim nIndex, i As Short
        Dim sSortGas() As String
        Dim sSearch, sMGas, sTemp As String

        'Analisy
        nElement = 0

        With tDbHyperXPR_FULL.FAC
            For nIndex = 0 To .nNumeroProcessi - 1

                With .sProcessi(nIndex).sDatiGeneratore

                    sSpecial1 = .sXPRProcessDescription
                    nPos1 = InStr(sSpecial1, " ")
                    sMixGas = Mid(sSpecial1, nPos1 + 1) 'esclude cutflow

                    If Len(sTemp) = 0 Then
                        sTemp = "," & sMixGas & ","
                    Else
                        sSearch = sMixGas & ","
                        If InStr(sTemp, "," & sSearch) = 0 Then
                            'Aggiunge
                            sTemp = sTemp & sSearch
                        Else
                            nElement = nElement + 1
                        End If
                    End If

                End With
            Next

            'Elimina "," at beginning e end
            sMGas = Mid(sTemp, 2, Len(sTemp) - 2)

            'SORT riordina alfabeticamente
            sS = Split(sMGas, ",")

            Call SortString(sS, sSortGas)
            ReDim sArrayOutput(UBound(sSortGas))

            For nIndex = 0 To UBound(sSortGas)
                sArrayOutput(nIndex) = (sSortGas(nIndex))
            Next

        End With

    End Sub

    ''' <summary>
    ''' Builds the distinct nominal currents (column 14) of the FAC table. It uses the same
    ''' comma-wrapped duplicate test and SortCurrencyDOWN sort as the thickness list, and likewise
    ''' needs at least one FAC record.
    ''' </summary>
    Public Sub RiempiArrayCorrentiDisponibili_HyperXPR(ByRef szFile As String, ByRef sArrayOutput() As String)

        Dim nVoltage As String

        Dim sC() As Decimal
        Dim nElement As Integer
        Dim bTroviamo As Boolean
        Dim nIndex, i As Short
        Dim nValue As Object
        Dim sSearch As String
        Dim nPos As Short
        Dim sTemp As String
        ReDim sC(0)
        ReDim sArrayOutput(1)

        'Analisy
        nElement = 0

        With tDbHyperXPR_FULL.FAC
            For nIndex = 0 To .nNumeroProcessi - 1

                With .sProcessi(nIndex).sDatiGeneratore

                    nVoltage = .sNominalCurrent

                    If Len(sTemp) = 0 Then
                        sTemp = "," & nVoltage & ","
                    Else
                        sSearch = nVoltage & ","
                        If InStr(sTemp, "," & sSearch) = 0 Then
                            'Aggiunge
                            sTemp = sTemp & sSearch
                        Else
                            nElement = nElement + 1
                        End If
                    End If

                End With
            Next


            'Elimina at beginning e end ","
            sSearch = Mid(sTemp, 2, Len(sTemp) - 2)

            Call SortCurrencyDOWN(sSearch, sC)
            ReDim sArrayOutput(UBound(sC))

            For i = 0 To UBound(sC)
                sArrayOutput(i) = (sC(i))
            Next

        End With

    End Sub

    ''' <summary>
    ''' Sizes the output to three slots and fills the first two with fixed text; the third stays
    ''' Nothing.
    ''' </summary>
    Public Sub RiempiArrayCutTypeDisponibili_HyperXPR(ByRef szFile As String, ByRef sArrayOutput() As String)

        ReDim sArrayOutput(2)

        sArrayOutput(0) = "Cut"
        sArrayOutput(1) = "Underware"

    End Sub

    ''' <summary>
    ''' Replaces, in the USR file, every line whose first comma-separated field equals that of
    ''' szRecord, and copies all other lines unchanged. It writes to a temporary file named like the
    ''' USR file with the last three characters replaced by $$$, so table.usr becomes table.$$$. It
    ''' then deletes the original and renames the temporary file over it. When no line matches, the
    ''' file is rewritten unchanged and szRecord is not added.
    ''' </summary>
    Public Sub ScriviRecordFileUSR_HyperXPR(ByRef szRecord As String)

        Dim nLung As Short
        Dim nFileNum2 As Object
        Dim nFileNum As Object
        Dim sNomeFile As String = ""
        Dim z As String

        sNomeFile = HyperGeneraliXPR.szPathFileUSR_PlasmaXPR
        nLung = Len(sNomeFile)
        ' The Mid statement overwrites three characters starting at Len - 2, that is the last
        ' three, so the name keeps its length.
        Mid(sNomeFile, nLung - 2) = "$$$"

        'SETTA ATTRIBUTE come  NORMALI
        If Dir(sNomeFile, FileAttribute.Normal) <> "" Then
            SetAttr(sNomeFile, FileAttribute.Normal)
        End If

        nFileNum = FreeFile()
        FileOpen(nFileNum, sNomeFile, OpenMode.Output)

        ' FreeFile is called again only after the first FileOpen, because it returns the lowest
        ' unused number; called before the first open, both handles would get the same number.
        nFileNum2 = FreeFile()
        FileOpen(nFileNum2, HyperGeneraliXPR.szPathFileUSR_PlasmaXPR, OpenMode.Input)

        Dim sSplited(), sSearch() As String

        sSplited = Split(szRecord, ",")

        While EOF(nFileNum2) <> True 'SCANDISCE FILE DI CONFIGURAZIONE


            z = LineInput(nFileNum2)
            sSearch = Split(z, ",")

            ' The key is column 0, the cut ID; under Option Compare Text the comparison ignores
            ' case.
            If sSearch(0) = sSplited(0) Then
                PrintLine(nFileNum, szRecord)
            Else
                PrintLine(nFileNum, z)
            End If

        End While

        ' Both handles are closed before Kill and Rename act on these same files.
        FileClose(nFileNum2)
        FileClose(nFileNum)

        'DELETE nomefile
        Kill(HyperGeneraliXPR.szPathFileUSR_PlasmaXPR)

        'RENAME FILE
        Rename(sNomeFile, HyperGeneraliXPR.szPathFileUSR_PlasmaXPR)

    End Sub

    ''' <summary>
    ''' Copies the current generator's selection into the seven ByRef outputs in parameter order.
    ''' Current and thickness go through MettiPunto so they compare with the file text; the others
    ''' are passed as stored.
    ''' </summary>
    Public Sub GetSelezioneProcessoAttuale_HyperXPR(ByRef szFunzioneH As String, ByRef szProcessXPR As String, _
                                                ByRef szMateriale As String, ByRef szCorrente As String, _
                                                ByRef szMixGas As String, ByRef szSpessore As String, ByRef szCutType As String)

        Dim n As Short
        Dim nIndexGen As Short

        n = IndexGeneratoreAttuale
        With ArrayGeneratori_HyperXPR(IndexGeneratoreAttuale - 1)
            szFunzioneH = .sFunzioneH
            szProcessXPR = .sFunzXPR
            szMateriale = .sMateriale
            szCorrente = MettiPunto(.sCorrente)
            szMixGas = .sTipoGas
            szSpessore = MettiPunto(.sSpessore)
            szCutType = .sCutType
        End With

    End Sub

#Region "Aggiornamento comboBox e Array Dati Generatori HyperXPR"

    ''' <summary>
    ''' Reloads the current generator's process from the FAC and USR files into
    ''' ArrayDatiGeneratori_HyperXPR and shows it in the form. It then shows the cut ID's
    ''' description in txtFunzioneH and writes the cut ID to key FunzioneH of that generator's
    ''' config section.
    ''' </summary>
    Public Sub LeggiFileTabelle_HyperXPR(ByRef LeggiTutto As Boolean)

        bDatiCambiati = False
        ' Runs before the reload, so the color marking done later inside
        ' VisualizzaArrayDatiUSR_Plasma_HyperXPR is applied on top of it.
        Call SettaForecolorDatiDefault_HyperXPR()

        Dim FunDesc As String
        Dim szPrompt As String
        Dim sFunzH As String
        Dim sSezione As String
        Dim Chiave As String
        Dim bUsr As Boolean = True
        Dim bFac As Boolean = True

        ' FAC is read first and USR second into the same fields, so the values shown come from the
        ' USR line. When no USR line matches, the USR read yields 101 zero fields: every field
        ' becomes the AggiornaPunto form of 0 and sFunzioneH becomes 0. The test below and
        ' SalvaProcessoAttuale_HyperXPR treat that 0 as no process.
        Call RiempiArrayDati_HyperXPR(bUsr, bFac)

        Call VisualizzaArrayDatiUSR_Plasma_HyperXPR()

        With ArrayGeneratori_HyperXPR(IndexGeneratoreAttuale - 1)
            ' Example: sFunzioneH 101 looks up the list entry that starts with H101, as built by
            ' MemAndSortListaProcessi_HyperXPR.
            If .sFunzioneH <> "" And .sFunzioneH <> "0" Then
                FunDesc = "H" & .sFunzioneH
                szPrompt = FromProcessToDescription(FunDesc, Generali.ListaProcessi_HyperXPR)
                frmPlasmaHyperXPR1.txtFunzioneH.Text = szPrompt

                sSezione = "Generatore " & IndexGeneratoreAttuale
                Chiave = "FunzioneH"
                ' The cut ID is written to the config file only in this branch, so an empty or 0
                ' ID never overwrites the stored one.
                ScriviKeyFileConfig(sSezione, Chiave, .sFunzioneH, HyperGeneraliXPR.szConfigFilePathHyperXPR)
            Else
                frmPlasmaHyperXPR1.txtFunzioneH.Text = ""
            End If
        End With


    End Sub


    ''' <summary>
    ''' Fetches the line matching the current selection from the FAC file when bFac is set, then
    ''' from the USR file when bUsr is set, and maps each onto ArrayDatiGeneratori_HyperXPR for the
    ''' current generator. The USR branch also sets sFunzioneH and sFunzXPR. Only the generator,
    ''' consumable and DORDANOR groups are filled.
    ''' </summary>
    Public Sub RiempiArrayDati_HyperXPR(ByRef bUsr As Boolean, ByRef bFac As Boolean)

        Dim sDato As String = ""
        Dim nParam As Short
        Dim y() As String
        Dim i, nCount As Short


        'Legge primo processo
        If bFac Then

            ' 101 default fields keep indexes 98 to 100 valid in the code below when no line
            ' matches.
            nParam = 101

            Call LeggiRecordDatiFAC_HyperXPR(sDato, nParam)
            y = Split(sDato, ",")

            ' AggiornaPunto converts every field except the last one, which is kept as read.
            For i = 0 To UBound(y) - 1 'SALTA ULTIMO CAMPO

                'SLASH x FIELD se punto
                y(i) = AggiornaPunto(y(i))

            Next i

            With ArrayDatiGeneratori_HyperXPR(IndexGeneratoreAttuale - 1).sDatiGeneratore
                .sRevisionNum = y(1)
                .sRecordID = y(2)
                .sTorchType = y(3)
                .sCutType = y(4)
                .sXPRProcessID = y(5)
                .sXPRProcessDescription = y(6)
                .sXPRProcessFeatures = y(7)
                .sUNITS = y(8)
                .sMaterialType = y(9)
                .sThickNessDecimal = y(10)
                .sThickNessNominal = y(11)
                .sThickNessDisplay = y(12)
                .sMinRequiredConsole = y(13)
                .sNominalCurrent = y(14)
                .sPlasmaGAS = y(15)
                .sShieldGAS = y(16)
                .sShieldPiercePressureDef = y(17)
                .sPlasmaCutflowDef = y(18)
                .sShieldCutflowDef = y(19)
                .sMixedGAS1Def = y(20)
                .sMixedGAS2Def = y(21)
                .sMixedGAS3Def = y(22)
                .sPlasmaFlowRate = y(23)
                .sShieldFlowRate = y(24)
                .sPlasmaMixedGas1_H2_FR = y(25)
                .sPlasmaMixedGas2_Ar_FR = y(26)
                .sPlasmaMixedGas3_N2_FR = y(27)
                .sSpeed = y(28)
                .sKerfWidth = y(29)
                .sXferHt = y(30)
                .sPierceHt = y(31)
                .sCutHt = y(32)
                .sArcVolt = y(33)
                .sPierceType = y(34)
                .sPierceDelay = y(35)
                .sMinimumPrePierceOnTime = y(36)
                .sSpecificMaterialType = y(37)

            End With

            With ArrayDatiGeneratori_HyperXPR(IndexGeneratoreAttuale - 1).sDatiConsumabili
                .sTorch = y(38)
                .sWaterTube = y(39)
                .sElectrode = y(40)
                .sSwirlRing = y(41)
                .sNozzle = y(42)
                .sNozRetCap = y(43)
                .sShield = y(44)
                .sShldRetCap = y(45)
            End With

            With ArrayDatiGeneratori_HyperXPR(IndexGeneratoreAttuale - 1).sDatiDORDANOR
                .sProcCutID = y(0)
                ' The value "Updated" in column 98 shifts the two DORDANOR delays to columns 99 and
                ' 100; without it they are in 98 and 99. This test uses the marker text, while
                ' FillProcessoParam_HyperXPR uses the field count.
                If y(98) = "Updated" Then
                    .sRitInsHCS = y(99)
                    .sRitMovHCS = y(100)
                Else
                    .sRitInsHCS = y(98)
                    .sRitMovHCS = y(99)
                End If
            End With

        End If

        If bUsr Then

            'LEGGE Array processo da usr
            nParam = 101


            Call LeggiRecordDatiUSR_HyperXPR(sDato, nParam)
            y = Split(sDato, ",")

            ' Cut ID (column 0) and process ID (column 5) are stored before the conversion loop,
            ' so they keep the raw file text.
            ArrayGeneratori_HyperXPR(IndexGeneratoreAttuale - 1).sFunzioneH = y(0)
            ArrayGeneratori_HyperXPR(IndexGeneratoreAttuale - 1).sFunzXPR = y(5)

            For i = 0 To UBound(y) - 1 'SALTA ULTIMO CAMPO

                'SLASH x FIELD se punto
                y(i) = AggiornaPunto(y(i))

            Next i

            With ArrayDatiGeneratori_HyperXPR(IndexGeneratoreAttuale - 1).sDatiGeneratore
                .sRevisionNum = y(1)
                .sRecordID = y(2)
                .sTorchType = y(3)
                .sCutType = y(4)
                .sXPRProcessID = y(5)
                .sXPRProcessDescription = y(6)
                .sXPRProcessFeatures = y(7)
                .sUNITS = y(8)
                .sMaterialType = y(9)
                .sThickNessDecimal = y(10)
                .sThickNessNominal = y(11)
                .sThickNessDisplay = y(12)
                .sMinRequiredConsole = y(13)
                .sNominalCurrent = y(14)
                .sPlasmaGAS = y(15)
                .sShieldGAS = y(16)
                .sShieldPiercePressureDef = y(17)
                .sPlasmaCutflowDef = y(18)
                .sShieldCutflowDef = y(19)
                .sMixedGAS1Def = y(20)
                .sMixedGAS2Def = y(21)
                .sMixedGAS3Def = y(22)
                .sPlasmaFlowRate = y(23)
                .sShieldFlowRate = y(24)
                .sPlasmaMixedGas1_H2_FR = y(25)
                .sPlasmaMixedGas2_Ar_FR = y(26)
                .sPlasmaMixedGas3_N2_FR = y(27)
                .sSpeed = y(28)
                .sKerfWidth = y(29)
                .sXferHt = y(30)
                .sPierceHt = y(31)
                .sCutHt = y(32)
                .sArcVolt = y(33)
                .sPierceType = y(34)
                .sPierceDelay = y(35)
                .sMinimumPrePierceOnTime = y(36)
                .sSpecificMaterialType = y(37)

            End With

            With ArrayDatiGeneratori_HyperXPR(IndexGeneratoreAttuale - 1).sDatiConsumabili
                .sTorch = y(38)
                .sWaterTube = y(39)
                .sElectrode = y(40)
                .sSwirlRing = y(41)
                .sNozzle = y(42)
                .sNozRetCap = y(43)
                .sShield = y(44)
                .sShldRetCap = y(45)
            End With

            With ArrayDatiGeneratori_HyperXPR(IndexGeneratoreAttuale - 1).sDatiDORDANOR
                .sProcCutID = y(0)
                If y(98) = "Updated" Then
                    .sRitInsHCS = y(99)
                    .sRitMovHCS = y(100)
                Else
                    .sRitInsHCS = y(98)
                    .sRitMovHCS = y(99)
                End If
            End With

        End If

    End Sub

    ''' <summary>
    ''' Reads sFileName line by line to its end and closes it, then sizes sSorted like f and copies
    ''' f into it; the return value is nFunzPrecedente as set before the loop.
    ''' </summary>
    Function TrovaFunzioniH_HyperXPR(ByRef sSorted() As Short, ByRef sFileName As String) As Short

        Dim nFileNum As Object
        Dim sLinea, sFunzione, sFunz As String
        Dim sCompareStr As String
        Dim nGen As Short
        Dim nArraySize As Short, k
        Dim f As Object
        Dim i As Short
        Dim nFunzPrecedente As Short

        nFileNum = FreeFile()
        FileOpen(nFileNum, sFileName, OpenMode.Input)

        sCompareStr = "Spessore_"

        nFunzPrecedente = 0

        nArraySize = 0
        ReDim f(nArraySize)


        While EOF(nFileNum) = False

            ReDim Preserve f(nArraySize)
            sLinea = LineInput(nFileNum)
            sFunzione = Mid(sLinea, 1, 5)

        End While

        FileClose(nFileNum)

        ReDim sSorted(UBound(f))
        For i = 0 To UBound(f)
            sSorted(i) = f(i)
        Next

        Return nFunzPrecedente

    End Function

    ''' <summary>
    ''' Returns True when key szRecord exists with a non-empty value in section szSezione of
    ''' HyperGenerali.szPathFileFAC_Plasma. This is judged by the length GetPrivateProfileString
    ''' returns with an empty default, so a key present with an empty value counts as missing.
    ''' </summary>
    Function VerificaEsistenzaRecordFAC_HyperXPR(ByRef szSezione As String, ByRef szRecord As String) As Boolean
        'RITORNA TRUE SE ESISTE

        Dim sTmp As Object
        Dim lResult As Object
        Dim szDefaultString As String
        Dim szRetValue As String
        Dim sSpeed, sKerf, sTipPower, sCutHeight, sXferHeight, sPierceHeight, sPierceDelay, sArcVoltage, sPSC As Object
        Dim sPrenum(0) As String

        sTmp = InStr(szRecord, ",")
        ' When the decimal separator is a comma, the first comma of the key becomes a point, so
        ' 1,5 becomes 1.5; szRecord is ByRef, so the caller's string changes too. InStr returns 0,
        ' equal to vbFalse, when there is no comma.
        If sTmp <> vbFalse And SeparatoreDecimali = "," Then
            Mid(szRecord, sTmp) = "."
        End If

        szRetValue = Space(256)
        szDefaultString = ""

        lResult = Generali.GetPrivateProfileString(szSezione, szRecord, szDefaultString, _
                szRetValue, 256, HyperGenerali.szPathFileFAC_Plasma)

        If lResult = 0 Then
            Return False
        Else
            Return True
        End If

    End Function

    ''' <summary>
    ''' Returns True when szValore is one of the comma-separated entries of key Item in section
    ''' szSezione of the FAC file, ignoring case under Option Compare Text. A missing or empty Item
    ''' gives False.
    ''' </summary>
    Function VerificaEsistenzaValoreFAC_HyperXPR(ByRef szSezione As String, ByRef szValore As String) As Boolean
        'RITORNA TRUE SE ESISTE
        Dim i As Object
        Dim sTmp As Object
        Dim lResult As Object
        Dim szDefaultString As String
        Dim szRetValue As String
        Dim sPrenum(0) As String
        Dim szParametro As String
        Dim RetOper As Boolean

        szDefaultString = ""

        szRetValue = Space(256)
        szParametro = "Item"
        lResult = Generali.GetPrivateProfileString(szSezione, szParametro, szDefaultString, szRetValue, 256, HyperGenerali.szPathFileFAC_Plasma)
        ' Keeps only the characters the API reported and discards the rest of the 256-character
        ' buffer.
        szRetValue = Left(szRetValue, CInt(lResult))

        'Analisy
        sTmp = Split(szRetValue, ",")

        If lResult = 0 Then
            Return False
        Else
            RetOper = False

            For i = 0 To UBound(sTmp)
                If sTmp(i) = szValore Then
                    RetOper = True
                    Exit For
                End If
            Next

        End If

        Return RetOper

    End Function

    ''' <summary>
    ''' Returns True when any of the ten edited values in the form differs from the FAC record for
    ''' the current cut ID, comparing the record's AggiornaPunto form with the text box text, and
    ''' False when no FAC record is found. Because bFac is True, the lookup replaces the first
    ''' character of the cut ID with 2, so cut ID 101 is compared with the factory record 201.
    ''' </summary>
    Public Function VerificaSeDatiSonoCambiati_HyperXPR() As Boolean

        Dim n As Short
        Dim sFunzH As String, retx As Boolean

        Dim ArrayProcessoUSR As DATI_PROCESSO_XPR

        n = IndexGeneratoreAttuale

        retx = False

        sFunzH = ArrayGeneratori_HyperXPR(IndexGeneratoreAttuale - 1).sFunzioneH
        If Not FindAndLoadProcessFacUsrDaFunzioneH_HyperXPR(True, sFunzH, ArrayProcessoUSR) Then
            Return retx
        End If

        With ArrayProcessoUSR.sDatiGeneratore

            If AggiornaPunto(.sSpeed) <> frmPlasmaHyperXPR1.txtVelocita(n).Text Then
                retx = True
            End If

            If AggiornaPunto(.sKerfWidth) <> frmPlasmaHyperXPR1.txtKerf(n).Text Then
                retx = True
            End If

            If AggiornaPunto(.sPierceDelay) <> frmPlasmaHyperXPR1.txtTempoSfondamento(n).Text Then
                retx = True
            End If

            If AggiornaPunto(.sCutHt) <> frmPlasmaHyperXPR1.txtAltezzaTaglio(n).Text Then
                retx = True
            End If

            If AggiornaPunto(.sXferHt) <> frmPlasmaHyperXPR1.txtAltezzaTrasferimento(n).Text Then
                retx = True
            End If

            If AggiornaPunto(.sPierceHt) <> frmPlasmaHyperXPR1.txtAltezzaSfondamento(n).Text Then
                retx = True
            End If

            If AggiornaPunto(.sArcVolt) <> frmPlasmaHyperXPR1.txtTensioneArco(n).Text Then
                retx = True
            End If


            If AggiornaPunto(.sNominalCurrent) <> frmPlasmaHyperXPR1.txtCorrenteArco(n).Text Then
                retx = True
            End If

            With ArrayProcessoUSR.sDatiDORDANOR

                If AggiornaPunto(.sRitInsHCS) <> frmPlasmaHyperXPR1.txtRitardoInserzione(n).Text Then
                    retx = True
                End If

                If AggiornaPunto(.sRitMovHCS) <> frmPlasmaHyperXPR1.txtRitardoMovimento(n).Text Then
                    retx = True
                End If

            End With

            ' All ten comparisons are made before returning, and a single difference is enough for
            ' True.
            Return retx

        End With

    End Function

    ''' <summary>
    ''' Makes the same comparisons as VerificaSeDatiSonoCambiati_HyperXPR but marks each differing
    ''' text box through SetForeColorDati. Boxes that match are not touched, so they keep whatever
    ''' color was set before, such as the reset done in LeggiFileTabelle_HyperXPR.
    ''' </summary>
    Public Sub VerificaSeDatiSonoCambiatiSettaColore_HyperXPR()

        'If info newer changed then set color

        Dim n As Short
        Dim sFunzH As String
        Dim bCambiato As Boolean
        Dim ArrayProcessoUSR As DATI_PROCESSO_XPR

        bCambiato = False

        n = IndexGeneratoreAttuale

        sFunzH = ArrayGeneratori_HyperXPR(IndexGeneratoreAttuale - 1).sFunzioneH

        ' Without a FAC record for the cut ID, nothing is marked.
        If Not FindAndLoadProcessFacUsrDaFunzioneH_HyperXPR(True, sFunzH, ArrayProcessoUSR) Then Exit Sub

        With ArrayProcessoUSR.sDatiGeneratore

            If AggiornaPunto(.sSpeed) <> frmPlasmaHyperXPR1.txtVelocita(n).Text Then
                'SetForeColor
                Call SetForeColorDati(frmPlasmaHyperXPR1.txtVelocita(n), True)
            End If

            If AggiornaPunto(.sKerfWidth) <> frmPlasmaHyperXPR1.txtKerf(n).Text Then
                Call SetForeColorDati(frmPlasmaHyperXPR1.txtKerf(n), True)
            End If

            If AggiornaPunto(.sPierceDelay) <> frmPlasmaHyperXPR1.txtTempoSfondamento(n).Text Then
                Call SetForeColorDati(frmPlasmaHyperXPR1.txtTempoSfondamento(n), True)
            End If

            If AggiornaPunto(.sCutHt) <> frmPlasmaHyperXPR1.txtAltezzaTaglio(n).Text Then
                Call SetForeColorDati(frmPlasmaHyperXPR1.txtAltezzaTaglio(n), True)
            End If

            If AggiornaPunto(.sXferHt) <> frmPlasmaHyperXPR1.txtAltezzaTrasferimento(n).Text Then
                Call SetForeColorDati(frmPlasmaHyperXPR1.txtAltezzaTrasferimento(n), True)
            End If

            If AggiornaPunto(.sPierceHt) <> frmPlasmaHyperXPR1.txtAltezzaSfondamento(n).Text Then
                Call SetForeColorDati(frmPlasmaHyperXPR1.txtAltezzaSfondamento(n), True)
            End If

            If AggiornaPunto(.sArcVolt) <> frmPlasmaHyperXPR1.txtTensioneArco(n).Text Then
                Call SetForeColorDati(frmPlasmaHyperXPR1.txtTensioneArco(n), True)
            End If


            If AggiornaPunto(.sNominalCurrent) <> frmPlasmaHyperXPR1.txtCorrenteArco(n).Text Then
                Call SetForeColorDati(frmPlasmaHyperXPR1.txtCorrenteArco(n), True)
            End If

            With ArrayProcessoUSR.sDatiDORDANOR

                If AggiornaPunto(.sRitInsHCS) <> frmPlasmaHyperXPR1.txtRitardoInserzione(n).Text Then
                    Call SetForeColorDati(frmPlasmaHyperXPR1.txtRitardoInserzione(n), True)
                End If

                If AggiornaPunto(.sRitMovHCS) <> frmPlasmaHyperXPR1.txtRitardoMovimento(n).Text Then
                    Call SetForeColorDati(frmPlasmaHyperXPR1.txtRitardoMovimento(n), True)
                End If

            End With


        End With

    End Sub

    ''' <summary>
    ''' Shows the current generator's record in the text boxes at index IndexGeneratoreAttuale, then
    ''' marks fields that differ from the FAC record and refreshes the group labels. The cut type
    ''' sets the buttons: Mark disables the consumables button, and any other value enables both it
    ''' and the test button. In the Mark case the test button keeps its previous state.
    ''' </summary>
    Public Sub VisualizzaArrayDatiUSR_Plasma_HyperXPR()

        Dim nG, n As Short
        Dim szSection As String
        Dim nPos As Short

        nG = IndexGeneratoreAttuale

        nPos = InStr(HyperGenerali.szFileTabelle_Plasma, ".usr")

        With ArrayGeneratori_HyperXPR(IndexGeneratoreAttuale - 1)
            ' Compared ignoring case under Option Compare Text, so mark or MARK also counts.
            If .sCutType = "Mark" Then
                frmPlasmaHyperXPR1.butConsumabili.Enabled = False
            Else
                frmPlasmaHyperXPR1.butConsumabili.Enabled = True
                frmPlasmaHyperXPR1.butTest.Enabled = True
            End If
        End With

        With ArrayDatiGeneratori_HyperXPR(IndexGeneratoreAttuale - 1)

            ' Numeric fields pass through AggiornaPunto for display; the pierce height and the gas
            ' fields below are copied as stored.
            frmPlasmaHyperXPR1.txtVelocita(nG).Text = AggiornaPunto(.sDatiGeneratore.sSpeed)
            frmPlasmaHyperXPR1.txtKerf(nG).Text = AggiornaPunto(.sDatiGeneratore.sKerfWidth)
            frmPlasmaHyperXPR1.txtTempoSfondamento(nG).Text = AggiornaPunto(.sDatiGeneratore.sPierceDelay)
            frmPlasmaHyperXPR1.txtAltezzaTaglio(nG).Text = AggiornaPunto(.sDatiGeneratore.sCutHt)
            frmPlasmaHyperXPR1.txtRitardoInserzione(nG).Text = AggiornaPunto(.sDatiDORDANOR.sRitInsHCS)
            frmPlasmaHyperXPR1.txtRitardoMovimento(nG).Text = AggiornaPunto(.sDatiDORDANOR.sRitMovHCS)
            frmPlasmaHyperXPR1.txtAltezzaTrasferimento(nG).Text = AggiornaPunto(.sDatiGeneratore.sXferHt)
            frmPlasmaHyperXPR1.txtAltezzaSfondamento(nG).Text = .sDatiGeneratore.sPierceHt
            frmPlasmaHyperXPR1.txtTensioneArco(nG).Text = AggiornaPunto(.sDatiGeneratore.sArcVolt)
            frmPlasmaHyperXPR1.txtCorrenteArco(nG).Text = AggiornaPunto(.sDatiGeneratore.sNominalCurrent)

        End With

        With ArrayDatiGeneratori_HyperXPR(IndexGeneratoreAttuale - 1)

            'Gas
            frmPlasmaHyperXPR1.txtGasTaglio(nG).Text = .sDatiGeneratore.sPlasmaGAS
            frmPlasmaHyperXPR1.txtGasProtezione(nG).Text = .sDatiGeneratore.sShieldGAS
            frmPlasmaHyperXPR1.txtGasTaglioValue(nG).Text = .sDatiGeneratore.sPlasmaCutflowDef
            frmPlasmaHyperXPR1.txtGasProtezioneValue(nG).Text = .sDatiGeneratore.sShieldCutflowDef
            frmPlasmaHyperXPR1.txtMixedGAS1(nG).Text = .sDatiGeneratore.sMixedGAS1Def
            frmPlasmaHyperXPR1.txtMixedGAS2(nG).Text = .sDatiGeneratore.sMixedGAS2Def
            frmPlasmaHyperXPR1.txtMixedGAS3(nG).Text = .sDatiGeneratore.sMixedGAS3Def


        End With

        ' Marking runs after the boxes are filled because it compares their new text with the FAC
        ' record.
        With ArrayDatiGeneratori_HyperXPR(IndexGeneratoreAttuale - 1)

            'Verifica e setta colore se sono cambiati
            Call VerificaSeDatiSonoCambiatiSettaColore_HyperXPR()
            Call HyperGeneraliXPR.AggiornaLabelGroup_HyperXPR()

        End With

    End Sub

    ''' <summary>
    ''' Saves the edited values of the current generator, returning at once when the cut ID is empty
    ''' or 0. Otherwise it copies the ten text boxes into ArrayDatiGeneratori_HyperXPR and patches
    ''' the same values into the matching USR line. It then writes the line back, reloads
    ''' tDbHyperXPR_FULL.USR and runs the export.
    ''' </summary>
    Public Sub SalvaProcessoAttuale_HyperXPR()

        'traferimento
        Dim szFunzioneH As String = "", sProcXPR As String = "", szMaterialType As String = "", sCorrent As String = "", sGasMix As String = ""
        Dim sSpessore As String = "", sCutType As String = "", n As Short, sFunH As String
        Dim nValue As String
        Dim nParam As Short, a() As String, sLine As String
        Dim nFileNum As Object

        n = IndexGeneratoreAttuale

        sFunH = ArrayGeneratori_HyperXPR(IndexGeneratoreAttuale - 1).sFunzioneH

        If sFunH = "" Or sFunH = "0" Then
            Exit Sub
        End If

        With ArrayDatiGeneratori_HyperXPR(IndexGeneratoreAttuale - 1).sDatiGeneratore

            ' MettiPunto is applied to every value stored here and written to the file, while the
            ' display path uses AggiornaPunto.
            .sSpeed = MettiPunto(frmPlasmaHyperXPR1.txtVelocita(n).Text)
            .sKerfWidth = MettiPunto(frmPlasmaHyperXPR1.txtKerf(n).Text)
            .sPierceDelay = MettiPunto(frmPlasmaHyperXPR1.txtTempoSfondamento(n).Text)
            .sCutHt = MettiPunto(frmPlasmaHyperXPR1.txtAltezzaTaglio(n).Text)
            .sXferHt = MettiPunto(frmPlasmaHyperXPR1.txtAltezzaTrasferimento(n).Text)
            .sPierceHt = MettiPunto(frmPlasmaHyperXPR1.txtAltezzaSfondamento(n).Text)
            .sArcVolt = MettiPunto(frmPlasmaHyperXPR1.txtTensioneArco(n).Text)
            .sNominalCurrent = MettiPunto(frmPlasmaHyperXPR1.txtCorrenteArco(n).Text)

        End With

        With ArrayDatiGeneratori_HyperXPR(IndexGeneratoreAttuale - 1).sDatiDORDANOR
            .sRitMovHCS = MettiPunto(frmPlasmaHyperXPR1.txtRitardoMovimento(n).Text)
            .sRitInsHCS = MettiPunto(frmPlasmaHyperXPR1.txtRitardoInserzione(n).Text)
        End With

        'cerca old record OLD VALUES save mod and write in file su riga giusta 1)
        'decomposeString process
        nParam = 100
        ' The current USR line is the base, so every column not edited below keeps its file value.
        ' If no line matches, the base is 100 zero fields; ScriviRecordFileUSR_HyperXPR only
        ' replaces lines whose first column equals the key, so that base is never added to the
        ' file.
        Call LeggiRecordDatiUSR_HyperXPR(sLine, nParam)   'LINEA COMPLETA STRINGA
        a = Split(sLine, ",")
        ' Column 0 is set to the cut ID, the key ScriviRecordFileUSR_HyperXPR uses to find the
        ' line to replace.
        a(0) = sFunH

        ' Column positions follow the layout read by FillProcessoParam_HyperXPR: 28 speed, 29
        ' kerf, 35 pierce delay, 32 cut height, 30 transfer height, 31 pierce height, 33 arc
        ' voltage, 14 nominal current.
        a(28) = MettiPunto(frmPlasmaHyperXPR1.txtVelocita(n).Text)
        a(29) = MettiPunto(frmPlasmaHyperXPR1.txtKerf(n).Text)
        a(35) = MettiPunto(frmPlasmaHyperXPR1.txtTempoSfondamento(n).Text)
        a(32) = MettiPunto(frmPlasmaHyperXPR1.txtAltezzaTaglio(n).Text)
        a(30) = MettiPunto(frmPlasmaHyperXPR1.txtAltezzaTrasferimento(n).Text)
        a(31) = MettiPunto(frmPlasmaHyperXPR1.txtAltezzaSfondamento(n).Text)
        a(33) = MettiPunto(frmPlasmaHyperXPR1.txtTensioneArco(n).Text)
        a(14) = MettiPunto(frmPlasmaHyperXPR1.txtCorrenteArco(n).Text)
        ' The delays go to the last two columns: 99 and 100 on a 101-field line, 98 and 99
        ' otherwise. A line with fewer than 100 fields raises an index error here.
        If UBound(a) = 100 Then
            a(99) = MettiPunto(frmPlasmaHyperXPR1.txtRitardoInserzione(n).Text)
            a(100) = MettiPunto(frmPlasmaHyperXPR1.txtRitardoMovimento(n).Text)
        Else
            a(98) = MettiPunto(frmPlasmaHyperXPR1.txtRitardoInserzione(n).Text)
            a(99) = MettiPunto(frmPlasmaHyperXPR1.txtRitardoMovimento(n).Text)
        End If

        sLine = ""

        'ricompone stringa process
        sLine = Join(a, ",")

        ' The order matters. The file is written first, then the USR table is reloaded from it so
        ' tDbHyperXPR_FULL.USR holds the new values, and only then does the export run.
        Call ScriviRecordFileUSR_HyperXPR(sLine)
        Call LeggiFileFacUsr_HyperXPR(tDbHyperXPR_FULL.USR, False)
        Call EsportaProcessi_HyperXPR()

    End Sub
#End Region


    ''' <summary>
    ''' Refills the materials combo of the selected tab with the three fixed materials. It restores
    ''' the stored material when the generator has a cut ID and otherwise chooses the first item.
    ''' The tab index plus one gives the generator number, so n - 1 addresses its slot.
    ''' </summary>
    Public Sub UpdateComboMateriali_HyperXPR()

        Dim sMaterial, sMat As String
        Dim nIndex As Integer, n As Short

        n = frmPlasmaHyperXPR1.tabStripHyper.SelectedIndex + 1

        With frmPlasmaHyperXPR1
            'Pulisce box riempimento
            .cbMateriale(n).Items.Clear()
            .cbMateriale(n).Items.Add("Aluminum")
            .cbMateriale(n).Items.Add("Mild Steel")
            .cbMateriale(n).Items.Add("Stainless Steel")

        End With

        With ArrayGeneratori_HyperXPR(n - 1)

            If .sFunzioneH <> "" Then

                'Imposta Materiale atv PRECEDENTE
                sMaterial = .sMateriale 'sMateriale Recuperato atv file

                'cerca e trova item precedente
                For nIndex = 0 To frmPlasmaHyperXPR1.cbMateriale(n).Items.Count - 1
                    ' When the stored material is not in the list, the loop ends with nIndex equal
                    ' to the item count. For a stored value X not listed, nIndex becomes 3, so the
                    ' Else below selects item 0 and stores its text, Aluminum.
                    sMat = frmPlasmaHyperXPR1.cbMateriale(n).Items.Item(nIndex).ToString()
                    If sMaterial = sMat Then
                        Exit For
                    End If
                Next
            Else
                nIndex = 0
            End If

            If frmPlasmaHyperXPR1.cbMateriale(n).Items.Count > 0 Then
                If nIndex < frmPlasmaHyperXPR1.cbMateriale(n).Items.Count Then
                    .sMateriale = sMaterial
                    frmPlasmaHyperXPR1.cbMateriale(n).SelectedIndex = nIndex
                Else 'scrive primo element
                    frmPlasmaHyperXPR1.cbMateriale(n).SelectedIndex = 0 'primo della lista
                    .sMateriale = frmPlasmaHyperXPR1.cbMateriale(n).Text
                End If
            End If

        End With

    End Sub

    ''' <summary>
    ''' Refills the currents combo of the selected tab with the distinct nominal currents of USR
    ''' records whose material matches the selected material text. While scanning, the combo itself
    ''' serves as the set of values already seen. It is then cleared, and the collected list is
    ''' sorted with SortCurrencyDOWN and added from the last sorted element to the first. Finally
    ''' the stored current is restored, or the first item chosen, by the same rule as the materials
    ''' combo.
    ''' </summary>
    Public Sub UpdateComboCorrenti_HyperXPR()

        Dim n As Short

        Dim sCorrente As String = ""
        Dim sTempCorrente As String
        Dim nIndex, nSpc, nInternalStartIndex As Short
        Dim sTempMaterial As String
        Dim sTemp As String = ""
        Dim Sorted() As Decimal
        ReDim Sorted(0)

        n = frmPlasmaHyperXPR1.tabStripHyper.SelectedIndex + 1


        frmPlasmaHyperXPR1.cbCorrente(n).Items.Clear()

        With tDbHyperXPR_FULL.USR
            For nIndex = 0 To .nNumeroProcessi - 1

                'TEMP sMaterial
                sTempMaterial = .sProcessi(nIndex).sDatiGeneratore.sMaterialType

                If frmPlasmaHyperXPR1.cbMateriale(n).Text = sTempMaterial Then 'solo il combo materiale selezionato
                    'LEGGI CORRENTE
                    sCorrente = tDbHyperXPR_FULL.USR.sProcessi(nIndex).sDatiGeneratore.sNominalCurrent

                    If sCorrente <> "" Then

                        'CONTROLLA CHE CORRENTE sia CORRETTA
                        For nInternalStartIndex = 0 To frmPlasmaHyperXPR1.cbCorrente(n).Items.Count - 1
                            sTempCorrente = GetItemString(frmPlasmaHyperXPR1.cbCorrente(n), nInternalStartIndex)
                            If sCorrente = sTempCorrente Then
                                ' Jumping to the label just before Next skips a value already in
                                ' the combo, so each current is added once.
                                GoTo ESCI_ULTIMO
                            End If
                        Next

                        If sTemp = "" Then
                            sTemp = sCorrente
                        Else
                            sTemp = sTemp & "," & sCorrente
                        End If

                        frmPlasmaHyperXPR1.cbCorrente(n).Items.Add(sCorrente)

                    End If

                End If


ESCI_ULTIMO:


            Next

        End With

        frmPlasmaHyperXPR1.cbCorrente(n).Items.Clear()

        Call SortCurrencyDOWN(sTemp, Sorted)

        For nIndex = 0 To UBound(Sorted)
            ' Reversed order: index 0 of the combo gets the last element of Sorted.
            frmPlasmaHyperXPR1.cbCorrente(n).Items.Add(CStr(Sorted(UBound(Sorted) - nIndex)))
        Next

        With ArrayGeneratori_HyperXPR(n - 1)

            ' The stored current is searched among the new items by exact text; if it is absent,
            ' nIndex ends at the item count and the first item is taken instead.
            If .sFunzioneH <> "" Then

                'Imposta corrente atv
                sCorrente = .sCorrente

                'cerca e trova item precedente
                For nIndex = 0 To frmPlasmaHyperXPR1.cbCorrente(n).Items.Count - 1
                    sTempCorrente = frmPlasmaHyperXPR1.cbCorrente(n).Items.Item(nIndex).ToString()
                    If sCorrente = sTempCorrente Then
                        Exit For
                    End If
                Next

            Else
                nIndex = 0
            End If

            If frmPlasmaHyperXPR1.cbCorrente(n).Items.Count > 0 Then
                If nIndex < frmPlasmaHyperXPR1.cbCorrente(n).Items.Count Then
                    .sCorrente = sCorrente
                    frmPlasmaHyperXPR1.cbCorrente(n).SelectedIndex = nIndex
                Else 'scrive primo element
                    frmPlasmaHyperXPR1.cbCorrente(n).SelectedIndex = 0
                    .sCorrente = frmPlasmaHyperXPR1.cbCorrente(n).Text
                End If
            End If

        End With

    End Sub

    ''' <summary>
    ''' Refills the gas combo with the distinct pairs, written as plasma gas, a hyphen and shield
    ''' gas, of USR records that match the selected material and current. Values are collected as in
    ''' the currents combo, sorted with SortString and added in reverse order; a single value is
    ''' used unsorted. When no record matches, Split of the empty collection gives one empty string,
    ''' so the combo gets one empty entry.
    ''' </summary>
    Public Sub UpdateComboTipiDiGas_HyperXPR()

        Dim sTELR() As String
        Dim n, nInternalStartIndex As Short
        Dim sNewMixGas As String = ""
        Dim sTempMixGas As String = ""
        Dim sMixGas As String
        Dim sTemp As String
        Dim sSpecial As String
        Dim sPlasma As String
        Dim sShield As String
        Dim sCorrente As String
        Dim nIndex As Short
        Dim sTempMaterial As String
        Dim nnNumbers() As String
        ReDim nnNumbers(0)

        n = frmPlasmaHyperXPR1.tabStripHyper.SelectedIndex + 1

        frmPlasmaHyperXPR1.cbTipoGas(n).Items.Clear()


        With tDbHyperXPR_FULL.USR
            For nIndex = 0 To .nNumeroProcessi - 1

                'TEMP sMaterial
                sTempMaterial = .sProcessi(nIndex).sDatiGeneratore.sMaterialType

                If frmPlasmaHyperXPR1.cbMateriale(n).Text = sTempMaterial Then 'solo il combo materiale selezionato
                    'LEGGI CORRENTE
                    sCorrente = tDbHyperXPR_FULL.USR.sProcessi(nIndex).sDatiGeneratore.sNominalCurrent

                    If frmPlasmaHyperXPR1.cbCorrente(n).Text = sCorrente Then 'Solo corrente selezionata e esistente

                        'LEGGI TIPO DI GAS
                        sTempMixGas = tDbHyperXPR_FULL.USR.sProcessi(nIndex).sDatiGeneratore.sPlasmaGAS & "-" & tDbHyperXPR_FULL.USR.sProcessi(nIndex).sDatiGeneratore.sShieldGAS

                        ' The pair built above is the same text that UpdateComboSpessori_HyperXPR
                        ' and UpdateComboCutType_HyperXPR compare with this combo's selection, so
                        ' the two formats must stay identical.
                        If sTempMixGas <> "" Then

                            'CONTROLLA CHE IL GAS non sia gia presente
                            For nInternalStartIndex = 0 To frmPlasmaHyperXPR1.cbTipoGas(n).Items.Count - 1
                                sMixGas = GetItemString(frmPlasmaHyperXPR1.cbTipoGas(n), nInternalStartIndex)
                                If sTempMixGas = sMixGas Then
                                    GoTo ESCI_ULTIMO
                                End If
                            Next

                            If sNewMixGas = "" Then
                                sNewMixGas = sTempMixGas
                            Else
                                sNewMixGas = sNewMixGas & "," & sTempMixGas
                            End If
                        End If

                        frmPlasmaHyperXPR1.cbTipoGas(n).Items.Add(sTempMixGas)

                    End If
                End If
ESCI_ULTIMO:
            Next
        End With

        nnNumbers = Split(sNewMixGas, ",")
        frmPlasmaHyperXPR1.cbTipoGas(n).Items.Clear()

        ' SortString is called only when there are at least two values.
        If UBound(nnNumbers) > 0 Then 'sort
            Call SortString(nnNumbers, sTELR)
        Else
            ReDim sTELR(0)
            sTELR(0) = nnNumbers(0)
        End If

        For nIndex = 0 To UBound(sTELR)
            frmPlasmaHyperXPR1.cbTipoGas(n).Items.Add(sTELR(UBound(sTELR) - nIndex))
        Next

        With ArrayGeneratori_HyperXPR(n - 1)

            If .sFunzioneH <> "" Then

                'Imposta gas atv
                sTempMixGas = .sTipoGas

                'cerca e trova item precedente
                For nIndex = 0 To frmPlasmaHyperXPR1.cbTipoGas(n).Items.Count - 1
                    sMixGas = frmPlasmaHyperXPR1.cbTipoGas(n).Items.Item(nIndex).ToString()
                    If sTempMixGas = sMixGas Then
                        Exit For
                    End If
                Next

            Else
                nIndex = 0
            End If

            If frmPlasmaHyperXPR1.cbTipoGas(n).Items.Count > 0 Then
                If nIndex < frmPlasmaHyperXPR1.cbTipoGas(n).Items.Count Then
                    .sTipoGas = sTempMixGas
                    frmPlasmaHyperXPR1.cbTipoGas(n).SelectedIndex = nIndex
                Else 'scrive primo element
                    frmPlasmaHyperXPR1.cbTipoGas(n).SelectedIndex = 0
                    .sTipoGas = frmPlasmaHyperXPR1.cbTipoGas(n).Text
                End If
            End If

        End With

    End Sub

    ''' <summary>
    ''' Refills the thickness combo with the distinct thicknesses of USR records that match the
    ''' selected material, current and gas pair. It uses the same collect, SortCurrencyDOWN sort and
    ''' reverse-add steps as the currents combo, then restores the stored thickness or picks the
    ''' first item.
    ''' </summary>
    Public Sub UpdateComboSpessori_HyperXPR()

        Dim sSpessore As String = ""
        Dim sTempSpessore As String
        Dim sTempSpc As String = ""
        Dim nIndex, n, nInternalStartIndex As Short
        Dim sTempMixGas As String
        Dim sTempMaterial, sTempCorrente As String
        Dim Sorted() As Decimal
        ReDim Sorted(0)

        n = (frmPlasmaHyperXPR1.tabStripHyper.SelectedIndex) + 1

        frmPlasmaHyperXPR1.cbSpessore(n).Items.Clear()

        With tDbHyperXPR_FULL.USR
            For nIndex = 0 To .nNumeroProcessi - 1


                sTempMaterial = .sProcessi(nIndex).sDatiGeneratore.sMaterialType

                If frmPlasmaHyperXPR1.cbMateriale(n).Text = sTempMaterial Then 'solo il combo materiale selezionato
                    'LEGGI CORRENTE
                    sTempCorrente = tDbHyperXPR_FULL.USR.sProcessi(nIndex).sDatiGeneratore.sNominalCurrent

                    If frmPlasmaHyperXPR1.cbCorrente(n).Text = sTempCorrente Then
                        'Esiste valore?
                        sTempMixGas = tDbHyperXPR_FULL.USR.sProcessi(nIndex).sDatiGeneratore.sPlasmaGAS & "-" & tDbHyperXPR_FULL.USR.sProcessi(nIndex).sDatiGeneratore.sShieldGAS

                        If frmPlasmaHyperXPR1.cbTipoGas(n).Text = sTempMixGas Then

                            sSpessore = tDbHyperXPR_FULL.USR.sProcessi(nIndex).sDatiGeneratore.sThickNessDecimal

                            If sSpessore <> "" Then

                                'CONTROLLA CHE LO SPESSORE non sia gia presente
                                For nInternalStartIndex = 0 To frmPlasmaHyperXPR1.cbSpessore(n).Items.Count - 1
                                    sTempSpessore = GetItemString(frmPlasmaHyperXPR1.cbSpessore(n), nInternalStartIndex)
                                    If sSpessore = sTempSpessore Then
                                        GoTo ESCI_ULTIMO
                                    End If
                                Next

                                If sTempSpc = "" Then
                                    sTempSpc = sSpessore
                                Else
                                    sTempSpc = sTempSpc & "," & sSpessore
                                End If

                                frmPlasmaHyperXPR1.cbSpessore(n).Items.Add(sSpessore)

                            End If

                        End If

                    End If
                End If


ESCI_ULTIMO:

            Next

        End With

        frmPlasmaHyperXPR1.cbSpessore(n).Items.Clear()

        Call SortCurrencyDOWN(sTempSpc, Sorted)

        frmPlasmaHyperXPR1.cbSpessore(n).Items.Clear()
        For nIndex = 0 To UBound(Sorted)
            frmPlasmaHyperXPR1.cbSpessore(n).Items.Add(CStr(Sorted(UBound(Sorted) - nIndex)))
        Next

        With ArrayGeneratori_HyperXPR(n - 1)

            If .sFunzioneH <> "" Then

                'Imposta spessore atv
                sSpessore = .sSpessore

                'cerca e trova item precedente
                For nIndex = 0 To frmPlasmaHyperXPR1.cbSpessore(n).Items.Count - 1
                    sTempSpessore = frmPlasmaHyperXPR1.cbSpessore(n).Items.Item(nIndex).ToString()
                    If sSpessore = sTempSpessore Then
                        Exit For
                    End If
                Next

            Else
                nIndex = 0
            End If

            If frmPlasmaHyperXPR1.cbSpessore(n).Items.Count > 0 Then
                If nIndex < frmPlasmaHyperXPR1.cbSpessore(n).Items.Count Then
                    .sSpessore = sSpessore
                    frmPlasmaHyperXPR1.cbSpessore(n).SelectedIndex = nIndex
                Else 'scrive primo element
                    frmPlasmaHyperXPR1.cbSpessore(n).SelectedIndex = 0 'primo della lista
                    .sSpessore = frmPlasmaHyperXPR1.cbSpessore(n).Text
                End If
            End If

        End With

    End Sub

    ''' <summary>
    ''' Refills the cut-type combo with the distinct cut types of USR records that match all four
    ''' earlier selections. Unlike the gas and number combos, the sorted values are added in
    ''' SortString order, not reversed.
    ''' </summary>
    Public Sub UpdateComboCutType_HyperXPR()

        Dim sCutType As String = ""
        Dim sTempCutType As String
        Dim sArrayCutType() As String
        Dim ArrayTemp() As String
        Dim Trimed As String
        Dim n, nIndex, nInternalStartIndex As Short
        Dim sTemp As String
        Dim sTempMixGas As String
        Dim sTempMaterial, sTempCorrente, sTempSpessore As String, sTempSP As String
        Dim sArraySpc() As String

        n = (frmPlasmaHyperXPR1.tabStripHyper.SelectedIndex) + 1

        frmPlasmaHyperXPR1.cbCutType(n).Items.Clear()

        With tDbHyperXPR_FULL.USR
            For nIndex = 0 To .nNumeroProcessi - 1

                'TEMP sMaterial
                sTempMaterial = .sProcessi(nIndex).sDatiGeneratore.sMaterialType

                If frmPlasmaHyperXPR1.cbMateriale(n).Text = sTempMaterial Then 'solo il combo materiale selezionato
                    'LEGGI CORRENTE
                    sTempCorrente = tDbHyperXPR_FULL.USR.sProcessi(nIndex).sDatiGeneratore.sNominalCurrent

                    If frmPlasmaHyperXPR1.cbCorrente(n).Text = sTempCorrente Then 'Solo corrente selezionata e esistente

                        sTempMixGas = tDbHyperXPR_FULL.USR.sProcessi(nIndex).sDatiGeneratore.sPlasmaGAS & "-" & tDbHyperXPR_FULL.USR.sProcessi(nIndex).sDatiGeneratore.sShieldGAS

                        If frmPlasmaHyperXPR1.cbTipoGas(n).Text = sTempMixGas Then

                            sTempSpessore = tDbHyperXPR_FULL.USR.sProcessi(nIndex).sDatiGeneratore.sThickNessDecimal

                            ' The record's thickness is compared in its AggiornaPunto form with
                            ' the combo text.
                            If frmPlasmaHyperXPR1.cbSpessore(n).Text = AggiornaPunto(sTempSpessore) Then

                                sCutType = tDbHyperXPR_FULL.USR.sProcessi(nIndex).sDatiGeneratore.sCutType

                                If sCutType <> "" Then

                                    'CONTROLLA CHE IL CUT TYPE non sia gia presente
                                    For nInternalStartIndex = 0 To frmPlasmaHyperXPR1.cbCutType(n).Items.Count - 1
                                        sTempCutType = GetItemString(frmPlasmaHyperXPR1.cbCutType(n), nInternalStartIndex)
                                        If sCutType = sTempCutType Then
                                            GoTo ESCI_ULTIMO
                                        End If
                                    Next

                                    If sTemp = "" Then
                                        sTemp = sCutType
                                    Else
                                        sTemp = sTemp & "," & sCutType
                                    End If

                                    frmPlasmaHyperXPR1.cbCutType(n).Items.Add(sCutType)

                                End If
                            End If
                        End If
                    End If
                End If
ESCI_ULTIMO:

            Next
        End With

        sArrayCutType = Split(sTemp, ",")

        Call SortString(sArrayCutType, ArrayTemp)

        frmPlasmaHyperXPR1.cbCutType(n).Items.Clear()

        For nIndex = 0 To UBound(ArrayTemp)
            frmPlasmaHyperXPR1.cbCutType(n).Items.Add(CStr(ArrayTemp(nIndex)))
        Next

        With ArrayGeneratori_HyperXPR(n - 1)

            If .sFunzioneH <> "" Then
                'Imposta cut type atv
                sCutType = .sCutType

                'cerca e trova item precedente
                For nIndex = 0 To frmPlasmaHyperXPR1.cbCutType(n).Items.Count - 1
                    sTempCutType = frmPlasmaHyperXPR1.cbCutType(n).Items.Item(nIndex).ToString()
                    If sCutType = sTempCutType Then
                        Exit For
                    End If
                Next

            Else
                nIndex = 0
            End If

            If frmPlasmaHyperXPR1.cbCutType(n).Items.Count > 0 Then
                If nIndex < frmPlasmaHyperXPR1.cbCutType(n).Items.Count Then
                    .sCutType = sCutType
                    frmPlasmaHyperXPR1.cbCutType(n).SelectedIndex = nIndex
                Else 'scrive primo element
                    .sCutType = frmPlasmaHyperXPR1.cbCutType(n).Text
                    frmPlasmaHyperXPR1.cbCutType(n).SelectedIndex = 0 'primo della lista
                End If
            End If

        End With

    End Sub

#Region "Atomic Database Parameters Functions"

#Region "Function Build"
    ''' <summary>
    ''' Copies the DORDANOR data and nine generator fields (from USR also the two cut flows the PLC
    ''' send reads) of the first record whose cut ID equals sFunzioneH. Initialize has an empty
    ''' body, so fields not copied keep the caller's values.
    ''' </summary>
    Public Function FindAndLoadProcessFacUsrDaFunzioneH_HyperXPR(ByVal bFac As Boolean, ByVal sFunzioneH As String, ByRef sArrayCUT As DATI_PROCESSO_XPR) As Boolean

        Dim i As Integer
        Dim RetOper As Boolean
        Dim szFunzioneH As String

        RetOper = False
        sArrayCUT.Initialize()

        szFunzioneH = sFunzioneH

        ' For a FAC lookup the first character of the cut ID is replaced by 2 before matching, so
        ' 101 becomes 201; a USR lookup uses the ID unchanged. The change is made on a local copy,
        ' so the caller's value stays as it was.
        If bFac Then

            'Get Process id from ID
            Mid(szFunzioneH, 1) = "2"

            With tDbHyperXPR_FULL.FAC
                ' Only the first nNumeroProcessi entries are searched, and the first matching cut
                ' ID wins.
                For i = 0 To .nNumeroProcessi - 1
                    If .sProcessi(i).sDatiDORDANOR.sProcCutID = szFunzioneH Then

                        sArrayCUT.sDatiDORDANOR.sProcCutID = .sProcessi(i).sDatiDORDANOR.sProcCutID
                        sArrayCUT.sDatiDORDANOR.sRitInsHCS = .sProcessi(i).sDatiDORDANOR.sRitInsHCS
                        sArrayCUT.sDatiDORDANOR.sRitMovHCS = .sProcessi(i).sDatiDORDANOR.sRitMovHCS

                        sArrayCUT.sDatiGeneratore.sSpeed = .sProcessi(i).sDatiGeneratore.sSpeed
                        sArrayCUT.sDatiGeneratore.sKerfWidth = .sProcessi(i).sDatiGeneratore.sKerfWidth
                        sArrayCUT.sDatiGeneratore.sPierceDelay = .sProcessi(i).sDatiGeneratore.sPierceDelay
                        sArrayCUT.sDatiGeneratore.sCutHt = .sProcessi(i).sDatiGeneratore.sCutHt
                        sArrayCUT.sDatiGeneratore.sXferHt = .sProcessi(i).sDatiGeneratore.sXferHt
                        sArrayCUT.sDatiGeneratore.sPierceHt = .sProcessi(i).sDatiGeneratore.sPierceHt
                        sArrayCUT.sDatiGeneratore.sArcVolt = .sProcessi(i).sDatiGeneratore.sArcVolt
                        sArrayCUT.sDatiGeneratore.sNominalCurrent = .sProcessi(i).sDatiGeneratore.sNominalCurrent
                        sArrayCUT.sDatiGeneratore.sXPRProcessID = .sProcessi(i).sDatiGeneratore.sXPRProcessID

                        RetOper = True

                        Exit For

                    End If
                Next
            End With

        Else

            With tDbHyperXPR_FULL.USR
                For i = 0 To .nNumeroProcessi - 1
                    If .sProcessi(i).sDatiDORDANOR.sProcCutID = szFunzioneH Then

                        sArrayCUT.sDatiDORDANOR.sProcCutID = .sProcessi(i).sDatiDORDANOR.sProcCutID
                        sArrayCUT.sDatiDORDANOR.sRitInsHCS = .sProcessi(i).sDatiDORDANOR.sRitInsHCS
                        sArrayCUT.sDatiDORDANOR.sRitMovHCS = .sProcessi(i).sDatiDORDANOR.sRitMovHCS

                        sArrayCUT.sDatiGeneratore.sSpeed = .sProcessi(i).sDatiGeneratore.sSpeed
                        sArrayCUT.sDatiGeneratore.sKerfWidth = .sProcessi(i).sDatiGeneratore.sKerfWidth
                        sArrayCUT.sDatiGeneratore.sPierceDelay = .sProcessi(i).sDatiGeneratore.sPierceDelay
                        sArrayCUT.sDatiGeneratore.sCutHt = .sProcessi(i).sDatiGeneratore.sCutHt
                        sArrayCUT.sDatiGeneratore.sXferHt = .sProcessi(i).sDatiGeneratore.sXferHt
                        sArrayCUT.sDatiGeneratore.sPierceHt = .sProcessi(i).sDatiGeneratore.sPierceHt
                        sArrayCUT.sDatiGeneratore.sArcVolt = .sProcessi(i).sDatiGeneratore.sArcVolt
                        sArrayCUT.sDatiGeneratore.sNominalCurrent = .sProcessi(i).sDatiGeneratore.sNominalCurrent
                        sArrayCUT.sDatiGeneratore.sXPRProcessID = .sProcessi(i).sDatiGeneratore.sXPRProcessID
                        sArrayCUT.sDatiGeneratore.sPlasmaCutflowDef = .sProcessi(i).sDatiGeneratore.sPlasmaCutflowDef
                        sArrayCUT.sDatiGeneratore.sShieldCutflowDef = .sProcessi(i).sDatiGeneratore.sShieldCutflowDef

                        RetOper = True

                        Exit For

                    End If
                Next
            End With

        End If

        ' False means no record matched, and sArrayCUT is then returned as passed in.
        Return RetOper

    End Function

    ''' <summary>
    ''' Returns column 5 of the first USR line whose column 0 equals sFunzH without its first
    ''' character, so H101 is looked up as 101, or an empty string when no line matches. The file is
    ''' read from disk on each call and split on a literal comma.
    ''' </summary>
    Public Function FindXPRprocessID(ByRef sFunzH As String) As String

        Dim nFileNum As Short
        Dim Linea(), sFunzHT, sLinea As String
        Dim retur As String = ""

        sFunzHT = Mid(sFunzH, 2)

        nFileNum = FreeFile()

        FileOpen(nFileNum, HyperGeneraliXPR.szPathFileUSR_PlasmaXPR, OpenMode.Input)

        While EOF(nFileNum) <> True

            sLinea = LineInput(nFileNum)
            Linea = Split(sLinea, ",")

            If Linea(0) = sFunzHT Then
                retur = Linea(5)
                Exit While
            End If
        End While

        FileClose(nFileNum)

        Return retur

    End Function

#End Region

    ''' <summary>
    ''' Copies the DORDANOR data and nine generator fields of the current generator's loaded record into
    ''' sArray, each through AggiornaPunto.
    ''' </summary>
    Public Sub LoadProcessParametersCutUSR_HyperXPR(ByRef nProcess As String, ByRef sArray As DATI_PROCESSO_XPR)

        ' Copies from the record that RiempiArrayDati_HyperXPR loaded for the current generator,
        ' not from the USR table; members of sArray not listed here are left as passed in.
        Dim nIndexGen As Short = IndexGeneratoreAttuale - 1

        With ArrayDatiGeneratori_HyperXPR(nIndexGen).sDatiDORDANOR
            sArray.sDatiDORDANOR.sProcCutID = AggiornaPunto(.sProcCutID)
            sArray.sDatiDORDANOR.sRitInsHCS = AggiornaPunto(.sRitInsHCS)
            sArray.sDatiDORDANOR.sRitMovHCS = AggiornaPunto(.sRitMovHCS)
        End With

        With ArrayDatiGeneratori_HyperXPR(nIndexGen).sDatiGeneratore
            sArray.sDatiGeneratore.sXPRProcessID = AggiornaPunto(.sXPRProcessID)
            sArray.sDatiGeneratore.sSpeed = AggiornaPunto(.sSpeed)
            sArray.sDatiGeneratore.sKerfWidth = AggiornaPunto(.sKerfWidth)
            sArray.sDatiGeneratore.sPierceDelay = AggiornaPunto(.sPierceDelay)
            sArray.sDatiGeneratore.sCutHt = AggiornaPunto(.sCutHt)
            sArray.sDatiGeneratore.sPierceHt = AggiornaPunto(.sPierceHt)
            sArray.sDatiGeneratore.sXferHt = AggiornaPunto(.sXferHt)
            sArray.sDatiGeneratore.sArcVolt = AggiornaPunto(.sArcVolt)
            sArray.sDatiGeneratore.sNominalCurrent = AggiornaPunto(.sNominalCurrent)
        End With

    End Sub

#End Region

End Module

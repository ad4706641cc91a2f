' Keeps the waterjet material database in memory and moves it between INI-style files, the wizard
' and the CNC. Material files (*.USR for user data, *.FAC for factory data) in the DbWaterJet
' folder are scanned into module-level lists of materials, thicknesses and process strings, with
' material names looked up per language. The selected file's paths are then held in
' szPathFileUSR_WaterJet and szPathFileFAC_WaterJet, which the thickness, export and FAC-creation
' routines read. A six-character H code ties these together: H3x selects user data and H4x factory
' data, the next two digits select the material, and the whole code is matched against the
' thickness lines whose values go to the PLC. The wizard routines either discard the backups kept
' in RECOVERY folders or move them back over the edited files.
Option Compare Text
Option Strict Off
Option Explicit On

Imports System.IO
Imports System.Math
Imports System.Runtime.InteropServices
Imports Microsoft.VisualBasic.Compatibility
Imports VB = Microsoft.VisualBasic

Module WaterGenerali

    ''' <summary>
    ''' Holds a selected index and three texts. VBFixedArray(2) only marks the bound 0 to 2, and a
    ''' structure's array field starts as Nothing, so Initialize must run before the array is used.
    ''' </summary>
    Public Structure TIPO_STANDARD
        Public nIndex As Short
        <VBFixedArray(2)> Public sStandardText() As String
        Sub Initialize()
            ReDim sStandardText(2)
        End Sub
    End Structure

    ''' <summary>
    ''' Same pattern with four texts, bounds 0 to 3.
    ''' </summary>
    Public Structure TIPO_CON_FORATURA_DINAMICA
        Public nIndex As Short
        <VBFixedArray(3)> Public sConForaturaDinamicaText() As String
        Sub Initialize()
            ReDim sConForaturaDinamicaText(3)
        End Sub
    End Structure

    ''' <summary>
    ''' Same pattern with two texts, bounds 0 to 1.
    ''' </summary>
    Public Structure TIPO_CON_TEMPI_DI_SOSTA
        Public nIndex As Short
        <VBFixedArray(1)> Public sConTempiDiSostaText() As String
        Sub Initialize()
            ReDim sConTempiDiSostaText(1)
        End Sub
    End Structure

    ''' <summary>
    ''' nIndexMode takes one of the three constants. sTipoInizioTaglio holds the caption for each
    ''' mode, indexed by that same value; CheckAndSetForeColor_WaterJet looks the caption up with
    ''' USR.Dati(idText).
    ''' </summary>
    Public Structure TIPO_INIZIO_TAGLIO
        ' Values of nIndexMode (Dati(1)): standard, dynamic piercing, dwell times.
        Public Const INIZIO_DALL_ASSE_Z As Short = 0
        Public Const INIZIO_DA_FORATURA As Short = 1
        Public Const INIZIO_AD_TEMPO As Short = 2
        Public nIndexMode As Short

        <VBFixedArray(2)> Public sTipoInizioTaglio() As String
        Dim tStandard As TIPO_STANDARD
        Dim tConForaturaDinamica As TIPO_CON_FORATURA_DINAMICA
        Dim tConTempiDiSosta As TIPO_CON_TEMPI_DI_SOSTA
        ''' <summary>
        ''' One call allocates the caption array and the arrays of all three private sub-structures,
        ''' so callers need only this outer Initialize.
        ''' </summary>
        Sub Initialize()
            ReDim sTipoInizioTaglio(2)
            tStandard.Initialize()
            tConForaturaDinamica.Initialize()
            tConTempiDiSosta.Initialize()
        End Sub
    End Structure

    ''' <summary>
    ''' Three abrasive captions (bounds 0 to 2). CheckAndSetForeColor_WaterJet indexes them with the
    ''' stored data value.
    ''' </summary>
    Public Structure TIPO_ABRASIVO
        Public nIndex As Short
        <VBFixedArray(2)> Public sTipoAbrasivoText() As String
        Sub Initialize()
            ReDim sTipoAbrasivoText(2)
        End Sub
    End Structure

    ''' <summary>
    ''' Six cut-quality captions (bounds 0 to 5). nIndex is the selected quality: it is the first
    ''' value sent to the PLC, and it offsets the speed and acceleration slots checked in
    ''' CheckAndSetForeColor_WaterJet.
    ''' </summary>
    Public Structure QUALITA_TAGLIO
        Public nIndex As Short
        <VBFixedArray(5)> Public sQualitaTaglioText() As String
        Sub Initialize()
            ReDim sQualitaTaglioText(5)
        End Sub
    End Structure

    ''' <summary>
    ''' Names of the language subfolders under LANGUAGES. The characters from the third on, for
    ''' example ".ENG" from "01.ENG", become the extension of each folder's materials text file.
    ''' </summary>
    Public Structure WATERJET_LANG_ID
        Public sLangID() As String

        Sub Initialize()
            ReDim sLangID(5)
            sLangID(0) = "00.ITA"
            sLangID(1) = "01.ENG"
            sLangID(2) = "02.FRA"
            sLangID(3) = "03.SPA"
            sLangID(4) = "04.DEU"
            sLangID(5) = "05.CST"
        End Sub

    End Structure

    ''' <summary>
    ''' Texts for the wizard message dialog. The routines below set nMsgMode, and where needed
    ''' sMateriale, before calling ShowDialog.
    ''' </summary>
    Public Structure WATERJET_WIZARD_MSG
        Public sMateriale As String
        Public sSpessore As String

        Public sMsgButOK As String
        Public sMsgButYES As String
        Public sMsgButNO As String

        Public sMsgNoEliminaTuttiMateriali As String
        Public sMsgNoEliminaMaterialeInUso As String
        Public sMsgNoEntryPerMateriale As String
        Public sMsgMaterialeGiaPresente As String
        Public sMsgAggiuntoMateriale As String

        Public sMsgNoEliminaTuttiSpessori As String
        Public sMsgNoEliminaSpessoreInUso As String
        Public sMsgNoEntryPerSpessore As String
        Public sMsgSpessoreGiaPresente As String
        Public sMsgAggiuntoSpessore As String

        Public sMsgVuoiSalvarlo As String
        Public sMsgAlcuniFilesModificati As String
        Public sMsgVuoiSalvareLeModificheEseguite As String
        Public sMsgEliminaFilesDiBackup As String
        Public sMsgCampiNonDefiniti As String

        Public sMsgVuoiEliminareMateriale As String
        Public sMsgPotraiRipristinareMateriale As String
        Public sMsgVuoiEliminareSpessore As String
        Public sMsgEliminaTuttiFilesBackup As String

        Public sMsgPrimaDiProseguire As String
        Public sMsgVuoiProseguire As String

        ''' <summary>
        ''' Button captions get English defaults; every other text starts empty.
        ''' </summary>
        Sub Initialize()
            sMateriale = ""
            sSpessore = ""

            sMsgButOK = "OK"
            sMsgButYES = "YES"
            sMsgButNO = "NO"

            sMsgNoEliminaTuttiMateriali = ""
            sMsgNoEliminaMaterialeInUso = ""
            sMsgNoEntryPerMateriale = ""
            sMsgMaterialeGiaPresente = ""
            sMsgAggiuntoMateriale = ""

            sMsgNoEliminaTuttiSpessori = ""
            sMsgNoEliminaSpessoreInUso = ""
            sMsgNoEntryPerSpessore = ""
            sMsgSpessoreGiaPresente = ""
            sMsgAggiuntoSpessore = ""

            sMsgVuoiSalvarlo = ""
            sMsgAlcuniFilesModificati = ""
            sMsgVuoiSalvareLeModificheEseguite = ""
            sMsgEliminaFilesDiBackup = ""
            sMsgCampiNonDefiniti = ""

            sMsgVuoiEliminareMateriale = ""
            sMsgPotraiRipristinareMateriale = ""
            sMsgVuoiEliminareSpessore = ""
            sMsgEliminaTuttiFilesBackup = ""

            sMsgPrimaDiProseguire = ""
            sMsgVuoiProseguire = ""
        End Sub
    End Structure

    ''' <summary>
    ''' Parallel arrays with one slot per material file accepted by
    ''' MemorizzaListaDbMateriali_WaterJet. The same index gives the display name, the ID string
    ''' compared with two digits of an H code, and the full .USR path. nIndexMat records the
    ''' selected slot.
    ''' </summary>
    Public Structure WATERJET_MATERIALI_LIST
        Dim nIndexMat As Short
        Dim sMaterialName() As String
        Dim nMaterialID() As String
        Dim sMaterialFile() As String
    End Structure

    ''' <summary>
    ''' Thickness values of the current material as strings, in the order produced by
    ''' MemorizzaListaSpessoriPerMateriale_WaterJet. nIndexSpes is the selected position.
    ''' </summary>
    Public Structure WATERJET_SPESSORI_LIST
        Dim nIndexSpes As Short
        Dim sSpessoreValue() As String
        Sub Initialize()
            ReDim sSpessoreValue(99)
        End Sub
    End Structure

    ''' <summary>
    ''' One process record of 33 Decimal values. Slot 0 holds the digits of the H code and slots 1
    ''' onward hold the comma-separated values of a thickness line, converted to numbers.
    ''' </summary>
    Public Structure WATERJET_PROCESSO
        <VBFixedArray(32)> Public Dati() As Decimal
        Sub Initialize()
            ReDim Dati(32)
        End Sub
    End Structure

    ''' <summary>
    ''' Wizard view of one material: one process record per thickness that has data, the thickness
    ''' names and their positions, and the current material and thickness. The current material and
    ''' thickness are used to restore the selection when the same material is loaded again.
    ''' </summary>
    Public Structure WATERJET_PROCESSI_LIST
        Dim sMatID As String
        Dim sMaterialeAttuale As String
        Dim nIndexSpessoreAttuale As Integer
        Dim sSpessoreAttuale As String
        Dim sProcessi() As WATERJET_PROCESSO
        Dim sSpessoriName() As String
        Dim sSpessoriIndex() As String
        ''' <summary>
        ''' Preallocates 100 process records, each with its own 33-value array, and 21 thickness
        ''' slots. The load routines later cut these down to the real counts.
        ''' </summary>
        Sub Initialize()
            sMatID = ""
            sMaterialeAttuale = ""
            nIndexSpessoreAttuale = 0
            sSpessoreAttuale = ""
            ReDim sProcessi(99)
            ReDim sSpessoriName(20)
            ReDim sSpessoriIndex(20)
            For c As Integer = 0 To 99
                sProcessi(c).Initialize()
            Next c
        End Sub
    End Structure

    Public bInterfInitialized As Boolean
    Public sMaterNameSelWiz As String
    Public sSpessNameSelWiz As String
    Public WizNewSpessoreName As String
    Public bWizNewMaterialAdded As Boolean
    ''' <summary>
    ''' Names entered for a new material. Slot 0 gives the Db &lt;name&gt;.USR file that is deleted
    ''' when the new material is discarded.
    ''' </summary>
    Public WizArrayNewMaterialName(5) As String
    ''' <summary>
    ''' Chooses the dialog message; this module sets 7, 8 and 14 before its ShowDialog calls.
    ''' </summary>
    Public nMsgMode As Integer
    Public tLangID_WaterJet As WATERJET_LANG_ID
    Public tWizardMsgBoxTesti_WaterJet As WATERJET_WIZARD_MSG
    Public tListaMateriali_WaterJet As WATERJET_MATERIALI_LIST
    Public tListaSpessoriPerMateriale_WaterJet As WATERJET_SPESSORI_LIST
    ''' <summary>
    ''' Wizard material currently loaded. Its sMaterialeAttuale and nIndexSpessoreAttuale decide
    ''' which thickness MemorizzaListaSpessoriPerMateriale_WaterJet selects.
    ''' </summary>
    Public tWizListaProcessiPerMateriale_WaterJet As WATERJET_PROCESSI_LIST
    ''' <summary>
    ''' Process strings of the form "H-code - material - thickness mm". Each list routine rebuilds
    ''' this array and then copies it, sorted, into ListaProcessi_WaterJet.
    ''' </summary>
    Public ArrayProcessiPerMateriale_WaterJet() As String
    Public nPointWaterjet As System.Drawing.Point

    Public Const WaterJetConfigFile As String = "WaterJet.ini"
    Public szConfigFilePathWaterJet As String
    Public szFileTabelle_WaterJet As String
    ''' <summary>
    ''' Paths of the selected material's user file and its .FAC twin, both set by
    ''' MemorizzaFileNameMaterialeDaFunzione_WaterJet.
    ''' </summary>
    Public szPathFileUSR_WaterJet As String
    Public szPathFileFAC_WaterJet As String
    Public nIndexParamSelezionato As String
    Public sParamSelezionato As String
    Public nQualitaSelezionata As String
    Public sQualitaSelezionata As String
    Public nTipoSelezionato As String
    Public sTipoSelezionato As String
    Public nAbrasivoSelezionato As String
    Public sAbrasivoSelezionato As String
    ''' <summary>
    ''' Selects the base slot of the value group edited through txtValue: 0, 1 and 2 map to FAC.Dati
    ''' 15, 20 and 25.
    ''' </summary>
    Public nDataEntryValue As Short
    Public sDataEntryText As String
    Public tTipoInizioTaglio As TIPO_INIZIO_TAGLIO
    Public tTipoAbrasivo As TIPO_ABRASIVO
    Public tQualitaTaglio As QUALITA_TAGLIO

    ''' <summary>
    ''' Rebuilds tListaMateriali_WaterJet from the .USR files in DbWaterJet. A file gets a slot only
    ''' when it has an ID_MATERIALE entry and that ID has a name in the current language section of
    ''' the materials text file. Files that fail either lookup leave no gap in the arrays.
    ''' </summary>
    Public Sub MemorizzaListaDbMateriali_WaterJet()

        Dim r As Integer

        Dim szSourcePath As String
        Dim szPathFileToSearch As String
        Dim sPathName As String

        Dim sSection As String
        Dim sEntry As String
        Dim sDefault As String
        Dim sReturn As String
        Dim Size As Integer

        Dim sNameMateriale As String
        Dim sFileName As String

        Dim nIndex As Short = 0

        ' Room for up to 100 materials; the arrays are cut to the real count after the scan.
        ReDim tListaMateriali_WaterJet.sMaterialName(99)
        ReDim tListaMateriali_WaterJet.nMaterialID(99)
        ReDim tListaMateriali_WaterJet.sMaterialFile(99)

        ' Paths are built from the executable's folder, so the database must sit in DbWaterJet
        ' beside it.
        szSourcePath = My.Application.Info.DirectoryPath & "\" & "DbWaterJet\"
        szPathFileToSearch = szSourcePath & "*.USR"

        ' Dir with a pattern starts the enumeration, and each later Dir() with no arguments
        ' returns the next match. No other Dir call may run inside this loop, or it would restart
        ' the enumeration.
        sPathName = Dir(szPathFileToSearch)
        Do Until sPathName = ""
            If sPathName <> "." And sPathName <> ".." Then
                If ((GetAttr(szSourcePath & sPathName) And vbNormal) = 0) Then
                    ' leggo ID_MATERIALE
                    sSection = "Materiale"
                    sEntry = "ID_MATERIALE"
                    sDefault = ""
                    ' The API fills this preallocated 256-character buffer, so longer values are
                    ' cut to fit.
                    sReturn = Space(256)
                    Size = 256
                    r = GetPrivateProfileString(sSection, sEntry, sDefault, sReturn, Size, szSourcePath & sPathName)

                    If r > 0 Then
                        sFileName = Trim(sReturn)
                        ' Trim removes the space padding of the buffer, which leaves the
                        ' terminator written after the value as the last character; Left then
                        ' drops it. For a buffer holding "ABCD12", a terminator and spaces, the
                        ' result is "ABCD12".
                        sFileName = Left(sFileName, Len(Trim(sReturn)) - 1)

                        ' Keeps the ID from its fifth character on, so "ABCD12" gives "12".
                        ' MemorizzaFileNameMaterialeDaFunzione_WaterJet and
                        ' InviaDatiA_Cnc_DaPlc_WaterJet compare this value with two characters of
                        ' an H code.
                        tListaMateriali_WaterJet.nMaterialID(nIndex) = Mid(sFileName, 5)
                        tListaMateriali_WaterJet.sMaterialFile(nIndex) = szSourcePath & sPathName

                        ' leggo nome materiale con lingua
                        sSection = sLangExtension
                        sEntry = sFileName
                        sDefault = ""
                        sReturn = Space(256)
                        Size = 256
                        ' The full ID value is the key in the language section; this lookup in the
                        ' materials text file uses the wide-character API.
                        r = GetPrivateProfileStringW(sSection, sEntry, sDefault, sReturn, 256, szMsgFilePathMateriali)

                        If r > 0 Then
                            sFileName = Trim(sReturn)
                            sFileName = Left(sFileName, Len(Trim(sReturn)) - 1)

                            tListaMateriali_WaterJet.sMaterialName(nIndex) = sFileName

                            ' The index advances only here, so a file without a translated name
                            ' leaves its slot to be overwritten by the next file.
                            nIndex = nIndex + 1
                        End If
                    End If
                End If
            End If
            sPathName = Dir()
        Loop

        ' Resize array after recovering
        ReDim Preserve tListaMateriali_WaterJet.sMaterialName(nIndex - 1)
        ReDim Preserve tListaMateriali_WaterJet.nMaterialID(nIndex - 1)
        ReDim Preserve tListaMateriali_WaterJet.sMaterialFile(nIndex - 1)

    End Sub

    ''' <summary>
    ''' Builds the display list of processes across all materials. For each .USR file it reads the
    ''' comma-separated thickness list and resolves the material ID to its translated name, keeping
    ''' the raw ID when no translation exists. It then adds one entry for each thickness that has a
    ''' data line, and finally sorts the result into ListaProcessi_WaterJet.
    ''' </summary>
    Public Sub MemorizzaListaProcessiPerTuttiMateriali_WaterJet()
        Dim r As Integer

        Dim sPath As String
        Dim szPathFileToSearch As String
        Dim szSourcePath As String

        Dim sSection As String
        Dim sEntry As String
        Dim sDefault As String
        Dim sReturn As String
        Dim Size As Integer
        Dim sValoriTemp As Object
        Dim culture As Globalization.CultureInfo

        Dim i As Short

        Dim sNameMaterialeID As String = ""
        Dim sNameMateriale As String
        Dim sFileName As String
        Dim sProcesso As String
        Dim sTempiTaglio() As String = {""}

        Dim nIndex As Short = 0

        ' Starts with one empty slot so that SortString receives an array even when no file yields
        ' a process.
        ReDim ArrayProcessiPerMateriale_WaterJet(nIndex)

        szSourcePath = My.Application.Info.DirectoryPath & "\" & "DbWaterJet\"
        szPathFileToSearch = szSourcePath & "*.USR"

        sPath = Dir(szPathFileToSearch)
        Do Until sPath = ""
            If sPath <> "." And sPath <> ".." Then
                If ((GetAttr(szSourcePath & sPath) And vbNormal) = 0) Then
                    ' leggo lista spessori
                    sSection = "Spessore"
                    sEntry = "Item"
                    sDefault = ""
                    sReturn = Space(256)
                    Size = 256
                    r = GetPrivateProfileString(sSection, sEntry, sDefault, sReturn, Size, szSourcePath & sPath)
                    If r > 0 Then
                        sReturn = Trim(sReturn)
                        ' Drops the terminator left after trimming. For example, "10, 8, 6" splits
                        ' into three values, which the next loop trims.
                        sReturn = Mid(sReturn, 1, Len(sReturn) - 1)
                        sValoriTemp = Split(sReturn, ",")

                        For i = 0 To UBound(sValoriTemp)
                            sValoriTemp(i) = Trim(sValoriTemp(i))
                        Next

                        ' leggo ID_MATERIALE
                        sSection = "Materiale"
                        sEntry = "ID_MATERIALE"
                        sDefault = ""
                        sReturn = Space(256)
                        Size = 256
                        r = GetPrivateProfileString(sSection, sEntry, sDefault, sReturn, Size, szSourcePath & sPath)

                        If r > 0 Then
                            sNameMaterialeID = Left(Trim(sReturn), Len(Trim(sReturn)) - 1)

                            ' leggo nome materiale con lingua
                            sSection = sLangExtension
                            sEntry = sNameMaterialeID
                            sDefault = ""
                            sReturn = Space(256)
                            Size = 256
                            r = GetPrivateProfileStringW(sSection, sEntry, sDefault, sReturn, 256, szMsgFilePathMateriali)
                            If r > 0 Then
                                sNameMaterialeID = Left(Trim(sReturn), Len(Trim(sReturn)) - 1)
                            End If
                        End If

                        For i = 0 To UBound(sValoriTemp)
                            sSection = "Dati Spessori"
                            ' Thickness values form the key exactly as they appear in the Item
                            ' entry, for example "Spessore_10".
                            sEntry = "Spessore_" & sValoriTemp(i)
                            sDefault = ""
                            sReturn = Space(256)
                            Size = 256
                            r = GetPrivateProfileString(sSection, sEntry, sDefault, sReturn, Size, szSourcePath & sPath)
                            If r > 0 Then
                                ' Grows the array by one slot for each data line found, keeping
                                ' earlier entries.
                                ReDim Preserve ArrayProcessiPerMateriale_WaterJet(nIndex)

                                ' The first six characters of the data line are the H code. With a
                                ' line starting "H31204,", material "Steel" and thickness "10",
                                ' the entry is "H31204 - Steel - 10mm".
                                sProcesso = Trim(Mid(sReturn, 1, 6)) & " - " & sNameMaterialeID & " - " & Trim(sValoriTemp(i)) & "mm"
                                ArrayProcessiPerMateriale_WaterJet(nIndex) = sProcesso
                                nIndex = nIndex + 1
                            End If
                        Next i
                    End If
                End If
            End If
            sPath = Dir()
        Loop

        ' SortString writes the sorted copy into sTempiTaglio, which then replaces the public
        ' list.
        Utility.SortString(ArrayProcessiPerMateriale_WaterJet, sTempiTaglio)

        ListaProcessi_WaterJet = VB6.CopyArray(sTempiTaglio)

    End Sub

    ''' <summary>
    ''' Takes the two characters after the first one of tArray_WaterJet.FunzioneH as the material ID
    ''' ("12345" gives "23") and finds the material with that ID. Both database paths come from that
    ''' material's .USR file: the .FAC path replaces the last three characters, so "Db Steel.USR"
    ''' becomes "Db Steel.FAC". When no ID matches, an error box is shown and the paths keep their
    ''' previous values.
    ''' </summary>
    Public Sub MemorizzaFileNameMaterialeDaFunzione_WaterJet()

        Dim nIndexMat As Short
        Dim bMaterialFound As Boolean = False
        Dim sMatID As String

        ' estraggo ID materiale
        sMatID = Mid(tArray_WaterJet.FunzioneH, 2, 2)

        For nIndexMat = 0 To UBound(tListaMateriali_WaterJet.nMaterialID)
            If tListaMateriali_WaterJet.nMaterialID(nIndexMat) = sMatID Then
                bMaterialFound = True
                Exit For
            End If
        Next nIndexMat
        If bMaterialFound = False Then
            MsgBox("Index DB File Not Found", vbCritical, "WATERJET")
        Else
            With tListaMateriali_WaterJet
                ' Exit For leaves nIndexMat at the matching slot, which becomes the selected
                ' material.
                .nIndexMat = nIndexMat
                szPathFileUSR_WaterJet = tListaMateriali_WaterJet.sMaterialFile(nIndexMat)


                szPathFileFAC_WaterJet = szPathFileUSR_WaterJet
                ' The Mid statement overwrites characters in place without changing the length, so
                ' the path must end in a three-letter extension.
                Mid(szPathFileFAC_WaterJet, Len(szPathFileFAC_WaterJet) - 2, 3) = "FAC"
            End With
        End If
    End Sub


    ''' <summary>
    ''' Same scan as MemorizzaListaProcessiPerTuttiMateriali_WaterJet, but only for the file named
    ''' "Db &lt;sMateriale&gt;.USR"; because of Option Compare Text the name match ignores case. If
    ''' no file matches, only the initial empty slot is sorted into ListaProcessi_WaterJet.
    ''' </summary>
    Public Sub MemorizzaListaProcessiPerMateriale_WaterJet(ByVal sMateriale As String)
        Dim r As Integer

        Dim sPath As String
        Dim szPathFileToSearch As String
        Dim szSourcePath As String

        Dim sSection As String
        Dim sEntry As String
        Dim sDefault As String
        Dim sReturn As String
        Dim Size As Integer
        Dim sValoriTemp As Object
        Dim culture As Globalization.CultureInfo

        Dim i As Short

        Dim sNameMaterialeID As String = ""
        Dim sNameMateriale As String
        Dim sFileNamePath As String
        Dim sProcesso As String
        Dim sTempiTaglio() As String = {""}

        Dim sNameMAT_USR As String = "Db " & sMateriale & ".USR"
        Dim nIndex As Short = 0

        ReDim ArrayProcessiPerMateriale_WaterJet(nIndex)

        szSourcePath = My.Application.Info.DirectoryPath & "\" & "DbWaterJet\"
        szPathFileToSearch = szSourcePath & "*.USR"

        sPath = Dir(szPathFileToSearch)
        Do Until sPath = ""
            ' Only the named file is read, but the loop still enumerates the folder to the end.
            If sPath = sNameMAT_USR Then
                If ((GetAttr(szSourcePath & sPath) And vbNormal) = 0) Then
                    ' leggo lista spessori
                    sSection = "Spessore"
                    sEntry = "Item"
                    sDefault = ""
                    sReturn = Space(256)
                    Size = 256
                    r = GetPrivateProfileString(sSection, sEntry, sDefault, sReturn, Size, szSourcePath & sPath)
                    If r > 0 Then
                        sReturn = Trim(sReturn)
                        sReturn = Mid(sReturn, 1, Len(sReturn) - 1)
                        sValoriTemp = Split(sReturn, ",")

                        For i = 0 To UBound(sValoriTemp)
                            sValoriTemp(i) = Trim(sValoriTemp(i))
                        Next i

                        ' leggo ID_MATERIALE
                        sSection = "Materiale"
                        sEntry = "ID_MATERIALE"
                        sDefault = ""
                        sReturn = Space(256)
                        Size = 256
                        r = GetPrivateProfileString(sSection, sEntry, sDefault, sReturn, Size, szSourcePath & sPath)

                        If r > 0 Then
                            sNameMaterialeID = Left(Trim(sReturn), Len(Trim(sReturn)) - 1)

                            ' leggo nome materiale con lingua
                            sSection = sLangExtension
                            sEntry = sNameMaterialeID
                            sDefault = ""
                            sReturn = Space(256)
                            Size = 256
                            r = GetPrivateProfileStringW(sSection, sEntry, sDefault, sReturn, 256, szMsgFilePathMateriali)
                            If r > 0 Then
                                sNameMaterialeID = Left(Trim(sReturn), Len(Trim(sReturn)) - 1)
                            End If
                        End If

                        For i = 0 To UBound(sValoriTemp)
                            sSection = "Dati Spessori"
                            sEntry = "Spessore_" & sValoriTemp(i)
                            sDefault = ""
                            sReturn = Space(256)
                            Size = 256
                            r = GetPrivateProfileString(sSection, sEntry, sDefault, sReturn, Size, szSourcePath & sPath)
                            If r > 0 Then
                                ReDim Preserve ArrayProcessiPerMateriale_WaterJet(nIndex)

                                sProcesso = Trim(Mid(sReturn, 1, 6)) & " - " & sNameMaterialeID & " - " & Trim(sValoriTemp(i)) & "mm"
                                ArrayProcessiPerMateriale_WaterJet(nIndex) = sProcesso
                                nIndex = nIndex + 1
                            End If
                        Next i
                    End If
                End If
            End If
            sPath = Dir()
        Loop


        Utility.SortString(ArrayProcessiPerMateriale_WaterJet, sTempiTaglio)

        ListaProcessi_WaterJet = VB6.CopyArray(sTempiTaglio)

    End Sub

    ''' <summary>
    ''' Loads the thicknesses of the material in szPathFileUSR_WaterJet into three module lists and
    ''' tArray_WaterJet.ArraySpessori, all in the same order, and then picks the current thickness.
    ''' That path must be set before this runs. When the Item entry is missing, an error box is
    ''' shown and the lists are left unchanged.
    ''' </summary>
    Public Sub MemorizzaListaSpessoriPerMateriale_WaterJet()

        Dim i As Short
        Dim r As Integer

        Dim sourcePath As String
        Dim sSection As String
        Dim sEntry As String
        Dim sDefault As String
        Dim sReturn As String
        Dim Size As Integer

        Dim sValoriTemp() As String
        Dim sNameMateriale As String
        Dim Arr(0) As Decimal
        sourcePath = szPathFileUSR_WaterJet
        sSection = "Spessore"
        sEntry = "Item"
        sDefault = ""
        sReturn = Space(256)
        r = GetPrivateProfileString(sSection, sEntry, sDefault, sReturn, 256, sourcePath)

        If r > 0 Then
            sReturn = Left(Trim(sReturn), Len(Trim(sReturn)) - 1)
            ' SortCurrencyDOWN turns the comma list into Arr; the order it returns becomes the
            ' order of every list filled below.
            Utility.SortCurrencyDOWN(sReturn, Arr)

            ReDim tArray_WaterJet.ArraySpessori(UBound(Arr))
            ReDim tWizListaProcessiPerMateriale_WaterJet.sSpessoriName(UBound(Arr))
            ReDim tWizListaProcessiPerMateriale_WaterJet.sSpessoriIndex(UBound(Arr))
            ReDim tListaSpessoriPerMateriale_WaterJet.sSpessoreValue(UBound(Arr))

            For i = 0 To UBound(Arr)
                Arr(i) = Trim(Arr(i))
                Arr(i) = Utility.AggiornaPunto(Arr(i))
                ' Main
                tArray_WaterJet.ArraySpessori(i) = Trim(Arr(i))
                ' works
                tWizListaProcessiPerMateriale_WaterJet.sSpessoriName(i) = Trim(Arr(i))
                ' Positions are stored as strings in list order, so sSpessoriIndex(i) holds i.
                tWizListaProcessiPerMateriale_WaterJet.sSpessoriIndex(i) = i

                tListaSpessoriPerMateriale_WaterJet.sSpessoreValue(i) = Trim(Arr(i))
            Next
        Else
            MsgBox("'Section' not found in DB File", MsgBoxStyle.Critical)
            Exit Sub
        End If

        ' After the loop, i is one past the last index; with three thicknesses, i is 3 and the
        ' bounds become 0 to 2. sProcessi is cut to the same count as the thickness lists.
        ReDim Preserve tWizListaProcessiPerMateriale_WaterJet.sProcessi(i - 1)
        ReDim Preserve tWizListaProcessiPerMateriale_WaterJet.sSpessoriName(i - 1)
        ReDim Preserve tWizListaProcessiPerMateriale_WaterJet.sSpessoriIndex(i - 1)
        ReDim Preserve tListaSpessoriPerMateriale_WaterJet.sSpessoreValue(i - 1)

        ' The material name is the part of the file name between "\Db " and the extension, so
        ' "...\DbWaterJet\Db Steel.USR" gives "Steel".
        i = InStrRev(sourcePath, "\Db ", -1, vbTextCompare)
        sNameMateriale = Mid(sourcePath, i + 4)

        ' Rimuovo .USR
        i = InStrRev(sNameMateriale, ".", -1, vbTextCompare)
        sNameMateriale = Mid(sNameMateriale, 1, i - 1)

        With tWizListaProcessiPerMateriale_WaterJet
            ' Switching to another material resets the selection to position 0. Reloading the same
            ' material keeps the saved thickness position.
            If .sMaterialeAttuale <> sNameMateriale Then
                tArray_WaterJet.ValueSpessore = CStr(.sSpessoriName(0))
                tListaSpessoriPerMateriale_WaterJet.nIndexSpes = 0
            Else
                ' la prima volta qui non ci arriva
                tArray_WaterJet.ValueSpessore = CStr(.sSpessoriName(.nIndexSpessoreAttuale))
                tListaSpessoriPerMateriale_WaterJet.nIndexSpes = CShort(.nIndexSpessoreAttuale)
            End If
        End With


    End Sub


    ''' <summary>
    ''' Writes one block of a text report to an already open file. With bIntestazione True it writes
    ''' the header: material, current date and time, a blank line, the column captions and a rule of
    ''' 87 underscores. Otherwise it writes one fixed-width row for each thickness in sSpessore that
    ''' has a data line in sFileName. Each row adds one to nFunzH, so the caller gets the row count
    ''' back through that argument.
    ''' </summary>
    Public Sub EsportaUnProcesso_WaterJet(ByRef bIntestazione As Boolean, ByRef nFunzH As Integer, ByRef sMaterialeSel As String, ByRef sSpessore() As String, ByRef FileNumber As Short, ByRef sFileName As String)

        Dim r As Integer

        Dim sSection As String
        Dim sEntry As String
        Dim sDefault As String
        Dim sReturn As String
        Dim Size As Integer
        Dim sValoriTemp As Object

        Dim sNota As String

        Dim TempiPezzo As String
        Dim Spessore As String
        Dim sLine As String
        Dim sHdrNota As String = ""
        Dim sHdrTipo As String = ""
        Dim sHdrMaterialeID As String = ""
        Dim sHdrSpessore As String = ""

        Dim sTempoIntermedio As String
        Dim i As Short
        Dim sFunzioneH As String
        Dim sTipoInizioTaglio As String
        Dim sAbrasivo As String
        Dim sTempoTaglio As String
        Dim sPressioneTaglio As String
        Dim sAnticipoOff As String
        Dim sQuantitaAbrasivoBassa As String
        Dim sQuantitaAbrasivoAlta As String
        Dim sKerf As String

        If bIntestazione = True Then
            PrintLine(FileNumber, sMaterialeSel)
            PrintLine(FileNumber, VB6.Format(Now, "Long Date") & " " & VB6.Format(TimeOfDay, "Long Time"))
            PrintLine(FileNumber, "")

            LeggiRecordTesti("colSet", sHdrNota, szMsgFilePathDorbeFen)
            LeggiRecordTesti("colTipo", sHdrTipo, szMsgFilePathDorbeFen)
            LeggiRecordTesti("colMateriale", sHdrMaterialeID, szMsgFilePathDorbeFen)
            LeggiRecordTesti("colSpessore", sHdrSpessore, szMsgFilePathDorbeFen)

            ' Column widths are 8, 10 and 15, then six columns of 10. The Mid statement copies
            ' text into a field without growing it, so longer captions are cut at the field width
            ' and shorter ones stay space padded.
            sNota = Space(8)
            sTipoInizioTaglio = Space(10)
            sAbrasivo = Space(15)
            sTempoTaglio = Space(10)
            sPressioneTaglio = Space(10)
            sAnticipoOff = Space(10)
            sQuantitaAbrasivoBassa = Space(10)
            sQuantitaAbrasivoAlta = Space(10)
            sKerf = Space(10)
            sLine = Space(80)

            Mid(sNota, 1) = sHdrNota
            Mid(sTipoInizioTaglio, 1) = sHdrTipo
            Mid(sAbrasivo, 1) = sHdrMaterialeID
            Mid(sTempoTaglio, 1) = sHdrSpessore
            Mid(sPressioneTaglio, 1) = "VQ1"
            Mid(sAnticipoOff, 1) = "VQ2"
            Mid(sQuantitaAbrasivoBassa, 1) = "VQ3"
            Mid(sQuantitaAbrasivoAlta, 1) = "VQ4"
            Mid(sKerf, 1) = "VQ5"


            ' RTrim removes only the padding after the last column, so the inner columns stay
            ' aligned.
            TempiPezzo = RTrim(sNota & sTipoInizioTaglio & sAbrasivo & sTempoTaglio & sPressioneTaglio & sAnticipoOff & sQuantitaAbrasivoBassa & _
                sQuantitaAbrasivoAlta & sKerf)

            PrintLine(FileNumber, TempiPezzo)
            sLine = New String("_"c, 87)

            PrintLine(FileNumber, sLine)
        Else
            i = 0
            Do
                sSection = ""
                ' Here sDefault is the receive buffer and sSection is the empty default. A missing
                ' entry therefore ends up as an empty Spessore, and its row is skipped.
                sDefault = Space(256)
                ' leggo spessore
                sEntry = "Dati Spessori"
                sReturn = "Spessore_" & sSpessore(i)

                sReturn = Utility.MettiPunto(sReturn)
                r = GetPrivateProfileString(sEntry, sReturn, sSection, sDefault, 256, sFileName)

                Spessore = Left(Trim(sDefault), Len(Trim(sDefault)) - 1)
                If Spessore <> "" Then

                    sValoriTemp = Split(Spessore, ",")

                    sNota = Space(8)
                    sTipoInizioTaglio = Space(10)
                    sAbrasivo = Space(15)
                    sTempoTaglio = Space(10)
                    sPressioneTaglio = Space(10)
                    sAnticipoOff = Space(10)
                    sQuantitaAbrasivoBassa = Space(10)
                    sQuantitaAbrasivoAlta = Space(10)
                    sKerf = Space(10)

                    ' Each row starts with the first six characters of the data line, which are
                    ' its H code.
                    sFunzioneH = Mid(sDefault, 1, 6)
                    Mid(sNota, 1) = Mid(sFunzioneH, 1)

                    ' The type column reads "User" whenever the file path contains USR, and
                    ' "Factory" otherwise.
                    If InStrRev(sFileName, "USR") <> 0 Then
                        Mid(sTipoInizioTaglio, 1) = "User"
                    Else
                        Mid(sTipoInizioTaglio, 1) = "Factory"
                    End If

                    Mid(sAbrasivo, 1) = sMaterialeSel
                    Mid(sTempoTaglio, 1) = sSpessore(i) & "mm"
                    ' Values 15 to 19 of the split line fill the five VQ columns, so each data
                    ' line needs at least 20 comma-separated values.
                    Mid(sPressioneTaglio, 1) = sValoriTemp(15)
                    Mid(sAnticipoOff, 1) = sValoriTemp(16)
                    Mid(sQuantitaAbrasivoBassa, 1) = sValoriTemp(17)
                    Mid(sQuantitaAbrasivoAlta, 1) = sValoriTemp(18)
                    Mid(sKerf, 1) = sValoriTemp(19)

                    TempiPezzo = RTrim(sNota & sTipoInizioTaglio & sAbrasivo & sTempoTaglio & sPressioneTaglio & sAnticipoOff & sQuantitaAbrasivoBassa & _
                        sQuantitaAbrasivoAlta & sKerf)

                    PrintLine(FileNumber, TempiPezzo)
                    nFunzH = nFunzH + 1
                End If
                ' The loop body runs at least once, so sSpessore must hold at least one element.
                i = i + 1
            Loop Until i > UBound(sSpessore)
        End If



    End Sub
    ''' <summary>
    ''' Compares a field's text with the value it was loaded from and passes the result to
    ''' SetForeColorDati. Caption fields are compared with the caption of the stored option. Numeric
    ''' fields are compared with tArrayDati_WaterJet.FAC.Dati, where idText is either the slot
    ''' itself or the base slot of a per-quality group.
    ''' </summary>
    Public Sub CheckAndSetForeColor_WaterJet(ByRef txtBOX As System.Windows.Forms.TextBox, ByRef idText As Short)
        Dim bDaSalvare As Boolean = False
        Dim TxtBoxText As String
        Dim i As Short
        Dim nTemp As Short
        Dim nIndex As Short

        ' Empty text and a lone minus both count as zero, so clearing a field that holds 0 does
        ' not mark it as changed.
        If txtBOX.Text = "" Then
            TxtBoxText = "0"
        ElseIf txtBOX.Text = "-" Then
            TxtBoxText = "-0"
        Else
            TxtBoxText = txtBOX.Text
        End If

        With tArrayDati_WaterJet
            Select Case txtBOX.Name
                Case "txtQualitaTaglio"
                    If txtBOX.Text <> tQualitaTaglio.sQualitaTaglioText(tQualitaTaglio.nIndex) Then
                        ' A change is flagged only when a caption exists for the stored index;
                        ' when no caption is loaded, nothing is marked.
                        If tQualitaTaglio.sQualitaTaglioText(tQualitaTaglio.nIndex) <> Nothing Then
                            bDaSalvare = True
                        End If
                    End If

                Case "txtTipoInizioTaglio"
                    If txtBOX.Text <> tTipoInizioTaglio.sTipoInizioTaglio(.USR.Dati(idText)) Then
                        If tTipoInizioTaglio.sTipoInizioTaglio(.USR.Dati(idText)) <> Nothing Then
                            bDaSalvare = True
                        End If
                    End If

                Case "txtAbrasivo"
                    If txtBOX.Text <> tTipoAbrasivo.sTipoAbrasivoText(.USR.Dati(idText)) Then
                        If tTipoAbrasivo.sTipoAbrasivoText(.USR.Dati(idText)) <> Nothing Then
                            bDaSalvare = True
                        End If
                    End If

                Case "txtVelocitaTaglio"
                    ' Per-quality values sit in consecutive slots starting at idText: with idText
                    ' 15 and quality 2, the slot is FAC.Dati(16).
                    If CDec(.FAC.Dati(idText + tQualitaTaglio.nIndex - 1)) <> TxtBoxText Then
                        bDaSalvare = True
                    End If
                Case "txtVelocitaSuRaggio"
                    If CDec(.FAC.Dati(idText + tQualitaTaglio.nIndex - 1)) <> TxtBoxText Then
                        bDaSalvare = True
                    End If
                Case "txtAccelerazioneAssi"
                    If CDec(.FAC.Dati(idText + tQualitaTaglio.nIndex - 1)) <> TxtBoxText Then
                        bDaSalvare = True
                    End If

                Case "txtValue"
                    nIndex = tQualitaTaglio.nIndex
                    ' nDataEntryValue 0, 1 or 2 selects base slot 15, 20 or 25. With value 1 and
                    ' quality 3, box txtValue(3) is compared with FAC.Dati(22).
                    Select Case nDataEntryValue
                        Case 0
                            nTemp = 15
                        Case 1
                            nTemp = 20
                        Case 2
                            nTemp = 25
                    End Select

                    If frmWaterSelValori.txtValue(nIndex).Text <> "" Then
                        If CDbl(frmWaterSelValori.txtValue(nIndex).Text) <> tArrayDati_WaterJet.FAC.Dati(nTemp + (nIndex - 1)) Then
                            bDaSalvare = True
                        End If
                    Else
                        ' An empty box in this group always counts as changed.
                        bDaSalvare = True
                    End If

                Case Else
                    If CDec(.FAC.Dati(idText)) <> TxtBoxText Then
                        bDaSalvare = True
                    End If
            End Select
        End With

        SetForeColorDati(txtBOX, bDaSalvare)
    End Sub

    ''' <summary>
    ''' Sends the process held in tArrayDati_WaterJet.USR to the PLC. The first three characters of
    ''' sFunzH select user (H30 to H39) or factory (H40 to H49) handling for
    ''' RiempiArrayDati_WaterJet. Any other code is traced, and OUT_ERRORE_5 is set to 1002 only
    ''' while it is still 0, so an earlier error code is kept. After the write, the code without its
    ''' H goes to OUT_FUNZIONE_H and IN_FUNZIONE_H is cleared.
    ''' </summary>
    Public Sub InviaDatiA_Cnc_DaBottone_WaterJet(ByRef sFunzH As String)

        '-------------------------
        ' Legge i dati del processo e li copia in un array di double
        ' Invia tutto il contenuto dell'array al plc
        '-------------------------
        Dim Esito As Short
        Dim cSetValue() As Double
        Dim i As Short

        Dim bIsProc As Boolean = False
        Dim bIsSpes As Boolean = False
        Dim sDecineH As String

        sDecineH = Mid(sFunzH, 1, 3)
        ' This is a plain string range test, so "H35" falls between "H30" and "H39".
        If sDecineH >= "H30" And sDecineH <= "H39" Then
            bIsProc = True
        ElseIf sDecineH >= "H40" And sDecineH <= "H49" Then
            bIsSpes = True
        Else
            frmTrace1.ShowTrace("WaterJet: fallito CaricaTabellaDaFile(): " & sFunzH)
            If OUT_ERRORE_5 = 0 Then
                OUT_ERRORE_5 = 1002
            End If
            Exit Sub
        End If

        ReDim cSetValue(WaterJetWriteFloatNumeroU - 1)

        ' turn off QuickWatch or any other Watches if you change the array on VB side!?
        Dim o As Object
        ' The values are written into an Object copy of the zeroed Double array, and that copy is
        ' what UFloatWrite receives.
        o = VB6.CopyArray(cSetValue)

        RiempiArrayDati_WaterJet(bIsProc, bIsSpes)

        o(0) = tQualitaTaglio.nIndex

        With tArrayDati_WaterJet
            ' Slot 0 carries the quality index, so USR.Dati(0) is never sent;
            ' WaterJetWriteFloatNumeroU values are written in total.
            For i = 1 To WaterJetWriteFloatNumeroU - 1
                o(i) = .USR.Dati(i)
            Next
        End With

        Esito = -1
        Esito = PlcArea.UFloatWrite(WaterJetWriteFloatPrimaU, o, WaterJetWriteFloatNumeroU)

        ' For "H31204", OUT_FUNZIONE_H becomes "31204".
        OUT_FUNZIONE_H = Mid(sFunzH, 2)
        IN_FUNZIONE_H = 0

    End Sub
    ''' <summary>
    ''' Answers a PLC request by reading the process named in sFunzH directly from the database
    ''' file. The prefix selects the .USR file (H3x) or the .FAC file (H4x), the third and fourth
    ''' characters select the material, and the thickness line whose first six characters equal the
    ''' whole code supplies the values. Any failed step is traced, sets OUT_ERRORE_5 to 1002 if no
    ''' error is pending, and sends nothing. Otherwise the quality index followed by values 1 onward
    ''' are written to the PLC.
    ''' </summary>
    Public Sub InviaDatiA_Cnc_DaPlc_WaterJet(ByRef sFunzH As String)

        Dim Esito As Short
        Dim cSetValue() As Double
        Dim i As Short
        Dim sMatID As String
        Dim sSpess As String
        Dim sSez As String
        Dim sItem As String
        Dim sDefault As String
        Dim sValofItem As String
        Dim Size As Integer
        Dim r As Integer
        Dim Front As String
        Dim sSpess_9() As String
        Dim sValoriTemp As Object
        Dim sDecineH As String
        Dim bIsProc As Boolean = False
        Dim bIsSpes As Boolean = False
        Dim ArrayNomiSpessori() As String = {""}
        Dim sFileName As String = ""
        Dim bSpessoreFound As Boolean
        Dim sStringaItem As String
        Dim Spessore As String
        Dim tDatiWaterJet As DatiWaterJet


        tDatiWaterJet.Initialize()

        sDecineH = Mid(sFunzH, 1, 3)
        If sDecineH >= "H30" And sDecineH <= "H39" Then
            bIsProc = True
        ElseIf sDecineH >= "H40" And sDecineH <= "H49" Then
            bIsSpes = True
        Else
            frmTrace1.ShowTrace("WaterJet: fallito CaricaTabellaDaFile(), codice funzione H errato: " & sFunzH)
            If OUT_ERRORE_5 = 0 Then
                OUT_ERRORE_5 = 1002
            End If
            Exit Sub
        End If

        ReDim cSetValue(WaterJetWriteFloatNumeroU - 1)

        ' turn off QuickWatch or any other Watches if you change the array on VB side!?
        Dim o As Object
        o = VB6.CopyArray(cSetValue)

        ' For "H31204" the material ID is "12". sSpess takes "04" here, but the thickness is found
        ' below by matching the full code.
        sMatID = VB6.Format(Mid(sFunzH, 3, 2), "00")
        sSpess = VB6.Format(Mid(sFunzH, 5, 2), "00")

        Dim bMaterialFound As Boolean
        bMaterialFound = False
        Dim nIndexMat As Short

        With tListaMateriali_WaterJet
            For nIndexMat = 0 To UBound(.sMaterialFile)
                If .nMaterialID(nIndexMat) = sMatID Then
                    sFileName = .sMaterialFile(nIndexMat)
                    bMaterialFound = True
                    Exit For
                End If
            Next nIndexMat
        End With

        If bMaterialFound = False Then
            frmTrace1.ShowTrace("WaterJet: fallito CaricaTabellaDaFile(), materiale non trovato in: " & sFunzH)
            If OUT_ERRORE_5 = 0 Then
                OUT_ERRORE_5 = 1002
            End If
            Exit Sub
        End If

        ' Factory codes read the .FAC twin of the material file. InStrRev finds the last "USR",
        ' which is the extension.
        If bIsSpes = True Then
            i = InStrRev(sFileName, "USR")
            Mid(sFileName, i) = "FAC"
        End If

        ' The names returned here are the keys tried, in order, by the search below.
        RiempiArraySpessoriDisponibili_WaterJet(sFileName, ArrayNomiSpessori)

        bSpessoreFound = False
        i = 0
        Do
            sSez = "Dati Spessori"
            sItem = "Spessore_" & Utility.MettiPunto(ArrayNomiSpessori(i))

            sValofItem = ""
            sDefault = Space(256)
            r = GetPrivateProfileString(sSez, sItem, sValofItem, sDefault, 256, sFileName)

            Spessore = Left(Trim(sDefault), Len(Trim(sDefault)) - 1)
            ' The first six characters of the trimmed line are compared with sFunzH, so sFunzH
            ' must be exactly six characters long to match.
            If Mid(Spessore, 1, 6) = sFunzH Then
                bSpessoreFound = True
                Exit Do
            End If
            i = i + 1
        Loop Until i > UBound(ArrayNomiSpessori)
        If bSpessoreFound = False Then
            frmTrace1.ShowTrace("WaterJet: fallito CaricaTabellaDaFile(), spessore non trovato in: " & sFunzH)
            If OUT_ERRORE_5 = 0 Then
                OUT_ERRORE_5 = 1002
            End If
            Exit Sub
        End If

        ' Preserve sets the array to 33 entries, dropping any values past index 32. Entry 0 is the
        ' H code and is not converted.
        sValoriTemp = Split(sDefault, ",")
        ReDim Preserve sValoriTemp(32)

        For i = 1 To UBound(sValoriTemp)
            sValoriTemp(i) = Trim(sValoriTemp(i))
            sValoriTemp(i) = Utility.AggiornaPunto(sValoriTemp(i))

            If bIsProc = True Then
                tDatiWaterJet.Dati(i) = CDec(sValoriTemp(i))
            Else
                tDatiWaterJet.Dati(i) = CDec(sValoriTemp(i))
            End If
        Next i
        ' The first value sent is the quality index, as in InviaDatiA_Cnc_DaBottone_WaterJet,
        ' followed by the file values.
        o(0) = tQualitaTaglio.nIndex

        With tArrayDati_WaterJet
            For i = 1 To WaterJetWriteFloatNumeroU - 1
                o(i) = tDatiWaterJet.Dati(i)
            Next
        End With

        Esito = -1
        Esito = PlcArea.UFloatWrite(WaterJetWriteFloatPrimaU, o, WaterJetWriteFloatNumeroU)

    End Sub
    ''' <summary>
    ''' Reads the starting thickness and H code from the Generale section of the config file into
    ''' tArray_WaterJet. Missing entries fall back to "00" and "12345"; these defaults go through
    ''' the same terminator trimming as values read from the file.
    ''' </summary>
    Public Sub LeggiFileConfig_WaterJet()
        ' "DbWaterJet\WaterJet.ini"
        Dim r As Integer

        Dim sSezione As String
        Dim sItem As String

        Dim sDefault As String
        Dim sReturn As String
        Dim Size As Integer

        sSezione = "Generale"
        sItem = "Spessore"
        sDefault = "00"
        sReturn = Space(256)
        r = GetPrivateProfileString(sSezione, sItem, sDefault, sReturn, 256, szConfigFilePathWaterJet)
        ' AggiornaPunto is applied to the thickness only, not to the H code.
        tArray_WaterJet.ValueSpessore = Utility.AggiornaPunto(Left(Trim(sReturn), Len(Trim(sReturn)) - 1))

        sItem = "FunzioneH"
        sDefault = "12345"
        sReturn = Space(256)
        r = GetPrivateProfileString(sSezione, sItem, sDefault, sReturn, 256, szConfigFilePathWaterJet)
        tArray_WaterJet.FunzioneH = Left(Trim(sReturn), Len(Trim(sReturn)) - 1)

    End Sub

    ''' <summary>
    ''' Filters a key typed into a numeric field; setting KeyAscii to zero discards the key. No key
    ''' passes while bPermettiModificaDati is False. Otherwise the accepted keys are digits,
    ''' backspace, Esc, one decimal separator that is not in first position, and, in txtValueTempi
    ''' only, one leading minus. Esc also puts the factory value back into the box.
    ''' </summary>
    Public Sub TxtFieldCharManage_WaterJet(ByRef KeyAscii As Short, ByRef txtBOX As System.Windows.Forms.TextBox)
        Dim nLen As Short
        Dim sNameTextBox As String

        nLen = Len(txtBOX.Name)
        ' Removes the first character and the last two of the control name: "AtxtKerf00" (10
        ' characters) gives "txtKerf".
        sNameTextBox = Mid(txtBOX.Name, 2, nLen - 3)

        If bPermettiModificaDati = False Then
            KeyAscii = 0
        Else
            ' The separator that differs from SeparatoreDecimali is always refused, so '.' and ','
            ' cannot be mixed.
            If Chr(KeyAscii) = "." And SeparatoreDecimali = "," Then
                KeyAscii = 0
            ElseIf Chr(KeyAscii) = "," And SeparatoreDecimali = "." Then
                KeyAscii = 0
            Else
                If Chr(KeyAscii) = SeparatoreDecimali Then
                    ' SelectionStart is the caret position, so a separator typed as the first
                    ' character is refused.
                    If InStr(txtBOX.Text, SeparatoreDecimali) <> 0 Or txtBOX.SelectionStart = 0 Then
                        KeyAscii = 0
                        Exit Sub
                    End If
                End If
                If Chr(KeyAscii) = "-" Then
                    ' A minus is accepted only at the start position and only when the text does
                    ' not already contain one.
                    If InStr(txtBOX.Text, "-") <> 0 Or txtBOX.SelectionStart <> 0 Then
                        KeyAscii = 0
                        Exit Sub
                    End If
                End If
                ' Backspace (8) and Esc (27) pass through. A minus that got past the checks above
                ' is still refused unless the field is txtValueTempi.
                If ((Chr(KeyAscii) = "-") And (sNameTextBox <> "txtValueTempi")) Or (Chr(KeyAscii) <> "-" And (KeyAscii <> 8) And (KeyAscii <> 27) And (Chr(KeyAscii) <> SeparatoreDecimali) And ((KeyAscii < Asc("0")) Or (KeyAscii > Asc("9")))) Then
                    KeyAscii = 0
                Else
                    ' Esc restores the field's FAC value; fields not listed keep their text.
                    ' Speeds and acceleration are formatted with fixed decimals.
                    If KeyAscii = 27 Then
                        With tArrayDati_WaterJet.FAC
                            Select Case sNameTextBox
                                Case "txtPressioneDiTaglio"
                                    txtBOX.Text = .Dati(9)
                                Case "txtAnticipoOff"
                                    txtBOX.Text = .Dati(10)
                                Case "txtQuantitaAbrasivoBassa"
                                    txtBOX.Text = .Dati(12)
                                Case "txtQuantitaAbrasivoAlta"
                                    txtBOX.Text = .Dati(13)
                                Case "txtKerf"
                                    txtBOX.Text = .Dati(14)
                                Case "txtVelocitaTaglio"
                                    txtBOX.Text = VB6.Format(.Dati(15), "0.000")
                                Case "txtVelocitaSuRaggio"
                                    txtBOX.Text = VB6.Format(.Dati(20), "0.00")
                                Case "txtAccelerazioneAssi"
                                    txtBOX.Text = VB6.Format(.Dati(25), "0.000")
                                Case "txtAnticipoRallentamento"
                                    txtBOX.Text = .Dati(30)
                                Case "txtVelocitaInUscita"
                                    txtBOX.Text = .Dati(31)
                            End Select
                        End With
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Loads the wizard's thickness list first and then its process records, both from the same
    ''' material file.
    ''' </summary>
    Public Sub MemorizzaProcessiSpessoriDatiPerMateriale_WaterJet(ByVal sMaterialeFilePath As String)

        WizMemorizzaListaSpessoriPerMateriale_WaterJet(sMaterialeFilePath)
        WizMemorizzaProcessiPerMateriale_WaterJet(sMaterialeFilePath)

    End Sub

    ''' <summary>
    ''' Fills the wizard's thickness names and positions from the Item entry of the given file, in
    ''' the order SortCurrencyDOWN returns. When the entry is missing, an error box is shown and the
    ''' lists are left as they were.
    ''' </summary>
    Public Sub WizMemorizzaListaSpessoriPerMateriale_WaterJet(ByVal sMaterialeFilePath As String)

        Dim i As Short
        Dim j As Short
        Dim r As Integer

        Dim sourcePath As String
        Dim sSection As String
        Dim sEntry As String
        Dim sDefault As String
        Dim sReturn As String
        Dim Size As Integer

        Dim sValoriTemp() As String
        Dim sNameMateriale As String


        Dim Arr(0) As Decimal


        i = InStrRev(sMaterialeFilePath, "\DbWaterJet\", -1, vbTextCompare)
        ' The offset adds 12, the length of "\DbWaterJet\", so "C:\App\DbWaterJet\Db Steel.USR"
        ' gives "Db Steel.USR".
        sNameMateriale = Mid(sMaterialeFilePath, i + Len("\DbMateriale\") - 1)

        sSection = "Spessore"
        sEntry = "Item"
        sDefault = ""
        sReturn = Space(256)
        r = GetPrivateProfileString(sSection, sEntry, sDefault, sReturn, 256, sMaterialeFilePath)

        If r > 0 Then
            sReturn = Left(Trim(sReturn), Len(Trim(sReturn)) - 1)

            Utility.SortCurrencyDOWN(sReturn, Arr)

            ReDim tWizListaProcessiPerMateriale_WaterJet.sSpessoriName(UBound(Arr))
            ReDim tWizListaProcessiPerMateriale_WaterJet.sSpessoriIndex(UBound(Arr))

            For i = 0 To UBound(Arr)
                Arr(i) = Trim(Arr(i))
                Arr(i) = Utility.AggiornaPunto(Arr(i))

                tWizListaProcessiPerMateriale_WaterJet.sSpessoriName(i) = Trim(Arr(i))
                tWizListaProcessiPerMateriale_WaterJet.sSpessoriIndex(i) = i
            Next
        Else
            MsgBox("'Section' not found in DB File", MsgBoxStyle.Critical)
            Exit Sub
        End If

        ' i ends one past the last index, so each list keeps one entry per thickness.
        ReDim Preserve tWizListaProcessiPerMateriale_WaterJet.sSpessoriName(i - 1)
        ReDim Preserve tWizListaProcessiPerMateriale_WaterJet.sSpessoriIndex(i - 1)

    End Sub

    ''' <summary>
    ''' Rebuilds tWizListaProcessiPerMateriale_WaterJet.sProcessi from the given file, with one
    ''' record per Item thickness that has a data line, in Item order. The file name part of the
    ''' path must match a .USR name in DbWaterJet; otherwise the list stays at a single empty
    ''' record. The routine returns as soon as the matching file has been read.
    ''' </summary>
    Public Sub WizMemorizzaProcessiPerMateriale_WaterJet(ByVal sMaterialeFilePath As String)
        Dim r As Integer

        Dim sPath As String
        Dim szPathFileToSearch As String
        Dim szSourcePath As String

        Dim sSection As String
        Dim sEntry As String
        Dim sDefault As String
        Dim sReturn As String
        Dim Size As Integer
        Dim sValoriTemp As Object
        Dim sValoriDati As Object
        Dim sNameMaterialeID As String = ""
        Dim sFileName As String
        Dim culture As Globalization.CultureInfo

        Dim i As Short
        Dim k As Short
        Dim j As Short
        Dim nFileNamelen As Short

        Dim sNameMateriale As String
        Dim sProcesso As String
        Dim sTempiTaglio() As String = {""}

        ' verifico il nome del file che viene passato
        nFileNamelen = InStrRev(sMaterialeFilePath, "\DbWaterJet\", -1, vbTextCompare)
        ' Takes the file name after the DbWaterJet folder with the same 12-character offset, to
        ' compare it with the Dir results.
        sFileName = Mid(sMaterialeFilePath, nFileNamelen + Len("\DbMateriale\") - 1)

        sNameMateriale = ""
        j = 0
        ' Starts with one record whose Dati stays Nothing until a data line fills it.
        ReDim tWizListaProcessiPerMateriale_WaterJet.sProcessi(j)

        szSourcePath = My.Application.Info.DirectoryPath & "\" & "DbWaterJet\"
        szPathFileToSearch = szSourcePath & "*.USR"

        sPath = Dir(szPathFileToSearch)
        Do Until sPath = ""
            If sPath = sFileName Then
                sSection = "Spessore"
                sEntry = "Item"
                sDefault = ""
                sReturn = Space(256)
                Size = 256
                r = GetPrivateProfileString(sSection, sEntry, sDefault, sReturn, 256, sMaterialeFilePath)
                If r > 0 Then
                    sReturn = Trim(sReturn)
                    sReturn = Mid(sReturn, 1, Len(sReturn) - 1)
                    sValoriTemp = Split(sReturn, ",")

                    For i = 0 To UBound(sValoriTemp)
                        sValoriTemp(i) = Trim(sValoriTemp(i))
                    Next i

                    For i = 0 To UBound(sValoriTemp)
                        sSection = "Dati Spessori"
                        sEntry = "Spessore_" & sValoriTemp(i)
                        sDefault = ""
                        sReturn = Space(256)
                        Size = 256
                        r = GetPrivateProfileString(sSection, sEntry, sDefault, sReturn, 256, sMaterialeFilePath)
                        If r > 0 Then
                            sReturn = Trim(sReturn)
                            sReturn = Mid(sReturn, 1, Len(sReturn) - 1)
                            sValoriDati = Split(sReturn, ",")
                            For k = 0 To UBound(sValoriDati)
                                sValoriDati(k) = Trim(sValoriDati(k))
                            Next k

                            ' The list grows by one record for each line found, and each new
                            ' record needs its own 33-slot Dati array.
                            ReDim Preserve tWizListaProcessiPerMateriale_WaterJet.sProcessi(j)

                            ReDim tWizListaProcessiPerMateriale_WaterJet.sProcessi(j).Dati(32)

                            ' Drops the first character of the H code, so "H31204" is stored as
                            ' 31204.
                            tWizListaProcessiPerMateriale_WaterJet.sProcessi(j).Dati(0) = CDec(Mid(CStr(sValoriDati(0)), 2))
                            For k = 1 To UBound(sValoriDati)
                                ' Values from index 1 on pass through AggiornaPunto before
                                ' conversion; a line may hold at most 33 values to fit in Dati.
                                tWizListaProcessiPerMateriale_WaterJet.sProcessi(j).Dati(k) = CDec(Utility.AggiornaPunto(sValoriDati(k)))
                            Next
                            j = j + 1
                        End If
                    Next i
                End If
                Exit Sub
            End If
            sPath = Dir()
        Loop

    End Sub

    ''' <summary>
    ''' Offers to delete the backups in DbWaterJet\RECOVERY. If the folder holds no .USR or .FAC
    ''' file, it returns True without asking. Otherwise it shows message 14: Yes deletes both kinds
    ''' of file, the folder and the language backups, then returns True; any other answer keeps
    ''' everything and returns False.
    ''' </summary>
    Public Function WizEliminaFilesSalvati() As Boolean


        Dim szDestPath As String
        Dim szSourcePath As String
        Dim szPathFileToSearchUSR As String
        Dim szPathFileToSearchFAC As String
        Dim sPath As String
        Dim bEliminareFiles As Boolean = True
        Dim nAns As Short
        Dim r As DialogResult

        szSourcePath = My.Application.Info.DirectoryPath & "\" & "DbWaterJet\"
        szDestPath = My.Application.Info.DirectoryPath & "\" & "DbWaterJet\" & "RECOVERY\"

        szPathFileToSearchUSR = szDestPath & "*.USR"
        szPathFileToSearchFAC = szDestPath & "*.FAC"

        If Dir(szPathFileToSearchUSR) <> "" Or Dir(szPathFileToSearchFAC) <> "" Then
            nMsgMode = 14

            r = frmWizardMsgBox_WaterJet.ShowDialog()

            If r = Windows.Forms.DialogResult.Yes Then
                ' elimino i files all'interno delle directory
                sPath = Dir(szPathFileToSearchUSR)
                Do Until sPath = ""
                    If sPath <> "." And sPath <> ".." Then
                        If ((GetAttr(szDestPath & sPath) And vbNormal) = 0) Then
                            Kill(szDestPath & sPath)
                        End If
                    End If
                    sPath = Dir()
                Loop

                szPathFileToSearchFAC = szDestPath & "*.FAC"
                ' The pattern is set again before the .FAC pass. RmDir after this pass succeeds
                ' only if the folder is empty by then.
                sPath = Dir(szPathFileToSearchFAC)
                Do Until sPath = ""
                    If sPath <> "." And sPath <> ".." Then
                        If ((GetAttr(szDestPath & sPath) And vbNormal) = 0) Then
                            Kill(szDestPath & sPath)
                        End If
                    End If
                    sPath = Dir()
                Loop

                ' elimino directory
                RmDir(szDestPath)
                EliminaFilesBackupIdMateriali_WaterJet()
                bEliminareFiles = True
            Else
                bEliminareFiles = False
            End If
        End If
        Return bEliminareFiles
    End Function

    ''' <summary>
    ''' Closes a wizard session in two stages. First, a material added in this session is either
    ''' kept (message 7 answered Yes: its .FAC is generated and the language backups are deleted) or
    ''' discarded (its .USR and .FAC are deleted and the language files restored). Then, if RECOVERY
    ''' holds backups, message 8 asks whether to keep the edits: Yes deletes the backups and returns
    ''' True, while any other answer moves each backup over its edited file and restores the
    ''' language files. In every other case the function returns False.
    ''' </summary>
    Public Function WizEliminaRipristinaFilesModificati() As Boolean
        Dim szDestPath As String
        Dim szSourcePath As String
        Dim szPathFileToSearchUSR As String
        Dim szPathFileToSearchFAC As String
        Dim sPath As String
        Dim bAggiungereNewFiles As Boolean = False
        Dim nAns As Short
        Dim r As Integer
        Dim sTemp As String
        Dim MbResult As DialogResult

        szSourcePath = My.Application.Info.DirectoryPath & "\" & "DbWaterJet\"


        If bWizNewMaterialAdded = True Then
            ' elimino file appena salvato dalle dir. principali
            szPathFileToSearchUSR = szSourcePath & "Db " & WizArrayNewMaterialName(0) & ".USR"

            szPathFileToSearchFAC = szPathFileToSearchUSR
            r = InStrRev(szPathFileToSearchFAC, ".USR", -1, vbTextCompare)
            ' The Mid statement overwrites in place, and both extensions are four characters long.
            Mid(szPathFileToSearchFAC, r) = ".FAC"

            nMsgMode = 7
            tWizardMsgBoxTesti_WaterJet.sMateriale = sMaterNameSelWiz

            MbResult = frmWizardMsgBox_WaterJet.ShowDialog()

            If MbResult = Windows.Forms.DialogResult.Yes Then
                ' CreaFileDbMaterialeFAC_WaterJet works on szPathFileUSR_WaterJet, so that path
                ' must point at the new material when this runs.
                CreaFileDbMaterialeFAC_WaterJet()
                EliminaFilesBackupIdMateriali_WaterJet()
                bWizNewMaterialAdded = False
            Else
                ' Se è un nuovo materiale e non si vuole salvarne le modifiche
                ' allora elimino il USR appena creato
                If Dir(szPathFileToSearchUSR) <> "" Then
                    ' Attributes are cleared first so that Kill can delete a read-only file.
                    SetAttr(szPathFileToSearchUSR, vbNormal)
                    Kill(szPathFileToSearchUSR)
                End If
                If Dir(szPathFileToSearchFAC) <> "" Then
                    SetAttr(szPathFileToSearchFAC, vbNormal)
                    Kill(szPathFileToSearchFAC)
                End If

                RipristinaFilesIdMateriali_WaterJet()

                bWizNewMaterialAdded = False
            End If

        End If


        szDestPath = My.Application.Info.DirectoryPath & "\" & "DbWaterJet\" & "RECOVERY\"

        szPathFileToSearchUSR = szDestPath & "*.USR"
        szPathFileToSearchFAC = szDestPath & "*.FAC"

        If Dir(szPathFileToSearchUSR) <> "" Or Dir(szPathFileToSearchFAC) <> "" Then
            nMsgMode = 8

            MbResult = frmWizardMsgBox_WaterJet.ShowDialog()

            If MbResult = Windows.Forms.DialogResult.Yes Then
                bAggiungereNewFiles = True
                sPath = Dir(szPathFileToSearchUSR)
                Do Until sPath = ""
                    If sPath <> "." And sPath <> ".." Then
                        If ((GetAttr(szDestPath & sPath) And vbNormal) = 0) Then
                            Kill(szDestPath & sPath)
                        End If
                    End If
                    sPath = Dir()
                Loop
                szPathFileToSearchFAC = szDestPath & "*.FAC"
                sPath = Dir(szPathFileToSearchFAC)
                Do Until sPath = ""
                    If sPath <> "." And sPath <> ".." Then
                        If ((GetAttr(szDestPath & sPath) And vbNormal) = 0) Then
                            Kill(szDestPath & sPath)
                        End If
                    End If
                    sPath = Dir()
                Loop
                ' elimino directory
                RmDir(szDestPath)

                EliminaFilesBackupIdMateriali_WaterJet()
            Else
                ' sostituire files originali vecchi con USR FAC salvati in RECOVERY
                sPath = Dir(szPathFileToSearchUSR)
                ' Dir(pattern) is called again on each pass instead of Dir(), because the Dir
                ' check on the main folder restarts the enumeration. Each moved file has already
                ' left RECOVERY, so the fresh search returns the next remaining one.
                Do While sPath <> ""
                    If ((GetAttr(szDestPath & sPath) And vbNormal) = 0) Then
                        ' MoveFile does not overwrite, so the edited file is deleted first.
                        If Dir(szSourcePath & sPath) <> "" Then Kill(szSourcePath & sPath)

                        My.Computer.FileSystem.MoveFile(szDestPath & sPath, _
                            szSourcePath & sPath)
                    End If
                    sPath = Dir(szPathFileToSearchUSR)
                Loop
                sPath = Dir(szPathFileToSearchFAC)
                Do While sPath <> ""
                    If ((GetAttr(szDestPath & sPath) And vbNormal) = 0) Then
                        If Dir(szSourcePath & sPath) <> "" Then Kill(szSourcePath & sPath)
                        My.Computer.FileSystem.MoveFile(szDestPath & sPath, _
                        szSourcePath & sPath)
                    End If

                    sPath = Dir(szPathFileToSearchFAC)
                Loop

                ' elimino directory
                RmDir(szDestPath)
                ' The language files are restored after the database files. RmDir above succeeds
                ' only once every backup has been moved out.
                RipristinaFilesIdMateriali_WaterJet()
            End If
        End If
        ' These are cleared whichever branch ran, so the next session starts with no selection.
        sMaterNameSelWiz = ""
        sSpessNameSelWiz = ""

        WizEliminaRipristinaFilesModificati = bAggiungereNewFiles
    End Function
    ''' <summary>
    ''' Creates the factory twin of the current user file by copying szPathFileUSR_WaterJet line by
    ''' line into the .FAC file of the same name, which is overwritten. For example,
    ''' "Spessore_10=H31204,..." is written as "Spessore_10=H41204,...", which puts user codes into
    ''' the factory range that InviaDatiA_Cnc_DaPlc_WaterJet reads from .FAC files.
    ''' </summary>
    Public Sub CreaFileDbMaterialeFAC_WaterJet()
        Dim szDestPathFAC As String
        Dim szSourcePathUSR As String
        Dim r As Integer
        Dim szSourceLine As String
        Dim filenumberUsr As Object
        Dim filenumberFac As Object
        Dim nTemp As Integer

        szSourcePathUSR = szPathFileUSR_WaterJet

        szDestPathFAC = szSourcePathUSR
        r = InStrRev(szDestPathFAC, ".USR", -1, vbTextCompare)
        Mid(szDestPathFAC, r) = ".FAC"

        ' copio il file USR nel FAC: Versione = Factory e H3 diventa H4
        filenumberUsr = FreeFile()
        FileOpen(filenumberUsr, szSourcePathUSR, OpenMode.Input)
        filenumberFac = FreeFile()
        FileOpen(filenumberFac, szDestPathFAC, OpenMode.Output, OpenAccess.Write)
        Do Until EOF(filenumberUsr)
            szSourceLine = LineInput(filenumberUsr)
            If Mid(szSourceLine, 1, 8) = "Versione" Then
                szSourceLine = "Versione = Factory"
            End If
            ' The H3 search ignores case and only the first occurrence in each line changes; a
            ' later "H3" on the same line is copied unchanged.
            nTemp = InStr(1, szSourceLine, "H3", CompareMethod.Text)
            If nTemp <> 0 Then
                Mid(szSourceLine, nTemp) = "H4"
            End If
            PrintLine(filenumberFac, szSourceLine)
        Loop
        FileClose(filenumberUsr)
        FileClose(filenumberFac)
    End Sub

    ''' <summary>
    ''' For each language folder in tLangID_WaterJet, moves the backed-up materials text file from
    ''' its RECOVERY subfolder back into place and removes that subfolder. For "01.ENG" the backup
    ''' is LANGUAGES\01.ENG\RECOVERY\DbMaterialiWater.ENG and the target is
    ''' LANGUAGES\01.ENG\DbMaterialiWater.ENG. Folders without a backup are left alone.
    ''' </summary>
    Public Sub RipristinaFilesIdMateriali_WaterJet()
        Dim szSourcePath As String
        Dim szDestPath As String
        Dim szIniMatUSRBak As String
        Dim szIniMatUSR As String
        Dim nIndexLanguage As Integer

        Dim szCodLanguage As String

        szSourcePath = My.Application.Info.DirectoryPath & "\" & "LANGUAGES"

        With tLangID_WaterJet

            For nIndexLanguage = 0 To UBound(tLangID_WaterJet.sLangID)
                szCodLanguage = Mid(.sLangID(nIndexLanguage), 3)

                ' File di backup nella cartella RECOVERY della lingua
                szIniMatUSRBak = szSourcePath & "\" & _
                    .sLangID(nIndexLanguage) & "\" & "RECOVERY\" & _
                "DbMaterialiWater" & szCodLanguage

                ' File lingua di installazione
                szIniMatUSR = My.Application.Info.DirectoryPath & "\" & "LANGUAGES" & "\" & _
                    .sLangID(nIndexLanguage) & "\" & _
                    "DbMaterialiWater" & szCodLanguage

                szDestPath = My.Application.Info.DirectoryPath & "\" & "LANGUAGES" & "\" & _
                    .sLangID(nIndexLanguage) & "\" & _
                    "RECOVERY"

                ' elimino file attuale e aggiungo nella cartella principale backup file da RECOVERY
                If Dir(szIniMatUSRBak) <> "" Then
                    ' The current file is deleted first because MoveFile does not overwrite, and
                    ' Kill needs that file to exist.
                    Kill(szIniMatUSR)
                    My.Computer.FileSystem.MoveFile(szIniMatUSRBak, _
                        szIniMatUSR)

                    ' RmDir needs RECOVERY to be empty, which holds when the backup was its only
                    ' file.
                    RmDir(szDestPath)
                End If
            Next nIndexLanguage
        End With
    End Sub

    ''' <summary>
    ''' Deletes each language folder's backed-up materials text file and its RECOVERY subfolder,
    ''' keeping the edited files. It is called on the paths where the wizard's changes are accepted.
    ''' </summary>
    Public Sub EliminaFilesBackupIdMateriali_WaterJet()
        Dim szSourcePath As String
        Dim szDestPath As String
        Dim szIniMatUSRBak As String
        Dim szCodLanguage As String
        Dim nIndexLanguage As Integer

        szSourcePath = My.Application.Info.DirectoryPath & "\" & "LANGUAGES"

        With tLangID_WaterJet
            For nIndexLanguage = 0 To UBound(tLangID_WaterJet.sLangID)
                szCodLanguage = Mid(.sLangID(nIndexLanguage), 3)

                szIniMatUSRBak = szSourcePath & "\" & _
                    .sLangID(nIndexLanguage) & "\" & "RECOVERY\" & _
                "DbMaterialiWater" & szCodLanguage

                szDestPath = My.Application.Info.DirectoryPath & "\" & "LANGUAGES" & "\" & _
                    .sLangID(nIndexLanguage) & "\" & _
                    "RECOVERY"

                ' elimino il file di backup e la cartella RECOVERY
                If Dir(szIniMatUSRBak) <> "" Then
                    Kill(szIniMatUSRBak)
                    RmDir(szDestPath)
                End If
            Next nIndexLanguage
        End With
    End Sub
End Module

' Drives the XPR plasma page, a form without a title bar whose two generator tabs show, in combos
' and text boxes, the cut process chosen for the current generator. InitAll_HyperXPR prepares
' everything first. It resets the command queue and removes tabs of absent generators. It makes
' sure the USR cut-chart file exists, copying it from the FAC file if needed, and fills the
' per-generator arrays and combos from it. Afterwards SelezionaProcesso_HyperXPR and
' butFactory_Click write into the entry at IndexGeneratoreAttuale - 1 of the shared generator
' arrays before the page is refreshed or saved. Form function keys repeat the buttons, and Option
' Compare Text makes string tests such as the language check and the Marking search ignore case.
Option Compare Text
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6

Partial Friend Class frmHyperXPR
    Inherits System.Windows.Forms.Form
#Region "Move Form without title bar"

    ''' <summary>
    ''' Lets the user drag the form from any point of its surface. Capture is released first so the
    ''' window manager can take the mouse, then the message sent to the form's own handle starts the
    ''' move named by this region. The button, modifier and coordinate values read above are not
    ''' consulted.
    ''' </summary>
    Private Sub frmPlasmaHyper_MouseDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        Dim Button As Short = eventArgs.Button \ &H100000
        Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
        Dim X As Single = eventArgs.X
        Dim Y As Single = eventArgs.Y

        Call ReleaseCapture()
        Call SendMessage(Me.Handle.ToInt32, &HA1, 2, 0)

    End Sub

#End Region
#Region "CommandButton"
    ''' <summary>
    ''' Reloads the current generator's cut values from FAC record 101. The record comes back in
    ''' szPath as one comma-separated line, and the split lets each field be picked by position; for
    ''' example field 28 becomes sSpeed and field 14 sNominalCurrent. The values go straight into
    ''' the shared generator arrays, then the page is redrawn and the process saved, with no
    ''' confirmation.
    ''' </summary>
    Private Sub butFactory_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles butFactory.Click
        Dim szFunzioneH As String = ""
        Dim szDrillType As String = ""
        Dim szSolution As String = ""
        Dim szCutType As String = ""
        Dim szMaterial As String = ""
        Dim szThickness As String = ""
        Dim szArc As String = ""
        Dim szPath As String
        Dim nRecordNum As Short
        Dim lRecordNum As Long
        Dim pzTemp() As String
        ' The record number is fixed, so the current selection does not change which record is
        ' loaded.
        nRecordNum = 101

        LeggiRecordDatiFAC_HyperXPR(szPath, nRecordNum)
        pzTemp = Split(szPath, ",")

        Call GetSelezioneProcessoAttuale_HyperXPR(szFunzioneH, szDrillType, szSolution, szCutType, szMaterial, szThickness, szArc)

        pzTemp(0) = szFunzioneH
        ' IndexGeneratoreAttuale is 1-based while the arrays are 0-based, hence the - 1. Fields 14
        ' and 28 to 35 must exist, so the record needs at least 36 fields; each value passes
        ' through AggiornaPunto before it is stored.
        With ArrayDatiGeneratori_HyperXPR(IndexGeneratoreAttuale - 1).sDatiGeneratore
            .sSpeed = AggiornaPunto(pzTemp(28)) 'FIX: VELOCITA
            .sKerfWidth = AggiornaPunto(pzTemp(29)) ' FIX: KERF
            .sPierceDelay = AggiornaPunto(pzTemp(35))
            .sPierceHt = AggiornaPunto(pzTemp(31))
            .sXferHT = AggiornaPunto(pzTemp(30))
            .sCutHt = AggiornaPunto(pzTemp(32)) 'FIX: ALTEZZA TAGLIO
            .sArcVolt = AggiornaPunto(pzTemp(33))
            .sNominalCurrent = AggiornaPunto(pzTemp(14))
        End With
        With ArrayDatiGeneratori_HyperXPR(IndexGeneratoreAttuale - 1).sDatiDORDANOR
            ' Record 101 comes in two lengths. With 101 fields (UBound 100) the two DORDANOR delays are
            ' the last two fields, 99 and 100. Otherwise they are read from 98 and 99, so any
            ' record with fewer than 100 fields fails here.
            If UBound(pzTemp) = 100 Then
                .sRitInsHCS = AggiornaPunto(pzTemp(99))
                .sRitMovHCS = AggiornaPunto(pzTemp(100))
            Else
                .sRitInsHCS = AggiornaPunto(pzTemp(98))
                .sRitMovHCS = AggiornaPunto(pzTemp(99))
            End If
        End With
        ' Both calls run only after the arrays above are filled.
        Call HyperGestioneTabelleXPR.VisualizzaArrayDatiUSR_Plasma_HyperXPR()

        Call HyperGestioneTabelleXPR.SalvaProcessoAttuale_HyperXPR()

    End Sub
    Private Sub butSalva_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles butSalva.Click

        Call HyperGestioneTabelleXPR.SalvaProcessoAttuale_HyperXPR()

    End Sub
    Private Sub butPartiDiUsura_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles butConsumabili.Click

        ' Opens the consumables dialog modally, so this page waits until it closes; F4 reaches the
        ' same handler.
        frmHyperConsumabiliXPR1.ShowDialog()

    End Sub
    Private Sub butTest_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles butTest.Click
        Me.Hide()
        ' The timer refreshes the page as soon as it shows, which can come before its Activated sets the generator.
        frmHyperDiagXPR1.nGenHyperXPR = IndexGeneratoreAttuale
        frmHyperDiagXPR1.Show()

    End Sub

    Private Sub butPlasma_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles butPlasma.Click

    End Sub

    Private Sub butOssiTaglio_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles butOssiTaglio.Click
        ' Swaps pages: this form hides and the oxy-cut form shows. Nothing is saved before the
        ' switch.
        Me.Hide()
        frmOssiTaglio1.Visible = True
    End Sub

    Private Sub butWaterJet_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles butWaterJet.Click
        ' Same page swap for the water-jet form; both F6 and F8 land here.
        Me.Hide()
        frmWaterJet1.Visible = True

    End Sub

    Private Sub butLaser_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butLaser.Click
    End Sub

    Private Sub butInviaDati_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles butInviaDati.Click

        ' The serial state moves to 5 only from 0. In any other state the press is ignored, so an
        ' exchange already under way is not restarted.
        If nStatoSeriale_HyperXPR = 0 Then
            nStatoSeriale_HyperXPR = 5
        End If

    End Sub

#End Region

    ''' <summary>
    ''' Makes only one generator tab editable. The chosen tab's controls get tab indexes 15 to 35 in
    ''' the order listed, so Tab walks cbTipoTorcia, cbMateriale, cbCorrente, cbTipoGas, cbSpessore,
    ''' then the text boxes. Every control of tabs 1 and 2 is then enabled only if its index equals
    ''' nActTabStrip; for example nActTabStrip = 2 enables tab 2 and disables tab 1. The argument is
    ''' a 1-based control-array index, so only 1 and 2 fit.
    ''' </summary>
    Public Sub AttivaTabStop_HyperXPR(ByRef nActTabStrip As Short)
        Dim i As Short
        ' Focus is parked on butPlasma before the loop below disables controls.
        butPlasma.Focus()
        cbTipoTorcia(nActTabStrip).TabIndex = 15
        cbMateriale(nActTabStrip).TabIndex = 16
        cbCorrente(nActTabStrip).TabIndex = 17
        cbTipoGas(nActTabStrip).TabIndex = 18
        cbSpessore(nActTabStrip).TabIndex = 19

        txtGasTaglio(nActTabStrip).TabIndex = 21

        txtVelocita(nActTabStrip).TabIndex = 26
        txtKerf(nActTabStrip).TabIndex = 27
        txtTempoSfondamento(nActTabStrip).TabIndex = 28
        txtRitardoInserzione(nActTabStrip).TabIndex = 29
        txtRitardoMovimento(nActTabStrip).TabIndex = 30
        txtAltezzaTaglio(nActTabStrip).TabIndex = 31
        txtAltezzaTrasferimento(nActTabStrip).TabIndex = 32
        txtAltezzaSfondamento(nActTabStrip).TabIndex = 33
        txtTensioneArco(nActTabStrip).TabIndex = 34
        txtCorrenteArco(nActTabStrip).TabIndex = 35

        For i = 1 To 2
            Dim EnableIn As Boolean
            If i = nActTabStrip Then
                EnableIn = True
            Else
                EnableIn = False
            End If
            cbTipoTorcia(i).Enabled = EnableIn
            cbMateriale(i).Enabled = EnableIn
            cbCorrente(i).Enabled = EnableIn
            cbTipoGas(i).Enabled = EnableIn
            cbSpessore(i).Enabled = EnableIn

            txtGasTaglio(i).Enabled = EnableIn
            txtVelocita(i).Enabled = EnableIn
            txtKerf(i).Enabled = EnableIn
            txtTempoSfondamento(i).Enabled = EnableIn
            txtRitardoInserzione(i).Enabled = EnableIn
            txtRitardoMovimento(i).Enabled = EnableIn
            txtAltezzaTaglio(i).Enabled = EnableIn
            txtAltezzaTrasferimento(i).Enabled = EnableIn
            txtAltezzaSfondamento(i).Enabled = EnableIn
            txtTensioneArco(i).Enabled = EnableIn
            txtCorrenteArco(i).Enabled = EnableIn
        Next i

    End Sub
    ''' <summary>
    ''' Lets the user pick a process from a list and loads it into the current generator. The
    ''' current text seeds sParamSelezionato, and the list is copied into ListaProcessi for
    ''' frmSelezionaProcessi, which is shown modally. Once it closes, both sParamSelezionato and
    ''' nIndexParamSelezionato must be non-empty or nothing changes. The chosen text is then parsed
    ''' into the generator entry and combos.
    ''' </summary>
    Private Sub SelezionaProcesso_HyperXPR()
        Dim LenApp As Short
        Dim SelSqr As Short
        Dim nIndexGeneratore As Short
        Dim sFullParam As String
        Dim sSingleParam() As String
        Dim nIndex As String
        Dim szFunzioneH As String
        Dim szFunzXPR As String
        Dim szArc As String
        Dim szMaterial As String
        Dim szThickness As String
        Dim szPowerType As String
        Dim szCutType As String
        Dim szTipoGas As String
        sParamSelezionato = (txtFunzioneH.Text)
        ListaProcessi = VB6.CopyArray(ListaProcessi_HyperXPR)
        frmSelezionaProcessi.ShowDialog()
        If sParamSelezionato <> "" And nIndexParamSelezionato <> "" Then
            ' The save offer is made only when a process is already shown, all six combos of the
            ' tab selected on frmPlasmaHyperXPR1 have text, and
            ' VerificaSeDatiSonoCambiati_HyperXPR reports a change. Answering No lets the new
            ' selection replace those edits.
            If txtFunzioneH.Text <> "" Then
                nIndexGeneratore = frmPlasmaHyperXPR1.tabStripHyper.SelectedIndex + 1
                If cbTipoTorcia(nIndexGeneratore).Text <> "" And cbMateriale(nIndexGeneratore).Text <> "" And cbCorrente(nIndexGeneratore).Text <> "" And cbTipoGas(nIndexGeneratore).Text <> "" And cbSpessore(nIndexGeneratore).Text <> "" And cbCutType(nIndexGeneratore).Text <> "" Then
                    If VerificaSeDatiSonoCambiati_HyperXPR() = True Then
                        If MsgBox(MsgDatiCambiati, MsgBoxStyle.YesNo Or MsgBoxStyle.Question, MsgAttenzione) = MsgBoxResult.Yes Then
                            Call HyperGestioneTabelleXPR.SalvaProcessoAttuale_HyperXPR()
                        End If
                    End If
                End If
            End If
            nIndexGeneratore = IndexGeneratoreAttuale
            ' The selection needs at least six parts separated by ' - '. Part 0 feeds szFunzioneH,
            ' 1 szFunzXPR, 2 szMaterial, 3 szThickness, 4 both szArc and szTipoGas, 5 szCutType.
            ' With fewer parts the indexing raises an error.
            sSingleParam = Split(sParamSelezionato, " - ")
            txtFunzioneH.Text = sParamSelezionato
            szFunzioneH = Trim(sSingleParam(0))
            szFunzXPR = Trim(sSingleParam(1))
            szMaterial = Trim(sSingleParam(2))
            ' Drops the last two characters of part 3; a part of six characters keeps its first
            ' four. A part shorter than two characters gives Mid a negative length, which raises
            ' an error.
            szThickness = Trim(Mid(sSingleParam(3), 1, Len(sSingleParam(3)) - 2))
            sFullParam = Trim(sSingleParam(4))
            ' Part 4 is split at its first space, and Mid(.., 1, SelSqr - 2) also drops the
            ' character just before that space. So '45x GAS' gives SelSqr = 4, szArc '45' and
            ' szTipoGas 'GAS'. Without a space SelSqr is 0 and the negative length raises an
            ' error.
            SelSqr = InStr(sFullParam, " ")
            szArc = Trim(Mid(sFullParam, 1, SelSqr - 2))
            szTipoGas = Trim(Mid(sFullParam, SelSqr + 1))
            ' Anything from ' Marking' on is cut off the gas name; under Option Compare Text this
            ' search ignores case.
            SelSqr = InStr(szTipoGas, " Marking")
            If SelSqr > 0 Then
                szTipoGas = Trim(Mid(szTipoGas, 1, SelSqr - 1))
            End If

            szCutType = Trim(sSingleParam(5))

            ' The first character of szFunzioneH is dropped before storing; the other parts are
            ' stored as parsed.
            ArrayGeneratori_HyperXPR(IndexGeneratoreAttuale - 1).sFunzioneH = Mid(szFunzioneH, 2)
            ArrayGeneratori_HyperXPR(IndexGeneratoreAttuale - 1).sFunzXPR = szFunzXPR
            ArrayGeneratori_HyperXPR(IndexGeneratoreAttuale - 1).sMateriale = szMaterial
            ArrayGeneratori_HyperXPR(IndexGeneratoreAttuale - 1).sCorrente = szArc
            ArrayGeneratori_HyperXPR(IndexGeneratoreAttuale - 1).sTipoGas = szTipoGas
            ArrayGeneratori_HyperXPR(IndexGeneratoreAttuale - 1).sSpessore = szThickness
            ArrayGeneratori_HyperXPR(IndexGeneratoreAttuale - 1).sCutType = szCutType

            ' Each combo gets its text first, then a SelectedIndex found by GetIndexCombo from the
            ' value just stored in the generator entry.
            cbMateriale(nIndexGeneratore).Text = szMaterial
            cbMateriale(nIndexGeneratore).SelectedIndex = GetIndexCombo(cbMateriale(nIndexGeneratore), ArrayGeneratori_HyperXPR(IndexGeneratoreAttuale - 1).sMateriale)

            cbCorrente(nIndexGeneratore).Text = szArc
            cbCorrente(nIndexGeneratore).SelectedIndex = GetIndexCombo(cbCorrente(nIndexGeneratore), ArrayGeneratori_HyperXPR(IndexGeneratoreAttuale - 1).sCorrente)

            cbTipoGas(nIndexGeneratore).Text = szTipoGas
            cbTipoGas(nIndexGeneratore).SelectedIndex = GetIndexCombo(cbTipoGas(nIndexGeneratore), ArrayGeneratori_HyperXPR(IndexGeneratoreAttuale - 1).sTipoGas)

            cbSpessore(nIndexGeneratore).Text = szThickness
            cbSpessore(nIndexGeneratore).SelectedIndex = GetIndexCombo(cbSpessore(nIndexGeneratore), ArrayGeneratori_HyperXPR(IndexGeneratoreAttuale - 1).sSpessore)

            cbCutType(nIndexGeneratore).Text = szCutType
            cbCutType(nIndexGeneratore).SelectedIndex = GetIndexCombo(cbCutType(nIndexGeneratore), ArrayGeneratori_HyperXPR(IndexGeneratoreAttuale - 1).sCutType)

            ' The cut type is also written to the config file, in the section of this generator
            ' such as 'Generatore 1'.
            ScriviKeyFileConfig("Generatore " & nIndexGeneratore, "CutType", szCutType, szConfigFilePathHyperXPR)

            Call AggiornaDatiVideo_HyperXPR(False)
        End If  'SE ESISTE IL PARAMETRO SELEZIONATO
    End Sub

#Region "File And TabStrip"

    ''' <summary>
    ''' Sets the table file name and the FAC and USR paths inside the DbHyperThermXPR folder under
    ''' the program directory. A missing USR file is created as a copy of the FAC file. If both
    ''' files are missing, a warning is shown and End stops the whole program.
    ''' </summary>
    Public Sub CreaPathFileUsrFac_HyperXPR()
        szFileTabelle_PlasmaXPR = "XPR_CUTCHART.USR"
        szPathFileFAC_PlasmaXPR = My.Application.Info.DirectoryPath & "\DbHyperThermXPR\XPR_CUTCHART.FAC"
        szPathFileUSR_PlasmaXPR = My.Application.Info.DirectoryPath & "\DbHyperThermXPR\XPR_CUTCHART.USR"
        If Dir(szPathFileUSR_PlasmaXPR, FileAttribute.Normal) = "" Then
            If Dir(szPathFileFAC_PlasmaXPR, FileAttribute.Normal) = "" Then
                MsgBox("File not found:" & vbCrLf & szPathFileFAC_PlasmaXPR, MsgBoxStyle.Exclamation, "Warning")
                End
            Else
                Call CopiaFileFacInUsr_HyperXPR(szPathFileFAC_PlasmaXPR, szPathFileUSR_PlasmaXPR)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Takes a 0-based tab index, unlike the 1-based index AttivaTabStop_HyperXPR takes.
    ''' </summary>
    Private Sub AttivaTabStrip_HyperXPR(ByRef nTabStrip As Short)
        tabStripHyper.SelectedIndex = nTabStrip
    End Sub
    ''' <summary>
    ''' Each activation makes the form topmost and, outside debug mode, moves it back to
    ''' nPointHyper, which Load sets. A drag therefore lasts only until the form is next activated.
    ''' </summary>
    Private Sub frmPlasmaHyperXPR1_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Activated
        'Setta il menu come topmost
        If Me.Handle.ToInt32 Then
            Call SetTopmostWindow(Me.Handle.ToInt32)
            If bDebug = False Then
                Me.Location = nPointHyper
            End If
        End If

        ' The label shows the current generator's revision; the status text is Italian only when
        ' sLangExtension equals ITA, compared without case.
        labModello.Text = szVersion & ": " & ArrayDatiGeneratori_HyperXPR(IndexGeneratoreAttuale - 1).sDatiGeneratore.sRevisionNum
        If sLangExtension = "ITA" Then
            stbPlasmaHyper.Items.Item(0).Text = "Versione: " & szVersione
        Else
            stbPlasmaHyper.Items.Item(0).Text = "Version: " & szVersione
        End If
        ' The tab is selected and pending messages are processed before bApertoForm is cleared and
        ' the tab stops are set. bApertoForm stays 0 while the form is active, and Deactivate sets
        ' it to 1.
        tabStripHyper.SelectedIndex = IndexGeneratoreAttuale - 1 'Activate the Last Used Tab
        Application.DoEvents()
        bApertoForm = 0
        Call AttivaTabStop_HyperXPR(IndexGeneratoreAttuale)
        Call AttivaTabStrip_HyperXPR(IndexGeneratoreAttuale - 1)

    End Sub
    Private Sub frmPlasmaHyperXPR1_Deactivate(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Deactivate
        bApertoForm = 1
    End Sub

    Private Sub frmPlasmaHyperXPR1_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        Dim sel As Short

        If IsEmulator() = True Then
            ' On the emulator the form is centred in a 1024 by 768 area; an 800 by 600 form gets
            ' Left 112 and Top 84. This position is then stored in nPointHyper.
            Me.Left = (1024 - Size.Width) / 2
            Me.Top = (768 - Size.Height) / 2
        End If

        nPointHyper = Me.Location

        bApertoForm = 0

        ' Users cannot type into the gas text boxes of either tab.
        For sel = 1 To 2
            txtGasTaglio(sel).ReadOnly = True
            txtGasTaglioValue(sel).ReadOnly = True
            txtGasProtezione(sel).ReadOnly = True
            txtGasProtezioneValue(sel).ReadOnly = True
            txtMixedGAS1(sel).ReadOnly = True
            txtMixedGAS2(sel).ReadOnly = True
            txtMixedGAS3(sel).ReadOnly = True
        Next

    End Sub
    ''' <summary>
    ''' Prepares the page: clears the command queue, trims the tab pages, loads the FAC and USR
    ''' tables, and fills each generator's lists and combos. bAggiornamentoInCorso is True for the
    ''' whole run, and bDatiCambiati is cleared at the end, so the loading leaves no data marked as
    ''' changed.
    ''' </summary>
    Public Sub InitAll_HyperXPR()
        Dim i As Short

        ' Empties the command queue: both pointers go to slot 1, the count to 0, and slots 1 to 10
        ' are cleared.
        With tComandiDaInviare_HyperXPR
            .pFree = 1
            .pToDo = 1
            .nComandiPresenti = 0

            For i = 1 To 10
                .tComando(i).iStatus = 0
                .tComando(i).lGeneratore = 0
                .tComando(i).lComando = 0
                .tComando(i).lRisposta = 0
                .tComando(i).cTimeTX = 0
                .tComando(i).cTimeRX = 0
            Next
        End With

        ' Page index 3 is removed before index 2 so the first removal does not shift the second.
        ' This runs only when more than one page exists.
        If (tabStripHyper.TabPages.Count > 1) Then
            tabStripHyper.Controls.Remove(tabStripHyper.TabPages.Item(3)) ' this is added from the designer tab by default
            tabStripHyper.Controls.Remove(tabStripHyper.TabPages.Item(2)) ' this is added from the designer tab by default
        End If
        'Delete Tab No Present
        'Tab Controllati in ordine decrescente
        For i = 2 To 1 Step -1
            ' Generators are checked from 2 down to 1, so a removal never shifts a page still to
            ' be checked. Example: generator 1 absent and 2 present. At i = 2 the page stays, and
            ' at i = 1 page 0 is removed, leaving generator 2's page first. The Count test skips a
            ' page already gone.
            If ArrayGeneratori_HyperXPR(i - 1).bPresente = False Then
                If (tabStripHyper.TabPages.Count > (i - 1)) Then
                    tabStripHyper.Controls.Remove(tabStripHyper.TabPages.Item(i - 1)) ' this is added from the designer tab by default
                End If
            End If
        Next

        ' With bCbReadOnly set, the combo KeyPress handlers below drop every typed character.
        bCbReadOnly = True
        bPermettiAggiungiElimina = True

        butConsumabili.Visible = True
        AggiuntaElementoInCorso = False
        bAggiornamentoInCorso = True
        ' The USR file must exist before the tables are read; the FAC table is loaded before the
        ' USR table.
        Call CreaPathFileUsrFac_HyperXPR()

        Call LeggiFileTesti_Plasma_HyperXPR()
        Call LeggiFileFacUsr_HyperXPR(tDbHyperXPR_FULL.FAC, True)
        Call LeggiFileFacUsr_HyperXPR(tDbHyperXPR_FULL.USR, False)

        ' The list arrays are filled for both generators before any combo is filled in the next
        ' loop.
        For i = 1 To 2
            Call HyperGestioneTabelleXPR.RiempiArrayMaterialiDisponibili_HyperXPR(szPathFileUSR_PlasmaXPR, ArrayGeneratori_HyperXPR(i - 1).sArrayMateriali)
            Call HyperGestioneTabelleXPR.RiempiArrayCorrentiDisponibili_HyperXPR(szPathFileUSR_PlasmaXPR, ArrayGeneratori_HyperXPR(i - 1).sArrayCorrenti)
            Call HyperGestioneTabelleXPR.RiempiArrayTipiDiGasDisponibili_HyperXPR(szPathFileUSR_PlasmaXPR, ArrayGeneratori_HyperXPR(i - 1).sArrayTipiDiGas)
            Call HyperGestioneTabelleXPR.RiempiArraySpessoriDisponibili_HyperXPR(szPathFileUSR_PlasmaXPR, ArrayGeneratori_HyperXPR(i - 1).sArraySpessori)
            Call HyperGestioneTabelleXPR.RiempiArrayCutTypeDisponibili_HyperXPR(szPathFileUSR_PlasmaXPR, ArrayGeneratori_HyperXPR(i - 1).sArrayCutType)
        Next i

        For i = 1 To 2
            Call HyperGestioneTabelleXPR.RiempiComboBoxTipoTorciaDisponibili_HyperXPR(i)
            Call HyperGestioneTabelleXPR.RiempiComboBoxMaterialiDisponibili_HyperXPR(i)
            Call HyperGestioneTabelleXPR.RiempiComboBoxCorrenti_HyperXPR(i)
            Call HyperGestioneTabelleXPR.RiempiComboBoxTipiDiGas_HyperXPR(i)
            Call HyperGestioneTabelleXPR.RiempiComboBoxSpessore_HyperXPR(i)
            Call HyperGestioneTabelleXPR.RiempiComboBoxCutType_HyperXPR(i)
        Next i
        ' Paths are set again before the export; the process list is then built and sorted, and
        ' the tables are read last.
        Call CreaPathFileUsrFac_HyperXPR()
        Call HyperGestioneTabelleXPR.EsportaProcessi_HyperXPR()
        Call HyperGestioneTabelleXPR.MemAndSortListaProcessi_HyperXPR()
        Call LeggiFileTabelle_HyperXPR(True)
        bDatiCambiati = False
        bAggiornamentoInCorso = False
    End Sub
#End Region
    ''' <summary>
    ''' Closing this form closes the other open forms. bUnloading makes the loop run only once. It
    ''' walks from the last open form down to index 1, so a closed form does not shift those still
    ''' to visit, and the form at index 0 is not closed here.
    ''' </summary>
    Private Sub frmPlasmaHyper_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Dim i As Short
        'To trap close form
        If bUnloading = False Then
            bUnloading = True
            For i = System.Windows.Forms.Application.OpenForms.Count - 1 To 1 Step -1
                Dim frmLoop As System.Windows.Forms.Form
                frmLoop = System.Windows.Forms.Application.OpenForms.Item(i)
                frmLoop.Close()
            Next
        End If

    End Sub
    Private Sub Picture1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Picture1.Click
        ' Clicking the picture turns tracing on when neither debug nor trace is set, then toggles
        ' the trace window. The window is made topmost when shown; hiding it also hides a visible
        ' timing window after clearing that window's topmost state.
        If bDebug = False And bTrace = False Then
            bDebug = False
            bTrace = True
        End If
        If frmTrace1.Visible = 0 Then
            Call SetTopmostWindow(frmTrace1.Handle.ToInt32)
            frmTrace1.Visible = True
        Else
            frmTrace1.Visible = False
            If frmTiming1.Visible = True Then
                Call SetNoTopmostWindow(frmTiming1.Handle.ToInt32)
                frmTiming1.Visible = False
            End If
        End If

    End Sub
#Region "Manage Combo with Keyboard"
    ''' <summary>
    ''' Function keys call the button handlers: F1 butFactory, F2 butSalva, F4 butConsumabili, F5
    ''' butTest, F6 and F8 butWaterJet, F7 butOssiTaglio, F10 butInviaDati; F3 and F9 call nothing.
    ''' Shift is KeyData divided by &amp;H10000, so Shift, Control and Alt give 1, 2 and 4.
    ''' </summary>
    Private Sub frmPlasmaHyper_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        Select Case KeyCode
            Case System.Windows.Forms.Keys.F1
                Call butFactory_Click(butFactory, New System.EventArgs())

            Case System.Windows.Forms.Keys.F2
                Call butSalva_Click(butSalva, New System.EventArgs())

            Case System.Windows.Forms.Keys.F3
                KeyCode = 0

            Case System.Windows.Forms.Keys.F4
                ' Alt+F4 (Shift = 4) closes the form and End stops the program. F4 with no
                ' modifier opens the consumables dialog only while butConsumabili is visible.
                If Shift = 4 Then
                    Me.Close()
                    End
                End If
                If butConsumabili.Visible = True And Shift = 0 Then
                    Call butPartiDiUsura_Click(butConsumabili, New System.EventArgs())
                Else
                    KeyCode = 0
                End If

            Case System.Windows.Forms.Keys.F5
                Call butTest_Click(butTest, New System.EventArgs())

            Case System.Windows.Forms.Keys.F6
                Call butWaterJet_Click(butWaterJet, New System.EventArgs())

            Case System.Windows.Forms.Keys.F7
                Call butOssiTaglio_Click(butOssiTaglio, New System.EventArgs())

            Case System.Windows.Forms.Keys.F8
                Call butWaterJet_Click(butWaterJet, New System.EventArgs())
            Case System.Windows.Forms.Keys.F9
            Case System.Windows.Forms.Keys.F10
                Call butInviaDati_Click(butInviaDati, New System.EventArgs())

        End Select
    End Sub
    ''' <summary>
    ''' Every key goes to ComboWriteManage along with the combo that raised it, found in the control
    ''' array through GetIndex.
    ''' </summary>
    Private Sub cbTipoTorcia_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles cbTipoTorcia.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        Dim ThisIndex As Short = cbTipoTorcia.GetIndex(eventSender)
        Call ComboWriteManage(cbTipoTorcia(ThisIndex), KeyCode, Shift)
    End Sub

    ''' <summary>
    ''' While bCbReadOnly is set, the typed character becomes Chr(0) and is marked handled, so
    ''' nothing can be typed into the combo; otherwise the character passes unchanged.
    ''' </summary>
    Private Sub cbTipoTorcia_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles cbTipoTorcia.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim ThisIndex As Short = cbTipoTorcia.GetIndex(eventSender)
        If bCbReadOnly = True Then
            KeyAscii = 0
        End If
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Same key routing as the torch combos, for the cbMateriale array.
    ''' </summary>
    Private Sub cbMateriale_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles cbMateriale.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        Dim ThisIndex As Short = cbMateriale.GetIndex(eventSender)
        Call ComboWriteManage(cbMateriale(ThisIndex), KeyCode, Shift)
    End Sub

    ''' <summary>
    ''' Same typing block as the torch combos, controlled by bCbReadOnly.
    ''' </summary>
    Private Sub cbMateriale_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles cbMateriale.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim ThisIndex As Short = cbMateriale.GetIndex(eventSender)
        If bCbReadOnly = True Then
            KeyAscii = 0
        End If
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Same key routing, for the cbCorrente array.
    ''' </summary>
    Private Sub cbCorrente_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles cbCorrente.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        Dim ThisIndex As Short = cbCorrente.GetIndex(eventSender)
        Call ComboWriteManage(cbCorrente(ThisIndex), KeyCode, Shift)
    End Sub

    Private Sub cbCorrente_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles cbCorrente.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim ThisIndex As Short = cbCorrente.GetIndex(eventSender)

        If bCbReadOnly = True Then
            KeyAscii = 0
        End If
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Same key routing, for the cbTipoGas array.
    ''' </summary>
    Private Sub cbTipoGas_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles cbTipoGas.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        Dim ThisIndex As Short = cbTipoGas.GetIndex(eventSender)
        Call ComboWriteManage(cbTipoGas(ThisIndex), KeyCode, Shift)
    End Sub

    Private Sub cbTipoGas_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles cbTipoGas.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim ThisIndex As Short = cbTipoGas.GetIndex(eventSender)
        If bCbReadOnly = True Then
            KeyAscii = 0
        End If
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Same key routing, for the cbSpessore array.
    ''' </summary>
    Private Sub cbSpessore_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles cbSpessore.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        Dim ThisIndex As Short = cbSpessore.GetIndex(eventSender)
        Call ComboWriteManage(cbSpessore(ThisIndex), KeyCode, Shift)
    End Sub

    ''' <summary>
    ''' Same typing block; it is the last of the five combo arrays handled here.
    ''' </summary>
    Private Sub cbSpessore_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles cbSpessore.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim ThisIndex As Short = cbSpessore.GetIndex(eventSender)
        If bCbReadOnly = True Then
            KeyAscii = 0
        End If
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub


#End Region
End Class

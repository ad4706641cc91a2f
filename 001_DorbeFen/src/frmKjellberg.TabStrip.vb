' Manages the Kjellberg form's two-generator tab strip. It sets which per-generator controls are
' editable and their tab order, and it reacts to tab events: it records the previous tab, refuses
' tabs whose generator is absent, updates the one-based IndexGeneratoreAttuale, saves the choice
' to the config file and refreshes the display. The shared flag bAggiornamentoInCorso keeps a
' refresh from starting while another is under way. Tab indexes are zero-based while the control
' arrays and IndexGeneratoreAttuale are one-based, so the handlers add 1. A further routine fills
' the cut-type combo from the process database and selects the matching process.
Option Compare Text
Option Strict Off
Option Explicit On

Imports System.Windows.Forms
Imports System
Imports DorbeFen.KjellbergGestioneTabelle

Partial Friend Class frmKjellberg
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' nActTabStrip is one-based (1 or 2). Only the active generator's controls get TabIndex values
    ''' 11 to 30, and the other generator's tab order is left as it was.
    ''' </summary>
    Sub AttivaTabStop_Kjellberg(ByRef nActTabStrip As Short)

        Dim TabStrip_Sel As Boolean
        Dim nI As Short

        ' Focus moves to butPlasma before the loop may disable the text box that holds it. Focus
        ' is only tried while the form is shown.
        If Me.Visible Then butPlasma.Focus()

        cbTipoTaglio(nActTabStrip).TabIndex = 11
        cbMateriale(nActTabStrip).TabIndex = 12
        cbSpessore(nActTabStrip).TabIndex = 13
        cbCorrente(nActTabStrip).TabIndex = 14

        txtPressionePG1(nActTabStrip).TabIndex = 15
        txtPressionePG2(nActTabStrip).TabIndex = 16
        txtPressionePG3(nActTabStrip).TabIndex = 17
        txtPressioneWG1(nActTabStrip).TabIndex = 18
        txtPressioneWG2(nActTabStrip).TabIndex = 19

        txtVelocita(nActTabStrip).TabIndex = 20

        txtKerf(nActTabStrip).TabIndex = 21
        txtRitardoSfondamento(nActTabStrip).TabIndex = 22
        txtRitardoInserzioneHCS(nActTabStrip).TabIndex = 23
        txtRitardoMovimentoHCS(nActTabStrip).TabIndex = 24

        txtAltezzaTaglio(nActTabStrip).TabIndex = 25
        txtAltezzaInnesco(nActTabStrip).TabIndex = 26
        txtAltezzaSfondamento(nActTabStrip).TabIndex = 27

        txtTensioneArco(nActTabStrip).TabIndex = 28
        txtCorrenteArco(nActTabStrip).TabIndex = 29
        txtCorrenteSpigolo(nActTabStrip).TabIndex = 30

        For nI = 1 To 2 'cosi si forza il bloccaggio dei generatori disab..
            If nI = nActTabStrip Then
                TabStrip_Sel = True
            Else
                TabStrip_Sel = False
            End If

            cbMateriale(nI).Enabled = True
            cbSpessore(nI).Enabled = True
            cbCorrente(nI).Enabled = True
            cbTipoTaglio(nI).Enabled = True

            ' Gas and pressure fields are read-only on both tabs whatever the selection, so they
            ' stay readable but cannot be edited.
            txtGasPG1(nI).ReadOnly = True
            txtGasPG2(nI).ReadOnly = True
            txtGasPG3(nI).ReadOnly = True
            txtGasWG1(nI).ReadOnly = True
            txtGasWG2(nI).ReadOnly = True
            txtIgnitionGasZG(nI).ReadOnly = True
            txtPressionePG1(nI).ReadOnly = True
            txtPressionePG2(nI).ReadOnly = True
            txtPressionePG3(nI).ReadOnly = True
            txtPressioneWG1(nI).ReadOnly = True
            txtPressioneWG2(nI).ReadOnly = True

            ' Cutting parameters are enabled only for the selected generator. For example, with
            ' nActTabStrip = 2 the pass with nI = 1 gives False and disables tab 1's fields, and
            ' the pass with nI = 2 enables tab 2's.
            txtVelocita(nI).Enabled = TabStrip_Sel

            txtKerf(nI).Enabled = TabStrip_Sel

            txtTensioneArco(nI).Enabled = TabStrip_Sel
            txtCorrenteArco(nI).Enabled = TabStrip_Sel
            txtAltezzaInnesco(nI).Enabled = TabStrip_Sel

            txtRitardoSfondamento(nI).Enabled = TabStrip_Sel

            txtAltezzaTaglio(nI).Enabled = TabStrip_Sel
            txtAltezzaSfondamento(nI).Enabled = TabStrip_Sel

            txtRitardoInserzioneHCS(nI).Enabled = TabStrip_Sel
            txtRitardoMovimentoHCS(nI).Enabled = TabStrip_Sel

            txtCorrenteSpigolo(nI).Enabled = TabStrip_Sel
        Next nI
        'FINE CICLO FOR
    End Sub

    Private Sub txtFunzioneH_Click1(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFunzioneH.Click
        SelezionaProcesso_Kjellberg()
    End Sub

    Private Sub tabStripKjellberg_Deselecting(ByVal sender As Object, ByVal e As System.Windows.Forms.TabControlCancelEventArgs) Handles tabStripKjellberg.Deselecting
        ' Remembers the index of the tab being left.
        nPreviousTabKjellberg = tabStripKjellberg.SelectedIndex

        If Not bAggiornamentoInCorso Then
            Dim nTemp As Integer = tabStripKjellberg.SelectedIndex + 1
        End If
    End Sub

    Private Sub tabStripKjellberg_Selecting(ByVal sender As Object, ByVal e As System.Windows.Forms.TabControlCancelEventArgs) Handles tabStripKjellberg.Selecting
        nPreviousTabKjellberg = tabStripKjellberg.SelectedIndex

        ' The change is cancelled when the generator entry at SelectedIndex (zero-based, unlike
        ' the control arrays) has bPresente False, so an absent generator's page cannot stay
        ' selected.
        If tArrayGeneratori_Kjellberg(tabStripKjellberg.SelectedIndex).bPresente = False Then
            e.Cancel = True
        End If
    End Sub

    Private Sub tabStripKjellberg_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tabStripKjellberg.SelectedIndexChanged
        Dim nActTabStrip As Short

        nPreviousTabKjellberg = tabStripKjellberg.SelectedIndex
        nActTabStrip = tabStripKjellberg.SelectedIndex + 1

        ' Tab stops and enabled states are reapplied on every change, even while a refresh is
        ' under way.
        AttivaTabStop_Kjellberg(nActTabStrip)
        If Not bAggiornamentoInCorso Then
            ' The flag is set before the refresh, so tab handlers raised during
            ' AggiornaDatiVideo_Kjellberg skip their own refresh and do not recurse.
            bAggiornamentoInCorso = True 'OK22
            IndexGeneratoreAttuale = tabStripKjellberg.SelectedIndex + 1

            AggiornaDatiVideo_Kjellberg(True) 'leggi processi solo se si cambia TAB
            bAggiornamentoInCorso = False
        End If
        nPreviousTabKjellberg = tabStripKjellberg.SelectedIndex
    End Sub

    Private Sub tabStripKjellberg_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tabStripKjellberg.Click
        Dim nTemp As Integer
        Dim sTemp As String
        Dim sValoreKeyFile As String

        ' Same steps as SelectedIndexChanged, but the chosen generator is also saved to the config
        ' file.
        AttivaTabStop_Kjellberg(tabStripKjellberg.SelectedIndex + 1)
        If Not bAggiornamentoInCorso Then
            bAggiornamentoInCorso = True 'OK22
            nTemp = tabStripKjellberg.SelectedIndex + 1
            IndexGeneratoreAttuale = nTemp
            tabStripKjellberg.SelectedIndex = IndexGeneratoreAttuale - 1

            ' The active generator goes under section "Generale". Its sFunzioneH goes under a
            ' section named by its number: for example, the second tab gives SelectedIndex 1,
            ' IndexGeneratoreAttuale 2, section "Generatore 2" and array element 1.
            ScriviKeyFileConfig("Generale", "GeneratoreAttivo", IndexGeneratoreAttuale, szConfigFilePathKjellberg)
            sTemp = "Generatore " & IndexGeneratoreAttuale
            sValoreKeyFile = tArrayGeneratori_Kjellberg(IndexGeneratoreAttuale - 1).sFunzioneH
            ScriviKeyFileConfig(sTemp, "FunzioneH", sValoreKeyFile, szConfigFilePathKjellberg)

            AggiornaDatiVideo_Kjellberg(True) 'leggi processi solo se si cambia TAB
            Application.DoEvents() 'aggiunto per far aggiornare correttamente la Tab!
            bAggiornamentoInCorso = False 'OK22
        End If
    End Sub

    ''' <summary>
    ''' Refills the current tab's cut-type combo with the commentaries of USR processes that match
    ''' the current generator's material and the thickness shown in the combo, skipping "Markieren"
    ''' entries. It then selects one item and stores it in the generator's sTipoTaglio. When the
    ''' passed process has a cut ID, it stores that ID as FunzioneH and shows the matching process
    ''' text.
    ''' </summary>
    Private Sub UpdateTipoTaglio_Kjellberg_OLD(ByRef sArrayProcess As DATI_PROCESSI_ID_K)
        Dim sTipoTaglio As String
        Dim nI As Short
        Dim sMaterialeAttuale As String
        Dim nFunzioneH As Short
        Dim nActTabStrip As Short

        nActTabStrip = tabStripKjellberg.SelectedIndex + 1
        cbTipoTaglio(nActTabStrip).Items.Clear()

        With tDbKjellbergFULL.USR
            For nI = 0 To .nNumeroProcessi - 1
                If .sProcessi(nI).sHeader.sCommentary <> "Markieren" Then
                    sMaterialeAttuale = tArrayGeneratori_Kjellberg(IndexGeneratoreAttuale - 1).sMateriale
                    If .sProcessi(nI).sHeader.sMaterial = sMaterialeAttuale Then
                        If .sProcessi(nI).sHeader.sThickness = cbSpessore(nActTabStrip).Text Then
                            sTipoTaglio = .sProcessi(nI).sHeader.sCommentary
                            cbTipoTaglio(nActTabStrip).Items.Add(sTipoTaglio)
                        End If
                    End If
                End If
            Next

            ' sTipoTaglio still holds the last commentary added above, so the search stops at its
            ' first occurrence. If it is not found, nI ends at Items.Count and the branch below
            ' falls back to item 0.
            If sArrayProcess.sHeader.sProcCutID <> "" Then
                For nI = 0 To cbTipoTaglio(nActTabStrip).Items.Count - 1
                    If sTipoTaglio = Microsoft.VisualBasic.Compatibility.VB6.Support.GetItemString(cbTipoTaglio(nActTabStrip), nI) Then
                        Exit For
                    End If
                Next    'i
            Else
                nI = 0
            End If
            ' An empty combo leaves both the selection and sTipoTaglio unchanged.
            If cbTipoTaglio(nActTabStrip).Items.Count > 0 Then
                If nI < cbTipoTaglio(nActTabStrip).Items.Count Then
                    cbTipoTaglio(nActTabStrip).SelectedIndex = nI
                    tArrayGeneratori_Kjellberg(IndexGeneratoreAttuale - 1).sTipoTaglio = Microsoft.VisualBasic.Compatibility.VB6.Support.GetItemString(cbTipoTaglio(nActTabStrip), nI)

                Else
                    cbTipoTaglio(nActTabStrip).SelectedIndex = 0
                    tArrayGeneratori_Kjellberg(IndexGeneratoreAttuale - 1).sTipoTaglio = Microsoft.VisualBasic.Compatibility.VB6.Support.GetItemString(cbTipoTaglio(nActTabStrip), 0)
                End If
            End If

            If sArrayProcess.sHeader.sProcCutID <> "" Then
                ' CShort raises an error if the cut ID is not numeric.
                nFunzioneH = CShort(sArrayProcess.sHeader.sProcCutID)
                tArrayGeneratori_Kjellberg(IndexGeneratoreAttuale - 1).sFunzioneH = nFunzioneH

                'INIZIO SELEZIONA PROCESSO
                For nI = 0 To UBound(ArrayProcessi_Kjellberg)
                    ' Characters 2 to 6 of each entry are compared numerically with the ID. For
                    ' example, an entry whose characters 2 to 6 are "00123" matches ID 123. If
                    ' nothing matches, txtFunzioneH keeps its previous text.
                    If nFunzioneH = CDbl(Mid(ArrayProcessi_Kjellberg(nI), 2, 5)) Then
                        txtFunzioneH.Text = ArrayProcessi_Kjellberg(nI)
                        Exit For
                    End If
                Next nI
            Else
                ' Without a cut ID, no process is shown.
                txtFunzioneH.Text = ""
            End If

        End With
    End Sub

End Class

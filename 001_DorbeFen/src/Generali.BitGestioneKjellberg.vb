' Runs one pass of the handshake between the PLC input words (IN_...) and the CNC output words
' (OUT_...). That handshake drives the cutting-technology screens for oxy-cutting (0), Kjellberg
' plasma (1 to 4) and water jet (5). Each section reads an IN bit and updates form visibility,
' button enablement, a request or an error, and most then call BIT_Copia for the bit they just
' read, so the order of sections matters. Oxy-cutting and water-jet controls are touched only when
' their tables report Presente as YES or SI, which Option Compare Text makes a case-insensitive
' test. Most enabling depends on nStatoSeriale_Kjellberg being 0 or 12, and a send request for
' technologies 1 and 2 is handed on by setting that state to 1.
Option Compare Text
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic.Compatibility
Partial Module Generali


    ' ******  l'ESECUZIONE in corso viene mantenuta anche in caso di stop, reset, ... 

    ' compatibilità PLC-CNC G31 precedente:  no dati forzati in macchina

    Public Sub BIT_Gestione_Kjellberg()
        ' SUB +
        Dim bEnableMateriali As Boolean
        ' Holds the H command text built from IN_FUNZIONE_H in the send-data section.
        Dim sComando As String
        ' SUB -

        ' ******************************************************** ''
        ' *****  [1] se non ho la tecnologia Al > macchina ferma *****
        ' ******************************************************** ''
        If BIT_IN_Chk(&H1S) = 0 Then
            ' Forms are hidden only when IN bit &H1 is off and no diagnostic COM port name is
            ' held; with a diagnostic port set, the screens are left as they are.
            If KjellbergGenerali.sDiagCOMx = "" Then
                frmPlasmaKjellberg1.Visible = False
                If frmPlasmaKjellbergMonitor1.Visible Then frmPlasmaKjellbergMonitor1.Hide()
                If frmKjellbergConsumabili1.Visible Then frmKjellbergConsumabili1.Hide()
                If frmKjellbergInfoErrori.Visible Then frmKjellbergInfoErrori.Hide()
                ' *** aggiunta del 31/01/'26 ***
                If OssitaglioGestioneTabelle.ArrayOssiTaglio.Presente = "YES" Or OssitaglioGestioneTabelle.ArrayOssiTaglio.Presente = "SI" Then
                    frmOssiTaglio1.Visible = False
                End If
                If WaterGestioneTabelle.tArray_WaterJet.Presente = "YES" Or WaterGestioneTabelle.tArray_WaterJet.Presente = "SI" Then
                    frmWaterJet1.Visible = False
                End If
            End If
        End If

        ' *************************************************************** ''
        ' *****  [2] se e' puntatore su Kjellberg, abilito la scelta TECNOLOGIA A VIDEO
        ' *************************************************************** ''
        If BIT_IN_Chk(&H1S) = 1 And BIT_OUT_Chk(&H1S) = 0 Then
            ' The selected technology decides which form is visible: 0 oxy-cutting, 1 to 4
            ' Kjellberg, 5 water jet. Any other value changes no form but is still echoed below.
            Select Case IN_TECNOLOGIA_A_VIDEO
                Case 0
                    ' *** ANDORAN? ***
                    frmPlasmaKjellberg1.Visible = False
                    If OssitaglioGestioneTabelle.ArrayOssiTaglio.Presente = "YES" Or OssitaglioGestioneTabelle.ArrayOssiTaglio.Presente = "SI" Then frmOssiTaglio1.Visible = True
                    If WaterGestioneTabelle.tArray_WaterJet.Presente = "YES" Or WaterGestioneTabelle.tArray_WaterJet.Presente = "SI" Then
                        frmWaterJet1.Visible = False
                    End If
                Case 1 To 4
                    If OssitaglioGestioneTabelle.ArrayOssiTaglio.Presente = "YES" Or OssitaglioGestioneTabelle.ArrayOssiTaglio.Presente = "SI" Then frmOssiTaglio1.Visible = False
                    If WaterGestioneTabelle.tArray_WaterJet.Presente = "YES" Or WaterGestioneTabelle.tArray_WaterJet.Presente = "SI" Then
                        frmWaterJet1.Visible = False
                    End If
                    frmPlasmaKjellberg1.Visible = True
                    ' Tabs are zero-based while the Kjellberg technologies start at 1, so
                    ' technology 3 selects tab index 2.
                    frmPlasmaKjellberg1.tabStripKjellberg.SelectedIndex = IN_TECNOLOGIA_A_VIDEO - 1
                Case 5
                    ' *** WATER JET ***
                    frmPlasmaKjellberg1.Visible = False
                    If OssitaglioGestioneTabelle.ArrayOssiTaglio.Presente = "YES" Or OssitaglioGestioneTabelle.ArrayOssiTaglio.Presente = "SI" Then frmOssiTaglio1.Visible = False
                    If WaterGestioneTabelle.tArray_WaterJet.Presente = "YES" Or WaterGestioneTabelle.tArray_WaterJet.Presente = "SI" Then
                        ' The water-jet form is not shown over an open material, thickness or data
                        ' wizard, so it appears only once all three of those forms are hidden.
                        If frmWizardSelMateriale_WaterJet.Visible = False And frmWizardSelSpessore_WaterJet.Visible = False And frmWaterJetWizardDati1.Visible = False Then
                            frmWaterJet1.Visible = True
                        End If
                    End If
            End Select
            ' Echoing the value lets the PLC see which technology the CNC has applied to the
            ' screen.
            OUT_TECNOLOGIA_A_VIDEO = IN_TECNOLOGIA_A_VIDEO
        End If

        ' ********************************************************** ''
        ' *****  [3] da OK CNC, copio nel byte di OUT per il PLC
        ' ********************************************************** ''
        BIT_Copia(&H1S)

        ' ************************************************************************ ''
        ' *****  [4] da OK CNC, APPENA DISPONIBILE SERIALE LIBERO, attivazione tasti
        ' ************************************************************************ ''
        If nStatoSeriale_Kjellberg = 0 Or nStatoSeriale_Kjellberg = 12 Then
            ' Buttons are set only when the serial state is 0 or 12 and the technology is 0 to 5;
            ' otherwise they keep whatever enabled state they last had.
            If (IN_TECNOLOGIA_A_VIDEO >= 0 And IN_TECNOLOGIA_A_VIDEO <= 5) Then

                ' attivazione tasti Edit dati tecnologia Kjellberg
                If BIT_IN_Chk(&H2S) = 1 Then
                    ' IN bit &H2 drives both permission flags together, so they always hold the
                    ' same value here. The Kjellberg form uses the reset/save flag and the oxy and
                    ' water forms use the add/delete flag.
                    bPermettiResettaSalva = True
                    bPermettiAggiungiElimina = True
                Else
                    bPermettiResettaSalva = False
                    bPermettiAggiungiElimina = False
                End If

                Select Case IN_TECNOLOGIA_A_VIDEO
                    Case 1 To 4
                        With frmPlasmaKjellberg1
                            .butFactory.Enabled = bPermettiResettaSalva
                            .butSalva.Enabled = bPermettiResettaSalva
                            .butPartiDiUsura.Enabled = bPermettiResettaSalva
                            ' Fault info and monitor depend only on configured communications, not
                            ' on the PLC permission bit.
                            If bComunicazioniConfigurate Then
                                .butFaultInfo.Enabled = True
                                .butMonitor.Enabled = True
                            Else
                                .butFaultInfo.Enabled = False
                                .butMonitor.Enabled = False
                            End If
                        End With
                    Case 0
                        ' *****   ANDORAN?  *****
                        If OssitaglioGestioneTabelle.ArrayOssiTaglio.Presente = "YES" Or OssitaglioGestioneTabelle.ArrayOssiTaglio.Presente = "SI" Then
                            With frmOssiTaglio1
                                .butFactory.Enabled = bPermettiAggiungiElimina
                                .butSalva.Enabled = bPermettiAggiungiElimina
                            End With
                        End If
                    Case 5
                        ' *****   Water Jet  *****
                        If WaterGestioneTabelle.tArray_WaterJet.Presente = "YES" Or WaterGestioneTabelle.tArray_WaterJet.Presente = "SI" Then
                            With frmWaterJet1
                                .butFactory.Enabled = bPermettiAggiungiElimina
                                .butSalva.Enabled = bPermettiAggiungiElimina
                            End With
                        End If
                End Select

            End If
        End If

        ' ************************************************************************** ''
        ' *****  [5] da OK CNC, APPENA DISPONIBILE modifca dati e scelte materiale
        ' ************************************************************************** ''
        BIT_Copia(&H2S)
        ' Unlike the button section, this flag is forced False whenever the serial state is
        ' neither 0 nor 12, so data editing is blocked during any other serial state.
        If nStatoSeriale_Kjellberg = 0 Or nStatoSeriale_Kjellberg = 12 Then
            If BIT_IN_Chk(&H4S) = 1 Then
                bPermettiModificaDati = True
            Else
                bPermettiModificaDati = False
            End If
        Else
            bPermettiModificaDati = False
        End If

        ' ************************************************************************** ''
        ' *****  [5] ABILITAZIONE SCELTE TECNOLOGIA A VIDEO COLONNNA 1
        ' ************************************************************************** ''
        BIT_Copia(&H4S)
        If nStatoSeriale_Kjellberg = 0 Or nStatoSeriale_Kjellberg = 12 Then
            If BIT_IN_Chk(&H8S) = 1 Then
                bEnableMateriali = True
            Else
                bEnableMateriali = False
            End If
        Else
            bEnableMateriali = False
        End If

        ' Applies only to Kjellberg technologies. The material, current and thickness combos are
        ' indexed from 1, so the active tab index plus one picks the set on the visible tab (tab 0
        ' uses item 1).
        If IN_TECNOLOGIA_A_VIDEO >= 1 And IN_TECNOLOGIA_A_VIDEO <= 4 Then
            ' *** proc. Kjellberg ( 1 ... 4) ***
            With frmPlasmaKjellberg1
                .cbMateriale.Item(.tabStripKjellberg.SelectedIndex + 1).Enabled = bEnableMateriali
                .cbCorrente.Item(.tabStripKjellberg.SelectedIndex + 1).Enabled = bEnableMateriali
                .cbSpessore.Item(.tabStripKjellberg.SelectedIndex + 1).Enabled = bEnableMateriali
                .txtFunzioneH.Enabled = bEnableMateriali
            End With
        End If
        ' *** AndoranOssiTaglio (0) ***
        If OssitaglioGestioneTabelle.ArrayOssiTaglio.Presente = "YES" Or OssitaglioGestioneTabelle.ArrayOssiTaglio.Presente = "SI" Then frmOssiTaglio1.cbSpessore.Enabled = bEnableMateriali

        ' ************************************************************************** ''
        ' *****  [6] ABILITAZIONE BOTTONE PLASMA 
        ' ************************************************************************** ''
        BIT_Copia(&H8S)
        If nStatoSeriale_Kjellberg = 0 Or nStatoSeriale_Kjellberg = 12 Then
            ' IN bit &H400 drives the plasma button on the oxy-cutting and water-jet forms, and
            ' each form is updated only if its table reports it as installed.
            If BIT_IN_Chk(&H400S) = 1 Then
                bPermettiButPlasma = True
            Else
                bPermettiButPlasma = False
            End If
            If OssitaglioGestioneTabelle.ArrayOssiTaglio.Presente = "YES" Or OssitaglioGestioneTabelle.ArrayOssiTaglio.Presente = "SI" Then
                frmOssiTaglio1.butPlasma.Enabled = bPermettiButPlasma
            End If
            If WaterGestioneTabelle.tArray_WaterJet.Presente = "YES" Or WaterGestioneTabelle.tArray_WaterJet.Presente = "SI" Then
                frmWaterJet1.butPlasma.Enabled = bPermettiButPlasma
            End If
        End If

        ' ************************************************************************************ ''
        ' *****  [7] ABILITAZIONE BOTTONE ANDORAN )kjellberg)OSSITAGLIO 
        ' ************************************************************************************ ''

        ' *** [1] su Plasma Kjellberg ***
        BIT_Copia(&H400S)
        If nStatoSeriale_Kjellberg = 0 Or nStatoSeriale_Kjellberg = 12 Then
            ' *** [1] su Plasma Kjellberg ***
            If BIT_IN_Chk(&H200S) = 1 And (OssitaglioGestioneTabelle.ArrayOssiTaglio.Presente = "YES" Or OssitaglioGestioneTabelle.ArrayOssiTaglio.Presente = "SI") Then
                bPermettiButOssiTaglio = True
            Else
                bPermettiButOssiTaglio = False
            End If
            If WaterGestioneTabelle.tArray_WaterJet.Presente = "YES" Or WaterGestioneTabelle.tArray_WaterJet.Presente = "SI" Then
                frmWaterJet1.butOssiTaglio.Enabled = bPermettiButOssiTaglio
            End If
            frmPlasmaKjellberg1.butOssiTaglio.Enabled = bPermettiButOssiTaglio
        End If

        ' *** [2] su OssiTaglio ***
        BIT_Copia(&H200S)
        If nStatoSeriale_Kjellberg = 0 Or nStatoSeriale_Kjellberg = 12 Then
            ' The water-jet button needs both IN bit &H100 and an installed water-jet table; the
            ' result is applied to the oxy-cutting form when present and always to the Kjellberg
            ' form.
            If BIT_IN_Chk(&H100S) = 1 And (WaterGestioneTabelle.tArray_WaterJet.Presente = "YES" Or WaterGestioneTabelle.tArray_WaterJet.Presente = "SI") Then
                bPermettiButWaterJet = True
            Else
                bPermettiButWaterJet = False
            End If
            If OssitaglioGestioneTabelle.ArrayOssiTaglio.Presente = "YES" Or OssitaglioGestioneTabelle.ArrayOssiTaglio.Presente = "SI" Then
                frmOssiTaglio1.butWaterJet.Enabled = bPermettiButWaterJet
            End If
            frmPlasmaKjellberg1.butWaterJet.Enabled = bPermettiButWaterJet
        End If

        ' ********************************************************************** ''
        ' *****  [7] ABILITAZIONE BOTTONE INVIO DATI
        ' ********************************************************************** ''
        BIT_Copia(&H100S)
        If nStatoSeriale_Kjellberg = 0 Or nStatoSeriale_Kjellberg = 12 Then
            ' *** [2] su PLC  ***
            If BIT_IN_Chk(C0_ESE) = 1 Then
                ' Without configured communications, the Kjellberg send button follows C0_ESE
                ' alone. With them, it also needs bits &H100 and &H1 of IN_STATO_GEN: a value of
                ' &H101 enables it, &H100 does not.
                If bComunicazioniConfigurate = False Then
                    frmPlasmaKjellberg1.butInviaDati.Enabled = True
                Else
                    If (IN_STATO_GEN And &H100S) <> 0 And (IN_STATO_GEN And &H1S) <> 0 Then
                        frmPlasmaKjellberg1.butInviaDati.Enabled = True
                    Else
                        frmPlasmaKjellberg1.butInviaDati.Enabled = False
                    End If
                End If
                ' *** [1] su Andoran  ***
                If OssitaglioGestioneTabelle.ArrayOssiTaglio.Presente = "YES" Or OssitaglioGestioneTabelle.ArrayOssiTaglio.Presente = "SI" Then frmOssiTaglio1.butInviaDati.Enabled = True
            Else
                ' *** [1] su Andoran  ***
                If OssitaglioGestioneTabelle.ArrayOssiTaglio.Presente = "YES" Or OssitaglioGestioneTabelle.ArrayOssiTaglio.Presente = "SI" Then frmOssiTaglio1.butInviaDati.Enabled = False
                ' *** [2] su PLC  ***
                frmPlasmaKjellberg1.butInviaDati.Enabled = False
            End If
        End If

        ' *************************************************** ''
        ' *****  [8] GESTIONE RICHIESTA INVIO DATI
        ' *************************************************** ''
        BIT_Copia(C0_ESE)
        ' A new send request is taken only when IN bit &H40 is on, its OUT bit is still clear and
        ' a function H number is given. Setting OUT &H40 below stops the same request from being
        ' handled again on later passes.
        If BIT_IN_Chk(&H40S) = 1 And BIT_OUT_Chk(&H40S) = 0 And IN_FUNZIONE_H <> 0 Then
            If IN_TECNOLOGIA_DATI = 0 And OUT_ERRORE_0 = 0 Then
                ' The command starts from H followed by the function number; for example,
                ' IN_FUNZIONE_H of 12 gives H12 as the text passed to Format.
                sComando = VB6.Format("H" & CStr(IN_FUNZIONE_H), "000000")
                ' ***   ANDORAN  ********
                InviaDatiA_Cnc_DaPlc_OssiTaglio(sComando)
                ' Echoing the function number and technology and then setting OUT &H40
                ' acknowledges the oxy-cutting request to the PLC.
                OUT_FUNZIONE_H = IN_FUNZIONE_H
                OUT_TECNOLOGIA_DATI = IN_TECNOLOGIA_DATI
                BIT_OUT_Set(&H40S)
            End If
            ' ***   KJELLBERG  ********
            If (IN_TECNOLOGIA_DATI = 1 And OUT_ERRORE_1 = 0) Or (IN_TECNOLOGIA_DATI = 2 And OUT_ERRORE_2 = 0) Then
                ' *** gestico richiesta inviodati (uscita a 1) PLC ***
                If nStatoSeriale_Kjellberg = 0 Or nStatoSeriale_Kjellberg = 12 Then
                    ' For technologies 1 and 2 nothing is sent here; moving the serial state to 1
                    ' passes the request on. This happens only when general status bits &H100 and
                    ' &H1 are both set.
                    If (IN_STATO_GEN And &H100S) <> 0 And (IN_STATO_GEN And &H1S) <> 0 Then
                        nStatoSeriale_Kjellberg = 1 ' inviodati da PLC
                    Else
                        ' The not-ready code goes to OUT_ERRORE_1 even for technology 2, and it
                        ' keeps further technology-1 requests out until the PLC returns the same
                        ' code in IN_ERRORE_1.
                        OUT_ERRORE_1 = 1007 ' ERRORE 7: MACCHINA NON PRONTA AD ACCETTARE DATI: STATO GENERALE ERRATO ***
                    End If
                End If
                ' This routine never sets state 11, so the acknowledgement for technologies 1 and
                ' 2 waits until the state reaches 11. Until then OUT &H40 stays clear and the
                ' request is seen again on each pass.
                If nStatoSeriale_Kjellberg = 11 Then
                    ' *** gestione richiesta METTO A UNO OUT CNC Prg 1 ***
                    sComando = VB6.Format("H" & CStr(IN_FUNZIONE_H), "000000")
                    OUT_FUNZIONE_H = IN_FUNZIONE_H
                    OUT_TECNOLOGIA_DATI = IN_TECNOLOGIA_DATI
                    BIT_OUT_Set(&H40S)
                End If
            End If
            ' ***   WATER JET  ********
            If IN_TECNOLOGIA_DATI = 5 And OUT_ERRORE_5 = 0 Then
                sComando = VB6.Format("H" & CStr(IN_FUNZIONE_H), "000000")
                ' Water jet sends its command directly, as oxy-cutting does, without checking the
                ' serial state.
                InviaDatiA_Cnc_DaPlc_WaterJet(sComando)
                OUT_FUNZIONE_H = IN_FUNZIONE_H
                OUT_TECNOLOGIA_DATI = IN_TECNOLOGIA_DATI
                BIT_OUT_Set(&H40S)
            End If
        End If

        ' ****************************************************************************************** ''
        ' ******  [9A] FINE GESTIONE ERRORI possibili da visualizzare a fronte di CHIAMATA H DA PLC
        ' ****************************************************************************************** ''
        ' *** gestione timeout ***
        If IN_ERRORE_1 <> 0 And OUT_ERRORE_1 = IN_ERRORE_1 Then
            ' An error is cleared once the PLC returns the same code in its IN word, and error 1
            ' also raises bResetErroreCOMx_K. Example: OUT_ERRORE_1 = 1007 with IN_ERRORE_1 = 1007
            ' sets OUT_ERRORE_1 back to 0.
            bResetErroreCOMx_K = True
            OUT_ERRORE_1 = 0
        End If
        ' *** gestione errore 2: non è usato - errori fissi su PLC ***
        If IN_ERRORE_2 <> 0 And OUT_ERRORE_2 = IN_ERRORE_2 Then
            ' The same echo-then-clear rule applies to errors 2, 0 and 5, without any extra flag.
            OUT_ERRORE_2 = 0
        End If
        ' *** gestione errore 0 (Andoran): non è usato - errori fissi su PLC ***
        If IN_ERRORE_0 <> 0 And OUT_ERRORE_0 = IN_ERRORE_0 Then
            OUT_ERRORE_0 = 0
        End If
        ' *** gestione errore 5 ***
        If IN_ERRORE_5 <> 0 And OUT_ERRORE_5 = IN_ERRORE_5 Then
            OUT_ERRORE_5 = 0
        End If

        ' *************************** ''
        ' ******  [9] GESTIONE FLAG INVIO DATI
        ' *************************** ''
        If BIT_IN_Chk(&H40S) = 0 And BIT_OUT_Chk(&H40S) = 1 And OUT_TECNOLOGIA_DATI = IN_TECNOLOGIA_DATI Then
            ' OUT &H40 drops only after the PLC has dropped IN &H40 and the technology still
            ' matches. This completes the handshake, so the next rising request can be accepted.
            BIT_OUT_Clr(&H40S)
        End If

        ' OUT C0_VL1 is cleared once the PLC shows the same bit set, which closes that exchange.
        If BIT_OUT_Chk(C0_VL1) = 1 And BIT_IN_Chk(C0_VL1) = 1 Then BIT_OUT_Clr(C0_VL1)


        ' ********************************************************************** ''
        ' ******  [10] GESTIONE RESET CNC da PLC
        ' ********************************************************************** ''
        BIT_Copia(&H8000US)
        ' bPremutoReset follows IN bit &H1000. On its rise the flag and the OUT bit are set, and
        ' on its fall both are cleared, so each edge is handled once.
        If BIT_IN_Chk(&H1000S) = 1 And BIT_OUT_Chk(&H1000S) = 0 Then
            bPremutoReset = True
            BIT_OUT_Set(&H1000S)
        End If
        If BIT_IN_Chk(&H1000S) = 0 And BIT_OUT_Chk(&H1000S) = 1 Then
            bPremutoReset = False
            BIT_OUT_Clr(&H1000S)
        End If

    End Sub

End Module

Option Compare Text
Option Strict Off
Option Explicit On

Imports AxMSCommLib
Imports System.Runtime.InteropServices
Imports Microsoft.VisualBasic.Compatibility
Imports System.Data.OleDb
Imports WaterJetGlobal

Partial Module Generali


    '******************************************************************************************************
    '*                          GESTIONE DEL PULSANTE SALVA E RESETTA DATI HYPERTHERM                     *
    '******************************************************************************************************
    Public Sub BIT_Gestione_Hyper()

        'ABILITAZIONE DEL PULSANTE TEST
        '-------------------------------------------------
        If bComunicazioniConfigurate Or bDebug Then
            ' Each following section tests an IN bit, updates the screens, then passes the same
            ' bit to BIT_Copia. The send and reset handshakes at the end compare IN and OUT
            ' values, so their outcome depends on OUT state left by earlier calls.
            frmPlasmaHyper1.butTest.Enabled = True
        Else
            frmPlasmaHyper1.butTest.Enabled = False
        End If

        '*********************** IN **************************

        '********************************************************************************************************************************************
        '******************* MEMORIZZO DEL BIT DI START DEL PLC, PER NON BLOCCARE IL COLLAUDO EFFETTUATO DEL BIT DI ERRORE  *************************
        '********************************************************************************************************************************************
        Dim index As Short

        'QUANDO DISATTIVA LO START PER RIENTRARE IN CELLA
        ' CHIUDE TUTTE LE FINESTRE DI CONFIG E RIABILITA OSSITAGLIO
        '========================================================
        index = 1 'SEGNALE DI START PLC
        ' While IN bit 1 is 0, every call hides all technology screens plus the Hyper diagnostic
        ' and consumables windows.
        If (BIT_IN_Chk(index) = 0) Then
            If (frmPlasmaHyper1.Visible = True) Then
                frmPlasmaHyper1.Visible = False 'CHIUDE IL PLASMA

            End If
            If frmHyperDiag.Visible = True Then frmHyperDiag.Hide()
            If frmHyperConsumabili.Visible Then frmHyperConsumabili.Hide()

            'OssiTaglio========
            If ArrayOssiTaglio.Presente = "YES" Or ArrayOssiTaglio.Presente = "SI" Then frmOssiTaglio1.Visible = False
            'WaterJet=========
            If tArray_WaterJet.Presente = "YES" Or tArray_WaterJet.Presente = "SI" Then frmWaterJet1.Visible = False

        End If

        '********************************************************************************************************************************************
        '******************* MEMORIZZO DEL BIT DI START DEL PLC, PER NON BLOCCARE IL COLLAUDO EFFETTUATO DEL BIT DI ERRORE  *************************
        '********************************************************************************************************************************************
        'ANALISI DEI BIT DI START / STOP
        '----------------------------------------------------
        'IMPOSTA LO START PER RIMANERE IN CELLA E VISUALIZZARE IL GENERATORE
        '==========================================================
        If (BIT_IN_Chk(1) = 1 And BIT_OUT_Chk(1) = 0) Then
            ' This block runs only while IN bit 1 is 1 and OUT bit 1 is 0.
            Select Case IN_TECNOLOGIA_A_VIDEO
                Case 0
                    'CHIUDE TUTTE LE FINESTRE DI CONFIG E RIABILITA OSSITAGLIO
                    '========================================================
                    'NASCONDE IL PLC
                    frmPlasmaHyper1.Visible = False

                    'OssiTaglio========
                    If ArrayOssiTaglio.Presente = "YES" Or ArrayOssiTaglio.Presente = "SI" Then frmOssiTaglio1.Visible = True
                    'WaterJet=========
                    If tArray_WaterJet.Presente = "YES" Or tArray_WaterJet.Presente = "SI" Then frmWaterJet1.Visible = False

                Case 1 To 4
                    'CHIUDE TUTTE LE FINESTRE DI CONFIG E DISABILITA OSSITAGLIO
                    '========================================================
                    'OssiTaglio========
                    If ArrayOssiTaglio.Presente = "YES" Or ArrayOssiTaglio.Presente = "SI" Then frmOssiTaglio1.Visible = False
                    'WaterJet=========
                    If tArray_WaterJet.Presente = "YES" Or tArray_WaterJet.Presente = "SI" Then frmWaterJet1.Visible = False

                    'VOGLIO 4 RIGHE COMPLESSIVE 1 BIT
                    frmPlasmaHyper1.Visible = True
                    ' Tabs are zero-based. Code 1 selects tab 0 and code 4 selects tab 3.
                    frmPlasmaHyper1.tabStripHyper.SelectedIndex = IN_TECNOLOGIA_A_VIDEO - 1

                Case 5
                    'CHIUDE TUTTE LE FINESTRE DI CONFIG E RIABILITA OSSITAGLIO
                    '========================================================
                    frmPlasmaHyper1.Visible = False
                    If ArrayOssiTaglio.Presente = "YES" Or ArrayOssiTaglio.Presente = "SI" Then frmOssiTaglio1.Visible = False
                    'Mostra WaterJet se Presente
                    '=============================
                    If tArray_WaterJet.Presente = "YES" Or tArray_WaterJet.Presente = "SI" Then
                        ' The waterjet main screen is shown only when none of the material,
                        ' thickness or data wizard screens is visible, so an open wizard is not
                        ' covered.
                        If frmWizardSelMateriale_WaterJet.Visible = False And frmWizardSelSpessore_WaterJet.Visible = False And frmWaterJetWizardDati1.Visible = False Then
                            frmWaterJet1.Visible = True
                        End If
                    End If

            End Select



            ' The code is stored even when it matched no case above. Codes above 5 change no
            ' screen.
            OUT_TECNOLOGIA_A_VIDEO = IN_TECNOLOGIA_A_VIDEO

        End If

        '*********************** OUT **************************
        'ANALISI DEI BIT DI VISUALIZZAZIONE DEL PULSANTE SALVA / RESETTA
        '----------------------------------------------------
        BIT_Copia(1)


        'QUANDO E' PRESENTE UNA TECNOLOGIA INPUT
        '=======================================
        If BIT_IN_Chk(2) = 1 Then

            If (IN_TECNOLOGIA_A_VIDEO >= 1 And IN_TECNOLOGIA_A_VIDEO <= 4) Then

                'VISUALIZZAZIONE DEL PULSANTE SALVA / RESETTA
                Select Case sConsoleAutomatica
                    Case "H"
                        'VERIFICA ALFANUMERICO FUNZIONAE H
                        ' SE NON SELEZIONA STO SUL MAT, CORRENTE ETC..
                        With frmPlasmaHyper1
                            ' The control arrays are indexed by tab number plus one, so tab 0
                            ' reads element 1. Any empty field blocks save and reset, while add
                            ' and delete stay allowed.
                            If (.txtFunzioneH.Text = "" Or .cbTipoTorcia(.tabStripHyper.SelectedIndex + 1).Text = "" Or .cbMateriale(.tabStripHyper.SelectedIndex + 1).Text = "" Or .cbCorrente(.tabStripHyper.SelectedIndex + 1).Text = "" Or .cbTipoGas(.tabStripHyper.SelectedIndex + 1).Text = "" Or .cbSpessore(.tabStripHyper.SelectedIndex + 1).Text = "") Then
                                bPermettiResettaSalva = False
                                bPermettiAggiungiElimina = True
                            Else
                                bPermettiResettaSalva = True
                                bPermettiAggiungiElimina = True
                            End If

                        End With

                    ' Thermal and Kjellberg only show their buttons. Here, and for console "C",
                    ' bPermettiResettaSalva and bPermettiAggiungiElimina keep the value the
                    ' previous call left.
                    Case "T"
                        With frmPlasmaThermal1
                            .butFactory.Visible = True
                            .butSalva.Visible = True
                        End With
                    Case "K"
                        With frmPlasmaKjellberg1
                            .butFactory.Visible = True
                            .butSalva.Visible = True
                        End With
                End Select

            Else
                'OSSITAGLIO = 0 o > 4 allora Abilita il pulsante
                bPermettiResettaSalva = True
                bPermettiAggiungiElimina = True

            End If

        Else

            bPermettiResettaSalva = False
            bPermettiAggiungiElimina = False

        End If


        '********************************************************************************************************************
        'ABILITAZIONE DEL PULSANTE SALVA E RESETTA
        '------------------------------------------------------
        Select Case IN_TECNOLOGIA_A_VIDEO
            ' Only the screen matching IN_TECNOLOGIA_A_VIDEO is updated; buttons on the other
            ' screens keep their last state. Codes above 5 update none.
            Case 1 To 4
                With frmPlasmaHyper1
                    .butFactory.Enabled = bPermettiResettaSalva
                    .butSalva.Enabled = bPermettiResettaSalva
                End With
                'OSSITAGLIO (IF PRESENTE)
            Case 0
                If ArrayOssiTaglio.Presente = "YES" Or ArrayOssiTaglio.Presente = "SI" Then
                    With frmOssiTaglio1
                        .butFactory.Enabled = bPermettiResettaSalva
                        .butSalva.Enabled = bPermettiResettaSalva
                    End With
                End If

                'WATERJET (IF PRESENTE)
            Case 5
                If tArray_WaterJet.Presente = "YES" Or tArray_WaterJet.Presente = "SI" Then
                    With frmWaterJet1
                        .butFactory.Enabled = bPermettiResettaSalva
                        .butSalva.Enabled = bPermettiResettaSalva
                    End With
                End If

        End Select
        '********************************************************************************************************************'

        BIT_Copia(2)

        '********************************************************************************************************************
        'ANALISI DEL BIT DI VISUALIZZAZIONE DATI DELLA SCHEDA HYPER CORRENTE E PERMISSIONE DI MODIFICA DATI
        '------------------------------------------------------
        'GESTIONE BUTTON "INVIO DATI HYPER" E MODIFICA DATI UP DOWN
        '====================================================
        If BIT_IN_Chk(4) = 1 Then

            Select Case sConsoleAutomatica
                Case "H"

                    'verifica pulsante modifica dati
                    '===============================
                    With frmPlasmaHyper1
                        ' Same empty-field test as the save/reset check. UnLockData_Hyper is
                        ' called on every call while IN bit 4 is 1, not only when the result
                        ' changes.
                        If (.txtFunzioneH.Text = "" Or .cbTipoTorcia(.tabStripHyper.SelectedIndex + 1).Text = "" Or .cbMateriale(.tabStripHyper.SelectedIndex + 1).Text = "" Or .cbCorrente(.tabStripHyper.SelectedIndex + 1).Text = "" Or .cbTipoGas(.tabStripHyper.SelectedIndex + 1).Text = "" Or .cbSpessore(.tabStripHyper.SelectedIndex + 1).Text = "") Then
                            'non permette la modifica dati
                            bPermettiModificaDati = False
                            'cambio livello per azzeramento
                            UnLockData_Hyper(False)
                        Else
                            bPermettiModificaDati = True
                            UnLockData_Hyper(True)

                        End If

                    End With

                Case "T"
                    With frmPlasmaThermal1
                    End With

                Case "K"
                    With frmPlasmaKjellberg1
                    End With
                Case "C"
                    With frmPlasmaCylevan1
                    End With

            End Select

        Else

            ' With IN bit 4 at 0, only the flag is cleared and UnLockData_Hyper is not called.
            bPermettiModificaDati = False

        End If
        '********************************************************************************************************************

        BIT_Copia(4)

        '********************************************************************************************************************
        'ANALISI DEL BIT DI ABILITAZIONE ALL'AGGIUNTA O ELIMINAZIONE DI RIGHE DELLE TABELLE DATI
        '------------------------------------------------------
        '(E DELL'EVENTUALE STATO DI UNLOCK PRECEDENTE) PER HYPERTHERM
        '==================================================
        Dim bAggiungiEliminaF As Boolean
        If BIT_IN_Chk(8) = 1 Then
            bAggiungiEliminaF = True

        Else
            bAggiungiEliminaF = False
        End If

        'PROTEZIONE PER IL CLICK SE IN FUNZIONE
        If (IN_TECNOLOGIA_A_VIDEO >= 1 And IN_TECNOLOGIA_A_VIDEO <= 4) Then
            With frmPlasmaHyper1
                ' Only the combos on the current tab are locked or freed; other tabs keep their
                ' earlier Enabled state.
                .cbTipoTorcia(.tabStripHyper.SelectedIndex + 1).Enabled = bAggiungiEliminaF
                .cbMateriale(.tabStripHyper.SelectedIndex + 1).Enabled = bAggiungiEliminaF
                .cbCorrente(.tabStripHyper.SelectedIndex + 1).Enabled = bAggiungiEliminaF
                .cbTipoGas(.tabStripHyper.SelectedIndex + 1).Enabled = bAggiungiEliminaF
                .cbSpessore(.tabStripHyper.SelectedIndex + 1).Enabled = bAggiungiEliminaF
            End With

        End If

        If (ArrayOssiTaglio.Presente = "YES" Or ArrayOssiTaglio.Presente = "SI") Then
            ' The oxy-fuel thickness list follows bit 8 whatever technology is on screen.
            frmOssiTaglio1.cbSpessore.Enabled = bAggiungiEliminaF
        End If


        BIT_Copia(8)


        '********************************************************************************************************************
        'ANALISI DEL BIT DI ABILITAZIONE PULSANTE DI PASSAGGIO PLASMA / OSSITAGLIO
        '------------------------------------------------------
        If BIT_IN_Chk(1024) = 1 Then
            bPermettiButPlasma = True
        Else
            bPermettiButPlasma = False
        End If

        If (ArrayOssiTaglio.Presente = "YES" Or ArrayOssiTaglio.Presente = "SI") Then frmOssiTaglio1.butPlasma.Enabled = bPermettiButPlasma
        If (tArray_WaterJet.Presente = "YES" Or tArray_WaterJet.Presente = "SI") Then frmWaterJet1.butPlasma.Enabled = bPermettiButPlasma


        BIT_Copia(1024)


        'ABILITAZIONE DEL PASSAGGIO TRA PLASMA E OSSITAGLIO
        '--------------------------------
        If BIT_IN_Chk(512) = 1 And (ArrayOssiTaglio.Presente = "YES" Or ArrayOssiTaglio.Presente = "SI") Then
            ' This check accepts "YES" or "SI" for ArrayOssiTaglio.Presente. Option Compare Text
            ' makes the comparison case-insensitive.
            bPermettiButOssiTaglio = True
        Else
            bPermettiButOssiTaglio = False
        End If

        If (tArray_WaterJet.Presente = "YES" Or tArray_WaterJet.Presente = "SI") Then frmWaterJet1.butOssiTaglio.Enabled = bPermettiButOssiTaglio
        ' The plasma screen's button is set without any presence check.
        frmPlasmaHyper1.butOssiTaglio.Enabled = bPermettiButOssiTaglio

        BIT_Copia(512)

        '********************************************************************************************************************
        'ANALISI DEL BIT DI ABILITAZIONE PULSANTE DI PASSAGGIO PLASMA / WATERJET
        '------------------------------------------------------
        If BIT_IN_Chk(256) = 1 And (tArray_WaterJet.Presente = "YES" Or tArray_WaterJet.Presente = "SI") Then
            ' This check accepts "YES" or "SI" for tArray_WaterJet.Presente, compared
            ' case-insensitively.
            bPermettiButWaterJet = True
        Else
            bPermettiButWaterJet = False
        End If

        If (ArrayOssiTaglio.Presente = "YES" Or ArrayOssiTaglio.Presente = "SI") Then frmOssiTaglio1.butWaterJet.Enabled = bPermettiButWaterJet
        frmPlasmaHyper1.butWaterJet.Enabled = bPermettiButWaterJet

        BIT_Copia(256)


        'ABILITAZIONE DEL PULSANTE INVIO DATI HYPER (enabled = true / false)
        '------------------------------------------------------
        If BIT_IN_Chk(C0_ESE) = 1 Then
            'SIAMO IN INTERMEDIO

            If IN_TECNOLOGIA_A_VIDEO >= 1 And IN_TECNOLOGIA_A_VIDEO <= 4 Then
                Select Case sConsoleAutomatica
                    Case "H"
                        'verifica pulsante modifica dati
                        '===============================
                        With frmPlasmaHyper1
                            If (.txtFunzioneH.Text = "" Or .cbTipoTorcia(.tabStripHyper.SelectedIndex + 1).Text = "" Or .cbMateriale(.tabStripHyper.SelectedIndex + 1).Text = "" Or .cbCorrente(.tabStripHyper.SelectedIndex + 1).Text = "" Or .cbTipoGas(.tabStripHyper.SelectedIndex + 1).Text = "" Or .cbSpessore(.tabStripHyper.SelectedIndex + 1).Text = "") Then
                                ' Send stays disabled until every field on the current tab is
                                ' filled.
                                frmPlasmaHyper1.butInviaDati.Enabled = False
                            Else
                                frmPlasmaHyper1.butInviaDati.Enabled = True
                            End If

                        End With

                    Case "T"
                        With frmPlasmaThermal1

                        End With

                    Case "K"
                        With frmPlasmaKjellberg1

                        End With
                    Case "C"
                        With frmPlasmaCylevan1

                        End With

                End Select

            Else
                'OSSITAGLIO (IF PRESENTE)
                If (ArrayOssiTaglio.Presente = "YES" Or ArrayOssiTaglio.Presente = "SI") Then
                    ' For code 0 or codes above 4, only the oxy-fuel send button is enabled. No
                    ' waterjet button is set here.
                    frmOssiTaglio1.butInviaDati.Enabled = True
                End If
            End If

        Else
            'NOT SONO IN INTERMEDIO
            frmPlasmaHyper1.butInviaDati.Enabled = False
            'OSSITAGLIO (IF PRESENTE)
            If (ArrayOssiTaglio.Presente = "YES" Or ArrayOssiTaglio.Presente = "SI") Then
                frmOssiTaglio1.butInviaDati.Enabled = False
            End If
        End If


        BIT_Copia(C0_ESE)


        'ABILITAZIONE DEL PULSANTE TEST (enabled = true / false)
        '------------------------------------------------------
        If BIT_IN_Chk(128) = 1 Then
            bPermettiTestGeneratore = True
        Else
            bPermettiTestGeneratore = False
        End If

        BIT_Copia(128)

        'SE ALLA FINE DEL CICLO E' ARRIVATO UN COMANDO DI INVIO
        '(SE PRESENTE FUNZIONE H DAL PLC E FUNZIONE H <> 0)
        '------------------------------------------------------------------
        If BIT_IN_Chk(64) = 1 And BIT_OUT_Chk(64) = 0 And IN_FUNZIONE_H <> 0 Then

            'CASO OSSITAGLIO
            If IN_TECNOLOGIA_DATI = 0 And OUT_ERRORE_0 = 0 Then
                Dim sfunzioneh As String
                sfunzioneh = VB6.Format("H" & IN_FUNZIONE_H, "000000")
                ' The send result is not checked here. OUT_FUNZIONE_H, OUT_TECNOLOGIA_DATI and OUT
                ' bit 64 are set after every attempt, so the request is not repeated until OUT bit
                ' 64 is cleared further down.
                InviaDatiA_Cnc_DaPlc_OssiTaglio(sfunzioneh)
                OUT_FUNZIONE_H = IN_FUNZIONE_H
                ' The clear of OUT bit 64 further down compares against this stored code, so it
                ' must be set together with bit 64.
                OUT_TECNOLOGIA_DATI = IN_TECNOLOGIA_DATI
                BIT_OUT_Set(64)
            End If

            'CASO PLASMA (BYTE 1 - BYTE 2 - BYTE 3 - BYTE 4) 
            If (IN_TECNOLOGIA_DATI = 1 And OUT_ERRORE_1 = 0) Or (IN_TECNOLOGIA_DATI = 2 And OUT_ERRORE_2 = 0) Or (IN_TECNOLOGIA_DATI = 3 And OUT_ERRORE_3 = 0) Or (IN_TECNOLOGIA_DATI = 4 And OUT_ERRORE_4 = 0) Then
                Dim sfunzioneh As String
                sfunzioneh = VB6.Format("H" & IN_FUNZIONE_H, "000000")
                'NEL CASO HYPERTHERM MANDA I PARAMETRI AL PC
                If InviaDatiA_CncGeneratore_DaPLC_Hyper(sfunzioneh) = True Then
                    ' Reached only when the plasma send returns True. After a failed send, OUT bit
                    ' 64 stays 0, so the send is tried again on every later call while IN bit 64
                    ' stays 1 and the matching OUT_ERRORE value is 0.
                    OUT_FUNZIONE_H = IN_FUNZIONE_H
                    OUT_TECNOLOGIA_DATI = IN_TECNOLOGIA_DATI
                    BIT_OUT_Set(64)
                End If
            End If

            'CASO WATER (IF PRESENTE)
            If IN_TECNOLOGIA_DATI = 5 And OUT_ERRORE_5 = 0 Then
                Dim sfunzioneh As String
                sfunzioneh = VB6.Format("H" & IN_FUNZIONE_H, "000000")
                InviaDatiA_Cnc_DaPlc_WaterJet(sfunzioneh)
                OUT_FUNZIONE_H = IN_FUNZIONE_H
                OUT_TECNOLOGIA_DATI = IN_TECNOLOGIA_DATI
                BIT_OUT_Set(64)
            End If

        End If
        'reset warning allarmi lato cnc
        '------------------------------------------------------------------
        'Modifica 20/09/2019
        ' No errore con uscita 0
        '-----------------------------------
        If (IN_ERRORE_1 <> 0 And OUT_ERRORE_1 = IN_ERRORE_1) Then
            ' The reset runs only once OUT_ERRORE_1 holds the same nonzero code as IN_ERRORE_1. A
            ' zero IN_ERRORE_1 never triggers it. OUT_ERRORE_1 always ends at 0, whatever o1 holds
            ' after the call. That 0 reopens the send for technology 1, which is skipped while
            ' OUT_ERRORE_1 is nonzero.
            Dim i1 As Short
            Dim o1 As Short
            i1 = 1
            o1 = OUT_ERRORE_1
            ResettaWarningAllarmi_Hyper(i1, o1)
            OUT_ERRORE_1 = o1
            OUT_ERRORE_1 = 0
        End If

        If (IN_ERRORE_2 <> 0 And OUT_ERRORE_2 = IN_ERRORE_2) Then
            ' Same handshake as technology 1, for technology 2.
            Dim i2 As Short
            Dim o2 As Short
            i2 = 2
            o2 = OUT_ERRORE_2
            ResettaWarningAllarmi_Hyper(i2, o2)
            OUT_ERRORE_2 = o2
            OUT_ERRORE_2 = 0
        End If

        If (IN_ERRORE_3 <> 0 And OUT_ERRORE_3 = IN_ERRORE_3) Then
            ' Same handshake as technology 1, for technology 3.
            Dim i3 As Short
            Dim o3 As Short
            i3 = 3
            o3 = OUT_ERRORE_3
            ResettaWarningAllarmi_Hyper(i3, o3)
            OUT_ERRORE_3 = o3
            OUT_ERRORE_3 = 0

        End If

        'MODIFICA DEL 04-09-2019
        '-----------------------------
        If (IN_ERRORE_4 <> 0 And OUT_ERRORE_4 = IN_ERRORE_4) Then
            ' Same handshake as technology 1, for technology 4.
            Dim i4 As Short
            Dim o4 As Short
            i4 = 4
            o4 = OUT_ERRORE_4
            ResettaWarningAllarmi_Hyper(i4, o4)
            OUT_ERRORE_4 = o4
            OUT_ERRORE_4 = 0

        End If

        'CASO OSSITAGLIO
        If (IN_ERRORE_0 <> 0 And OUT_ERRORE_0 = IN_ERRORE_0) Then
            ' Oxy-fuel warnings are cleared on this side only, with no generator call. Clearing
            ' reopens the send for code 0.
            OUT_ERRORE_0 = 0
        End If
        'CASO WATERJET (IF PRESENTE)
        If (IN_ERRORE_5 <> 0 And OUT_ERRORE_5 = IN_ERRORE_5) Then
            ' Waterjet warnings are cleared on this side only, with no generator call. Clearing
            ' reopens the send for code 5.
            OUT_ERRORE_5 = 0
        End If

        'DOPO AVER INVIATO IN BYTE SE PLC DISATTIVA START BIT VIENE ROMOSSO LO START DI INVIO CNC 
        '--------------------------------------------------------------------------------------------------
        If BIT_IN_Chk(64) = 0 And BIT_OUT_Chk(64) = 1 And OUT_TECNOLOGIA_DATI = IN_TECNOLOGIA_DATI Then
            ' This clears only when OUT_TECNOLOGIA_DATI still matches IN_TECNOLOGIA_DATI. If the
            ' controller drops bit 64 with a different technology code, OUT bit 64 stays 1. The
            ' send block above then stays closed, because it needs OUT bit 64 at 0.
            BIT_OUT_Clr(64)

        End If

        'DOPO AVER RICEVUTO IN BYTE AZZERO BIT%SD.VL1. QUANDO RILEVO IL RESETTO B.BIT AZZERO IL CORESPONDENTE BIT OUT
        '--------------------------------------------------------------------------------------------------
        If BIT_OUT_Chk(C0_VL1) = 1 And BIT_IN_Chk(C0_VL1) = 1 Then
            ' OUT bit C0_VL1 is cleared once IN bit C0_VL1 is also 1. Nothing in this routine sets
            ' it.
            BIT_OUT_Clr(C0_VL1)
        End If

        '********************************************************************************************************************
        'ANALISI DI CONTROLLO TECNOLOGIA PRECEDENTE ALTRIMENTI DIVENTA GRAFICA SE C'E TECNOLOGIA
        '-----------------------------------------------------
        BIT_Copia(32768)
    End Sub

End Module

Option Compare Text
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic.Compatibility
Partial Module Generali


    ''-------------------------------------------------------------
    ''Routine di gestione dello scambio dati per Hyper XPR
    ''-------------------------------------------------------------
    Public Sub BIT_Gestione_HyperXPR()
        Dim sNumBlocco As String
        Dim bTest As Boolean 'variabile di comodo

        With frmPlasmaHyperXPR1
            If .Visible Then
                ' Any nonzero serial state disables both buttons. A "Mark" cut type disables only
                ' the consumables button and leaves butTest unchanged.
                If nStatoSeriale_HyperXPR <> 0 Then
                    frmPlasmaHyperXPR1.butConsumabili.Enabled = False
                    frmPlasmaHyperXPR1.butTest.Enabled = False
                Else
                    ' IndexGeneratoreAttuale is 1-based, so generator 1 is element 0. A value of 0
                    ' here would index -1.
                    With ArrayGeneratori_HyperXPR(IndexGeneratoreAttuale - 1)
                        If .sCutType = "Mark" Then
                            frmPlasmaHyperXPR1.butConsumabili.Enabled = False
                        Else
                            frmPlasmaHyperXPR1.butConsumabili.Enabled = True
                            frmPlasmaHyperXPR1.butTest.Enabled = True
                        End If
                    End With
                End If
            End If
        End With

        ' 1. Test Customer Screen
        If BIT_IN_Chk(1) = 0 Then
            ' IN bit 1 at 0 hides every technology screen. Oxy-fuel and water-jet screens are
            ' touched only when those options are present.
            frmPlasmaHyperXPR1.Visible = False
            frmHyperConsumabiliXPR1.Visible = False
            If frmHyperDiagXPR1.Visible Then frmHyperDiagXPR1.Hide()
            If ArrayOssiTaglio.Presente = "YES" Or ArrayOssiTaglio.Presente = "SI" Then frmOssiTaglio1.Visible = False
            If tArray_WaterJet.Presente = "YES" Or tArray_WaterJet.Presente = "SI" Then frmWaterJet1.Visible = False
        End If

        ' Se il primo bit del IN_BYTE8bit_CONTROLLO è scattato...
        If BIT_IN_Chk(1) = 1 And BIT_OUT_Chk(1) = 0 Then

            ' 0 is oxy-fuel, 1 to 4 are plasma generators and 5 is water-jet. Any other value
            ' changes no screen.
            Select Case IN_TECNOLOGIA_A_VIDEO 'ask PLC what is active

                Case 0
                    frmPlasmaHyperXPR1.Visible = False
                    If ArrayOssiTaglio.Presente = "YES" Or ArrayOssiTaglio.Presente = "SI" Then frmOssiTaglio1.Visible = True
                    If tArray_WaterJet.Presente = "YES" Or tArray_WaterJet.Presente = "SI" Then frmWaterJet1.Visible = False

                Case 1 To 4
                    If ArrayOssiTaglio.Presente = "YES" Or ArrayOssiTaglio.Presente = "SI" Then frmOssiTaglio1.Visible = False
                    If tArray_WaterJet.Presente = "YES" Or tArray_WaterJet.Presente = "SI" Then frmWaterJet1.Visible = False
                    frmPlasmaHyperXPR1.Visible = True
                    ' Plasma technologies 1..4 map to tabs 0..3, so technology 2 selects tab 1.
                    frmPlasmaHyperXPR1.tabStripHyper.SelectedIndex = IN_TECNOLOGIA_A_VIDEO - 1

                    ' PLC e CNC vanno in comunicazione CNC legge il cost. IndexGeneratore...
                    ' PLC aspetta che il cnc legga i dati e si pone lui bit fine
                    IndexGeneratoreAttuale = IN_TECNOLOGIA_A_VIDEO
                    ' The active generator is written to the XPR configuration file every time
                    ' this case runs.
                    Call ScriviKeyFileConfig("Generale", "GeneratoreAttivo", IndexGeneratoreAttuale, szConfigFilePathHyperXPR)

                    ' Aggiorna pagina:
                    frmPlasmaHyperXPR1.AggiornaDatiVideo_HyperXPR(True)

                Case 5
                    frmPlasmaHyperXPR1.Visible = False
                    If ArrayOssiTaglio.Presente = "YES" Or ArrayOssiTaglio.Presente = "SI" Then frmOssiTaglio1.Visible = False
                    If tArray_WaterJet.Presente = "YES" Or tArray_WaterJet.Presente = "SI" Then
                        ' The water-jet page is not shown again while any of its wizard forms is
                        ' open.
                        If Not frmWizardSelMateriale_WaterJet.Visible And Not frmWizardSelSpessore_WaterJet.Visible And Not frmWaterJetWizardDati1.Visible Then frmWaterJet1.Visible = True
                    End If
            End Select
        End If

        'Altre opzioni da abilitare solo in pagina tecnologie Hyper
        If frmPlasmaHyperXPR1.Visible Then
            ' The flag is true only while the tab changes below run, and false again after them.
            bSelectingByPlcXPR = True
            Select Case IN_TECNOLOGIA_A_VIDEO
                Case 1
                    frmPlasmaHyperXPR1.tabStripHyper.TabPages(0).Enabled = True
                    ' Tab 1 is disabled only if a second generator is present.
                    If ArrayGeneratori_HyperXPR(1).bPresente Then frmPlasmaHyperXPR1.tabStripHyper.TabPages(1).Enabled = False
                    frmPlasmaHyperXPR1.tabStripHyper.SelectedIndex = 0
                Case 2
                    If ArrayGeneratori_HyperXPR(1).bPresente Then
                        frmPlasmaHyperXPR1.tabStripHyper.TabPages(0).Enabled = False
                        frmPlasmaHyperXPR1.tabStripHyper.TabPages(1).Enabled = True
                        frmPlasmaHyperXPR1.tabStripHyper.SelectedIndex = 1
                    End If
            End Select
            bSelectingByPlcXPR = False
        End If

        '.......................................................................
        'BIT 0 IN_BYTE 8 Bit di controllo in ingresso da PLC
        'BIT 0 OUT_BYTE 8 Bit di controllo in uscita verso PLC
        ' Se il BIT 0 (IN_TECNOLOGIA_A_VIDEO) del IN_BYTE 8 Bit di controllo è a 1
        ' significa che PLC e CNC vanno in comunicazione CNC legge il cost. IndexGeneratore e gli
        ' passa il n° di generatore richiesto. Il CNC conferma, per l'instaurarsi della
        ' comunicazione, con il bit OUT_BYTE8bit_CONTROLLO == 1
        ' Il PLC aspetta ed il cnc legge i dati e si pone lui bit fine.
        OUT_TECNOLOGIA_A_VIDEO = IN_TECNOLOGIA_A_VIDEO
        Call BIT_Copia(1)

        '.......................................................................
        'BIT 1 IN_BYTE 8
        'BIT 1 OUT_BYTE 8
        If nStatoSeriale_HyperXPR = 0 Then
            ' The permission flags are recomputed only in serial state 0 with technology
            ' 0..5. Otherwise they keep their previous values.
            If IN_TECNOLOGIA_A_VIDEO >= 0 And IN_TECNOLOGIA_A_VIDEO <= 5 Then
                'ricevo dal plc: salva su File (resetta nuove tecnologie, salva, newHyper e etcEtera)
                If BIT_IN_Chk(2) = 1 Then        'Abilitato a selezionare i materiali da inviare al PLC
                    bPermettiResettaSalva = True 'Consento di Modificare
                    bPermettiAggiungiElimina = True
                Else
                    bPermettiResettaSalva = False 'Contro di non Modificare
                    bPermettiAggiungiElimina = False
                End If
                Select Case IN_TECNOLOGIA_A_VIDEO
                    Case 1 To 4
                        With frmPlasmaHyperXPR1
                            .butFactory.Enabled = bPermettiResettaSalva
                            .butSalva.Enabled = bPermettiResettaSalva
                        End With
                    Case 0
                        If ArrayOssiTaglio.Presente = "YES" Or ArrayOssiTaglio.Presente = "SI" Then
                            With frmOssiTaglio1
                                .butFactory.Enabled = bPermettiAggiungiElimina
                                .butSalva.Enabled = bPermettiAggiungiElimina
                            End With
                        End If
                    Case 5
                        If tArray_WaterJet.Presente = "YES" Or tArray_WaterJet.Presente = "SI" Then
                            With frmWaterJet1
                                .butFactory.Enabled = bPermettiAggiungiElimina
                                .butSalva.Enabled = bPermettiAggiungiElimina
                            End With
                        End If
                End Select
            End If
        End If

        '.......................................................................
        'BIT 2 IN_BYTE 8
        'BIT 2 OUT_BYTE 8 Bit di controllo in uscita verso PLC
        Call BIT_Copia(2)

        ' Any nonzero serial state denies data editing, whatever the PLC bit says.
        If nStatoSeriale_HyperXPR = 0 Then
            If BIT_IN_Chk(4) = 1 Then    'Abilitato a selezionare i materiali da inviare al PLC
                bPermettiModificaDati = True  'Consento di Modificare
            Else
                bPermettiModificaDati = False 'Contro di non Modificare
            End If
        Else
            bPermettiModificaDati = False
        End If

        '.......................................................................
        'BIT 3 IN_BYTE 8
        'BIT 3 OUT_BYTE 8 Bit di controllo in uscita verso PLC
        Call BIT_Copia(4)

        'Potrebbe non servire (frmHyperConsumabiliXPR!)
        If nStatoSeriale_HyperXPR = 0 Then
            If BIT_IN_Chk(8) = 1 Then
                bTest = True
            Else
                bTest = False
            End If
        Else
            bTest = False
        End If

        'ABILITA DATI DI PRIMARIO
        If IN_TECNOLOGIA_A_VIDEO >= 1 And IN_TECNOLOGIA_A_VIDEO <= 4 Then

            With frmPlasmaHyperXPR1
                ' These control arrays are indexed from 1, so tab 0 uses element 1.
                .cbMateriale(.tabStripHyper.SelectedIndex + 1).Enabled = bTest
                .cbSpessore(.tabStripHyper.SelectedIndex + 1).Enabled = bTest
                .cbTipoGas(.tabStripHyper.SelectedIndex + 1).Enabled = bTest
                .cbCorrente(.tabStripHyper.SelectedIndex + 1).Enabled = bTest
                .txtFunzioneH.Enabled = bTest
            End With

        End If
        ' The oxy-fuel thickness box follows bTest even when the plasma page is not active.
        If ArrayOssiTaglio.Presente = "YES" Or ArrayOssiTaglio.Presente = "SI" Then frmOssiTaglio1.cbSpessore.Enabled = bTest

        '.......................................................................
        'BIT 10 IN_BYTE 8 Bit di controllo in ingresso da PLC
        'BIT 10 OUT_BYTE 8 Bit di controllo in uscita verso PLC
        Call BIT_Copia(8)

        If nStatoSeriale_HyperXPR = 0 Then
            If BIT_IN_Chk(1024) = 1 Then
                bPermettiButPlasma = True  'Consento di Modificare
            Else
                bPermettiButPlasma = False 'Contro di non Modificare
            End If

            If ArrayOssiTaglio.Presente = "YES" Or ArrayOssiTaglio.Presente = "SI" Then frmOssiTaglio1.butPlasma.Enabled = bPermettiButPlasma
            If tArray_WaterJet.Presente = "YES" Or tArray_WaterJet.Presente = "SI" Then frmWaterJet1.butPlasma.Enabled = bPermettiButPlasma

        End If

        '.......................................................................
        'BIT 9 IN_BYTE 8
        Call BIT_Copia(1024)

        If nStatoSeriale_HyperXPR = 0 Then
            If BIT_IN_Chk(512) = 1 And (ArrayOssiTaglio.Presente = "YES" Or ArrayOssiTaglio.Presente = "SI") Then
                bPermettiButOssiTaglio = True  'Consento di Modificare
            Else
                bPermettiButOssiTaglio = False 'Contro di non Modificare
            End If
            If tArray_WaterJet.Presente = "YES" Or tArray_WaterJet.Presente = "SI" Then frmWaterJet1.butOssiTaglio.Enabled = bPermettiButOssiTaglio
            frmPlasmaHyperXPR1.butOssiTaglio.Enabled = bPermettiButOssiTaglio
        End If

        '.......................................................................
        'BIT 8 IN_BYTE 8
        Call BIT_Copia(512)

        If nStatoSeriale_HyperXPR = 0 Then
            If BIT_IN_Chk(256) = 1 And (tArray_WaterJet.Presente = "YES" Or tArray_WaterJet.Presente = "SI") Then
                bPermettiButWaterJet = True  'Consento di Modificare
            Else
                bPermettiButWaterJet = False 'Contro di non Modificare
            End If
            If ArrayOssiTaglio.Presente = "YES" Or ArrayOssiTaglio.Presente = "SI" Then frmOssiTaglio1.butWaterJet.Enabled = bPermettiButWaterJet
            frmPlasmaHyperXPR1.butWaterJet.Enabled = bPermettiButWaterJet
        End If

        '.......................................................................
        'BIT 5 IN_BYTE 8
        'BIT 5 OUT_BYTE 8 Bit di controllo in uscita verso PLC
        Call BIT_Copia(256)

        If nStatoSeriale_HyperXPR = 0 Then
            If BIT_IN_Chk(C0_ESE) = 1 Then
                frmPlasmaHyperXPR1.butInviaDati.Enabled = True
                If ArrayOssiTaglio.Presente = "YES" Or ArrayOssiTaglio.Presente = "SI" Then frmOssiTaglio1.butInviaDati.Enabled = True
            Else
                If ArrayOssiTaglio.Presente = "YES" Or ArrayOssiTaglio.Presente = "SI" Then frmOssiTaglio1.butInviaDati.Enabled = False
                frmPlasmaHyperXPR1.butInviaDati.Enabled = False
            End If
        End If

        Call BIT_Copia(C0_ESE)

        '.......................................................................
        'BIT 7 IN_BYTE 8 Bit di controllo in ingresso da PLC
        'BIT 7 OUT_BYTE 8 Bit di controllo in uscita verso PLC
        If BIT_IN_Chk(128) = 1 Then   'Abilitato a test Generatore
            bPermettiTestGeneratore = True   'Consento di Modificare
        Else
            bPermettiTestGeneratore = False  'Contro di non Modificare
        End If

        Call BIT_Copia(128)
        ' Se il BIT 6 () del IN_BYTE 8 Bit di controllo è a 1
        '....Da vedere cosa fare se non acceso Os-Ta
        If BIT_IN_Chk(64) = 1 And BIT_OUT_Chk(64) = 0 And IN_FUNZIONE_H <> 0 Then
            ' No block is sent while an oxy-fuel error is still waiting to be echoed back.
            If IN_TECNOLOGIA_DATI = 0 And OUT_ERRORE_0 = 0 Then
                sNumBlocco = VB6.Format("H" & IN_FUNZIONE_H, "000000")
                Call InviaDatiA_Cnc_DaPlc_OssiTaglio(sNumBlocco)
                OUT_FUNZIONE_H = IN_FUNZIONE_H
                OUT_TECNOLOGIA_DATI = IN_TECNOLOGIA_DATI
                Call BIT_OUT_Set(64)
            End If

            ' And binds tighter than Or, so this reads as (technology 1 with no pending error 1)
            ' or (technology 2 with no pending error 2). Unlike technologies 0 and 5, bit 64 is
            ' not set here.
            If IN_TECNOLOGIA_DATI = 1 And OUT_ERRORE_1 = 0 Or IN_TECNOLOGIA_DATI = 2 And OUT_ERRORE_2 = 0 Then
                ' Only a serial state of 0 is moved to 1. A transfer already under way is left as
                ' it is.
                If nStatoSeriale_HyperXPR = 0 Then nStatoSeriale_HyperXPR = 1
                If nStatoSeriale_HyperXPR = 10 Then sNumBlocco = VB6.Format("H" & IN_FUNZIONE_H, "000000")
            End If

            If IN_TECNOLOGIA_DATI = 5 And OUT_ERRORE_5 = 0 Then
                sNumBlocco = VB6.Format("H" & IN_FUNZIONE_H, "000000")
                Call InviaDatiA_Cnc_DaPlc_WaterJet(sNumBlocco)
                OUT_FUNZIONE_H = IN_FUNZIONE_H
                OUT_TECNOLOGIA_DATI = IN_TECNOLOGIA_DATI
                Call BIT_OUT_Set(64)
            End If
        End If

        ' An error code is cleared only once the PLC echoes back the same nonzero value. The zero
        ' OUT slot then lets the request block below send data for that technology again.
        If IN_ERRORE_1 <> 0 And OUT_ERRORE_1 = IN_ERRORE_1 Then OUT_ERRORE_1 = 0
        If IN_ERRORE_2 <> 0 And OUT_ERRORE_2 = IN_ERRORE_2 Then OUT_ERRORE_2 = 0
        If IN_ERRORE_3 <> 0 And OUT_ERRORE_3 = IN_ERRORE_3 Then OUT_ERRORE_3 = 0
        If IN_ERRORE_4 <> 0 And OUT_ERRORE_4 = IN_ERRORE_4 Then OUT_ERRORE_4 = 0
        If IN_ERRORE_0 <> 0 And OUT_ERRORE_0 = IN_ERRORE_0 Then OUT_ERRORE_0 = 0
        If IN_ERRORE_5 <> 0 And OUT_ERRORE_5 = IN_ERRORE_5 Then OUT_ERRORE_5 = 0

        ' The data handshake closes only when the PLC has dropped IN bit 64 and the technology
        ' answered matches the one now requested. Otherwise OUT bit 64 stays set.
        If BIT_IN_Chk(64) = 0 And BIT_OUT_Chk(64) = 1 And OUT_TECNOLOGIA_DATI = IN_TECNOLOGIA_DATI Then
            Call BIT_OUT_Clr(64)
        End If

        ' VL1 is dropped once the PLC shows it too.
        If BIT_OUT_Chk(C0_VL1) = 1 And BIT_IN_Chk(C0_VL1) = 1 Then Call BIT_OUT_Clr(C0_VL1)

        '.......................................................................
        'BIT 15 IN_BYTE 8 Bit di controllo in ingresso da PLC
        'BIT 15 OUT_BYTE 8 Bit di controllo in uscita verso PLC
        Call BIT_Copia(32768)

        ' IN bit 4096 is mirrored to OUT except in serial state 10. In that state the OUT bit
        ' keeps its last value.
        If nStatoSeriale_HyperXPR <> 10 Then
            If BIT_IN_Chk(4096) = 1 And BIT_OUT_Chk(4096) = 0 Then
                Call BIT_OUT_Set(4096)
            End If
            If BIT_IN_Chk(4096) = 0 And BIT_OUT_Chk(4096) = 1 Then
                Call BIT_OUT_Clr(4096)
            End If
        End If
    End Sub


End Module

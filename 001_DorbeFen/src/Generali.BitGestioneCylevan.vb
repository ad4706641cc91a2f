' Runs one pass of the exchange between the controller's flag bits and the cutting-technology
' screens. It shows the screen chosen by IN_TECNOLOGIA_A_VIDEO, enables buttons and combo boxes
' from permission bits, forwards H-function requests, acknowledges errors and mirrors the
' emergency bit. Most steps read an input bit with BIT_IN_Chk, may compare it with the matching
' output bit, and then call BIT_Copia for that bit, so any test that reads the output bit sits
' before its copy. Option Compare Text makes every Presente test case-insensitive, so "yes" or
' "Si" match as well as "YES" or "SI".
Option Compare Text

Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6

Partial Module Generali



    ' indirizzi ingressi

    ' indirizzi uscite


    ' hardware
    '-----------------------------------------------------------------------------------
    Public Const C0_NO As Short = 0
    ''' <summary>
    ''' C1_VERO also serves as the offset from the zero-based tab index to the one-based control
    ''' arrays, so tab 0 maps to cbMateriale(1).
    ''' </summary>
    Public Const C1_SI As Short = 1
    Public Const C1_VERO As Short = 1
    Public Const C0_STATOSERIALECEBORA_NOCOMM As Short = 0 ' = IDLE_C, no exchange in progress
    Public Const C0_PCO_Cylevan As Short = 0 ' technology numbers: 0 oxy-fuel, 1-4 plasma heads, 5 waterjet
    Public Const C1_PCO_Cylevan_1Plasma As Short = 1
    Public Const C2_PCO_Cylevan_2Plasma As Short = 2
    Public Const C4_PCO_Cylevan_4Plasma As Short = 4
    ''' <summary>
    ''' Upper end of the technology range 0 to 5 accepted by the button-permission step; a value
    ''' outside it leaves the reset/save flags and buttons unchanged.
    ''' </summary>
    Public Const C5_TAG_WaterJet As Short = 5
    ''' <summary>
    ''' Each call works from the current input bits and from the output bits and OUT_ values left by
    ''' earlier calls. Its results are form properties, module-level flags, OUT_ values, output
    ''' bits, the serial state and the config file.
    ''' </summary>
    Public Sub BIT_Gestione_Cylevan()
        '-----------------------------------------------------------------------------------

        '21/12/2024
        Dim bPermettiTappo As Boolean

        ' One pass of the controller handshake: screen selection on bit 1, permissions on bits 2,
        ' 4, 8, 256, 512 and 1024, the H-function request on bit 64, error acknowledgement, and
        ' the emergency bit 4096. Most permissions change only while the Cylevan serial link is
        ' idle (NOCOMM).
        Dim StrComando As String
        '21/04/2021
        With frmPlasmaCylevan1

            ' Runs only while the main plasma form is shown. While the link is busy, fault info
            ' and monitor are disabled, but consumables and mark spot keep whatever state they
            ' already had.
            If .Visible Then

                'Select ... diag rimosso e sostituito con if per seriale
                '21/04/2021
                If nStatoSeriale_Cylevan = C0_STATOSERIALECEBORA_NOCOMM Then
                    .butPartiDiUsura.Enabled = True
                    .butFaultInfo.Enabled = True
                    '08/11/2021
                    .butMonitor.Enabled = True

                    '17/11/2021
                    .butMarkSpot.Enabled = True
                Else
                    frmPlasmaCylevan1.butFaultInfo.Enabled = False
                    '08/11/2021
                    frmPlasmaCylevan1.butMonitor.Enabled = False
                End If

            End If

        End With

        If BIT_IN_Chk(1) = 0 Then
            ' With bit 1 off, every process screen is hidden, including the Cylevan sub-screens.
            frmPlasmaCylevan1.Visible = False
            '06/04/2021
            frmCylevanConsumabili1.Visible = False
            '18/06/2021
            frmCylevanInfoErrori1.Visible = False
            '17/11/2021
            frmCylevanMarkSpot1.Visible = False
            If frmCylevanDiag1.Visible Then
                frmCylevanDiag1.Hide()
            End If
            ' The oxy-fuel and waterjet forms are touched only when their tables report Presente
            ' as YES or SI; otherwise they are left alone here and in every later step.
            If OssitaglioGestioneTabelle.ArrayOssiTaglio.Presente = "YES" Or OssitaglioGestioneTabelle.ArrayOssiTaglio.Presente = "SI" Then
                frmOssiTaglio1.Visible = False
            End If
            '16/08/2022
            If WaterGestioneTabelle.tArray_WaterJet.Presente = "YES" Or WaterGestioneTabelle.tArray_WaterJet.Presente = "SI" Then
                frmWaterJet1.Visible = False
            End If
        End If
        ' Screen selection needs output bit 1 still at 0. BIT_Copia(1) comes after the whole
        ' screen block, so this check sees the output bit as it stood before the block ran.
        If BIT_IN_Chk(1) = C1_SI And BIT_OUT_Chk(1) = C0_NO Then
            Select Case IN_TECNOLOGIA_A_VIDEO
                ' Oxy-fuel (0) hides the plasma form, shows the oxy-fuel form if present, and
                ' hides the waterjet form.
                Case C0_PCO_Cylevan
                    frmPlasmaCylevan1.Visible = False
                    If OssitaglioGestioneTabelle.ArrayOssiTaglio.Presente = "YES" Or OssitaglioGestioneTabelle.ArrayOssiTaglio.Presente = "SI" Then
                        frmOssiTaglio1.Visible = True
                    End If
                    If WaterGestioneTabelle.tArray_WaterJet.Presente = "YES" Or WaterGestioneTabelle.tArray_WaterJet.Presente = "SI" Then
                        frmWaterJet1.Visible = False
                    End If
                ' Plasma heads 1 to 4 share one form. The tab follows the head number, so head 3
                ' selects tab 2. The head number becomes IndexGeneratoreAttuale, and the screen
                ' data is then refreshed.
                Case C1_PCO_Cylevan_1Plasma To C4_PCO_Cylevan_4Plasma
                    If OssitaglioGestioneTabelle.ArrayOssiTaglio.Presente = "YES" Or OssitaglioGestioneTabelle.ArrayOssiTaglio.Presente = "SI" Then
                        frmOssiTaglio1.Visible = False
                    End If
                    If WaterGestioneTabelle.tArray_WaterJet.Presente = "YES" Or WaterGestioneTabelle.tArray_WaterJet.Presente = "SI" Then
                        frmWaterJet1.Visible = False
                    End If
                    frmPlasmaCylevan1.Visible = True
                    '04/04/2005
                    frmPlasmaCylevan1.tabStripCylevan.SelectedIndex = IN_TECNOLOGIA_A_VIDEO - 1
                    IndexGeneratoreAttuale = IN_TECNOLOGIA_A_VIDEO
                    '12/12/2012
                    ScriviKeyFileConfig("Generale", "GeneratoreAttivo", IndexGeneratoreAttuale, szConfigFilePathCylevan)

                    '08/05/2007
                    frmPlasmaCylevan1.AggiornaDatiVideo_Cylevan(True)

                Case C5_TAG_WaterJet
                    frmPlasmaCylevan1.Visible = False
                    If OssitaglioGestioneTabelle.ArrayOssiTaglio.Presente = "YES" Or OssitaglioGestioneTabelle.ArrayOssiTaglio.Presente = "SI" Then
                        frmOssiTaglio1.Visible = False
                    End If
                    If WaterGestioneTabelle.tArray_WaterJet.Presente = "YES" Or WaterGestioneTabelle.tArray_WaterJet.Presente = "SI" Then
                        '29/07/2022
                        If frmWizardSelMateriale_WaterJet.Visible = False And frmWizardSelSpessore_WaterJet.Visible = False And frmWaterJetWizardDati1.Visible = False Then
                            frmWaterJet1.Visible = True
                        End If
                    End If
            End Select

        End If
        '05/04/2005
        If frmPlasmaCylevan1.Visible = True Then
            ' Runs on every pass while the form is visible and overrides the tab picked above for
            ' heads 1 and 2. Head 1 locks the second tab. Head 2 switches to tab 1 only when
            ' tArrayGeneratori_Cylevan(1) is present. Heads 3 and 4 keep the tab set earlier.
            Select Case IN_TECNOLOGIA_A_VIDEO
                Case C1_PCO_Cylevan_1Plasma
                    frmPlasmaCylevan1.tabStripCylevan.TabPages(0).Enabled = True
                    frmPlasmaCylevan1.tabStripCylevan.TabPages(1).Enabled = False
                    frmPlasmaCylevan1.tabStripCylevan.SelectedIndex = 0
                    '06/02/2006
                Case C2_PCO_Cylevan_2Plasma
                    If tArrayGeneratori_Cylevan(1).bPresente = True Then
                        frmPlasmaCylevan1.tabStripCylevan.TabPages(0).Enabled = False
                        frmPlasmaCylevan1.tabStripCylevan.TabPages(1).Enabled = True
                        frmPlasmaCylevan1.tabStripCylevan.SelectedIndex = 1
                    End If
            End Select
        End If
        OUT_TECNOLOGIA_A_VIDEO = IN_TECNOLOGIA_A_VIDEO
        BIT_Copia(1)
        If nStatoSeriale_Cylevan = C0_STATOSERIALECEBORA_NOCOMM Then
            If IN_TECNOLOGIA_A_VIDEO >= C0_PCO_Cylevan And IN_TECNOLOGIA_A_VIDEO <= C5_TAG_WaterJet Then
                If BIT_IN_Chk(2) = C1_SI Then
                    bPermettiResettaSalva = True
                    bPermettiAggiungiElimina = True
                Else
                    bPermettiResettaSalva = False
                    bPermettiAggiungiElimina = False
                End If
                ' Both flags take the same value from bit 2. Plasma heads use
                ' bPermettiResettaSalva, while the oxy-fuel and waterjet forms use
                ' bPermettiAggiungiElimina.
                Select Case IN_TECNOLOGIA_A_VIDEO
                    Case C1_PCO_Cylevan_1Plasma To C4_PCO_Cylevan_4Plasma
                        With frmPlasmaCylevan1
                            .butFactory.Enabled = bPermettiResettaSalva
                            .butSalva.Enabled = bPermettiResettaSalva
                        End With
                    Case C0_PCO_Cylevan
                        If OssitaglioGestioneTabelle.ArrayOssiTaglio.Presente = "YES" Or OssitaglioGestioneTabelle.ArrayOssiTaglio.Presente = "SI" Then
                            With frmOssiTaglio1
                                .butFactory.Enabled = bPermettiAggiungiElimina
                                .butSalva.Enabled = bPermettiAggiungiElimina
                            End With
                        End If
                    Case C5_TAG_WaterJet
                        If WaterGestioneTabelle.tArray_WaterJet.Presente = "YES" Or WaterGestioneTabelle.tArray_WaterJet.Presente = "SI" Then
                            With frmWaterJet1
                                .butFactory.Enabled = bPermettiAggiungiElimina
                                .butSalva.Enabled = bPermettiAggiungiElimina
                            End With
                        End If

                End Select
            End If
        End If
        ' modifica parametri
        BIT_Copia(2)
        If nStatoSeriale_Cylevan = C0_STATOSERIALECEBORA_NOCOMM Then
            If BIT_IN_Chk(4) = C1_SI Then
                bPermettiModificaDati = True
            Else
                bPermettiModificaDati = False
            End If
        Else
            ' A busy link forces the edit permission off. The button permissions further down
            ' instead keep their last value while the link is busy.
            bPermettiModificaDati = False
        End If
        BIT_Copia(4)
        If nStatoSeriale_Cylevan = C0_STATOSERIALECEBORA_NOCOMM Then
            If BIT_IN_Chk(8) = C1_SI Then
                bPermettiTappo = True
            Else
                bPermettiTappo = False
            End If
        Else
            bPermettiTappo = False
        End If

        ' bPermettiTappo is local, so it is rebuilt on each call. Only heads 1 to 4 apply it, and
        ' only to the combo boxes of the current tab: tab 1 enables cbMateriale(2), cbSpessore(2)
        ' and the others with index 2.
        If IN_TECNOLOGIA_A_VIDEO >= C1_PCO_Cylevan_1Plasma And IN_TECNOLOGIA_A_VIDEO <= C4_PCO_Cylevan_4Plasma Then
            With frmPlasmaCylevan1
                .cbMateriale(.tabStripCylevan.SelectedIndex + C1_VERO).Enabled = bPermettiTappo
                .cbSpessore(.tabStripCylevan.SelectedIndex + C1_VERO).Enabled = bPermettiTappo
                .cbGasUsati(.tabStripCylevan.SelectedIndex + C1_VERO).Enabled = bPermettiTappo
                .cbCorrente(.tabStripCylevan.SelectedIndex + C1_VERO).Enabled = bPermettiTappo
                .txtFunzioneH.Enabled = bPermettiTappo
            End With
        End If

        ' The oxy-fuel thickness box follows bit 8 whatever technology is on screen, as long as
        ' the oxy-fuel table is present.
        If OssitaglioGestioneTabelle.ArrayOssiTaglio.Presente = "YES" Or OssitaglioGestioneTabelle.ArrayOssiTaglio.Presente = "SI" Then
            frmOssiTaglio1.cbSpessore.Enabled = bPermettiTappo
        End If


        BIT_Copia(8)
        'bottoni perimetrali

        ' in tappo 3 nel bottone
        If nStatoSeriale_Cylevan = C0_STATOSERIALECEBORA_NOCOMM Then
            ' bPermettiButPlasma is updated only while idle. The plasma button on the oxy-fuel and
            ' waterjet forms follows it.
            If BIT_IN_Chk(1024) = C1_SI Then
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

        BIT_Copia(1024)
        If nStatoSeriale_Cylevan = C0_STATOSERIALECEBORA_NOCOMM Then
            ' Bit 512 alone is not enough: the oxy-fuel button is allowed only when the oxy-fuel
            ' table is present. The flag then drives that button on both the waterjet and the
            ' plasma forms.
            If BIT_IN_Chk(512) = C1_SI And (OssitaglioGestioneTabelle.ArrayOssiTaglio.Presente = "YES" Or OssitaglioGestioneTabelle.ArrayOssiTaglio.Presente = "SI") Then
                bPermettiButOssiTaglio = True
            Else
                bPermettiButOssiTaglio = False
            End If
            If WaterGestioneTabelle.tArray_WaterJet.Presente = "YES" Or WaterGestioneTabelle.tArray_WaterJet.Presente = "SI" Then
                frmWaterJet1.butOssiTaglio.Enabled = bPermettiButOssiTaglio
            End If
            '30/11/2005
            frmPlasmaCylevan1.butOssiTaglio.Enabled = bPermettiButOssiTaglio

        End If
        BIT_Copia(512)
        If nStatoSeriale_Cylevan = C0_STATOSERIALECEBORA_NOCOMM Then
            ' Same rule for waterjet: bit 256 counts only when the waterjet table is present. The
            ' flag drives the waterjet button on the oxy-fuel and plasma forms.
            If BIT_IN_Chk(256) = C1_SI And (WaterGestioneTabelle.tArray_WaterJet.Presente = "YES" Or WaterGestioneTabelle.tArray_WaterJet.Presente = "SI") Then
                bPermettiButWaterJet = True
            Else
                bPermettiButWaterJet = False
            End If
            If OssitaglioGestioneTabelle.ArrayOssiTaglio.Presente = "YES" Or OssitaglioGestioneTabelle.ArrayOssiTaglio.Presente = "SI" Then
                frmOssiTaglio1.butWaterJet.Enabled = bPermettiButWaterJet
            End If
            frmPlasmaCylevan1.butWaterJet.Enabled = bPermettiButWaterJet
        End If

        BIT_Copia(256)
        If nStatoSeriale_Cylevan = C0_STATOSERIALECEBORA_NOCOMM Then
            ' The send-data buttons on the plasma and oxy-fuel forms follow bit C0_ESE while the
            ' link is idle, and keep their state while it is busy.
            If BIT_IN_Chk(C0_ESE) = C1_SI Then
                frmPlasmaCylevan1.butInviaDati.Enabled = True
                If OssitaglioGestioneTabelle.ArrayOssiTaglio.Presente = "YES" Or OssitaglioGestioneTabelle.ArrayOssiTaglio.Presente = "SI" Then
                    frmOssiTaglio1.butInviaDati.Enabled = True
                End If
            Else
                If OssitaglioGestioneTabelle.ArrayOssiTaglio.Presente = "YES" Or OssitaglioGestioneTabelle.ArrayOssiTaglio.Presente = "SI" Then
                    frmOssiTaglio1.butInviaDati.Enabled = False
                End If
                frmPlasmaCylevan1.butInviaDati.Enabled = False
            End If
        End If


        ' modifica macro 29/04/2005
        BIT_Copia(C0_ESE)

        '---------------------------------------------------------
        '   test
        '---------------------------------------------------------
        If BIT_IN_Chk(128) = C1_SI Then
            ' The generator-test permission is read on every pass, whatever the serial state.
            bPermettiTestGeneratore = True
        Else
            bPermettiTestGeneratore = False
        End If

        '06/05/2005
        BIT_Copia(128)
        ' An H request is taken on a rising edge: input 64 on, output 64 still off, and a nonzero
        ' H function. IN_TECNOLOGIA_DATI chooses the route, and a pending OUT_ERRORE for that
        ' technology blocks it.
        If BIT_IN_Chk(64) = C1_SI And BIT_OUT_Chk(64) = C0_NO And IN_FUNZIONE_H <> 0 Then
            ' For oxy-fuel the command is sent at once. Storing OUT_FUNZIONE_H and
            ' OUT_TECNOLOGIA_DATI and setting output 64 marks the request as taken, so it is not
            ' resent until input 64 drops.
            If IN_TECNOLOGIA_DATI = C0_PCO_Cylevan And OUT_ERRORE_0 = C0_NO Then
                StrComando = VB6.Format("H" & IN_FUNZIONE_H, "000000")
                InviaDatiA_Cnc_DaPlc_OssiTaglio(StrComando)
                OUT_FUNZIONE_H = IN_FUNZIONE_H
                OUT_TECNOLOGIA_DATI = IN_TECNOLOGIA_DATI
                BIT_OUT_Set(64)
            End If
            ' Heads 1 and 2 are not sent from here. The request moves nStatoSeriale_Cylevan from
            ' idle to 1, and while it is nonzero the serial-gated steps above skip their updates
            ' or lock their controls.
            If (IN_TECNOLOGIA_DATI = C1_PCO_Cylevan_1Plasma And OUT_ERRORE_1 = C0_NO) Or (IN_TECNOLOGIA_DATI = C2_PCO_Cylevan_2Plasma And OUT_ERRORE_2 = C0_NO) Then
                If nStatoSeriale_Cylevan = C0_STATOSERIALECEBORA_NOCOMM Then
                    nStatoSeriale_Cylevan = 1
                End If
                If nStatoSeriale_Cylevan = 10 Then
                    StrComando = VB6.Format("H" & IN_FUNZIONE_H, "000000")
                End If
            End If
            '16/08/2022
            If IN_TECNOLOGIA_DATI = C5_TAG_WaterJet And OUT_ERRORE_5 = C0_NO Then
                StrComando = VB6.Format("H" & IN_FUNZIONE_H, "000000")
                InviaDatiA_Cnc_DaPlc_WaterJet(StrComando)
                OUT_FUNZIONE_H = IN_FUNZIONE_H
                OUT_TECNOLOGIA_DATI = IN_TECNOLOGIA_DATI
                BIT_OUT_Set(64)

            End If
        End If

        '---------------------------------------------------------
        ' errori
        '---------------------------------------------------------
        If IN_ERRORE_1 <> 0 And OUT_ERRORE_1 = IN_ERRORE_1 Then
            OUT_ERRORE_1 = 0
        End If
        If IN_ERRORE_2 <> 0 And OUT_ERRORE_2 = IN_ERRORE_2 Then
            OUT_ERRORE_2 = 0
        End If
        If IN_ERRORE_3 <> 0 And OUT_ERRORE_3 = IN_ERRORE_3 Then
            OUT_ERRORE_3 = 0
        End If
        If IN_ERRORE_4 <> 0 And OUT_ERRORE_4 = IN_ERRORE_4 Then
            OUT_ERRORE_4 = 0
        End If
        If IN_ERRORE_0 <> 0 And OUT_ERRORE_0 = IN_ERRORE_0 Then
            OUT_ERRORE_0 = 0
        End If
        '16/08/2022
        If IN_ERRORE_5 <> 0 And OUT_ERRORE_5 = IN_ERRORE_5 Then
            OUT_ERRORE_5 = 0
        End If


        '------------------------------------------------------
        If BIT_IN_Chk(64) = C0_NO And BIT_OUT_Chk(64) = C1_SI And OUT_TECNOLOGIA_DATI = IN_TECNOLOGIA_DATI Then
            BIT_OUT_Clr(64)
        End If
        ' Output C0_VL1 is cleared once the controller shows the same bit set on its input side.
        If BIT_OUT_Chk(C0_VL1) = C1_SI And BIT_IN_Chk(C0_VL1) = C1_SI Then
            BIT_OUT_Clr(C0_VL1)
        End If


        '  emergenza
        BIT_Copia(32768)
        ' While nStatoSeriale_Cylevan is 10, the emergency output keeps its last value. Otherwise
        ' output 4096 follows input 4096 in both directions within the same pass.
        If nStatoSeriale_Cylevan <> 10 Then
            If BIT_IN_Chk(4096) = C1_SI And BIT_OUT_Chk(4096) = C0_NO Then
                BIT_OUT_Set(4096)
            End If
            If BIT_IN_Chk(4096) = C0_NO And BIT_OUT_Chk(4096) = C1_SI Then
                BIT_OUT_Clr(4096)
            End If

        End If

    End Sub

End Module

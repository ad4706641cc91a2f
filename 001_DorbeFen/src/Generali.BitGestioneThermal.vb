Option Compare Text
Option Explicit On

Imports Microsoft.VisualBasic.Compatibility.VB6
Imports VB = Microsoft.VisualBasic
Partial Module Generali
    '20-01-2021



    '************************** PLC --> PC *****************************
    ' INPUT 6
    '******************************************************************

    '************************** PC --> PLC *****************************
    ' OUTPUT 6
    '******************************************************************

    Public Sub BIT_Gestione_Thermal()
        ' The monitor button stays disabled until communications are configured.
        If bComunicazioniConfigurate Then
            frmPlasmaThermal1.butMonitor.Enabled = True
        Else
            frmPlasmaThermal1.butMonitor.Enabled = False
        End If
        Dim bEditThermal As Boolean
        Dim str As String
        Dim nBit As Short

        '****************** ATTIVAZIONE SPECIALE *****************
        'se il bit Acceso/Spento è su spento spengo la maschera
        nBit = &H1
        ' While bit 1 is 0, every call hides all screens. Forms are hidden, never unloaded, so
        ' their loaded data survives.
        If BIT_IN_Chk(nBit) = 0 Then
            frmPlasmaThermal1.Visible = False
            If frmThermalDiag.Visible Then frmThermalDiag.Hide()


            If ArrayOssiTaglio.Presente = "YES" Or ArrayOssiTaglio.Presente = "SI" Then
                '20-01-2021
                'NON FACCIO MAI UNLOAD DI NESSUNA FORM, NEL CASO PER ESEMPIO DOVESSI AVER BISOGNO PER QUALCHE ALTRO MOTIVO DI RICHIAMARLA CON IL LOAD
                'MA IL PROBLEMA SAREBBE QUELLO DI ESEGUIRE APPOSITAMENTE ANCHE LA PARTE DI CODICE PER ESEGUIRE IL RESET DEGLI ARRAY DINAMICI
                'E DELLA LISTA NEL CASO NON LO FACCIAIMO E SI CONTINUANO AD AVERE LE CONFIGURAZIONI APPRESE E A FARE AGGIUNGI NUOVO DATO
                frmOssiTaglio1.Visible = False
                'non visibile: lo visibilizzo solo se gestione gruppo è ossitaglio
            End If

            If WaterGestioneTabelle.tArray_WaterJet.Presente = "YES" Or WaterGestioneTabelle.tArray_WaterJet.Presente = "SI" Then
                '20-01-2021
                'NON FACCIO MAI UNLOAD DI NESSUNA FORM, NEL CASO PER ESEMPIO DOVESSI AVER BISOGNO PER QUALCHE ALTRO MOTIVO DI RICHIAMARLA CON IL LOAD
                'MA IL PROBLEMA SAREBBE QUELLO DI ESEGUIRE APPOSITAMENTE ANCHE LA PARTE DI CODICE PER ESEGUIRE IL RESET DEGLI ARRAY DINAMICI
                'E DELLA LISTA NEL CASO NON LO FACCIAIMO E SI CONTINUANO AD AVERE LE CONFIGURAZIONI APPRESE E A FARE AGGIUNGI NUOVO DATO
                frmWaterJet1.Visible = False
            End If
        End If

        '****************** GESTIONE TECNOLOGIA A VIDEO ****************************************
        nBit = &H1
        ' The screen selection runs only while input bit 1 is 1 and output bit 1 is 0. Copying the
        ' value into OUT_TECNOLOGIA_A_VIDEO at the end of this block stops it repeating every
        ' call.
        If BIT_IN_Chk(nBit) = 1 And BIT_OUT_Chk(nBit) = 0 Then
            ' Values above 5 match no case, so no form changes. The value is still copied to the
            ' output, so it is not retried.
            Select Case IN_TECNOLOGIA_A_VIDEO

                Case 0 ' nessuna tecnologia selezionata
                    frmPlasmaThermal1.Visible = False
                    If (ArrayOssiTaglio.Presente = "YES" Or ArrayOssiTaglio.Presente = "SI") Then
                        '20-01-2021
                        'NON FACCIO MAI UNLOAD DI NESSUNA FORM, NEL CASO PER ESEMPIO DOVESSI AVER BISOGNO PER QUALCHE ALTRO MOTIVO DI RICHIAMARLA CON IL LOAD
                        'MA IL PROBLEMA SAREBBE QUELLO DI ESEGUIRE APPOSITAMENTE ANCHE LA PARTE DI CODICE PER ESEGUIRE IL RESET DEGLI ARRAY DINAMICI
                        'E DELLA LISTA NEL CASO NON LO FACCIAIMO E SI CONTINUANO AD AVERE LE CONFIGURAZIONI APPRESE E A FARE AGGIUNGI NUOVO DATO

                        frmOssiTaglio1.Visible = True '20-01-2021
                        'visibile: lo visibilizzo solo se gestione gruppo è ossitaglio

                    End If

                    If WaterGestioneTabelle.tArray_WaterJet.Presente = "YES" Or WaterGestioneTabelle.tArray_WaterJet.Presente = "SI" Then
                        '20-01-2021
                        'NON FACCIO MAI UNLOAD DI NESSUNA FORM, NEL CASO PER ESEMPIO DOVESSI AVER BISOGNO PER QUALCHE ALTRO MOTIVO DI RICHIAMARLA CON IL LOAD
                        'MA IL PROBLEMA SAREBBE QUELLO DI ESEGUIRE APPOSITAMENTE ANCHE LA PARTE DI CODICE PER ESEGUIRE IL RESET DEGLI ARRAY DINAMICI
                        'E DELLA LISTA NEL CASO NON LO FACCIAIMO E SI CONTINUANO AD AVERE LE CONFIGURAZIONI APPRESE E A FARE AGGIUNGI NUOVO DATO
                        frmWaterJet1.Visible = False

                    End If


                Case 1, 2, 3, 4
                    If (ArrayOssiTaglio.Presente = "YES" Or ArrayOssiTaglio.Presente = "SI") Then
                        '20-01-2021
                        'NON FACCIO MAI UNLOAD DI NESSUNA FORM, NEL CASO PER ESEMPIO DOVESSI AVER BISOGNO PER QUALCHE ALTRO MOTIVO DI RICHIAMARLA CON IL LOAD
                        'MA IL PROBLEMA SAREBBE QUELLO DI ESEGUIRE APPOSITAMENTE ANCHE LA PARTE DI CODICE PER ESEGUIRE IL RESET DEGLI ARRAY DINAMICI
                        'E DELLA LISTA NEL CASO NON LO FACCIAIMO E SI CONTINUANO AD AVERE LE CONFIGURAZIONI APPRESE E A FARE AGGIUNGI NUOVO DATO
                        frmOssiTaglio1.Visible = False '20-01-2021
                    End If

                    If WaterGestioneTabelle.tArray_WaterJet.Presente = "YES" Or WaterGestioneTabelle.tArray_WaterJet.Presente = "SI" Then
                        '20-01-2021
                        'NON FACCIO MAI UNLOAD DI NESSUNA FORM, NEL CASO PER ESEMPIO DOVESSI AVER BISOGNO PER QUALCHE ALTRO MOTIVO DI RICHIAMARLA CON IL LOAD
                        'MA IL PROBLEMA SAREBBE QUELLO DI ESEGUIRE APPOSITAMENTE ANCHE LA PARTE DI CODICE PER ESEGUIRE IL RESET DEGLI ARRAY DINAMICI
                        'E DELLA LISTA NEL CASO NON LO FACCIAIMO E SI CONTINUANO AD AVERE LE CONFIGURAZIONI APPRESE E A FARE AGGIUNGI NUOVO DATO

                        frmWaterJet1.Visible = False

                    End If


                    frmPlasmaThermal1.Visible = True
                    ' Technologies 1 to 4 map to tabs 0 to 3; for example, value 3 selects tab
                    ' index 2.
                    frmPlasmaThermal1.tabStripThermal.SelectedIndex = IN_TECNOLOGIA_A_VIDEO - 1


                ' Value 5 hides the plasma and oxy-fuel screens and shows the waterjet screen.
                ' Value 0 shows oxy-fuel and hides waterjet.
                Case 5 'OSSITAGLIO E WAterJet
                    'in funzione della tecnologia che arriva visibilizzo la maschera relativa
                    frmPlasmaThermal1.Visible = False
                    If ArrayOssiTaglio.Presente = "YES" Or ArrayOssiTaglio.Presente = "SI" Then
                        '20-01-2021
                        'NON FACCIO MAI UNLOAD DI NESSUNA FORM, NEL CASO PER ESEMPIO DOVESSI AVER BISOGNO PER QUALCHE ALTRO MOTIVO DI RICHIAMARLA CON IL LOAD
                        'MA IL PROBLEMA SAREBBE QUELLO DI ESEGUIRE APPOSITAMENTE ANCHE LA PARTE DI CODICE PER ESEGUIRE IL RESET DEGLI ARRAY DINAMICI
                        'E DELLA LISTA NEL CASO NON LO FACCIAIMO E SI CONTINUANO AD AVERE LE CONFIGURAZIONI APPRESE E A FARE AGGIUNGI NUOVO DATO

                        frmOssiTaglio1.Visible = False '20-01-2021
                    End If

                    If WaterGestioneTabelle.tArray_WaterJet.Presente = "YES" Or WaterGestioneTabelle.tArray_WaterJet.Presente = "SI" Then
                        ' The waterjet main screen is not shown while any waterjet wizard form is
                        ' open, so it cannot cover a wizard in progress.
                        If frmWizardSelMateriale_WaterJet.Visible = False And frmWizardSelSpessore_WaterJet.Visible = False And frmWaterJetWizardDati1.Visible = False Then
                            'visibile: lo visibilizzo solo se gestione gruppo è wj
                            frmWaterJet1.Visible = True

                        End If
                    End If

            End Select
            'assegno il valore anche all'OUT_ cosi in poche istruzioni non rientro piu nel ciclo
            OUT_TECNOLOGIA_A_VIDEO = IN_TECNOLOGIA_A_VIDEO
        End If


        Call BIT_Copia(1)

        '****************** GESTIONE ABILITAZIONI: TECN. DATI, MODIFICA DATI, ...*************************************
        'bit 2 - nuova tecnologia dati (attivo se chiuso il generatore, con arearifili errata o area arancio entrato facendo canc/add tecnologia dati)
        '= 0: non abilito le ops resetta, salva, aggiungi, elimina
        '= 1: abilito
        If nStatoSeriale_Thermal = 0 Or nStatoSeriale_Thermal = 12 Then
            ' Reset, save, add and delete permissions change only while a technology (0 to
            ' 5) is on screen. For other values the flags keep their last state.
            If IN_TECNOLOGIA_A_VIDEO >= 0 And IN_TECNOLOGIA_A_VIDEO <= 5 Then
                nBit = &H2
                If BIT_IN_Chk(nBit) = 1 Then
                    bPermettiResettaSalva = True
                    bPermettiAggiungiElimina = True

                Else
                    bPermettiResettaSalva = False
                    bPermettiAggiungiElimina = False
                End If


                Select Case IN_TECNOLOGIA_A_VIDEO
                    Case 1, 2, 3, 4
                        With frmPlasmaThermal1
                            .butFactory.Enabled = bPermettiResettaSalva
                            .butSalva.Enabled = bPermettiResettaSalva
                        End With
                    Case 0 ' nessuna tecnologia selezionata
                        If (ArrayOssiTaglio.Presente = "YES" Or ArrayOssiTaglio.Presente = "SI") Then
                            With frmOssiTaglio1
                                .butFactory.Enabled = bPermettiAggiungiElimina
                                .butSalva.Enabled = bPermettiAggiungiElimina
                            End With
                        End If
                    Case 5
                        If WaterGestioneTabelle.tArray_WaterJet.Presente = "YES" Or WaterGestioneTabelle.tArray_WaterJet.Presente = "SI" Then
                            With frmWaterJet1
                                .butFactory.Enabled = bPermettiAggiungiElimina
                                .butSalva.Enabled = bPermettiAggiungiElimina
                            End With

                        End If
                End Select
            End If
        End If

        'bit 4 - gestione modifica tensione e spessore a video
        '= 0: nessuna modifica e editing quando apro la maschera
        '= 1: abilita le modifiche ma è necessario premere su modifica dati per abilitare i bottoni taglio, cerca ecc
        Call BIT_Copia(2)
        ' Permissions are granted only in serial states 0 and 12. In any other state they are
        ' forced off.
        If nStatoSeriale_Thermal = 0 Or nStatoSeriale_Thermal = 12 Then
            nBit = &H4
            If BIT_IN_Chk(nBit) = 1 Then
                bPermettiModificaDati = True
            Else
                bPermettiModificaDati = False
            End If
        Else
            bPermettiModificaDati = False
        End If

        '******************** GESTIONE EDIT ABILITATE/DISABILITATE TENSIONE E SPESSORE IN FUNZIONE DEL CICLO THERMAL ******
        'bit 8 - ciclo macchina thermal
        '= 0: abilito i cb caricamento dati;  modifica dati; premendo sul bottone ricerca; premendo aggiungi nuova tecnologia.
        '     dati e disabilito i bottoni di cambio scheda, inviodati e aggiorna
        '= 1: disabilito i cb, modifica dati; premendo sul bottone ricerca; premendo aggiungi nuova tecnologia.
        '     dati e abilito i bottoni di cambio scheda, inviodati e aggiorna
        Call BIT_Copia(4)
        If nStatoSeriale_Thermal = 0 Or nStatoSeriale_Thermal = 12 Then
            nBit = &H8
            If BIT_IN_Chk(nBit) = 1 Then
                bEditThermal = True
            Else
                bEditThermal = False
            End If
        Else
            bEditThermal = False
        End If

        'se le tecnologie sono valide assegno i permessi 
        If IN_TECNOLOGIA_A_VIDEO >= 1 And IN_TECNOLOGIA_A_VIDEO <= 4 Then
            With frmPlasmaThermal1
                ' The combo arrays start at 1, so tab index 2 uses element 3. This matches
                ' IN_TECNOLOGIA_A_VIDEO only while the tab was set by the selection above.
                .cbMateriale(.tabStripThermal.SelectedIndex + 1).Enabled = bEditThermal
                .cbCorrente(.tabStripThermal.SelectedIndex + 1).Enabled = bEditThermal
                .cbSpessore(.tabStripThermal.SelectedIndex + 1).Enabled = bEditThermal
                .txtFunzioneH.Enabled = bEditThermal
            End With
        End If
        'Magari se la tecnologia si riferisce all'ossitaglio
        If ArrayOssiTaglio.Presente = "YES" Or ArrayOssiTaglio.Presente = "SI" Then
            frmOssiTaglio1.cbSpessore.Enabled = bEditThermal
        End If

        'BIT 1024 -> bPermettiButPlasma
        'BIT 512 -> bPermettiButOssiTaglio

        Call BIT_Copia(8)


        ' The plasma button lives on the oxy-fuel and waterjet screens, so it is touched only for
        ' the technologies that are present.
        If nStatoSeriale_Thermal = 0 Or nStatoSeriale_Thermal = 12 Then
            nBit = &H400
            If BIT_IN_Chk(nBit) = 1 Then
                bPermettiButPlasma = True
            Else
                bPermettiButPlasma = False
            End If


            If ArrayOssiTaglio.Presente = "YES" Or ArrayOssiTaglio.Presente = "SI" Then frmOssiTaglio1.butPlasma.Enabled = bPermettiButPlasma
            If WaterGestioneTabelle.tArray_WaterJet.Presente = "YES" Or WaterGestioneTabelle.tArray_WaterJet.Presente = "SI" Then frmWaterJet1.butPlasma.Enabled = bPermettiButPlasma

        End If

        'se messo a "YES" l'abilitazione del bottone ossitaglio posso abilitarlo
        Call BIT_Copia(1024)

        If nStatoSeriale_Thermal = 0 Or nStatoSeriale_Thermal = 12 Then
            nBit = &H200
            ' Option Compare Text makes the match ignore case.
            If BIT_IN_Chk(nBit) = 1 And (ArrayOssiTaglio.Presente = "YES" Or ArrayOssiTaglio.Presente = "SI") Then
                bPermettiButOssiTaglio = True
            Else
                bPermettiButOssiTaglio = False
            End If


            If WaterGestioneTabelle.tArray_WaterJet.Presente = "YES" Or WaterGestioneTabelle.tArray_WaterJet.Presente = "SI" Then frmWaterJet1.butOssiTaglio.Enabled = bPermettiButOssiTaglio

            frmPlasmaThermal1.butOssiTaglio.Enabled = bPermettiButOssiTaglio

        End If

        'ABILITAZIONE BUTTON WATERJET
        'BIT 256 -> bPermettiButWaterJet

        'se messo a "YES" l'abilitazione del bottone waterjet posso abilitarlo
        Call BIT_Copia(512)
        If nStatoSeriale_Thermal = 0 Or nStatoSeriale_Thermal = 12 Then
            nBit = &H100
            If BIT_IN_Chk(nBit) = 1 And (WaterGestioneTabelle.tArray_WaterJet.Presente = "YES" Or WaterGestioneTabelle.tArray_WaterJet.Presente = "SI") Then
                bPermettiButWaterJet = True
            Else
                bPermettiButWaterJet = False
            End If


            If ArrayOssiTaglio.Presente = "YES" Or ArrayOssiTaglio.Presente = "SI" Then frmOssiTaglio1.butWaterJet.Enabled = bPermettiButWaterJet

            frmPlasmaThermal1.butWaterJet.Enabled = bPermettiButWaterJet

        End If


        Call BIT_Copia(256)


        '****************** GESTIONE TEST INVIO DATI **********************************

        If nStatoSeriale_Thermal = 0 Or nStatoSeriale_Thermal = 12 Then
            ' The send-data buttons follow bit 0x20 only in states 0 and 12. Otherwise they keep
            ' their last state.
            nBit = &H20
            If BIT_IN_Chk(nBit) = 1 Then
                frmPlasmaThermal1.butInviaDati.Enabled = True

                If ArrayOssiTaglio.Presente = "YES" Or ArrayOssiTaglio.Presente = "SI" Then frmOssiTaglio1.butInviaDati.Enabled = True
            Else
                If ArrayOssiTaglio.Presente = "YES" Or ArrayOssiTaglio.Presente = "SI" Then frmOssiTaglio1.butInviaDati.Enabled = False
                frmPlasmaThermal1.butInviaDati.Enabled = False
            End If

        End If

        Call BIT_Copia(32)

        '****************** GESTIONE TEST GRUPPO GENERATORE **********************************

        nBit = &H80
        ' The generator test permission follows bit 0x80 in any serial state, unlike the
        ' permissions above.
        If BIT_IN_Chk(nBit) = 1 Then
            bPermettiTestGeneratore = True
        Else
            bPermettiTestGeneratore = False
        End If

        Call BIT_Copia(128)


        '****************** GESTIONE INVIO DATI **********************************
        'aggiorna i dati mandando il PLC in attesa di ricezione
        nBit = &H40
        ' A send runs only on a request edge: input 0x40 is 1, output 0x40 is still 0 and the row
        ' number is nonzero. A zero row never sends.
        If BIT_IN_Chk(nBit) = 1 And BIT_OUT_Chk(nBit) = 0 And IN_FUNZIONE_H <> 0 Then
            ' Each technology has its own error word (0 oxy-fuel, 1 to 4 thermal, 5 waterjet). A
            ' nonzero error for that technology blocks the send until it is acknowledged below.
            If IN_TECNOLOGIA_DATI = 0 And OUT_ERRORE_0 = 0 Then
                'INVIA DATI OSSITAGLIO PER LA FUNZIONE/RIGA
                str = Support.Format("H" & IN_FUNZIONE_H, "000000")
                Call OssitaglioGenerali.InviaDatiA_Cnc_DaPlc_OssiTaglio(str)

                ' The row and technology answered are kept in the OUT_ fields so the 0x40 release
                ' below can check them against the controller's request.
                OUT_FUNZIONE_H = IN_FUNZIONE_H
                OUT_TECNOLOGIA_DATI = IN_TECNOLOGIA_DATI

                Call BIT_OUT_Set(&H40)
            End If

            If (IN_TECNOLOGIA_DATI = 1 And OUT_ERRORE_1 = 0) _
                    Or (IN_TECNOLOGIA_DATI = 2 And OUT_ERRORE_2 = 0) _
                    Or (IN_TECNOLOGIA_DATI = 3 And OUT_ERRORE_3 = 0) _
                    Or (IN_TECNOLOGIA_DATI = 4 And OUT_ERRORE_4 = 0) Then
                If nStatoSeriale_Thermal = 0 Or nStatoSeriale_Thermal = 12 Then
                    'INVIA L'H CORRENTE E IL TIPO DI TECNOLOGIA DATI
                    nStatoSeriale_Thermal = 1
                End If

                ' Thermal data (technologies 1 to 4) is answered only once nStatoSeriale_Thermal
                ' reaches 11; until then 0x40 stays low and later calls retry, so the reply can
                ' span several cycles.
                If nStatoSeriale_Thermal = 11 Then
                    'da plc deve ritornare dato CNC pronto prima si andare avanti
                    str = Support.Format("H" & IN_FUNZIONE_H, "000000")

                    OUT_FUNZIONE_H = IN_FUNZIONE_H
                    OUT_TECNOLOGIA_DATI = IN_TECNOLOGIA_DATI

                    Call BIT_OUT_Set(&H40)
                End If

            End If

            If (IN_TECNOLOGIA_DATI = 5 And OUT_ERRORE_5 = 0) Then

                'INVIA DATI PER LA FUNZIONE/RIGA
                str = Support.Format("H" & IN_FUNZIONE_H, "000000")
                Call WaterGenerali.InviaDatiA_Cnc_DaPlc_WaterJet(str)

                OUT_FUNZIONE_H = IN_FUNZIONE_H
                OUT_TECNOLOGIA_DATI = IN_TECNOLOGIA_DATI
                Call BIT_OUT_Set(&H40)

            End If

        End If

        'resetta out errore al prossimo giro
        If IN_ERRORE_1 <> 0 And OUT_ERRORE_1 = IN_ERRORE_1 Then
            ' An output error is cleared only when the controller returns the same nonzero code on
            ' its input. A zero input never clears it, and the next call can send that technology
            ' again.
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

        If IN_ERRORE_5 <> 0 And OUT_ERRORE_5 = IN_ERRORE_5 Then
            OUT_ERRORE_5 = 0
        End If
        '---------------------

        nBit = &H40
        ' 0x40 drops only after the controller drops its bit and the technology it asks for still
        ' matches the one answered; if the technology changed meanwhile, the output bit stays set.
        If BIT_IN_Chk(nBit) = 0 And BIT_OUT_Chk(nBit) = 1 And OUT_TECNOLOGIA_DATI = IN_TECNOLOGIA_DATI Then
            Call BIT_OUT_Clr(nBit)
        End If

        '-------------------------------
        'codice temporaneo canc timer autoripristino
        nBit = C0_VL1
        ' The C0_VL1 output (&H2000) is cleared once the controller shows the same bit on its
        ' input.
        If BIT_OUT_Chk(nBit) = 1 And BIT_IN_Chk(nBit) = 1 Then
            Call BIT_OUT_Clr(nBit)
        End If

        '----------------------------------------------
        'GESTIONE RESET INVIODATI
        '----------------------------------------------

        Call BIT_Copia(32768)


        ' In serial states 8 and 9 the 0x1000 output is left unchanged. Otherwise it follows the
        ' input, set when the input rises and cleared when it falls.
        If nStatoSeriale_Thermal <> 8 And nStatoSeriale_Thermal <> 9 Then
            'INVIO costante HR4096=HR4096 quando il bit è attivo
            nBit = &H1000
            'INVIO costante HR4096=HR4096 quando il bit è attivo
            If BIT_IN_Chk(nBit) = 1 And BIT_OUT_Chk(nBit) = 0 Then
                Call BIT_OUT_Set(&H1000)
            End If

            'resetto quando il bit scende
            If BIT_IN_Chk(nBit) = 0 And BIT_OUT_Chk(nBit) = 1 Then
                Call BIT_OUT_Clr(nBit)
            End If

        End If


        '****************************************************************************************************

    End Sub


End Module

' Fills this form with text read from an INI-style message file and shows one cutting process in
' the fields of the selected tab. LeggiFileTesti_Plasma_Cylevan reads each key through
' GetPrivateProfileStringW into a 256-character buffer and copies the result into captions,
' control arrays at indexes 1 and 2, and a few variables that outlive the call.
' ShowParametriPlasma_Cylevan maps the selected tab to those same indexes and passes the process
' record to CylevanGestioneTabelle. It then writes the record's values into that tab's text boxes,
' looks up a matching entry in CylevanGenerali.ArrayProcessi_Cylevan and asks both this form and
' frmCylevanMarkSpot1 to store what is now displayed. Option Compare Text makes the string
' comparisons in this file ignore case.
Option Compare Text
Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility

Partial Friend Class frmCylevan
	Inherits System.Windows.Forms.Form

#Region "Procedure di processo e gestione della macchina"
	''' <summary>
	''' Loads every caption and message of this form from the text file at szMsgFilePathDorbeFen,
	''' switching between the "Cylevan" and "InComune" sections. Each read uses whichever section was
	''' set last, so moving a block can change the section its key is looked up in.
	''' </summary>
	Public Sub LeggiFileTesti_Plasma_Cylevan()

		Dim nBytes As Integer
		Dim stringa As String
		Dim Sezione As String
		' Sezione is the section that every following GetPrivateProfileStringW call uses until it
		' is reassigned. The first four keys come from "Cylevan".
		Sezione = "Cylevan"

		stringa = "butPartiDiUsura"
		Dim sStr As String
		sStr = Space(256)
		' The third argument is returned when the section or key is missing. Here it is the key
		' name, so a missing entry shows the key itself as the caption. The API copies the default
		' into the buffer with a null, just like a real value, so the trimming below works for
		' both.
		nBytes = GetPrivateProfileStringW(Sezione, stringa, "butPartiDiUsura", sStr, 256, szMsgFilePathDorbeFen)
		' The API writes the value and a terminating null and leaves the padding spaces. Trim
		' drops the spaces and Strings.Left(..., Len - 1) drops the null. For example, "Salva" comes back
		' as 5 characters, a null and 250 spaces; Trim leaves 6 characters and Left keeps 5. An
		' empty value leaves only the null and yields "".
		butPartiDiUsura.Text = Strings.Left(Trim(sStr), Len(Trim(sStr)) - 1)

		stringa = "butFaultInfo"
		' The buffer must be refilled with spaces before every read. The API writes only the value
		' and a null over the old contents. If "butPartiDiUsura" were followed by a shorter value
		' without refilling, the leftover characters would sit between two nulls. Trim would not
		' remove them, and Left would keep them in the caption.
		sStr = Space(256)
		nBytes = GetPrivateProfileStringW(Sezione, stringa, "butFaultInfo", sStr, 256, szMsgFilePathDorbeFen)
		butFaultInfo.Text = Strings.Left(Trim(sStr), Len(Trim(sStr)) - 1)

		stringa = "butMonitor"
		sStr = Space(256)
		nBytes = GetPrivateProfileStringW(Sezione, stringa, "butMonitor", sStr, 256, szMsgFilePathDorbeFen)
		butMonitor.Text = Strings.Left(Trim(sStr), Len(Trim(sStr)) - 1)

		stringa = "labTitolo"
		sStr = Space(256)
		nBytes = GetPrivateProfileStringW(Sezione, stringa, "labTitolo", sStr, 256, szMsgFilePathDorbeFen)
		labTitolo.Text = Strings.Left(Trim(sStr), Len(Trim(sStr)) - 1)

		Dim i As Short
		Sezione = "InComune"
		stringa = "tabStripText"
		sStr = Space(256)
		' The default here is "Plasma" rather than the key name. With two tabs and no entry, the
		' loop below labels them "Plasma 1" and "Plasma 2".
		nBytes = GetPrivateProfileStringW(Sezione, stringa, "Plasma", sStr, 256, szMsgFilePathDorbeFen)
		' Each tab gets the same text plus its 1-based position. Appearance is set on every pass.
		' With zero tabs the loop body never runs, so Appearance is left as it was.
		For i = 1 To tabStripCylevan.TabPages.Count
			tabStripCylevan.TabPages(i - 1).Text = Strings.Left(Trim(sStr), Len(Trim(sStr)) - 1) & " " & i
			tabStripCylevan.Appearance = System.Windows.Forms.TabAppearance.Normal
		Next

		Sezione = "InComune"
		stringa = "butFactory"
		sStr = Space(256)
		' From here the button defaults are short labels ("F1", "F2", "F6" to "F10") instead of
		' key names, so a missing entry shows that label.
		nBytes = GetPrivateProfileStringW(Sezione, stringa, "F1", sStr, 256, szMsgFilePathDorbeFen)
		butFactory.Text = Strings.Left(Trim(sStr), Len(Trim(sStr)) - 1)

		stringa = "butSalva"
		sStr = Space(256)
		nBytes = GetPrivateProfileStringW(Sezione, stringa, "F2", sStr, 256, szMsgFilePathDorbeFen)
		butSalva.Text = Strings.Left(Trim(sStr), Len(Trim(sStr)) - 1)

		' Only this key is read from "Cylevan". The section goes back to "InComune" right after.
		Sezione = "Cylevan"
		stringa = "butMarkSpot"
		sStr = Space(256)
		nBytes = GetPrivateProfileStringW(Sezione, stringa, "F6", sStr, 256, szMsgFilePathDorbeFen)
		butMarkSpot.Text = Strings.Left(Trim(sStr), Len(Trim(sStr)) - 1)

		Sezione = "InComune"
		stringa = "butPlasma"
		sStr = Space(256)
		nBytes = GetPrivateProfileStringW(Sezione, stringa, "F7", sStr, 256, szMsgFilePathDorbeFen)
		butPlasma.Text = Strings.Left(Trim(sStr), Len(Trim(sStr)) - 1)

		stringa = "butOssiTaglio"
		sStr = Space(256)
		nBytes = GetPrivateProfileStringW(Sezione, stringa, "F8", sStr, 256, szMsgFilePathDorbeFen)
		butOssiTaglio.Text = Strings.Left(Trim(sStr), Len(Trim(sStr)) - 1)

		stringa = "butWaterJet"
		sStr = Space(256)
		nBytes = GetPrivateProfileStringW(Sezione, stringa, "F9", sStr, 256, szMsgFilePathDorbeFen)
		butWaterJet.Text = Strings.Left(Trim(sStr), Len(Trim(sStr)) - 1)

		stringa = "butInviaDati"
		sStr = Space(256)
		nBytes = GetPrivateProfileStringW(Sezione, stringa, "F10", sStr, 256, szMsgFilePathDorbeFen)
		butInviaDati.Text = Strings.Left(Trim(sStr), Len(Trim(sStr)) - 1)

        ' *******************************
        ' *** MASCHERA PROGRAMMAZIONE ***
        ' *******************************
        Sezione = "InComune"
		stringa = "frmProcesso"
		sStr = Space(256)
		' The key "frmProcesso" is read twice: here with default "ffff" for the two frames, and
		' again below with default "frmProcesso". When the key exists, both reads give the same
		' text. Only a missing key makes the two captions differ.
		nBytes = GetPrivateProfileStringW(Sezione, stringa, "ffff", sStr, 256, szMsgFilePathDorbeFen)
		' These control arrays, and the ones below, are filled at indexes 1 and 2, the same
		' numbering that iTab uses in ShowParametriPlasma_Cylevan.
		For i = 1 To 2
			frmProcesso(i).Text = Strings.Left(Trim(sStr), Len(Trim(sStr)) - 1)
		Next

		stringa = "frmProcesso"
		sStr = Space(256)
		nBytes = GetPrivateProfileStringW(Sezione, stringa, "frmProcesso", sStr, 256, szMsgFilePathDorbeFen)
		' MemFrmGasPlasma is a variable declared outside this method. It is overwritten further
		' down with the "frmGasPlasma" value from "Cylevan", so after this method returns it holds
		' that later text, not this one.
		MemFrmGasPlasma = Strings.Left(Trim(sStr), Len(Trim(sStr)) - 1)
		frmProcessiTaglio.Text = MemFrmGasPlasma

        ' ***************************************
        ' *** MASCHERA DATI GENERALI DI PROCESSO ***
        ' ***************************************
        stringa = "frmDatiGenerali"
		' Sezione is still "InComune" here, so frmDatiGenerali is looked up in the common section.
		sStr = Space(256)
		nBytes = GetPrivateProfileStringW(Sezione, stringa, "frmDatiGenerali", sStr, 256, szMsgFilePathDorbeFen)
		For i = 1 To 2
			frmDatiGenerali(i).Text = Strings.Left(Trim(sStr), Len(Trim(sStr)) - 1)
		Next

        ' ***************************
        ' *** MASCHERA GAS PLASMA ***
        ' ***************************
        Sezione = "Cylevan"
		stringa = "frmGasPlasma"
		sStr = Space(256)
		nBytes = GetPrivateProfileStringW(Sezione, stringa, "frmGasPlasma", sStr, 256, szMsgFilePathDorbeFen)
		MemFrmGasPlasma = Strings.Left(Trim(sStr), Len(Trim(sStr)) - 1)
		For i = 1 To 2
			frmGasPlasma(i).Text = MemFrmGasPlasma
		Next i

		Sezione = "Cylevan"
		' labMateriale
		stringa = "labMateriale"
		sStr = Space(256)
		nBytes = GetPrivateProfileStringW(Sezione, stringa, "labMateriale", sStr, 256, szMsgFilePathDorbeFen)
		For i = 1 To 2
			labMateriale(i).Text = Strings.Left(Trim(sStr), Len(Trim(sStr)) - 1)
		Next i

		' labSpessore
		stringa = "labSpessore"
		sStr = Space(256)
		nBytes = GetPrivateProfileStringW(Sezione, stringa, "labSpessore", sStr, 256, szMsgFilePathDorbeFen)
		For i = 1 To 2
			labSpessore(i).Text = Strings.Left(Trim(sStr), Len(Trim(sStr)) - 1)
		Next i

		' labCorrenteNominale
		stringa = "labCorrenteNominale"
		sStr = Space(256)
		nBytes = GetPrivateProfileStringW(Sezione, stringa, "labCorrenteNominale", sStr, 256, szMsgFilePathDorbeFen)
		For i = 1 To 2
			labCorrenteNominale(i).Text = Strings.Left(Trim(sStr), Len(Trim(sStr)) - 1)
		Next i

		' labGasUsati
		stringa = "labGasUsati"
		sStr = Space(256)
		nBytes = GetPrivateProfileStringW(Sezione, stringa, "labGasUsati", sStr, 256, szMsgFilePathDorbeFen)
		For i = 1 To 2
			labGasUsati(i).Text = Strings.Left(Trim(sStr), Len(Trim(sStr)) - 1)
		Next i

        ' labPlasmaPreflow
        stringa = "labPlasmaPreflow"
        sStr = Space(256)
        nBytes = GetPrivateProfileStringW(Sezione, stringa, "labPlasmaPreflow", sStr, 256, szMsgFilePathDorbeFen)
        For i = 1 To 2
            labPlasmaPreflow(i).Text = Strings.Left(Trim(sStr), Len(Trim(sStr)) - 1)
        Next i

        ' labPlasmaCutflow
        stringa = "labPlasmaCutflow"
        sStr = Space(256)
        nBytes = GetPrivateProfileStringW(Sezione, stringa, "labPlasmaCutflow", sStr, 256, szMsgFilePathDorbeFen)
        For i = 1 To 2
            labPlasmaCutflow(i).Text = Strings.Left(Trim(sStr), Len(Trim(sStr)) - 1)
        Next i

        ' labSecondaryPreflow
        stringa = "labSecondaryPreflow"
        sStr = Space(256)
        nBytes = GetPrivateProfileStringW(Sezione, stringa, "labSecondaryPreflow", sStr, 256, szMsgFilePathDorbeFen)
        For i = 1 To 2
            labSecondaryPreflow(i).Text = Strings.Left(Trim(sStr), Len(Trim(sStr)) - 1)
        Next i

        ' labSecondaryCutflow
        stringa = "labSecondaryCutflow"
        sStr = Space(256)
        nBytes = GetPrivateProfileStringW(Sezione, stringa, "labSecondaryCutflow", sStr, 256, szMsgFilePathDorbeFen)
        For i = 1 To 2
            labSecondaryCutflow(i).Text = Strings.Left(Trim(sStr), Len(Trim(sStr)) - 1)
        Next i

        ' labVelocita
        stringa = "labVelocita"
		sStr = Space(256)
		nBytes = GetPrivateProfileStringW(Sezione, stringa, "labVelocita", sStr, 256, szMsgFilePathDorbeFen)
		For i = 1 To 2
			labVelocita(i).Text = Strings.Left(Trim(sStr), Len(Trim(sStr)) - 1)
		Next i

		' labKerf
		stringa = "labKerf"
		sStr = Space(256)
		nBytes = GetPrivateProfileStringW(Sezione, stringa, "labKerf", sStr, 256, szMsgFilePathDorbeFen)
		For i = 1 To 2
			labKerf(i).Text = Strings.Left(Trim(sStr), Len(Trim(sStr)) - 1)
		Next i

        ' labTempoSfondamento
        stringa = "labTempoSfondamento"
		sStr = Space(256)
		nBytes = GetPrivateProfileStringW(Sezione, stringa, "labTempoSfondamento", sStr, 256, szMsgFilePathDorbeFen)
		For i = 1 To 2
			labTempoSfondamento(i).Text = Strings.Left(Trim(sStr), Len(Trim(sStr)) - 1)
		Next i

		' labRitardoInserzione
		stringa = "labRitardoInserzione"
		sStr = Space(256)
		nBytes = GetPrivateProfileStringW(Sezione, stringa, "labRitardoInserzione", sStr, 256, szMsgFilePathDorbeFen)
		For i = 1 To 2
			labRitardoInserzione(i).Text = Strings.Left(Trim(sStr), Len(Trim(sStr)) - 1)
		Next i

		' labRitardoMovimento
		stringa = "labRitardoMovimento"
		sStr = Space(256)
		nBytes = GetPrivateProfileStringW(Sezione, stringa, "labRitardoMovimento", sStr, 256, szMsgFilePathDorbeFen)
		For i = 1 To 2
			labRitardoMovimento(i).Text = Strings.Left(Trim(sStr), Len(Trim(sStr)) - 1)
		Next i

		' labAltezzaTaglio
		stringa = "labAltezzaTaglio"
		sStr = Space(256)
		nBytes = GetPrivateProfileStringW(Sezione, stringa, "labAltezzaTaglio", sStr, 256, szMsgFilePathDorbeFen)
		For i = 1 To 2
			labAltezzaTaglio(i).Text = Strings.Left(Trim(sStr), Len(Trim(sStr)) - 1)
		Next i

		' labAltezzaTrasferimento
		stringa = "labAltezzaTrasferimento"
		sStr = Space(256)
		nBytes = GetPrivateProfileStringW(Sezione, stringa, "labAltezzaTrasferimento", sStr, 256, szMsgFilePathDorbeFen)
		For i = 1 To 2
			labAltezzaTrasferimento(i).Text = Strings.Left(Trim(sStr), Len(Trim(sStr)) - 1)
		Next i

		' labAltezzaSfondamento
		stringa = "labAltezzaSfondamento"
		sStr = Space(256)
		nBytes = GetPrivateProfileStringW(Sezione, stringa, "labAltezzaSfondamento", sStr, 256, szMsgFilePathDorbeFen)
		For i = 1 To 2
			labAltezzaSfondamento(i).Text = Strings.Left(Trim(sStr), Len(Trim(sStr)) - 1)
		Next i

		' labTensioneArco
		stringa = "labTensioneArco"
		sStr = Space(256)
		nBytes = GetPrivateProfileStringW(Sezione, stringa, "labTensioneArco", sStr, 256, szMsgFilePathDorbeFen)
		For i = 1 To 2
			labTensioneArco(i).Text = Strings.Left(Trim(sStr), Len(Trim(sStr)) - 1)
		Next i

		' labCorrenteArco
		stringa = "labCorrenteArco"
		sStr = Space(256)
		nBytes = GetPrivateProfileStringW(Sezione, stringa, "labCorrenteArco", sStr, 256, szMsgFilePathDorbeFen)
		For i = 1 To 2
			labCorrenteArco(i).Text = Strings.Left(Trim(sStr), Len(Trim(sStr)) - 1)
		Next i

		' labCorrenteSpigolo
		stringa = "labCorrenteSpigolo"
		sStr = Space(256)
		nBytes = GetPrivateProfileStringW(Sezione, stringa, "labCorrenteSpigolo", sStr, 256, szMsgFilePathDorbeFen)
		For i = 1 To 2
			labCorrenteSpigolo(i).Text = Strings.Left(Trim(sStr), Len(Trim(sStr)) - 1)
		Next i

		' *** MESSAGGI COMUNI ***
		Sezione = "InComune"
		' MsgAttenzione
		stringa = "MsgAttenzione"
		sStr = Space(256)
		nBytes = GetPrivateProfileStringW(Sezione, stringa, "MsgAttenzione", sStr, 256, szMsgFilePathDorbeFen)
		' These two messages go into variables declared outside this method rather than into
		' controls, so the text stays available after the method returns.
		MsgAttenzione = Strings.Left(Trim(sStr), Len(Trim(sStr)) - 1)
		' MsgDatiCambiati
		stringa = "MsgDatiCambiati"
		sStr = Space(256)
		nBytes = GetPrivateProfileStringW(Sezione, stringa, "MsgDatiCambiati", sStr, 256, szMsgFilePathDorbeFen)
		MsgDatiCambiati = Strings.Left(Trim(sStr), Len(Trim(sStr)) - 1)

		' The three status strings are written into CylevanGenerali, not into this form. Code
		' outside this form that reads those members gets the localized text only after this
		' method has run.
		Sezione = "Cylevan"
		stringa = "stbInitInCorso"
		sStr = Space(256)
		nBytes = GetPrivateProfileStringW(Sezione, stringa, "stbInitInCorso", sStr, 256, szMsgFilePathDorbeFen)
        CylevanGenerali.stbInitInCorso_C = Strings.Left(Trim(sStr), Len(Trim(sStr)) - 1)

        stringa = "stbAttesaInizioPurging"
		sStr = Space(256)
		nBytes = GetPrivateProfileStringW(Sezione, stringa, "stbAttesaInizioPurging", sStr, 256, szMsgFilePathDorbeFen)
        CylevanGenerali.stbAttesaInizioPurging_C = Strings.Left(Trim(sStr), Len(Trim(sStr)) - 1)

        stringa = "stbPurgingInCorso"
		sStr = Space(256)
		nBytes = GetPrivateProfileStringW(Sezione, stringa, "stbPurgingInCorso", sStr, 256, szMsgFilePathDorbeFen)
        CylevanGenerali.stbPurgingInCorso_C = Strings.Left(Trim(sStr), Len(Trim(sStr)) - 1)
    End Sub

    ''' <summary>
    ''' Fills the fields of the selected tab with the given process. Only the tab at
    ''' tabStripCylevan.SelectedIndex is written, so the other tab's fields keep their values. bAll
    ''' is only read here.
    ''' </summary>
    Public Sub ShowParametriPlasma_Cylevan(ByRef sArrayProcessoSelezionato As CylevanGestioneTabelle.DATI_PROCESSO_C,
                                    ByRef bAll As Boolean)
        ' ************************************************
        ' *** Mostra caratteristiche processo selezionato
        ' ************************************************

        Dim sItem As String
        Dim i As Short
        Dim iTab As Short
        ' SelectedIndex is 0-based and the control arrays are 1-based. The first tab maps to iTab
        ' 1 and the second to iTab 2. With no tab selected, SelectedIndex is -1 and iTab becomes
        ' 0.
        iTab = tabStripCylevan.SelectedIndex + 1
        ' The record is handed to CylevanGestioneTabelle before any field is written. The list
        ' updates and text writes that follow all read from this same record.
        Call CylevanGestioneTabelle.MemProcess_Cylevan(sArrayProcessoSelezionato)

        ' ****************
        ' *** ALL ***
        ' ****************
        If (bAll = True) Then
            Call UpdateMateriali_Cylevan()
            Call UpdateSpessori_Cylevan(sArrayProcessoSelezionato)
            Call UpdateGasUsati_Cylevan(sArrayProcessoSelezionato)
            Call UpdateCorrenti_Cylevan(sArrayProcessoSelezionato)
        End If

        txtVelocita(iTab).Text = AggiornaPunto(sArrayProcessoSelezionato.sSpeed)
        ' Every field follows the same two steps: set its text, then call SetForeColorDati with
        ' False. A field added to this method should do both to match the others.
        Call SetForeColorDati(txtVelocita(iTab), False)

        txtKerf(iTab).Text = AggiornaPunto(sArrayProcessoSelezionato.sKerf)
        Call SetForeColorDati(txtKerf(iTab), False)


        ' *****************************************
        ' *** TempoSfondamento
        ' *****************************************
        txtTempoSfondamento(iTab).Text = AggiornaPunto(sArrayProcessoSelezionato.sRitardoSfondamento)
        Call SetForeColorDati(txtTempoSfondamento(iTab), False)


        ' *****************************************
		' *** RitardoInserzioneHCS
		' *****************************************
		txtRitardoInserzioneHCS(iTab).Text = AggiornaPunto(sArrayProcessoSelezionato.sRitInsHCS)
        Call SetForeColorDati(txtRitardoInserzioneHCS(iTab), False)
        ' *****************************************
        ' *** RitardoMovimentoHCS
        ' *****************************************
        txtRitardoMovimentoHCS(iTab).Text = AggiornaPunto(sArrayProcessoSelezionato.sRitMovHCS)
        Call SetForeColorDati(txtRitardoMovimentoHCS(iTab), False)

        ' ****************************************
        ' *** AltezzaTaglio
        ' ****************************************
        txtAltezzaTaglio(iTab).Text = AggiornaPunto(sArrayProcessoSelezionato.sAltezzaTaglio)
        Call SetForeColorDati(txtAltezzaTaglio(iTab), False)

        ' ********************************************
        ' *** AltezzaTrasferimento
        ' ********************************************
        txtAltezzaTrasferimento(iTab).Text = AggiornaPunto(sArrayProcessoSelezionato.sAltezzaTrasferimento)
        Call SetForeColorDati(txtAltezzaTrasferimento(iTab), False)

        ' ********************************************
        ' *** AltezzaSfondamento
        ' ********************************************
        txtAltezzaSfondamento(iTab).Text = AggiornaPunto(sArrayProcessoSelezionato.sAltezzaSfondamento)
        Call SetForeColorDati(txtAltezzaSfondamento(iTab), False)

        ' ********************************************
        ' *** Voltaggio arco di processo
        ' ********************************************
        txtTensioneArco(iTab).Text = AggiornaPunto(sArrayProcessoSelezionato.sTensArc)
        Call SetForeColorDati(txtTensioneArco(iTab), False)

        ' ********************************************
        ' *** Amperaggio arco di processo
        ' ********************************************
        txtCorrenteArco(iTab).Text = AggiornaPunto(sArrayProcessoSelezionato.sCurrentSet)
        Call SetForeColorDati(txtCorrenteArco(iTab), False)

        ' ********************************************
        ' *** Corrente spigolo
        ' ********************************************
        txtCorrenteSpigolo(iTab).Text = AggiornaPunto(sArrayProcessoSelezionato.sCurrentCorner)
        Call SetForeColorDati(txtCorrenteSpigolo(iTab), False)

        ' ********************************************
        ' *** Gas e pressioni
        ' ********************************************
        sItem = sArrayProcessoSelezionato.sGasPreflow
        txtGasPreflow(iTab).Text = sItem
        Call SetForeColorDati(txtGasPreflow(iTab), False)

        sItem = sArrayProcessoSelezionato.sGasCutflow
        txtGasCutflow(iTab).Text = sItem
        Call SetForeColorDati(txtGasCutflow(iTab), False)
        sItem = sArrayProcessoSelezionato.sGasSecondaryPreflow
        txtGasSecondaryPreflow(iTab).Text = sItem
        Call SetForeColorDati(txtGasSecondaryPreflow(iTab), False)

        sItem = sArrayProcessoSelezionato.sGasSecondaryCutflow
        txtGasSecondaryCutflow(iTab).Text = sItem
        Call SetForeColorDati(txtGasSecondaryCutflow(iTab), False)

        sItem = sArrayProcessoSelezionato.sPressionePreflow
        txtPressionePreflow(iTab).Text = AggiornaPunto(sItem)
        Call SetForeColorDati(txtPressionePreflow(iTab), False)

        sItem = sArrayProcessoSelezionato.sPressioneCutflow
        txtPressioneCutflow(iTab).Text = AggiornaPunto(sItem)
        Call SetForeColorDati(txtPressioneCutflow(iTab), False)

        sItem = sArrayProcessoSelezionato.sPressioneSecondaryPreflow
        txtPressioneSecondaryPreflow(iTab).Text = AggiornaPunto(sItem)
        Call SetForeColorDati(txtPressioneSecondaryPreflow(iTab), False)
        sItem = sArrayProcessoSelezionato.sPressioneSecondaryCutflow
        txtPressioneSecondaryCutflow(iTab).Text = AggiornaPunto(sItem)
        Call SetForeColorDati(txtPressioneSecondaryCutflow(iTab), False)

        ' ********************************************
        ' *** FUNZIONE H
        ' ********************************************
        sItem = sArrayProcessoSelezionato.sProcCutID
        ' An empty sProcCutID skips the search, so txtFunzioneH keeps whatever it showed before.
        ' txtFunzioneH is a single control, not indexed by iTab, so both tabs share it.
        If sItem <> "" Then
            ' The scan runs from index 0 to the upper bound and stops at the first match. If
            ' nothing matches, txtFunzioneH is left unchanged.
            For i = 0 To UBound(CylevanGenerali.ArrayProcessi_Cylevan, 1)
                ' Mid(..., 2, 5) takes characters 2 to 6 of each entry and skips the first one.
                ' For example, an entry "A12345 xyz" yields "12345", which matches an sProcCutID
                ' of "12345". Because of Option Compare Text the match ignores case. An ID longer
                ' than five characters can never match.
                If Mid(CylevanGenerali.ArrayProcessi_Cylevan(i), 2, 5) = sItem Then
                    txtFunzioneH.Text = CylevanGenerali.ArrayProcessi_Cylevan(i)
                    Exit For
                End If
            Next i
        End If

        ' These calls come after all the writes, so what they store is the values just displayed.
        ' The second call acts on the mark-spot form, so one display here updates the stored state
        ' of both forms.
        Call MemorizzaParametriVisualizzatiCUT_Cylevan()
        frmCylevanMarkSpot1.MemorizzaParametriVisualizzatiMARK_Cylevan()

        ' DoEvents processes pending window messages, so the updated controls repaint before the
        ' caller continues. Other queued events, including user input, can also run during this
        ' call.
        System.Windows.Forms.Application.DoEvents()
    End Sub
#End Region

End Class

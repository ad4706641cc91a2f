' Form code for a set of up to four plasma generator tabs, where each generator number indexes its
' own control arrays (cbTipoTorcia, cbMateriale, cbCorrente, cbTipoGas, cbSpessore and the
' technology text boxes), and only the selected generator's set is kept enabled. Choosing a
' process from the selection dialog parses its description into ArrayGeneratori_Hyper, the combos
' and the config file, then refreshes the display. Buttons restore factory values, save, add list
' entries and send data to the CNC through HyperGestioneTabelle and shared globals. Data sits in
' paired Materiale-TipoTorcia .fac and .usr files under DbHyperTherm, and a missing .usr is
' created from its .fac. Control arrays are indexed from 1, while generator arrays use
' IndexGeneratoreAttuale - 1.
Option Compare Text
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports System.Math
Imports System.IO
Imports Microsoft.VisualBasic.Compatibility
Imports Microsoft.VisualBasic.Compatibility.VB6

Partial Friend Class frmHyper
	Inherits System.Windows.Forms.Form
	''' <summary>
	''' Gives the chosen tab's controls tab indexes 15 to 36 in field order, then loops over tabs 1
	''' to 4 enabling that tab's controls and disabling every other tab's. nActTabStrip is a 1-based
	''' generator number, e.g. tabStripHyper.SelectedIndex + 1.
	''' </summary>
	Sub AttivaTabStop_Hyper(ByRef nActTabStrip As Short)
		
		' Moves focus onto butPlasma before the loop below disables controls, so focus is not left
		' on one of them.
		butPlasma.Focus()
		
		cbTipoTorcia(nActTabStrip).TabIndex = 15
		cbMateriale(nActTabStrip).TabIndex = 16
		cbCorrente(nActTabStrip).TabIndex = 17
		cbTipoGas(nActTabStrip).TabIndex = 18
		cbSpessore(nActTabStrip).TabIndex = 19
		
		txtPlasmaPreflusso(nActTabStrip).TabIndex = 20
		txtPlasmaTaglio(nActTabStrip).TabIndex = 21
		txtGas1(nActTabStrip).TabIndex = 22
		txtGas2(nActTabStrip).TabIndex = 23
		txtProtezionePreflusso(nActTabStrip).TabIndex = 24
		txtProtezioneTaglio(nActTabStrip).TabIndex = 25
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
		txtCorrenteSpigolo(nActTabStrip).TabIndex = 36
		
		Dim n As Short
		For n = 1 To 4
			Dim bAttivo As Boolean
			If n = nActTabStrip Then
				bAttivo = True
			Else
				bAttivo = False
			End If
			cbTipoTorcia(n).Enabled = bAttivo
			cbMateriale(n).Enabled = bAttivo
			cbCorrente(n).Enabled = bAttivo
			cbTipoGas(n).Enabled = bAttivo
			cbSpessore(n).Enabled = bAttivo
			' DATI TECNOLOGICI
			txtPlasmaPreflusso(n).Enabled = bAttivo
			txtPlasmaTaglio(n).Enabled = bAttivo
			txtGas1(n).Enabled = bAttivo
			txtGas2(n).Enabled = bAttivo
			txtProtezionePreflusso(n).Enabled = bAttivo
			txtProtezioneTaglio(n).Enabled = bAttivo
			txtVelocita(n).Enabled = bAttivo
			txtKerf(n).Enabled = bAttivo
			txtTempoSfondamento(n).Enabled = bAttivo
			txtRitardoInserzione(n).Enabled = bAttivo
			txtRitardoMovimento(n).Enabled = bAttivo
			txtAltezzaTaglio(n).Enabled = bAttivo
			txtAltezzaTrasferimento(n).Enabled = bAttivo
			txtAltezzaSfondamento(n).Enabled = bAttivo
			txtTensioneArco(n).Enabled = bAttivo
			txtCorrenteArco(n).Enabled = bAttivo
			txtCorrenteSpigolo(n).Enabled = bAttivo
		Next n
	End Sub
		
	''' <summary>
	''' Lets the user pick a process and loads it into the current generator. The dialog is seeded
	''' through the shared sParamSelezionato and ListaProcessi. It reports back through
	''' sParamSelezionato and nIndexParamSelezionato, and nothing changes if either comes back
	''' empty.
	''' </summary>
	Private Sub SelezionaProcesso_Hyper()
		
		HyperGestioneTabelle.MemorizzaListaProcessi_Hyper()
		
		sParamSelezionato = txtFunzioneH.Text
		' The dialog reads ListaProcessi, so the freshly memorised Hyper list is copied into it
		' first.
		ListaProcessi = VB6.CopyArray(ListaProcessi_Hyper)
		frmSelezionaProcessi.ShowDialog()
		
		If sParamSelezionato <> "" And nIndexParamSelezionato <> "" Then
			
			' Before the displayed process is replaced, the user is offered a save, but only if a
			' process is shown, all five combos of the tab are filled and the data differ from
			' what was stored.
			If txtFunzioneH.Text <> "" Then
				Dim nKeyAttivo As Short
				nKeyAttivo = Generali.frmPlasmaHyper1.tabStripHyper.SelectedIndex + 1
				If cbTipoTorcia(nKeyAttivo).Text <> "" And cbMateriale(nKeyAttivo).Text <> "" And cbCorrente(nKeyAttivo).Text <> "" _
					And cbTipoGas(nKeyAttivo).Text <> "" And cbSpessore(nKeyAttivo).Text <> "" Then
					If HyperGestioneTabelle.VerificaSeDatiSonoCambiati_Hyper() Then
						If MsgBox(MsgDatiCambiati, MsgBoxStyle.Exclamation + MsgBoxStyle.YesNo, MsgAttenzione) = MsgBoxResult.Yes Then
							HyperGestioneTabelle.SalvaProcessoAttuale_Hyper()
						End If
					End If
				End If
			End If
			
			Dim nIndexTemp As Short
			Dim sTemp As String
			Dim nPuntoVia As Short
			Dim sTempFunzione, sTemDescMateriale, sTempCorrente, sTempTipoGas, sTempSpessore As String
			
			' The combo arrays are indexed by the 1-based generator number, and
			' ArrayGeneratori_Hyper by the same number minus one.
			nIndexTemp = IndexGeneratoreAttuale
			txtFunzioneH.Text = sParamSelezionato
			
			sTempFunzione = Mid(sParamSelezionato, 1, 6)
			
			' Each field is cut out by the next "-". Traced on a remainder "130 A - O2 - 6mm": the
			' dash is at 7, so Mid(…,1,4) gives "130", dropping the two characters before " -".
			' Cutting from dash+2 leaves "O2 - 6mm", whose dash at 4 gives gas "O2" (length 2).
			' The last "mm" is then blanked, so the text after the dash trims to "6".
			nPuntoVia = InStr(sParamSelezionato, "-")
			sTemp = Trim(Mid(sParamSelezionato, nPuntoVia + 1))
			
			nPuntoVia = InStr(sTemp, "-")
			sTemDescMateriale = Trim(Mid(sTemp, 1, nPuntoVia - 1))
			
			nPuntoVia = InStr(sTemp, "-")
			sTemp = Trim(Mid(sTemp, nPuntoVia + 2))
			
			nPuntoVia = InStr(sTemp, "-")
			sTempCorrente = Trim(Mid(sTemp, 1, nPuntoVia - 3))
			sTemp = Trim(Mid(sTemp, nPuntoVia + 2))
			
			nPuntoVia = InStr(sTemp, "-")
			sTempTipoGas = Trim(Mid(sTemp, 1, nPuntoVia - 2))
			
			nPuntoVia = InStrRev(sTemp, "mm")
			' The Mid statement overwrites the two characters of "mm" with spaces in place, so
			' Trim removes them from the thickness.
			Mid(sTemp, nPuntoVia) = "  "
			
			nPuntoVia = InStr(sTemp, "-")
			sTempSpessore = Trim(Mid(sTemp, nPuntoVia + 1))
			
			ArrayGeneratori_Hyper(IndexGeneratoreAttuale - 1).FunzioneH = Mid(sTempFunzione, 2)
			ArrayGeneratori_Hyper(IndexGeneratoreAttuale - 1).Materiale = sTemDescMateriale
			ArrayGeneratori_Hyper(IndexGeneratoreAttuale - 1).indexCorrente = sTempCorrente
			ArrayGeneratori_Hyper(IndexGeneratoreAttuale - 1).indexTipoGas = sTempTipoGas
			ArrayGeneratori_Hyper(IndexGeneratoreAttuale - 1).indexSpessore = sTempSpessore
			
			' Text is set first, then SelectedIndex is looked up from the value just stored in
			' ArrayGeneratori_Hyper, so the combo and the array agree.
			cbMateriale(nIndexTemp).Text = sTemDescMateriale
			cbMateriale(nIndexTemp).SelectedIndex = Generali.GetIndexCombo(cbMateriale(nIndexTemp), ArrayGeneratori_Hyper(IndexGeneratoreAttuale - 1).Materiale)
			cbCorrente(nIndexTemp).Text = sTempCorrente
			cbCorrente(nIndexTemp).SelectedIndex = Generali.GetIndexCombo(cbCorrente(nIndexTemp), ArrayGeneratori_Hyper(IndexGeneratoreAttuale - 1).indexCorrente)
			cbTipoGas(nIndexTemp).Text = sTempTipoGas
			cbTipoGas(nIndexTemp).SelectedIndex = Generali.GetIndexCombo(cbTipoGas(nIndexTemp), ArrayGeneratori_Hyper(IndexGeneratoreAttuale - 1).indexTipoGas)
			cbSpessore(nIndexTemp).Text = sTempSpessore
			cbSpessore(nIndexTemp).SelectedIndex = Generali.GetIndexCombo(cbSpessore(nIndexTemp), ArrayGeneratori_Hyper(IndexGeneratoreAttuale - 1).indexSpessore)
			' The thickness is also persisted in the section "Generatore n" of the Hyper config
			' file, passed through Utility.MettiPunto.
			ScriviKeyFileConfig("Generatore " & CStr(nIndexTemp), "Spessore", Utility.MettiPunto(sTempSpessore), szConfigFilePathHyper)
			
			AggiornaDatiVideo_Hyper(False)
		End If
	End Sub
	
	''' <summary>
	''' ReleaseCapture followed by WM_NCLBUTTONDOWN (&amp;HA1) with HTCAPTION (2) makes Windows
	''' treat a press on the form body as one on the title bar, so dragging there moves the window.
	''' </summary>
	Private Sub frmPlasmaHyper_MouseDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
		Dim Button As Short = eventArgs.Button \ &H100000
		Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
		Dim X As Single = eventArgs.X
		Dim Y As Single = eventArgs.Y
        ReleaseCapture()
        SendMessage(Handle.ToInt32, &HA1, 2, 0)
    End Sub
	
	''' <summary>
	''' Restores factory values: when the FAC record named by GetSezioneFileUSR_Hyper exists, the
	''' FAC general, plasma and protection data are copied element by element over the USR arrays of
	''' the current generator and shown again. The save at the end runs whether or not a record was
	''' found.
	''' </summary>
	Private Sub butFactory_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles butFactory.Click
		
		Dim sNomeGruppoFac, sNomeElementoFac As String
		HyperGestioneTabelle.GetSezioneFileUSR_Hyper(sNomeGruppoFac, sNomeElementoFac)
		If HyperGestioneTabelle.VerificaEsistenzaRecordFAC_Hyper(sNomeGruppoFac, sNomeElementoFac) Then
			Dim n As Short
			With ArrayDatiGeneratori_Hyper(IndexGeneratoreAttuale - 1)
				For n = 0 To UBound(.FAC.DatiGenerali_Hyper.Dati)
					.USR.DatiGenerali_Hyper.Dati(n) = .FAC.DatiGenerali_Hyper.Dati(n)
				Next
				For n = 0 To UBound(.FAC.DatiPlasma_Hyper.Dati)
					.USR.DatiPlasma_Hyper.Dati(n) = .FAC.DatiPlasma_Hyper.Dati(n)
				Next
				For n = 0 To UBound(.FAC.DatiProtezione_Hyper.Dati)
					.USR.DatiProtezione_Hyper.Dati(n) = .FAC.DatiProtezione_Hyper.Dati(n)
				Next
			End With
			VisualizzaArrayDatiUSR_Plasma_Hyper()
		End If
		
		HyperGestioneTabelle.SalvaProcessoAttuale_Hyper()
		
	End Sub
	
	Private Sub butSalva_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles butSalva.Click
		HyperGestioneTabelle.SalvaProcessoAttuale_Hyper()
		
	End Sub
	
	''' <summary>
	''' szComboBOX chooses which combo of the active tab receives the item picked in
	''' frmSelezionaItem, and an empty szElementoSelezionato means nothing was picked.
	''' </summary>
	Private Sub butAggiungiElemento_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles butF3.Click
		Dim cbTemp As System.Windows.Forms.ComboBox
		Dim OldMouse As Object
		Dim sTemp2 As String
		
		Select Case szComboBOX
			Case "Correnti"
				cbTemp = cbCorrente(tabStripHyper.SelectedIndex + 1)
			Case "Tipi Di Gas"
				cbTemp = cbTipoGas(tabStripHyper.SelectedIndex + 1)
			Case "Spessori"
				cbTemp = cbSpessore(tabStripHyper.SelectedIndex + 1)
		End Select
		
		frmSelezionaItem.ShowDialog()
		
		If szElementoSelezionato <> "" Then
			' Lets pending paint messages run after the dialog closes, before the wait cursor goes
			' up for the add, export and list reload.
			Application.DoEvents()
			OldMouse = System.Windows.Forms.Cursor.Current
			System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
			AggiungiElementoAllaComboBoxAttiva_Hyper(szElementoSelezionato, cbTemp)
			EsportaProcessi_Hyper()
			HyperGestioneTabelle.MemorizzaListaProcessi_Hyper()
			' After the process list is rebuilt, the description shown in txtFunzioneH is found
			' again from the code "H" & FunzioneH, the inverse of the parsing in
			' SelezionaProcesso_Hyper.
			Dim sTemp1 As String = "H" & ArrayGeneratori_Hyper(IndexGeneratoreAttuale - 1).FunzioneH
			sTemp2 = FromProcessToDescription(sTemp1, ArrayProcessi_Hyper)
			txtFunzioneH.Text = sTemp2
			System.Windows.Forms.Cursor.Current = OldMouse
		End If
		
		cbTemp.Focus()
		
	End Sub
	
	Private Sub butPartiDiUsura_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles butConsumabili.Click
		
		frmHyperConsumabili.ShowDialog()
		
	End Sub
	
	
	Private Sub butTest_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles butTest.Click
		Me.Hide()
		frmHyperDiag.ShowDialog()
		' The diagnostics end by Hide (their Close would close every form); Mono then leaves this form disabled.
		Me.Enabled = True
	End Sub
	
	Private Sub butPlasma_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles butPlasma.Click
	End Sub
	
	Private Sub butOssiTaglio_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles butOssiTaglio.Click
		Me.Hide()
		frmOssiTaglio1.Visible = True
	End Sub
	
	Private Sub butWaterJet_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles butWaterJet.Click
		Me.Hide()
		frmWaterJet1.Visible = True
	End Sub
	
	''' <summary>
	''' Sends only when a process is shown and all five combos of the active tab are filled. It then
	''' puts the generator number in OUT_TECNOLOGIA_DATI and sets output bit 128 * 64 = 8192.
	''' </summary>
	Private Sub butInviaDati_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles butInviaDati.Click
		Dim nKeyAttivo As Short
		nKeyAttivo = tabStripHyper.SelectedIndex + 1
		If txtFunzioneH.Text <> "" And cbTipoTorcia(nKeyAttivo).Text <> "" And cbMateriale(nKeyAttivo).Text <> "" And cbCorrente(nKeyAttivo).Text <> "" _
			And cbTipoGas(nKeyAttivo).Text <> "" And cbSpessore(nKeyAttivo).Text <> "" Then
			InviaDatiA_CncGeneratore_DaBottone_Hyper()
			OUT_TECNOLOGIA_DATI = IndexGeneratoreAttuale
			BIT_OUT_Set(128 * 64)
		End If
	End Sub
	
	
	''' <summary>
	''' Merges new columns from each factory file into its user file. Every *.fac is paired with the
	''' .usr of the same name, and both are read line by line in step. Lines are written to
	''' file.tmp, and any .usr lines left after the .fac ends are appended unchanged.
	''' </summary>
	Private Sub ImportaFileFacUsr_Hyper()
		Dim nIndex As Integer
		Dim sLineSorg, sLineDest As String
		
        Dim sPath As String = My.Application.Info.DirectoryPath & "\DbHyperTherm\"
		Dim sFile, sFileFac, sFileUsr, sFileTmp As String
		Dim nFileFac As Object
		Dim nFileTempUsr As Object
		Dim nFileUsr As Object
        Dim sDescrizioneFileFac As String = "Spessore_"
		sFileUsr = sPath & "*.usr"
		sFileFac = sPath & "*.fac"
		sFileTmp = sPath & "file.tmp"
		Dim aTempFileSorg As Object
		Dim aTempFileDest As Object
		Dim aFile(0) As String
		Dim aFileLock(0) As String
		
		nIndex = 0
		sFile = Dir(sFileFac)
		Do While sFile <> ""
			ReDim Preserve aFile(nIndex)
			ReDim Preserve aFileLock(nIndex)
			aFile(nIndex) = sPath & sFile
			aFileLock(nIndex) = aFile(nIndex)
			' Overwrites the last three characters, so "A-B.fac" is paired with "A-B.usr". A
			' factory file with no user file is skipped.
			Mid(aFileLock(nIndex), Len(aFileLock(nIndex)) - 2, 3) = "usr"
			nIndex = nIndex + 1
			sFile = Dir()
		Loop
		Dim bLinkBackEffettuato As Boolean = False
		nIndex = 0
		Do While nIndex <= UBound(aFile)
			If Dir(aFileLock(nIndex)) = "" Then
				nIndex = nIndex + 1
			Else
				nFileFac = FreeFile()
				FileOpen(nFileFac, aFile(nIndex), OpenMode.Input)
				
				nFileTempUsr = FreeFile()
				FileOpen(nFileTempUsr, aFileLock(nIndex), OpenMode.Input)
				
				nFileUsr = FreeFile()
				FileOpen(nFileUsr, sFileTmp, OpenMode.Output, OpenAccess.Write)
				
				Do While Not EOF(nFileFac)
					sLineSorg = LineInput(nFileFac)
					sLineDest = LineInput(nFileTempUsr)
					If sLineSorg <> "" Then
						aTempFileSorg = Split(sLineSorg, ",")
						aTempFileDest = Split(sLineDest, ",")
						' Only lines whose first field starts with "Spessore_" are merged. With
						' Option Compare Text the match ignores case.
						If Mid(aTempFileSorg(0), 1, 9) = sDescrizioneFileFac Then
							' Example: a .fac line with 25 fields (UBound 24) and a .usr line with
							' 18 (UBound 17): the user line is grown to 25 fields and fields 18 to
							' 24 are taken from the factory line. A .usr line with 20 fields would
							' also have fields 18 and 19 overwritten.
							If UBound(aTempFileSorg) > UBound(aTempFileDest) Then
								ReDim Preserve aTempFileDest(24)
								aTempFileDest(18) = aTempFileSorg(18)
								aTempFileDest(19) = aTempFileSorg(19)
								aTempFileDest(20) = aTempFileSorg(20)
								aTempFileDest(21) = aTempFileSorg(21)
								aTempFileDest(22) = aTempFileSorg(22)
								aTempFileDest(23) = aTempFileSorg(23)
								aTempFileDest(24) = aTempFileSorg(24)
								sLineDest = Join(aTempFileDest, ",")
								PrintLine(nFileUsr, sLineDest)
								bLinkBackEffettuato = True
								' Skips the PrintLine below so that the merged line is not written
								' a second time.
								GoTo NextLine
							End If
						End If
					End If
					PrintLine(nFileUsr, sLineDest)
NextLine: 
				Loop 
				Do While Not EOF(nFileTempUsr)
					PrintLine(nFileUsr, LineInput(nFileTempUsr))
				Loop
				FileClose(nFileFac)
				FileClose(nFileTempUsr)
				FileClose(nFileUsr)
				
				' The .usr is replaced by the temp file only when at least one line was merged;
				' otherwise the temp copy is deleted and the user file stays untouched. The flag
				' is reset so each pair is judged on its own.
				If bLinkBackEffettuato Then
					SetAttr(aFileLock(nIndex), FileAttribute.Normal)
					Kill(aFileLock(nIndex))
					Rename(sFileTmp, aFileLock(nIndex))
				Else
					Kill(sFileTmp)
				End If
				
				bLinkBackEffettuato = False
				nIndex = nIndex + 1
			End If
		Loop 
	End Sub

	'-------------------------------------------------------
	'Crea il path del file usr e fac per Plasma G. Plasma
	'-------------------------------------------------------
    Public Sub CreaPathFileUsrFac_Hyper()
		' Visits every combination of the materials and torch types listed in the tab-1 combos.
		' For each one it makes sure a .usr exists, copying it from the .fac and recording
		' Info/Versione = User. If both files are missing it shows the path and ends the
		' application. The sz globals are left pointing at the last pair.
		Dim iterMateriale As Short
		Dim iterTipoTorcia As Short
		
		For iterMateriale = 0 To cbMateriale(1).Items.Count - 1
			For iterTipoTorcia = 0 To cbTipoTorcia(1).Items.Count - 1
				szFileTabelle_Plasma = GetItemString(cbMateriale(1), CInt(iterMateriale)) & "-" & GetItemString(cbTipoTorcia(1), CInt(iterTipoTorcia)) & ".usr"
                szPathFileUSR_Plasma = My.Application.Info.DirectoryPath & "\DbHyperTherm\" & szFileTabelle_Plasma
                szPathFileFAC_Plasma = My.Application.Info.DirectoryPath & "\DbHyperTherm\" & GetItemString(cbMateriale(1), CInt(iterMateriale)) & "-" & GetItemString(cbTipoTorcia(1), CInt(iterTipoTorcia)) & ".fac"
				If Dir(szPathFileUSR_Plasma) = "" Then
					If Dir(szPathFileFAC_Plasma) = "" Then
						MsgBox("File not found:" & vbCrLf & szPathFileFAC_Plasma, MsgBoxStyle.Exclamation, "Warning")
						End
					Else
						CopiaFileFacInUsr(szPathFileFAC_Plasma, szPathFileUSR_Plasma)
						HyperGestioneTabelle.ScriviRecordFileUSR_Hyper("Info", "Versione", "User")
					End If
				End If
            Next
		Next 
    End Sub
	
	Public Sub SelezionaPathFileUsrFac_Plasma()
        ' The same check as CreaPathFileUsrFac_Hyper, but only for the current generator's
        ' Materiale and TipoTorcia, and skipped when bPresente is False.
        With ArrayGeneratori_Hyper(IndexGeneratoreAttuale - 1)
            If .bPresente Then
                szFileTabelle_Plasma = .Materiale & "-" & .TipoTorcia & ".usr"
                szPathFileUSR_Plasma = My.Application.Info.DirectoryPath & "\DbHyperTherm\" & szFileTabelle_Plasma
                szPathFileFAC_Plasma = My.Application.Info.DirectoryPath & "\DbHyperTherm\" & .Materiale & "-" & .TipoTorcia & ".fac"
                If Dir(szPathFileUSR_Plasma) = "" Then
                    If Dir(szPathFileFAC_Plasma) = "" Then
                        MsgBox("File not found:" & vbCrLf & szPathFileFAC_Plasma, MsgBoxStyle.Exclamation, "Warning")
                        End
                    Else
                        CopiaFileFacInUsr(szPathFileFAC_Plasma, szPathFileUSR_Plasma)
                        HyperGestioneTabelle.ScriviRecordFileUSR_Hyper("Info", "Versione", "User")
                    End If
                End If
            End If
        End With

    End Sub

	
	''' <summary>
	''' Queues commands "086", "085" and "000", in that order and with empty data, for the given
	''' generator. This happens only when communications are configured and bOpzDbtFullPresente is
	''' set; otherwise nothing is sent.
	''' </summary>
	Public Sub AttivaGeneratore_Hyper(ByRef nGenAttuale As Short)
		If bComunicazioniConfigurate And bOpzDbtFullPresente Then
            HyperGenerali.InserisciComando_Hyper(nGenAttuale, "086", "")
            HyperGenerali.InserisciComando_Hyper(nGenAttuale, "085", "")
            HyperGenerali.InserisciComando_Hyper(nGenAttuale, "000", "")
        End If
    End Sub

End Class

' Prepares the water-jet parameter files in the DbWaterJet folder and connects the form's controls
' to selection dialogs and shared settings. InitAll_WaterJet drives startup. It pads H3/H4 records
' in the USR and FAC files, makes sure each FAC file has a USR partner, then loads materials,
' tables and the displayed USR data. Throughout, bAggiornamentoInCorso holds off the material
' box's reload. Click and Enter handlers open modal pickers only after a level-3 password check,
' then send focus back to butWaterJet. Option Compare Text makes every string = and <> here
' case-insensitive, including the file-name and material-name matches.
Option Compare Text
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Friend Class frmWaterJet
	Inherits System.Windows.Forms.Form
	
#Region "Windows Form Designer generated code "
#End Region
	
	''' <summary>
	''' Walks the *.FAC files in DbWaterJet and passes each bare name to the one-argument overload,
	''' which creates the matching USR file when it is missing. Each call overwrites
	''' szFileTabelle_WaterJet, szPathFileFAC_WaterJet and szPathFileUSR_WaterJet, so after the loop
	''' they refer to the last FAC file enumerated. With no FAC files they keep their previous
	''' values.
	''' </summary>
	Public Sub CopiaFileFacInUsr_WaterJet()
		Dim szPath, szFileName As String
		
		szPath = My.Application.Info.DirectoryPath & "\DbWaterJet\"
		
		szFileName = szPath & "*.FAC"
		
		' The first Dir call sets the pattern. Each argument-free Dir at the end of the loop
		' returns the next match, and an empty string ends the loop.
		szFileName = Dir(szFileName, FileAttribute.Normal)
		
		Do While Not szFileName = ""
			
			' Skips the directory entries "." and "..", which a wildcard search can return.
			If Not (szFileName = "." Or szFileName = "..") Then
				
				If (GetAttr(szPath & szFileName) And FileAttribute.Normal) = 0 Then
					
					CopiaFileFacInUsr_WaterJet(szFileName)
					
				End If
				
			End If
			
			szFileName = Dir
			
		Loop 
		
	End Sub
	
	
	''' <summary>
	''' Upgrades stored records in place, first in every *.USR file and then in every *.FAC file. A
	''' line containing "H4" or "H3" that splits into exactly 32 comma-separated fields gets a 33rd
	''' field of 0 appended. Every line is copied to file.tmp, and the original is replaced by the
	''' temp file only if some line changed; otherwise the temp file is deleted. Lines with any
	''' other field count are left alone, so a second run over upgraded files changes nothing.
	''' </summary>
	Private Sub ImportaFileFacUsr_Waterjet()
		Dim nInstr1, nInstr2 As Integer
		Dim szPath, szFileName, szLineFile, szLineFileUSR, szLineFileFAC, szLineFileTMP As String
		Dim nFile, nFileTMP As Object
		
		Dim bModifica As Boolean
		
		Dim Array As Object
		
		szPath = My.Application.Info.DirectoryPath & "\DbWaterJet\"
		
		' szLineFileUSR holds the search pattern only until the first Dir call; the loop then
		' reuses it as the line buffer, which works because later Dir calls take no pattern.
		szLineFileUSR = szPath & "*.USR" 'Scarico dati dei file *.USR
		szLineFileFAC = szPath & "*.FAC" 'Scarico dati dei file *.FAC
		' One temp file name serves every file in both loops, so each pass closes it and then
		' renames or deletes it before the next file reopens it for output.
		szLineFileTMP = szPath & "file.tmp"
		
		'scarica i dati dei file *.USR
		
		szFileName = Dir(szLineFileUSR, FileAttribute.Normal)
		
		Do While szFileName <> "" And szFileName <> "Nothing"
			
			szLineFile = szPath & szFileName
			
			nFile = FreeFile
			FileOpen(nFile, szLineFile, OpenMode.Input)
			
			nFileTMP = FreeFile
			FileOpen(nFileTMP, szLineFileTMP, OpenMode.Output, OpenAccess.Write)
			
			If Not (szFileName = "." Or szFileName = "..") Then
				
				If (GetAttr(szLineFile) And FileAttribute.Normal) = 0 Then
					
					bModifica = False
					
					Do While Not EOF(nFile)
						
						szLineFileUSR = LineInput(nFile)
						' The test looks for the text anywhere in the line, so an "H3" or "H4"
						' inside a later field also qualifies the line, not only a leading tag.
						nInstr1 = InStr(1, szLineFileUSR, "H4", CompareMethod.Text)
						nInstr2 = InStr(1, szLineFileUSR, "H3", CompareMethod.Text)
						
						If nInstr1 <> 0 Or nInstr2 <> 0 Then
							
							Array = Split(szLineFileUSR, ",")
							
							' Example: a matching line with 31 commas has UBound 31, which is 32
							' fields. After ReDim Preserve to 32 and filling the new slot, Join
							' returns the same text followed by ",0".
							If UBound(Array) = 31 Then
								ReDim Preserve Array(32)
								Array(32) = 0
								szLineFileUSR = Join(Array, ",")
								bModifica = True
							End If
							
						End If
						
						' Unchanged lines are written too, so the temp file is a full replacement
						' of the original.
						PrintLine(nFileTMP, szLineFileUSR)
						
					Loop 
					
					' Both handles are closed before the Kill and Rename below, which act on these
					' same files.
					FileClose(nFile)
					FileClose(nFileTMP)
					
					If bModifica Then
						
						' Clearing the attributes first lets Kill remove a read-only file; the
						' temp file then takes the original's name.
						SetAttr(szLineFile, FileAttribute.Normal)
						Kill(szLineFile)
						Rename(szLineFileTMP, szLineFile)
						
					Else
						Kill(szLineFileTMP)
					End If
					
				End If
				
			End If
			
			szFileName = Dir
			
		Loop 
		
		'scarica i dati dei file *.FAC
		szFileName = Dir(szLineFileFAC, FileAttribute.Normal)
		' Same pass for *.FAC files, with szLineFileFAC reused as the line buffer in the same way.
		Do While szFileName <> "" And szFileName <> "Nothing"
			
			szLineFile = szPath & szFileName
			
			nFile = FreeFile
			FileOpen(nFile, szLineFile, OpenMode.Input)
			
			nFileTMP = FreeFile
			FileOpen(nFileTMP, szLineFileTMP, OpenMode.Output, OpenAccess.Write)
			
			If Not (szFileName = "." Or szFileName = "..") Then
				
				If (GetAttr(szLineFile) And FileAttribute.Normal) = 0 Then
					
					bModifica = False
					Do While Not EOF(nFile)
						
						szLineFileFAC = LineInput(nFile)
						nInstr1 = InStr(1, szLineFileFAC, "H4", CompareMethod.Text)
						nInstr2 = InStr(1, szLineFileFAC, "H3", CompareMethod.Text)
						If nInstr1 <> 0 Or nInstr2 <> 0 Then
							Array = Split(szLineFileFAC, ",")
							If UBound(Array) = 31 Then
								ReDim Preserve Array(32)
								Array(32) = 0
								szLineFileFAC = Join(Array, ",")
								bModifica = True
							End If
						End If
						PrintLine(nFileTMP, szLineFileFAC)
						
					Loop 
					FileClose(nFile)
					FileClose(nFileTMP)
					If bModifica Then
						SetAttr(szLineFile, FileAttribute.Normal)
						Kill(szLineFile)
						Rename(szLineFileTMP, szLineFile)
					Else
						Kill(szLineFileTMP)
					End If
					
				End If
			End If
			
			szFileName = Dir
			
		Loop 
		
	End Sub
	
	''' <summary>
	''' Takes a FAC file name and builds its USR path by overwriting the last three characters, so
	''' "Steel.FAC" becomes "Steel.USR". Stores the name and both full paths in the shared fields.
	''' Only when nothing exists at the USR path does it call CopiaFileFacInUsr with the FAC and USR
	''' paths, then ScriviRecordFileUSR_WaterJet("Info", "Versione", "User"). An existing USR file
	''' is left untouched.
	''' </summary>
	Public Sub CopiaFileFacInUsr_WaterJet(ByRef sFileName As String)
		Dim oFileSystemObject As Object
		Dim szPath, szFileName, szCopiaFileUSR As String
		Dim bExist As Object
		
		' FileSystemObject is created late-bound through COM just for FileExists, and the
		' reference is dropped at the end.
		oFileSystemObject = CreateObject("Scripting.FileSystemObject")
		
		szPath = My.Application.Info.DirectoryPath & "\DbWaterJet\"
		
		szFileName = szPath & "*.FAC"
		szFileTabelle_WaterJet = sFileName
		
		szCopiaFileUSR = szPath & sFileName
		szPathFileFAC_WaterJet = szCopiaFileUSR
		' Assigning to Mid replaces characters in place. Len - 2 is the first of the last three
		' characters, so "X.FAC" (length 5) has positions 3 to 5 replaced.
		Mid(szCopiaFileUSR, Len(szCopiaFileUSR) - 2, 3) = "USR"
		szPathFileUSR_WaterJet = szCopiaFileUSR
		
		bExist = oFileSystemObject.FileExists(szPathFileUSR_WaterJet)
		If bExist = False Then
			
			Call CopiaFileFacInUsr(szPath & sFileName, szCopiaFileUSR)
			Call ScriviRecordFileUSR_WaterJet("Info", "Versione", "User")
			
		End If
		
		oFileSystemObject = Nothing
		
	End Sub
	
	''' <summary>
	''' Runs only if BIT_IN_Chk returns 1 for level 3, then opens the dialog for the current
	''' cut-start mode; a mode matching no Case opens nothing. Afterwards txtTipoInizioTaglio is
	''' colored to show whether the user data still matches. In every case Dati(1) and Dati(2) are
	''' compared with the current mode and standard index. The piercing mode also compares Dati(3)
	''' to Dati(6) with the FAC values, and the time mode Dati(7) and Dati(8).
	''' </summary>
	Private Sub butParameter_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles butParameter.Click
		Dim nResp As Short
		
		nResp = BIT_IN_Chk(Password_Livello.Livello3)
		
		If nResp = 1 Then
			
			Select Case tTipoInizioTaglio.nIndexMode
				
				Case tTipoInizioTaglio.INIZIO_DALL_ASSE_Z
					
					frmWaterSelPressioneFissa.ShowDialog()
					
					With tTipoInizioTaglio
						' As an OLE color, &HFF is pure red. &H80000008 has the high bit set,
						' which OLE reads as system color index 8, the window-text color.
						If tArrayDati_WaterJet.USR.Dati(1) <> tTipoInizioTaglio.nIndexMode Or tArrayDati_WaterJet.USR.Dati(2) <> tTipoInizioTaglio.tStandard.nIndex Then
							'Rosso
							txtTipoInizioTaglio.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFs)
						Else
							'Nero
							txtTipoInizioTaglio.ForeColor = System.Drawing.ColorTranslator.FromOle(&H80000008)
						End If
					End With
					
				Case tTipoInizioTaglio.INIZIO_DA_FORATURA
					
					frmWaterSelForatura.ShowDialog()
					
					With tTipoInizioTaglio
						If tArrayDati_WaterJet.USR.Dati(1) <> tTipoInizioTaglio.nIndexMode Or tArrayDati_WaterJet.USR.Dati(2) <> tTipoInizioTaglio.tStandard.nIndex Or tArrayDati_WaterJet.USR.Dati(3) <> tArrayDati_WaterJet.FAC.Dati(3) Or tArrayDati_WaterJet.USR.Dati(4) <> tArrayDati_WaterJet.FAC.Dati(4) Or tArrayDati_WaterJet.USR.Dati(5) <> tArrayDati_WaterJet.FAC.Dati(5) Or tArrayDati_WaterJet.USR.Dati(6) <> tArrayDati_WaterJet.FAC.Dati(6) Then
							txtTipoInizioTaglio.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFs)
							txtTipoInizioTaglio.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFs)
						Else
							txtTipoInizioTaglio.ForeColor = System.Drawing.ColorTranslator.FromOle(&H80000008)
						End If
					End With
					
				Case tTipoInizioTaglio.INIZIO_AD_TEMPO
					
					frmWaterSelTempi.ShowDialog()
					
					With tTipoInizioTaglio
						If tArrayDati_WaterJet.USR.Dati(1) <> tTipoInizioTaglio.nIndexMode Or tArrayDati_WaterJet.USR.Dati(2) <> tTipoInizioTaglio.tStandard.nIndex Or tArrayDati_WaterJet.USR.Dati(7) <> tArrayDati_WaterJet.FAC.Dati(7) Or tArrayDati_WaterJet.USR.Dati(8) <> tArrayDati_WaterJet.FAC.Dati(8) Then
							txtTipoInizioTaglio.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFs)
						Else
							txtTipoInizioTaglio.ForeColor = System.Drawing.ColorTranslator.FromOle(&H80000008)
						End If
					End With
					
			End Select
			
		End If
		
		butWaterJet.Focus()
		
	End Sub
	
	
	''' <summary>
	''' On each activation the form is made topmost and moved back to the position saved at Load.
	''' The first status-bar item shows the version in Italian or English, and bApertoForm is
	''' cleared (Deactivate sets it again). The three selection boxes are refreshed by indexing each
	''' text array with its current index.
	''' </summary>
	Private Sub frmWaterJet1_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Activated
		
		If Me.Handle.ToInt32 <> 0 Then
			SetTopmostWindow(Me.Handle.ToInt32)
			Me.Location = nPointWaterjet
		End If
		If sLangExtension = "ITA" Then
			stbWaterJet.Items(0).Text = "Versione: " & szVersione
		Else
			stbWaterJet.Items(0).Text = "Version: " & szVersione
		End If
		
		bApertoForm = False
		
		With tTipoInizioTaglio
			txtTipoInizioTaglio.Text = .sTipoInizioTaglio(.nIndexMode)
		End With
		
		With tTipoAbrasivo
			txtAbrasivo.Text = .sTipoAbrasivoText(.nIndex)
		End With
		
		With tQualitaTaglio
			txtQualitaTaglio.Text = .sQualitaTaglioText(.nIndex)
		End With
		
		
	End Sub
	
	
	Private Sub frmWaterJet1_Deactivate(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Deactivate
		bApertoForm = True
	End Sub
	
	
	''' <summary>
	''' In emulator mode the form is centered on a 1024×768 area: an 800×600 form gets Left
	''' (1024-800)/2 = 112 and Top (768-600)/2 = 84. The resulting Location is saved in
	''' nPointWaterjet, which Activated restores.
	''' </summary>
	Private Sub frmWaterJet1_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		
		If IsEmulator Then
			Me.Left = ((1024 - Me.Size.Width) / 2)
			Me.Top = ((768 - Me.Size.Height) / 2)
		End If
		
		nPointWaterjet = Me.Location
		
		bApertoForm = False
		sMaterNameSelWiz = ""
		sSpessNameSelWiz = ""
		
	End Sub
	
	''' <summary>
	''' The startup order is fixed. Records are padded before missing USR files are created from FAC
	''' files, and the material list is built before the material file is resolved and the tables
	''' are read. bAggiornamentoInCorso stays True throughout, so txtMateriale_TextChanged skips its
	''' reload while the box is filled. bDatiCambiati is reset to False only after all loading.
	''' </summary>
	Public Sub InitAll_WaterJet()
		
		bCbReadOnly = True
		
		bPermettiAggiungiElimina = True
		
		' The plasma button is disabled when sConsoleAutomatica is empty.
		If sConsoleAutomatica = "" Then
			butPlasma.Enabled = False
		End If
		
		bAggiornamentoInCorso = True
		
		tWizardMsgBoxTesti_WaterJet.Initialize()
		tLangID_WaterJet.Initialize()
		LeggiFileTesti_WaterJet()
		
		ImportaFileFacUsr_Waterjet()
		
		CopiaFileFacInUsr_WaterJet()
		
		MemorizzaListaDbMateriali_WaterJet()
		
		tQualitaTaglio.nIndex = 1
		
		MemorizzaFileNameMaterialeDaFunzione_WaterJet()
		
		LeggiFileTabelle_WaterJet()
		
		VisualizzaArrayDatiUSR_WaterJet()
		
		EsportaProcessi_WaterJet()
		
		bDatiCambiati = False
		
		bAggiornamentoInCorso = False
		
	End Sub
	
	
	''' <summary>
	''' bUnloading lets the closing cascade run once; if this handler fires again while other forms
	''' close, the flag stops a second pass. The loop runs from the end down to index 1, so each
	''' removal leaves the forms not yet visited in place. Index 0, the first form opened, is not
	''' closed here.
	''' </summary>
	Private Sub frmWaterJet_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
		Dim nCnt As Short
		
		If bUnloading = False Then
			bUnloading = True
			For nCnt = System.Windows.Forms.Application.OpenForms.Count - 1 To 1 Step -1
				With System.Windows.Forms.Application.OpenForms(nCnt)
					.Close()
				End With
			Next nCnt
		End If
		
	End Sub
	
	''' <summary>
	''' Function keys call the same handlers as the buttons; F5, F7 and F9 do nothing. Dividing
	''' KeyData by &amp;H10000 turns the modifier bits into 1 for Shift, 2 for Ctrl and 4 for Alt.
	''' So only Alt+F4 alone (value 4) closes the form, and End then stops the application. With
	''' Shift or Ctrl also held the value is not 4, and nothing happens.
	''' </summary>
	Private Sub frmWaterJet_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Select Case KeyCode
			Case System.Windows.Forms.Keys.F1
				butFactory_Click(butFactory, New System.EventArgs())
			Case System.Windows.Forms.Keys.F2
				SalvaProcessoAttuale_WaterJet()
			Case System.Windows.Forms.Keys.F3
				butManageDB_Click(butManageDB, New System.EventArgs())
			Case System.Windows.Forms.Keys.F4
				If Shift = 4 Then
					Me.Close()
					End
				End If
				KeyCode = 0
			Case System.Windows.Forms.Keys.F5
			Case System.Windows.Forms.Keys.F6
				butPlasma_Click(butPlasma, New System.EventArgs())
			Case System.Windows.Forms.Keys.F7
			Case System.Windows.Forms.Keys.F8
				butWaterJet_Click(butWaterJet, New System.EventArgs())
			Case System.Windows.Forms.Keys.F9
			Case System.Windows.Forms.Keys.F10
				butInviaDati_Click(butInviaDati, New System.EventArgs())
		End Select
	End Sub
	
	
	''' <summary>
	''' Toggles the trace window. If neither debug nor trace is on, trace is switched on first.
	''' Showing the window makes it topmost; hiding it also hides a visible timing window and
	''' releases its topmost state.
	''' </summary>
	Private Sub Picture1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Picture1.Click
		If Not bDebug And Not bTrace Then
			bDebug = False
			bTrace = True
		End If
		If frmTrace1.Visible = False Then
			SetTopmostWindow(frmTrace1.Handle.ToInt32)
			frmTrace1.Visible = True
		Else
			frmTrace1.Visible = False
			If frmTiming1.Visible = True Then
				SetNoTopmostWindow(frmTiming1.Handle.ToInt32)
				frmTiming1.Visible = False
			End If
		End If
	End Sub
	
	
	''' <summary>
	''' The abrasive picker opens only if BIT_IN_Chk returns 1; focus returns to butWaterJet either
	''' way.
	''' </summary>
	Private Sub txtAbrasivo_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtAbrasivo.Click
		Dim nResp As Short
		
		nResp = BIT_IN_Chk(Password_Livello.Livello3)
		
		If nResp = 1 Then
			frmWaterSelAbrasivo.ShowDialog()
		End If
		
		butWaterJet.Focus()
		
	End Sub
	
	
	''' <summary>
	''' Enter (13) opens the picker. Any other key exits before the focus change, so the box keeps
	''' focus.
	''' </summary>
	Private Sub txtAbrasivo_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtAbrasivo.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		If KeyCode = 13 Then
			txtAbrasivo_Click(txtAbrasivo, New System.EventArgs())
		Else
			KeyCode = 0
			Exit Sub
		End If
		
		butWaterJet.Focus()
		
		
	End Sub
	
	
	''' <summary>
	''' An emptied box is set to "0" when it loses focus.
	''' </summary>
	Private Sub txtAbrasivo_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtAbrasivo.Leave
		If txtAbrasivo.Text = "" Then
			txtAbrasivo.Text = "0"
		End If
	End Sub
	
	
	''' <summary>
	''' Recolors through the shared helper on every text change, including changes made by code.
	''' </summary>
	Private Sub txtAbrasivo_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtAbrasivo.TextChanged
		CheckAndSetForeColor_WaterJet(txtAbrasivo, 11)
	End Sub
	
	Private Sub txtAccelerazioneAssi_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtAccelerazioneAssi.Click
		
		Dim nResp As Short
		
		nResp = BIT_IN_Chk(Password_Livello.Livello3)
		
		If nResp = 1 Then
			' Both shared fields are set before ShowDialog, so they hold 2 and this label's text
			' for the whole modal call.
			nDataEntryValue = 2
			sDataEntryText = labAccelerazioneAssi.Text
			frmWaterSelValori.ShowDialog()
		End If
		
		butWaterJet.Focus()
		
	End Sub
	
	
	Private Sub txtAccelerazioneAssi_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtAccelerazioneAssi.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		
		If KeyCode = 13 Then
			txtAccelerazioneAssi_Click(txtAccelerazioneAssi, New System.EventArgs())
		Else
			KeyCode = 0
		End If
		
	End Sub
	
	
	Private Sub txtAnticipoOff_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtAnticipoOff.Enter
	End Sub
	
	''' <summary>
	''' When editing is not permitted, SuppressKeyPress cancels the key so no KeyPress or character
	''' reaches the box. Otherwise the key passes through unchanged.
	''' </summary>
	Private Sub txtAnticipoOff_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtAnticipoOff.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		If bPermettiModificaDati = False Then
			KeyCode = 0
			eventArgs.SuppressKeyPress = True
			Exit Sub
		Else
		End If
	End Sub
	
	''' <summary>
	''' The keystroke goes to TxtFieldCharManage_WaterJet along with the box. If KeyAscii comes back
	''' as 0, the key is marked handled and nothing is inserted; otherwise the resulting character
	''' replaces the typed one.
	''' </summary>
	Private Sub txtAnticipoOff_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtAnticipoOff.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		TxtFieldCharManage_WaterJet(KeyAscii, txtAnticipoOff)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	
	Private Sub txtAnticipoOff_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtAnticipoOff.Leave
		If txtAnticipoOff.Text = "" Then
			txtAnticipoOff.Text = "0"
		End If
	End Sub
	
	
	Private Sub txtAnticipoRallentamento_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtAnticipoRallentamento.Enter
	End Sub
	
	''' <summary>
	''' Same editing lock as txtAnticipoOff_KeyDown.
	''' </summary>
	Private Sub txtAnticipoRallentamento_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtAnticipoRallentamento.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		If bPermettiModificaDati = False Then
			KeyCode = 0
			eventArgs.SuppressKeyPress = True
			Exit Sub
		Else
		End If
	End Sub
	
	''' <summary>
	''' Same character filtering as txtAnticipoOff_KeyPress.
	''' </summary>
	Private Sub txtAnticipoRallentamento_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtAnticipoRallentamento.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		TxtFieldCharManage_WaterJet(KeyAscii, txtAnticipoRallentamento)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	
	Private Sub txtAnticipoRallentamento_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtAnticipoRallentamento.Leave
		If txtAnticipoRallentamento.Text = "" Then
			txtAnticipoRallentamento.Text = "0"
		End If
	End Sub
	
	
	Private Sub txtAnticipoRallentamento_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtAnticipoRallentamento.TextChanged
		CheckAndSetForeColor_WaterJet(txtAnticipoRallentamento, 30)
	End Sub
	
	
	''' <summary>
	''' Same editing lock; txtKerf has no KeyPress filter here.
	''' </summary>
	Private Sub txtKerf_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtKerf.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		If bPermettiModificaDati = False Then
			KeyCode = 0
			eventArgs.SuppressKeyPress = True
			Exit Sub
		Else
		End If
		
		
	End Sub
	
	
	Private Sub txtMateriale_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtMateriale.Click
		Dim nResp As Short
		
		nResp = BIT_IN_Chk(Password_Livello.Livello3)
		
		If nResp = 1 Then
			frmSelezionaMateriale.ShowDialog()
		End If
		
		butWaterJet.Focus()
		
	End Sub
	
	
	''' <summary>
	''' Unlike the abrasive box, focus moves to butWaterJet after every key, not only after Enter.
	''' </summary>
	Private Sub txtMateriale_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtMateriale.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		
		If KeyCode = 13 Then
			txtMateriale_Click(txtMateriale, New System.EventArgs())
		Else
			KeyCode = 0
		End If
		
		butWaterJet.Focus()
		
	End Sub
	
	
	''' <summary>
	''' Every typed character is discarded, so the material can be changed only through the picker.
	''' </summary>
	Private Sub txtMateriale_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtMateriale.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		KeyAscii = 0
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	
	''' <summary>
	''' Finds the first material whose name equals the box text and stores its index and USR path.
	''' The FAC path is made by swapping the last three characters, so "Steel.USR" becomes
	''' "Steel.FAC". With no match, the index and paths keep their previous values.
	''' </summary>
	Private Sub txtMateriale_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtMateriale.TextChanged
		
		Dim nCount As Short
		
		With tListaMateriali_WaterJet
			
			For nCount = 0 To UBound(.sMaterialName)
				
				If txtMateriale.Text = .sMaterialName(nCount) Then
					
					.nIndexMat = nCount
					
					szPathFileUSR_WaterJet = .sMaterialFile(.nIndexMat)
					szPathFileFAC_WaterJet = szPathFileUSR_WaterJet
					Mid(szPathFileFAC_WaterJet, Len(szPathFileFAC_WaterJet) - 2, 3) = "FAC"
					
					Exit For
				End If
				
			Next nCount
			
		End With
		
		' While InitAll_WaterJet runs, only the index and paths are set. At other times the
		' thickness list, the tables and the displayed USR data are reloaded for the new material.
		If bAggiornamentoInCorso = False Then
			
			MemorizzaListaSpessoriPerMateriale_WaterJet()
			
			LeggiFileTabelle_WaterJet()
			
			VisualizzaArrayDatiUSR_WaterJet()
			
		End If
		
	End Sub
	
	Private Sub txtPressioneDiTaglio_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtPressioneDiTaglio.Enter
	End Sub
	
	''' <summary>
	''' Same editing lock as the other numeric boxes.
	''' </summary>
	Private Sub txtPressioneDiTaglio_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtPressioneDiTaglio.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		If bPermettiModificaDati = False Then
			KeyCode = 0
			eventArgs.SuppressKeyPress = True
			Exit Sub
		Else
		End If
	End Sub
	
	''' <summary>
	''' Same filtering through TxtFieldCharManage_WaterJet as the other numeric boxes.
	''' </summary>
	Private Sub txtPressioneDiTaglio_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtPressioneDiTaglio.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		TxtFieldCharManage_WaterJet(KeyAscii, txtPressioneDiTaglio)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	
	Private Sub txtPressioneDiTaglio_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtPressioneDiTaglio.TextChanged
		CheckAndSetForeColor_WaterJet(txtPressioneDiTaglio, 9)
	End Sub
	
	
End Class

' Loads the localized captions of the Cylevan diagnostic form from the message file at
' szMsgFilePathDorbeFen through GetPrivateProfileStringW. Every read follows the same steps:
' refill the 256-character buffer, read one key, then Trim the result and drop its last character
' before assigning it. The tab caption comes from the InComune section and gets each page's
' 1-based number appended. Every other caption comes from the Cylevan section. The paired labels
' and frames are control arrays whose elements 1 and 2 both receive the same text.
Imports VB = Microsoft.VisualBasic
Partial Friend Class frmCylevanDiag
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Fills the tab, group, label and button captions from the message file at
	''' szMsgFilePathDorbeFen. When a key is missing, the API returns the default, which here is the
	''' key name itself, so an untranslated control shows its key rather than staying blank.
	''' </summary>
	Sub LeggiFileTestiDiag_Cylevan()
		
		' Short counter used both as the loop index and as the 1-based number shown on each tab.
		Dim Index As Short
		Dim sApp As String
		Dim sKey As String
		Dim sNomeFunzione As String
		Dim sDef As String
		Dim wRitorno As Integer
		
		'****Diagnostica Cylevan****
		
		sApp = "InComune"
		sNomeFunzione = "tabStripText"
		sKey = "tabStripText"
		
		' The buffer is reset to 256 spaces before every read because the API overwrites only as
		' many characters as it returns plus a terminator; without the reset, part of a longer
		' caption left in sDef would trail after a shorter new one.
		sDef = Space(256)
		' The 256 passed as the size matches the buffer length, so a longer value in the file
		' comes back truncated to fit.
		wRitorno = GetPrivateProfileStringW(sApp, sKey, sNomeFunzione, sDef, 256, szMsgFilePathDorbeFen)
		
		' The loop bound follows the actual number of tab pages, so a page added to
		' tabStripTestCylevan is numbered without further changes.
		For Index = 1 To tabStripTestCylevan.TabPages.Count
			' Each page gets the same trimmed text followed by a space and its 1-based position,
			' so with two pages the captions end in " 1" and " 2"; TabPages is 0-based, hence
			' Index - 1.
			tabStripTestCylevan.TabPages(Index - 1).Text = VB.Left(Trim(sDef), Len(Trim(sDef)) - 1) & " " & Index
			tabStripTestCylevan.Appearance = TabAppearance.Normal
		Next Index
		
		sNomeFunzione = "...."
		
		' From here on every key is read from the Cylevan section; only the tab caption above comes
		' from InComune.
		sApp = "Cylevan"
		sNomeFunzione = "labProcessoAttivo"
		sKey = "labProcessoAttivo"
		
		sDef = Space(256)
		wRitorno = GetPrivateProfileStringW(sApp, sKey, sNomeFunzione, sDef, 256, szMsgFilePathDorbeFen)
		' Trim strips the space padding around the returned text, and Left with Len − 1 then keeps
		' all but the last remaining character; for example, a trimmed length of 12 keeps the
		' first 11 characters.
		labProcessoAttivo.Text = VB.Left(Trim(sDef), Len(Trim(sDef)) - 1)
		
		sNomeFunzione = "frmStatus"
		sKey = "frmStatus"
		
		sDef = Space(256)
		wRitorno = GetPrivateProfileStringW(sApp, sKey, sNomeFunzione, sDef, 256, szMsgFilePathDorbeFen)
		' Only indices 1 and 2 of the control array are written, and both elements get the
		' identical caption.
		For Index = 1 To 2
			frmStatus(Index).Text = VB.Left(Trim(sDef), Len(Trim(sDef)) - 1)
		Next Index
		
		sNomeFunzione = "frmPressioniInput"
		sKey = "frmPressioniInput"
		
		sDef = Space(256)
		wRitorno = GetPrivateProfileStringW(sApp, sKey, sNomeFunzione, sDef, 256, szMsgFilePathDorbeFen)
		For Index = 1 To 2
			frmPressioniInput(Index).Text = VB.Left(Trim(sDef), Len(Trim(sDef)) - 1)
		Next Index
		
		sNomeFunzione = "frmVersione"
		sKey = "frmVersione"
		
		sDef = Space(256)
		wRitorno = GetPrivateProfileStringW(sApp, sKey, sNomeFunzione, sDef, 256, szMsgFilePathDorbeFen)
		For Index = 1 To 2
			frmVersione(Index).Text = VB.Left(Trim(sDef), Len(Trim(sDef)) - 1)
		Next Index
		
		sNomeFunzione = "labPID"
		sKey = "labPID"
		
		sDef = Space(256)
		wRitorno = GetPrivateProfileStringW(sApp, sKey, sNomeFunzione, sDef, 256, szMsgFilePathDorbeFen)
		For Index = 1 To 2
			labPID(Index).Text = VB.Left(Trim(sDef), Len(Trim(sDef)) - 1)
		Next Index
		
		sNomeFunzione = "labTS"
		sKey = "labTS"
		
		sDef = Space(256)
		wRitorno = GetPrivateProfileStringW(sApp, sKey, sNomeFunzione, sDef, 256, szMsgFilePathDorbeFen)
		For Index = 1 To 2
			labTS(Index).Text = VB.Left(Trim(sDef), Len(Trim(sDef)) - 1)
		Next Index
		
		sNomeFunzione = "labCS"
		sKey = "labCS"
		
		sDef = Space(256)
		wRitorno = GetPrivateProfileStringW(sApp, sKey, sNomeFunzione, sDef, 256, szMsgFilePathDorbeFen)
		For Index = 1 To 2
			labCS(Index).Text = VB.Left(Trim(sDef), Len(Trim(sDef)) - 1)
		Next Index
		
		sNomeFunzione = "labER"
		sKey = "labER"
		
		sDef = Space(256)
		wRitorno = GetPrivateProfileStringW(sApp, sKey, sNomeFunzione, sDef, 256, szMsgFilePathDorbeFen)
		For Index = 1 To 2
			labER(Index).Text = VB.Left(Trim(sDef), Len(Trim(sDef)) - 1)
		Next Index
		
		sNomeFunzione = "labPlasmaPreflow"
		sKey = "labPlasmaPreflow"
		
		sDef = Space(256)
		wRitorno = GetPrivateProfileStringW(sApp, sKey, sNomeFunzione, sDef, 256, szMsgFilePathDorbeFen)
		For Index = 1 To 2
			labPlasmaPreflow(Index).Text = VB.Left(Trim(sDef), Len(Trim(sDef)) - 1)
		Next Index
		
		sNomeFunzione = "labPlasmaCutflow"
		sKey = "labPlasmaCutflow"
		
		sDef = Space(256)
		wRitorno = GetPrivateProfileStringW(sApp, sKey, sNomeFunzione, sDef, 256, szMsgFilePathDorbeFen)
		For Index = 1 To 2
			labPlasmaCutflow(Index).Text = VB.Left(Trim(sDef), Len(Trim(sDef)) - 1)
		Next Index
		
		sNomeFunzione = "labSecondaryPreflow"
		sKey = "labSecondaryPreflow"
		
		sDef = Space(256)
		wRitorno = GetPrivateProfileStringW(sApp, sKey, sNomeFunzione, sDef, 256, szMsgFilePathDorbeFen)
		For Index = 1 To 2
			labSecondaryPreflow(Index).Text = VB.Left(Trim(sDef), Len(Trim(sDef)) - 1)
		Next Index
		
		sNomeFunzione = "labSecondaryCutflow"
		sKey = "labSecondaryCutflow"
		
		sDef = Space(256)
		wRitorno = GetPrivateProfileStringW(sApp, sKey, sNomeFunzione, sDef, 256, szMsgFilePathDorbeFen)
		For Index = 1 To 2
			labSecondaryCutflow(Index).Text = VB.Left(Trim(sDef), Len(Trim(sDef)) - 1)
		Next Index
		
		sNomeFunzione = "labLunghezzaCavoGAS"
		sKey = "labLunghezzaCavoGAS"
		
		sDef = Space(256)
		wRitorno = GetPrivateProfileStringW(sApp, sKey, sNomeFunzione, sDef, 256, szMsgFilePathDorbeFen)
		For Index = 1 To 2
			labLunghezzaCavoGAS(Index).Text = VB.Left(Trim(sDef), Len(Trim(sDef)) - 1)
		Next Index
		
		sNomeFunzione = "labCoolantTemperature"
		sKey = "labCoolantTemperature"
		
		sDef = Space(256)
		wRitorno = GetPrivateProfileStringW(sApp, sKey, sNomeFunzione, sDef, 256, szMsgFilePathDorbeFen)
		For Index = 1 To 2
			labCoolantTemperature(Index).Text = VB.Left(Trim(sDef), Len(Trim(sDef)) - 1)
		Next Index
		
		sNomeFunzione = "labCoolantFlow"
		sKey = "labCoolantFlow"
		
		sDef = Space(256)
		wRitorno = GetPrivateProfileStringW(sApp, sKey, sNomeFunzione, sDef, 256, szMsgFilePathDorbeFen)
		For Index = 1 To 2
			labCoolantFlow(Index).Text = VB.Left(Trim(sDef), Len(Trim(sDef)) - 1)
		Next Index
		
		sNomeFunzione = "labModelloGeneratore"
		sKey = "labModelloGeneratore"
		
		sDef = Space(256)
		wRitorno = GetPrivateProfileStringW(sApp, sKey, sNomeFunzione, sDef, 256, szMsgFilePathDorbeFen)
		For Index = 1 To 2
			labModelloGeneratore(Index).Text = VB.Left(Trim(sDef), Len(Trim(sDef)) - 1)
		Next Index
		
		sNomeFunzione = "labVersioneFirmware"
		sKey = "labVersioneFirmware"
		
		sDef = Space(256)
		wRitorno = GetPrivateProfileStringW(sApp, sKey, sNomeFunzione, sDef, 256, szMsgFilePathDorbeFen)
		For Index = 1 To 2
			labVersioneFirmware(Index).Text = VB.Left(Trim(sDef), Len(Trim(sDef)) - 1)
		Next Index
		
		sNomeFunzione = "labModelloTorcia"
		sKey = "labModelloTorcia"
		
		sDef = Space(256)
		wRitorno = GetPrivateProfileStringW(sApp, sKey, sNomeFunzione, sDef, 256, szMsgFilePathDorbeFen)
		For Index = 1 To 2
			labModelloTorcia(Index).Text = VB.Left(Trim(sDef), Len(Trim(sDef)) - 1)
		Next Index
		
		sNomeFunzione = "labModelloConsole"
		sKey = "labModelloConsole"
		
		sDef = Space(256)
		wRitorno = GetPrivateProfileStringW(sApp, sKey, sNomeFunzione, sDef, 256, szMsgFilePathDorbeFen)
		For Index = 1 To 2
			labModelloConsole(Index).Text = VB.Left(Trim(sDef), Len(Trim(sDef)) - 1)
		Next Index
		
		sNomeFunzione = "labMatricola"
		sKey = "labMatricola"
		
		sDef = Space(256)
		wRitorno = GetPrivateProfileStringW(sApp, sKey, sNomeFunzione, sDef, 256, szMsgFilePathDorbeFen)
		For Index = 1 To 2
			labMatricola(Index).Text = VB.Left(Trim(sDef), Len(Trim(sDef)) - 1)
		Next Index
		
		' For the three buttons the default passed to the API is a function-key label rather than
		' the key name, so a missing butConsumabili entry yields text built from "F1" instead of
		' from the key.
		sNomeFunzione = "F1"
		sKey = "butConsumabili"
		
		sDef = Space(256)
		wRitorno = GetPrivateProfileStringW(sApp, sKey, sNomeFunzione, sDef, 256, szMsgFilePathDorbeFen)
		' Each button is a single control, so its caption is a plain assignment rather than a
		' loop.
		butConsumabili.Text = VB.Left(Trim(sDef), Len(Trim(sDef)) - 1)
		
		sNomeFunzione = "F5"
		sKey = "butFaultInfo"
		
		sDef = Space(256)
		wRitorno = GetPrivateProfileStringW(sApp, sKey, sNomeFunzione, sDef, 256, szMsgFilePathDorbeFen)
		butFaultInfo.Text = VB.Left(Trim(sDef), Len(Trim(sDef)) - 1)
		
		sNomeFunzione = "F10"
		sKey = "butChiudi"
		
		sDef = Space(256)
		wRitorno = GetPrivateProfileStringW(sApp, sKey, sNomeFunzione, sDef, 256, szMsgFilePathDorbeFen)
		butChiudi.Text = VB.Left(Trim(sDef), Len(Trim(sDef)) - 1)
		
	End Sub
End Class

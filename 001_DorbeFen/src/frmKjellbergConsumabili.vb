' Shows the consumable parts of the plasma generator selected on the frmPlasmaKjellberg1 tab
' strip. On load, the caption, the labels and the close button get their texts from the Kjellberg
' section of the message file at szMsgFilePathDorbeFen. Each time the form is activated, it is
' made topmost. It then finds the selected generator's H function and fills the text boxes from
' the process record that has the same cut ID.
Option Compare Text
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Friend Class frmKjellbergConsumabili
	Inherits System.Windows.Forms.Form
	
	Public Sub LeggiFileTestiConsumabili_Kjellberg()
		
		
		' ###############################################################################
		' BLOCCO LETTURA LINGUA 
		' ###############################################################################
		
		Dim sTmp As String
		Dim nCharRead As Integer
		Dim KeyName As String
		Dim EntryName As String
		Dim sDefault As String
		
		' "...." is shown when an entry is missing. Every entry reads into a 256-space buffer,
		' then keeps the trimmed text minus its last character, so a trimmed buffer of 6
		' characters yields 5. An empty trimmed buffer would make the length -1, and Left throws
		' on that.
		sDefault = "...."
		
		KeyName = "Kjellberg"
		EntryName = "frmKjellbergConsumabili"
		
		
		' Form
		sTmp = Space(256)
		nCharRead = GetPrivateProfileStringW(KeyName, EntryName, sDefault, sTmp, 256, szMsgFilePathDorbeFen)
		Me.Text = Microsoft.VisualBasic.Left(Trim(sTmp), Len(Trim(sTmp)) - 1)
		
		
		' Label
		EntryName = "labCoolingTube"
		sTmp = Space(256)
		nCharRead = GetPrivateProfileStringW(KeyName, EntryName, sDefault, sTmp, 256, szMsgFilePathDorbeFen)
		Me.labCoolingTube.Text = Microsoft.VisualBasic.Left(Trim(sTmp), Len(Trim(sTmp)) - 1)
		
		EntryName = "labCathode"
		sTmp = Space(256)
		nCharRead = GetPrivateProfileStringW(KeyName, EntryName, sDefault, sTmp, 256, szMsgFilePathDorbeFen)
		Me.labCathode.Text = Microsoft.VisualBasic.Left(Trim(sTmp), Len(Trim(sTmp)) - 1)
		
		EntryName = "labGasGuide"
		sTmp = Space(256)
		nCharRead = GetPrivateProfileStringW(KeyName, EntryName, sDefault, sTmp, 256, szMsgFilePathDorbeFen)
		Me.labGasGuide.Text = Microsoft.VisualBasic.Left(Trim(sTmp), Len(Trim(sTmp)) - 1)
		
		EntryName = "labNozzle"
		sTmp = Space(256)
		nCharRead = GetPrivateProfileStringW(KeyName, EntryName, sDefault, sTmp, 256, szMsgFilePathDorbeFen)
		Me.labNozzle.Text = Microsoft.VisualBasic.Left(Trim(sTmp), Len(Trim(sTmp)) - 1)
		
		EntryName = "labNozzleCap"
		sTmp = Space(256)
		nCharRead = GetPrivateProfileStringW(KeyName, EntryName, sDefault, sTmp, 256, szMsgFilePathDorbeFen)
		Me.labNozzleCap.Text = Microsoft.VisualBasic.Left(Trim(sTmp), Len(Trim(sTmp)) - 1)
		
		EntryName = "labSwirlGasCap"
		sTmp = Space(256)
		nCharRead = GetPrivateProfileStringW(KeyName, EntryName, sDefault, sTmp, 256, szMsgFilePathDorbeFen)
		Me.labSwirlGasCap.Text = Microsoft.VisualBasic.Left(Trim(sTmp), Len(Trim(sTmp)) - 1)
		
		EntryName = "labProtectionCap"
		sTmp = Space(256)
		nCharRead = GetPrivateProfileStringW(KeyName, EntryName, sDefault, sTmp, 256, szMsgFilePathDorbeFen)
		Me.labProtectionCap.Text = Microsoft.VisualBasic.Left(Trim(sTmp), Len(Trim(sTmp)) - 1)
		
		' BOTTONE CHIUDI
		sDefault = "F10"
		EntryName = "butChiudi"
		sTmp = Space(256)
		nCharRead = GetPrivateProfileStringW(KeyName, EntryName, sDefault, sTmp, 256, szMsgFilePathDorbeFen)
		Me.butChiudi.Text = Microsoft.VisualBasic.Left(Trim(sTmp), Len(Trim(sTmp)) - 1)
		
		
	End Sub
	
	
	
	Private Sub ShowRicambi_Kjellberg(ByRef sFunzioneH As String)
		
		Dim Dati_Processo As KjellbergGestioneTabelle.DATI_PROCESSI_ID_K
		
		
		Dim nItem As Short
		' cerco la funzione H nell'array di processi ArrayProcessi ...
		' prelevo la funzione H attiva
		
		For nItem = 0 To UBound(ArrayProcessi_Kjellberg)
			' Characters 2 to 6 of each process string hold the H function. The last matching
			' entry wins, and with no match txtProcessoAttivo keeps whatever text it had before.
			If sFunzioneH = Mid(ArrayProcessi_Kjellberg(nItem), 2, 5) Then
				' cerco il processo attivo
				
				txtProcessoAttivo.Text = ArrayProcessi_Kjellberg(nItem)
				
			End If
		Next 
		
		Dim pl As Short
		' Cerco l'indice attivo per ottenere i dati da leggere
		
		' Preparare le variabili di ritorno ai valori di default
		
		Call Dati_Processo.Initialize()
		
		' If no process has sProcCutID equal to sFunzioneH, Dati_Processo keeps its Initialize
		' values, and those fill the text boxes.
		With tDbKjellbergFULL.USR
			' ciclo cerca processo
			For pl = 0 To UBound(.sProcessi)
				If .sProcessi(pl).sHeader.sProcCutID = sFunzioneH Then
					' trovato
					Dati_Processo = .sProcessi(pl)
					' Stops at the first match, so a duplicated cut ID always shows the earliest
					' record.
					Exit For
				End If
			Next 
		End With
		
		
		' ora faccio la richiesta dei dati al database
		
		txtCooligTube.Text = Dati_Processo.sHeader.sCoolingTube
		txtCathode.Text = Dati_Processo.sHeader.sCathode
		txtGasGuide.Text = Dati_Processo.sHeader.sGasGuide
		txtNozzle.Text = Dati_Processo.sHeader.sNozzle
		txtNozzleCap.Text = Dati_Processo.sHeader.sNozzleCap
		txtSwirlGasCap.Text = Dati_Processo.sHeader.sSwirlGasCap
		txtProtectionCap.Text = Dati_Processo.sHeader.sProtectionCap
		
	End Sub
	
	''' <summary>
	''' Runs on every activation, not once, so the parts are refreshed whenever the user switches
	''' the tab on the plasma form and comes back.
	''' </summary>
	Private Sub frmKjellbergConsumabili_Activated(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles MyBase.Activated
		
		Dim nTorcia As Short
		Dim sFunzioneH As String
		
		' metto il form in TOPMOST senza toglierlo dal FOCUS (per restare visibile)
		If Me.Handle.ToInt32 <> 0 Then
			Call SetTopmostWindow(Me.Handle.ToInt32)
		End If
		
		' SelectedIndex is zero-based and nTorcia is one-based. For example, the second tab gives
		' 1 + 1 = 2, and index 2 - 1 = 1 in tArrayGeneratori_Kjellberg.
		nTorcia = frmPlasmaKjellberg1.tabStripKjellberg.SelectedIndex + 1
		' Identifico la funzione H
		sFunzioneH = tArrayGeneratori_Kjellberg(nTorcia - 1).sFunzioneH
		Call ShowRicambi_Kjellberg(sFunzioneH)
		
	End Sub
	
	Private Sub frmKjellbergConsumabili_Load(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles MyBase.Load
		' Load fires once before the first Activated, so the texts are set before the data is
		' shown.
		Call LeggiFileTestiConsumabili_Kjellberg()
	End Sub
	
	''' <summary>
	''' Closing the form ends its display. The next opening reloads the texts and the data.
	''' </summary>
	Private Sub butChiudi_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles butChiudi.Click
		
		' Chiudo
		Me.Close()
		
	End Sub
End Class

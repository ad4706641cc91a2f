' Edits per-thickness process data kept in a USR profile file, which is created from the FAC file
' when it is missing. InitAll_OssiTaglio loads captions, prepares the file paths and loads the
' tables while bAggiornamentoInCorso is True, so change handlers raised during loading return
' early. The current thickness is shown in txtProcesso. Choosing one through a dialog, the combo,
' an add or a delete writes the config Spessore key and reloads the tables for it. Deleting edits
' the USR file, the shared ArrayOssiTaglio and the combo, and is disabled for thicknesses that
' have a FAC record. Option Compare Text makes every string comparison in this form
' case-insensitive.
Option Compare Text
Option Strict Off
Option Explicit On
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6
Partial Friend Class frmOssiTaglio
	Inherits System.Windows.Forms.Form
	''' <summary>
	''' Handles every mouse press on the form background. It releases mouse capture and then sends
	''' message &amp;HA1 with 2 to this form's own window handle, in that order.
	''' </summary>
	Private Sub frmOssiTaglio_MouseDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
		Dim Button As Short = eventArgs.Button \ &H100000
		Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
		Dim X As Single = eventArgs.X
		Dim Y As Single = eventArgs.Y
		
		Call ReleaseCapture()
		Call SendMessage(Me.Handle.ToInt32, &HA1, 2, 0)
	End Sub
	''' <summary>
	''' Replaces the user data with the FAC data only when VerificaEsistenzaRecordFAC_OssiTaglio
	''' finds a 'Dati Spessori' record for the current text. The save at the end runs in either
	''' case, so with no FAC record the button just stores the current values. The form KeyDown
	''' handler calls this method for key &amp;H70.
	''' </summary>
	Private Sub butFactory_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles butFactory.Click
		
		Dim Result As Boolean
		Dim szDatiFac As String
		Dim szSession As String
		Dim i As Short
		
		szSession = "Dati Spessori"
		szDatiFac = txtProcesso.Text
		
		' The key passed here is the whole txtProcesso text, while the delete handler builds its
		' key from 'Spessore_' plus a value parsed out of that text.
		Result = VerificaEsistenzaRecordFAC_OssiTaglio(szSession, szDatiFac)
		If Result = True Then
			
			With ArrayDatiOssiTaglio
				
				'SOSTITUISCE DATI UTENTE CON DATI FACTORY
				For i = 0 To UBound(.FAC.Dati)
					' Copies over the bounds of FAC.Dati, so USR.Dati must have at least that many
					' elements; any USR elements past that bound keep their old values.
					.USR.Dati(i) = .FAC.Dati(i)
				Next 
			End With 
			
			' The screen is refreshed with the copied values before the save below runs.
			VisualizzaArrayDatiUSR_OssiTaglio()
		End If
		
		SalvaProcessoAttuale_OssiTaglio()
		
	End Sub
	''' <summary>
	''' Saves with no confirmation; the form KeyDown handler calls SalvaProcessoAttuale_OssiTaglio
	''' directly for key &amp;H71.
	''' </summary>
	Private Sub butSalva_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles butSalva.Click
		SalvaProcessoAttuale_OssiTaglio()
	End Sub
	''' <summary>
	''' Adds a thickness chosen in the modal frmSelezionaItem dialog, with cbAttiva set to
	''' cbSpessore before the dialog opens. An empty szElementoSelezionato after the dialog means
	''' nothing is added. Otherwise the combo gains the entry, the process list is rebuilt and
	''' txtProcesso shows its last entry.
	''' </summary>
	Private Sub butAggiungiElemento_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles butAggiungiElemento.Click
		
		
		cbAttiva = cbSpessore 'spessore attivo
		
		frmSelezionaItem.ShowDialog()
		
		If szElementoSelezionato <> "" Then
			
			AggiungiElementoAllaComboBoxAttiva_OssiTaglio(szElementoSelezionato, cbSpessore)
			
			MemorizzaListaProcessi_OssiTaglio()
			
			' Setting Text raises txtProcesso_TextChanged, which writes the config Spessore key
			' and reloads the tables when bAggiornamentoInCorso is False. Taking the last list
			' entry assumes MemorizzaListaProcessi_OssiTaglio places the new thickness at the end.
			txtProcesso.Text = ListaProcessi_OssiTaglio(UBound(ListaProcessi_OssiTaglio))
			
			
		End If
		
		' When focus moves back to the combo, cbSpessore_Enter runs again and recomputes whether
		' delete is enabled.
		If cbSpessore.Enabled = True And cbSpessore.Visible = True Then
			cbSpessore.Focus()
		End If
		
	End Sub
	
	''' <summary>
	''' Deletes the thickness shown in txtProcesso after an OK/Cancel confirmation. It removes its
	''' 'Dati Spessori' record from the USR file, then its entry in the USR 'Spessore' Item list
	''' unless the FAC file lists it or it is in use. It then drops the value from
	''' ArrayOssiTaglio.ArraySpessori and removes the selected combo entry before reloading. The
	''' form KeyDown handler calls this for key &amp;H73 while the button is visible.
	''' </summary>
	Private Sub butEliminaElemento_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles butEliminaElemento.Click
		
		Dim Ret As Integer
		Dim szComboValore0 As String
		Dim szSession As String
		
		Dim szDatiFac As String
		Dim Result As Boolean
		Dim szKeyName As String
		Dim szDatiUsr As String
		Dim szComboValore As String
		Dim szComboValoreNew As String
		Dim i As Short
		Dim StringaMsg As String
		Dim retStr As String
		Dim temp As String
		
		Dim ComboValore As String
		Dim NumeroItem As Short
		Dim ItemComboVecchia As Object
		Dim ItemComboNew As String
		Dim NumItemCombo As Short
		Dim Indice As Short
		
		'MESSAGGIO DI CONFERMA per eliminazione
		StringaMsg = MsgEliminaSpessore
		' The prompt joins MsgEliminaSpessore with the current text, under the caption
		' MsgAttenzione; both strings are loaded by LeggiFileTesti_OssiTaglio, so
		' InitAll_OssiTaglio must have run first.
		Ret = MsgBox(StringaMsg & vbNewLine & txtProcesso.Text, MsgBoxStyle.OkCancel Or MsgBoxStyle.Question, MsgAttenzione)
		If (Ret = MsgBoxResult.Cancel) Then Exit Sub
		
		'ELIMINAZIONE RECORD DA FILE USR--------------------------------------------------
		' RECUPERO IL VALORE CORRENTE DEL COMBO attivo
		
		szComboValore0 = txtProcesso.Text
		
		szSession = "Dati Spessori"
		
		'leva spessore
		i = InStr(szComboValore0, "-")
		' Keeps what follows the first '-' and trims it, then the next line drops the last two
		' characters. For 'Spessore-10mm': InStr gives 9, Mid from 10 gives '10mm', and the cut
		' leaves '10'. With no '-', InStr returns 0 and the whole text is used.
		szComboValore = Trim(Mid(szComboValore0, i + 1))
		'leva mm 
		szComboValore = Mid(szComboValore, 1, Len(szComboValore) - 2)

        ' The USR record key has the form 'Spessore_' plus the MettiPunto form of the parsed
        ' value; cbSpessore_SelectedValueChanged and txtProcesso_Click check the FAC file with the
        ' same key shape.
        szDatiUsr = "Spessore_" & MettiPunto(szComboValore)
        
        'CHIAMATA DELLA FUNZIONE PER L'ELIMINAZIONE DAL FILEUSR.
        RimuoviRecordDatiFileUSR_OssiTaglio(szSession, szDatiUsr)
        
        
        
        'ELIMINAZIONE RECORD DA FILE USR--------------------------------------------
        
        
        Result = VerificaEsistenzaValoreFAC_OssiTaglio("Spessore", szComboValore)
        ' A thickness found in the FAC 'Spessore' list, or reported in use, keeps its Item-list
        ' entry, and only the data record removed above is gone. And evaluates both calls every
        ' time.
        If Result = False And VerificaSeValoreInUso_OssiTaglio(szComboValore) = False Then
            'ELIM SPESSORE DA FILE USR
            szDatiFac = ""
            ' Fixed-buffer read: Space(256) receives the stored value followed by its terminating
            ' null, and the spaces after that stay in place.
            szKeyName = Space(256)
            szDatiUsr = "Item"
            'legge spessore
            Ret = GetPrivateProfileString("Spessore", szDatiUsr, szDatiFac, szKeyName, 256, szPathFileUSR_OssiTaglio)
            ' Trim removes the trailing spaces but not the null, so dropping one character leaves
            ' just the value. A stored '10,12' trims to '10,12' plus the null (six characters),
            ' and Left keeps five: '10,12'.
            temp = Microsoft.VisualBasic.Left(Trim(szKeyName), Len(Trim(szKeyName)) - 1)
            ComboValore = temp
            
            ' The Item value is a comma-separated list. The Split result is held in the Object
            ' variable ItemComboVecchia, which is later reused for the ArraySpessori rebuild.
            ItemComboVecchia = Split(ComboValore, ",", -1, CompareMethod.Text)
            ItemComboNew = ""
            
            'copia
            For NumItemCombo = 0 To UBound(ItemComboVecchia)
                ' Each stored item, passed through AggiornaPunto, is compared with the parsed
                ' value. Items that differ are kept, rewritten through MettiPunto and followed by
                ' a comma. If both helpers leave these values unchanged, Items '8,10,12' with
                ' value '10' build '8,12,'.
                Select Case szComboValore <> AggiornaPunto(ItemComboVecchia(NumItemCombo))
                    Case True
                        ItemComboNew = ItemComboNew & MettiPunto(ItemComboVecchia(NumItemCombo)) & ","
                    Case Else
                        
                        
                End Select
            Next 
            
            
            'RICOSTRUISCO LE VOCI DEL COMBO SENZA LA VOCE VECCHIA
            'TRIM
            ItemComboNew = Mid(ItemComboNew, 1, Len(ItemComboNew) - 1)
            ' The trailing comma was cut on the line above, so '8,12,' becomes '8,12'. That string
            ' then replaces the whole 'Item' value in section 'Spessore'.
            szDatiFac = Trim(ItemComboNew)
            
            ScriviRecordFileUSR_OssiTaglio("Spessore", szDatiUsr, szDatiFac)
            
        End If
        
        'ELIMINAZIONE VOCE IN ARRAY OSSITAGLIO
        '
        With ArrayOssiTaglio
            
            ' The temporary array has one element fewer than ArraySpessori, which matches the case
            ' where exactly one entry equals the removed value.
            ItemComboVecchia = New Object(UBound(.ArraySpessori) - 1) {}
            
            'copia
            NumItemCombo = 0
            
            ' Uses the same AggiornaPunto comparison as the file list. Kept entries are packed
            ' from index 0 in their original order.
            For NumeroItem = 0 To UBound(.ArraySpessori)
                
                Select Case szComboValore <> AggiornaPunto(.ArraySpessori(NumeroItem))
                    Case True
                        
                        ItemComboVecchia(NumItemCombo) = .ArraySpessori(NumeroItem)
                        NumItemCombo = NumItemCombo + 1
                    Case Else
                        
                        
                        
                End Select
            Next 
            
            ' ReDim without Preserve discards the old contents. The loop below copies the kept
            ' entries back, so ArraySpessori ends one element shorter.
            ReDim .ArraySpessori(UBound(ItemComboVecchia))
            For NumeroItem = 0 To UBound(ItemComboVecchia)
                .ArraySpessori(NumeroItem) = ItemComboVecchia(NumeroItem)
            Next 
            
        End With 
        
        'ELIMINAZIONE VOCE IN ARRAY OSSITAGLIO
        
        
        With cbSpessore
            
            'INDICE
            Indice = .SelectedIndex
            
            'ELIMINA VOCE
            .Items.RemoveAt(Indice)
            'SELEZIONE AUTOMATICA ELEMENTO 0
            
            If .Items.Count > 0 Then .SelectedIndex = 0
            
            
            ' Setting Text raises txtProcesso_TextChanged, which rewrites the Spessore config key
            ' and reloads the tables while bAggiornamentoInCorso is False. The process list is
            ' rebuilt first, so entry 0 comes from the list without the removed thickness.
            MemorizzaListaProcessi_OssiTaglio()
            txtProcesso.Text = ListaProcessi_OssiTaglio(0)
            
            If .Visible = True Then
                .Focus()
            End If
            
        End With 
        
        
    End Sub
    ''' <summary>
    ''' Hides this form and then shows the form that matches the one-letter code in
    ''' sConsoleAutomatica. With an empty or unlisted code the form is hidden and no other form is
    ''' shown. InitAll_OssiTaglio disables the button for an empty code, and key &amp;H75 in the
    ''' form KeyDown handler calls this method directly.
    ''' </summary>
    Private Sub butPlasma_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles butPlasma.Click
        
        
        
        Me.Hide()
        
        'SELEZIONE
        
        Select Case sConsoleAutomatica
            
            ' Under Option Compare Text these case labels also match lower-case codes.
            Case "H"
                
                frmPlasmaHyper1.Visible = True
                
            Case "T"
                
                frmPlasmaThermal1.Visible = True
                
            Case "K"
                
                frmPlasmaKjellberg1.Visible = True
                
            Case "C"
                
                frmPlasmaCylevan1.Visible = True
                
            Case "X"
                
                frmPlasmaHyperXPR1.Visible = True
                
        End Select
        
        
    End Sub
    ''' <summary>
    ''' Has no body; clicking this button leaves the form as it is.
    ''' </summary>
    Private Sub butOssiTaglio_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles butOssiTaglio.Click
    End Sub
    ''' <summary>
    ''' Hides this form and shows frmWaterJet1 with no condition; key &amp;H77 in the form KeyDown
    ''' handler does the same.
    ''' </summary>
    Private Sub butWaterJet_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles butWaterJet.Click
        Me.Hide()
        frmWaterJet1.Visible = True
    End Sub
    ''' <summary>
    ''' Builds the code 'H' followed by ArrayOssiTaglio.FunzioneH (FunzioneH 5 gives 'H5') and
    ''' passes it to InviaDatiA_Cnc_DaBottone_OssiTaglio. Only after that send does it clear
    ''' OUT_TECNOLOGIA_DATI to zero and set the output bit.
    ''' </summary>
    Private Sub butInviaDati_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles butInviaDati.Click
        Dim Indice As String
        
        
        Indice = "H" & ArrayOssiTaglio.FunzioneH
        
        
        InviaDatiA_Cnc_DaBottone_OssiTaglio(Indice)
        
        OUT_TECNOLOGIA_DATI = &H0S
        
        Call BIT_OUT_Set(&H2000S) 'ASSENZA FUNZ.TECNOLOG:SBLOCCA CNC SU ATTESA FINE 1° PASSO
        
        
    End Sub
    
    ''' <summary>
    ''' Builds the USR and FAC paths under DbOxyFuel beside the executable. An existing USR file is
    ''' left untouched. If it is missing, it is created as a copy of the FAC file. If both are
    ''' missing, a message is shown and End stops the program immediately, with no further form
    ''' events.
    ''' </summary>
    Public Sub CreaPathFileUsrFac_OssiTaglio()
        '*************************************************
        'PROCEDURA PER GENERARE IL PATH DEL FILE USR A FAC
        '*************************************************
        
        szFileTabelle_OssiTaglio = "OssiTaglio.usr"
        szPathFileUSR_OssiTaglio = My.Application.Info.DirectoryPath & "\DbOxyFuel\OxyFuel.USR"
        szPathFileFAC_OssiTaglio = My.Application.Info.DirectoryPath & "\DbOxyFuel\OxyFuel.FAC"
        
        
        '--------------------------------------------------------------------------
        ' verifica esistenza file usr
        If Dir(szPathFileUSR_OssiTaglio) = "" Then
            
            If Dir(szPathFileFAC_OssiTaglio) = "" Then
                
                MsgBox("File not found:" & vbNewLine & szPathFileFAC_OssiTaglio, MsgBoxStyle.Exclamation, "Warning")
                End
            Else
                
                ' Versione is written after the copy, so the new USR file carries 'User' whatever
                ' value the FAC file held under Info.
                CopiaFileFacInUsr(szPathFileFAC_OssiTaglio, szPathFileUSR_OssiTaglio)
                
                ScriviRecordFileUSR_OssiTaglio("Info", "Versione", "User")
                
            End If
        End If
        '--------------------------------------------------------------------------
        
    End Sub
    
    ''' <summary>
    ''' On every activation the form is made topmost and moved back to nPointOssitaglio, the
    ''' location stored in frmOssiTaglio_Load. The status bar shows the version with an Italian or
    ''' English label chosen by sLangExtension. bApertoForm is cleared here and set again by
    ''' frmOssiTaglio_Deactivate.
    ''' </summary>
    Private Sub frmOssiTaglio_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Activated
        
        Dim r As Integer

        'PRIORITA MAX
        'TOP MOST
        If Me.Handle.ToInt32() <> 0 Then
            'topmost + close
            Call SetTopmostWindow(Me.Handle.ToInt32())
            
            Me.Location = nPointOssitaglio
            
        End If
        
        'VERSIONE
        If sLangExtension = "ITA" Then
            stbOssitaglio.Items(0).Text = "Versione: " & szVersione
        Else
            stbOssitaglio.Items(0).Text = "Version: " & szVersione
        End If
        
        bApertoForm = False
        
        
    End Sub
    
    ''' <summary>
    ''' When IsEmulator is true, the form is centred in a 1024 by 768 area. An 800 by 600 form gets
    ''' Left 112 and Top 84. The resulting location is saved in nPointOssitaglio, which each
    ''' activation restores.
    ''' </summary>
    Private Sub frmOssiTaglio_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        
        
        bApertoForm = False
        If IsEmulator() Then
            Me.Left = (1024 - Me.Size.Width) / 2
            Me.Top = (768 - Me.Size.Height) / 2
        End If
        
        'COORD.FORM PRINCIPALE
        nPointOssitaglio = Me.Location
        
        
    End Sub
    
    ''' <summary>
    ''' Prepares the form in the order its later steps need. Captions and messages from the message
    ''' file come first, then the USR/FAC paths, which may create the USR file.
    ''' EsportaProcessi_OssiTaglio and the table load follow. bAggiornamentoInCorso stays True until
    ''' the end, so change handlers raised while controls are filled skip their config writes and
    ''' reloads.
    ''' </summary>
    Public Sub InitAll_OssiTaglio()
        '***********************************************
        'PROCEDURA DI OSSITAGLIO
        '***********************************************
        
        '-----------------------------------------------
        'INIZIALIZZAZIONE DEI DATI PER USI GENERICI
        '-----------------------------------------------
        bCbReadOnly = True
        bPermettiAggiungiElimina = True
        
        ' Adding and deleting are allowed, but both buttons start hidden. cbSpessore_Enter shows
        ' them with their captions and the delete state.
        butAggiungiElemento.Visible = False
        butEliminaElemento.Visible = False
        
        
        ' With no console code butPlasma_Click has no form to show, so the button is disabled.
        If sConsoleAutomatica = "" Then
            butPlasma.Enabled = False
        End If
        
        bAggiornamentoInCorso = True
        AggiuntaElementoInCorso = False
        
        '-----------------------------------------------
        '////////////////////////////////////////////////
        '-----------------------------------------------
        LeggiFileTesti_OssiTaglio()

        '-----------------------------------------------
        '////////////////////////////////////////////////
        '-----------------------------------------------
        
        'RECUPERO PATH DEL FILE USR
        
        CreaPathFileUsrFac_OssiTaglio()
        

        ' Runs after CreaPathFileUsrFac_OssiTaglio, so the USR and FAC path variables are already
        ' set when it starts.
        EsportaProcessi_OssiTaglio()
        
        'LETTURA TABELLE PER FILE USR
        
        LeggiFileTabelle_OssiTaglio(True)
        
        'COMPLETAMENTO DEI CONTROLLI E VARIABILI DI FILE
        
        bDatiCambiati = False
        ' bDatiCambiati is reset after the load, so any value set during loading is discarded.
        ' Clearing bAggiornamentoInCorso last re-enables txtProcesso_TextChanged and the combo
        ' handler.
        bAggiornamentoInCorso = False
        
        
        '-----------------------------------------------
        '////////////////////////////////////////////////
        '-----------------------------------------------
        
    End Sub
    
    ''' <summary>
    ''' Closing this form closes every other open form. It walks OpenForms from the last index down
    ''' to 1, so each removal does not shift forms not yet visited, and index 0 stays open.
    ''' bUnloading is set before the loop, so a close reached again while the loop runs skips the
    ''' sweep.
    ''' </summary>
    Private Sub frmOssiTaglio_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        
        Dim i As Short
        
        If bUnloading = False Then
            
            bUnloading = True
            
            'SCARICA TUTTE LE FORM APERTE
            For i = (System.Windows.Forms.Application.OpenForms.Count - 1) To 1 Step -1
                With System.Windows.Forms.Application.OpenForms(i)
                    .Close()
                End With 
            Next 
            
        End If
        
        
        
    End Sub
    
    ''' <summary>
    ''' bApertoForm stays True from deactivation until the next activation clears it.
    ''' </summary>
    Private Sub frmOssiTaglio_Deactivate(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Deactivate
        bApertoForm = True 'CONTROLLO CHE NON SONO NELLE OPZIONI.
    End Sub

    ''' <summary>
    ''' Routes key codes &amp;H70 to &amp;H79 to the button actions by calling their handlers
    ''' directly, so a disabled button does not block its key. Codes &amp;H74, &amp;H76 and &amp;H78
    ''' do nothing. Shift holds the modifier bits of KeyData divided down by &amp;H10000. The add
    ''' and delete keys act only while their buttons are visible and Shift is 0.
    ''' </summary>
    Private Sub frmOssiTaglio_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000

        Select Case KeyCode
        	Case &H70S
        		'''RESETTA PROCESSO
        		butFactory_Click(butFactory, New System.EventArgs())
        	Case &H71S
        		'''SALVA PROCESSO
        		SalvaProcessoAttuale_OssiTaglio()
        	Case &H72S
        		If butAggiungiElemento.Visible = True And Shift = 0 Then
        			' AggiuntaElementoInCorso is True only while a keyboard-started add runs; a
        			' mouse click on the button leaves it False.
        			AggiuntaElementoInCorso = True
        			butAggiungiElemento_Click(butAggiungiElemento, New System.EventArgs())
        			AggiuntaElementoInCorso = False
        		Else
        			KeyCode = 0 'DISABILITAZIONE
        		End If
        	Case &H73S
        		' With Shift equal to 4, Close runs frmOssiTaglio_FormClosed, which closes the
        		' other forms, and End then stops the program, so the delete check below is never
        		' reached.
        		If Shift = 4 Then
        			Me.Close()
        			End 'USCITA
        		End If
        		If butEliminaElemento.Visible = True And Shift = 0 Then
        			butEliminaElemento_Click(butEliminaElemento, New System.EventArgs())
        		Else
        			KeyCode = 0 'DISABILITAZIONE
        		End If
        	Case &H74S
        	Case &H75S
        		'''PLASMA
        		butPlasma_Click(butPlasma, New System.EventArgs())
        	Case &H76S
        	Case &H77S
        		'''WATERJET
        		butWaterJet_Click(butWaterJet, New System.EventArgs())
        	Case &H78S
        	Case &H79S
        		'''INVIA DATI
        		butInviaDati_Click(butInviaDati, New System.EventArgs())
        End Select
	End Sub
	
	''' <summary>
	''' Acts only while BIT_IN_Chk(&amp;H4S) returns 1. When no update is in progress, it stores the
	''' combo text as ValueSpessore, writes it to the config Spessore key and reloads with UpdateAll
	''' False. Delete is then enabled only when the combo has items and the FAC file has no record
	''' for the selected value.
	''' </summary>
	Private Sub cbSpessore_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbSpessore.SelectedValueChanged
        Dim szVal As String
        Dim szSession As String
        
        Dim szKeyName0 As String
        Dim Indice0 As Short
        
        'IF AGGIORNAMENTO SONO FORZATO DA FUNZIONE LOADFILE ESTERNA
        
        If BIT_IN_Chk(&H4S) = 1 Then
            
            
            
            'AGGIORNA PARAMETROSPESSORE IN CONFIG
            
            'aggiorna spessore attivo
            
            If bAggiornamentoInCorso = False Then
                
                ' The flag is held True across the reload so handlers raised by it return early.
                ' The delete handler sets SelectedIndex to 0 while the flag is False, so this
                ' branch also runs during a delete, before txtProcesso is updated.
                bAggiornamentoInCorso = True
                
                'LEGGI SPESSORE.......................
                szVal = cbSpessore.Text
                ArrayOssiTaglio.ValueSpessore = szVal
                
                ScriviKeyFileConfig("Generale", "Spessore", MettiPunto(szVal), szConfigFilePathOssiTaglio)
                
                
                'AGGIORNAMENTO SCHERMO
                
                Call AggiornaDatiVideo_OssiTaglio(False)
                bAggiornamentoInCorso = False
                
                
            End If
            
            'AGGIORNAMENTO BOTTONI
            
            If butEliminaElemento.Visible = True Then
                
                szSession = "Dati Spessori"
                szKeyName0 = "Spessore_" & MettiPunto(cbSpessore.Text)
                
                If cbSpessore.Items.Count = 0 Or VerificaEsistenzaRecordFAC_OssiTaglio(szSession, szKeyName0) = True Then
                    butEliminaElemento.Enabled = False
                Else
                    butEliminaElemento.Enabled = True
                End If
            End If
            
            
        End If
        
    End Sub
	
	''' <summary>
	''' All key handling for the combo is left to ComboWriteManage, which receives the key code and
	''' the modifier bits.
	''' </summary>
	Private Sub cbSpessore_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles cbSpessore.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000

		ComboWriteManage(cbSpessore, KeyCode, Shift)
	End Sub
	
	''' <summary>
	''' While bCbReadOnly is True (InitAll_OssiTaglio sets it), every typed character is swallowed,
	''' so the combo changes only by selection.
	''' </summary>
	Private Sub cbSpessore_KeyPress(ByVal sender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles cbSpessore.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

		If bCbReadOnly = True Then KeyAscii = 0
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then eventArgs.Handled = True
	End Sub
	
	''' <summary>
	''' Shows the add and delete buttons with the thickness captions, which replace those set by
	''' LeggiFileTesti_OssiTaglio. Delete is enabled unless the FAC file has a record for
	''' 'Spessore_' plus the raw txtProcesso text. Every parameter field hides both buttons again on
	''' Enter, so they are visible only after the combo has had focus.
	''' </summary>
	Private Sub cbSpessore_Enter(ByVal sender As Object, ByVal eventArgs As System.EventArgs) Handles cbSpessore.Enter
        Dim szSession As String
        Dim szKeyName0 As String
        
        If bPermettiAggiungiElimina = True Then
            butAggiungiElemento.Visible = True
            butEliminaElemento.Visible = True
            butAggiungiElemento.Text = MsgButAggiungiElementoSpessore
            butEliminaElemento.Text = MsgButEliminaElementoSpessore
            
            szSession = "Dati Spessori"
            szKeyName0 = "Spessore_" & txtProcesso.Text
            
            If VerificaEsistenzaRecordFAC_OssiTaglio(szSession, szKeyName0) = True Then
                butEliminaElemento.Enabled = False
            Else
                butEliminaElemento.Enabled = True
            End If
            
        Else
            butAggiungiElemento.Visible = False
            butEliminaElemento.Visible = False
        End If
        
    End Sub
    
    
    ''' <summary>
    ''' Swallows every character, so txtProcesso is never edited by typing. Its text changes only
    ''' through code, such as the dialogs opened from txtProcesso_Click and txtProcesso_KeyDown.
    ''' </summary>
    Private Sub txtProcesso_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtProcesso.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

        KeyAscii = 0
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then eventArgs.Handled = True
    End Sub
    ''' <summary>
    ''' Toggles frmTrace1. When neither bDebug nor bTrace is set, tracing is switched on first.
    ''' Showing the trace form makes it topmost. Hiding it also hides frmTiming1 and clears its
    ''' topmost state if that form was visible.
    ''' </summary>
    Private Sub Picture1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Picture1.Click
        
        '////////////
        'apre form trace
        '////////////
        If bDebug = False And bTrace = False Then
            bDebug = False
            bTrace = True
        End If
        If frmTrace1.Visible = False Then
            Call SetTopmostWindow(frmTrace1.Handle.ToInt32())
            frmTrace1.Visible = True
        Else
            frmTrace1.Visible = False
            If frmTiming1.Visible = True Then
                Call SetNoTopmostWindow(frmTiming1.Handle.ToInt32())
                frmTiming1.Visible = False
            End If
        End If
    End Sub
    
    
    
    
    ''' <summary>
    ''' While bPermettiModificaDati is False, SuppressKeyPress stops the key before KeyPress, so
    ''' TxtFieldCharManage_OssiTaglio never sees it and the field cannot be edited. Every parameter
    ''' field below has the same lock.
    ''' </summary>
    Private Sub txtAccelerazioneInizio_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtAccelerazioneInizio.KeyDown
        If bPermettiModificaDati = False Then eventArgs.SuppressKeyPress = True
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000

        If bPermettiModificaDati = False Then
            
            KeyCode = 0
            
        Else
            
        End If
    End Sub
    
    ''' <summary>
    ''' Same edit lock as txtAccelerazioneInizio_KeyDown, applied to txtKerf.
    ''' </summary>
    Private Sub txtKerf_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtKerf.KeyDown
        If bPermettiModificaDati = False Then eventArgs.SuppressKeyPress = True
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000

        If bPermettiModificaDati = False Then
            
            KeyCode = 0
            
        Else
            
        End If
    End Sub
    Private Sub txtPerforazioneSpegnimento_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtPerforazioneSpegnimento.KeyDown
        If bPermettiModificaDati = False Then eventArgs.SuppressKeyPress = True
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000

        If bPermettiModificaDati = False Then
            
            KeyCode = 0
            
        Else
            
        End If
    End Sub
    ''' <summary>
    ''' Same edit lock, applied to the pilot gas pressure field.
    ''' </summary>
    Private Sub txtPressioneGasPilota_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtPressioneGasPilota.KeyDown
        If bPermettiModificaDati = False Then eventArgs.SuppressKeyPress = True
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000

        If bPermettiModificaDati = False Then
            
            KeyCode = 0
            
        Else
            
        End If
    End Sub
    Private Sub txtPressioneGasRiscaldo_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtPressioneGasRiscaldo.KeyDown
        If bPermettiModificaDati = False Then eventArgs.SuppressKeyPress = True
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000

        If bPermettiModificaDati = False Then
            
            KeyCode = 0
            
        Else
            
        End If
    End Sub
    ''' <summary>
    ''' Same edit lock, applied to the maximum oxygen pressure field.
    ''' </summary>
    Private Sub txtPressioneMaxOssigeno_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtPressioneMaxOssigeno.KeyDown
        If bPermettiModificaDati = False Then eventArgs.SuppressKeyPress = True
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000

        If bPermettiModificaDati = False Then
            
            KeyCode = 0
            
        Else
            
        End If
    End Sub
    Private Sub txtPressioneMinOssigeno_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtPressioneMinOssigeno.KeyDown
        If bPermettiModificaDati = False Then eventArgs.SuppressKeyPress = True
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000

        If bPermettiModificaDati = False Then
            
            KeyCode = 0
            
        Else
            
        End If
    End Sub
    Private Sub txtPressioneOssigenoPilota_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtPressioneOssigenoPilota.KeyDown
        If bPermettiModificaDati = False Then eventArgs.SuppressKeyPress = True
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000

        If bPermettiModificaDati = False Then
            
            KeyCode = 0
            
        Else
            
        End If
    End Sub
    Private Sub txtPressioneOssigenoRiscaldo_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtPressioneOssigenoRiscaldo.KeyDown
        If bPermettiModificaDati = False Then eventArgs.SuppressKeyPress = True
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000

        If bPermettiModificaDati = False Then
            
            KeyCode = 0
            
        Else
            
        End If
    End Sub
    
    ''' <summary>
    ''' Does nothing while bAggiornamentoInCorso is True, which lets InitAll_OssiTaglio and
    ''' txtProcesso_Click set the text without this reload. Otherwise it parses the thickness as the
    ''' delete handler does ('Spessore-10mm' gives '10') and stores it in ValueSpessore and the
    ''' config Spessore key. It then reloads the tables with UpdateAll True and redisplays the user
    ''' data.
    ''' </summary>
    Private Sub txtProcesso_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtProcesso.TextChanged
        
        Dim szVal As String
        Dim i As Short
        If bAggiornamentoInCorso = False Then
            
            'MEMORIZZA NOME
            i = InStr(1, txtProcesso.Text, "-")
            szVal = Trim(Mid(txtProcesso.Text, i + 1))
            szVal = Mid(szVal, 1, Len(szVal) - 2)
            
            'LEGGI SPESSORE
            ArrayOssiTaglio.ValueSpessore = szVal
            
            With tListaSpessoriOssiTaglio
                ' nIndexSpes takes the first sSpessoreValue index whose entry equals the whole
                ' text, ignoring case. With no match it keeps its previous value.
                For i = 0 To UBound(.sSpessoreValue)
                    
                    If txtProcesso.Text = .sSpessoreValue(i) Then
                        .nIndexSpes = i
                        
                        Exit For
                    End If
                    
                Next 
            End With 
            
            ScriviKeyFileConfig("Generale", "Spessore", MettiPunto(szVal), szConfigFilePathOssiTaglio)
            
            ' The config key is written before this reload, and the screen is refreshed only after
            ' it.
            LeggiFileTabelle_OssiTaglio(True)
            
            'AGGIORNAMENTO SCHERMO
            VisualizzaArrayDatiUSR_OssiTaglio()
            
        End If
        
    End Sub
    ''' <summary>
    ''' Opens frmSelezionaProcessi on the rebuilt process list, with sParamSelezionato preset to the
    ''' current text. A choice counts only if sParamSelezionato and nIndexParamSelezionato both come
    ''' back non-empty. The text is set while bAggiornamentoInCorso is True, so
    ''' txtProcesso_TextChanged skips its reload and this method reloads with UpdateAll False
    ''' instead.
    ''' </summary>
    Private Sub txtProcesso_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtProcesso.Click
        
        Dim szSession As String
        Dim szKeyName0, szKeyName As String
        Dim i, j, k, l As Short
        Dim szVal As String
        
        If BIT_IN_Chk(&H4S) = 1 Then
            
            MemorizzaListaProcessi_OssiTaglio()
            
            sParamSelezionato = txtProcesso.Text
            
            ' ListaProcessi receives a copy of ListaProcessi_OssiTaglio made by VB6.CopyArray
            ' before the dialog opens.
            ListaProcessi = VB6.CopyArray(ListaProcessi_OssiTaglio)
            frmSelezionaProcessi.ShowDialog()
            
            If sParamSelezionato <> "" And nIndexParamSelezionato <> "" Then
                
                'AGG.VIDEO
                
                If bAggiornamentoInCorso = False Then
                    
                    bAggiornamentoInCorso = True
                    
                    txtProcesso.Text = sParamSelezionato
                    
                    'MEMORIZZA SPESSORE
                    j = InStr(1, sParamSelezionato, "mm", CompareMethod.Text)
                    ' Takes the text from position 10 up to the 'mm'. For 'Spessore-10mm', j is 12
                    ' and Mid(…, 10, 2) gives '10', the same value that the '-' parsing in
                    ' txtProcesso_TextChanged yields.
                    szVal = Mid(sParamSelezionato, 10, j - 10)
                    
                    'LEGGI SPESSORE
                    ArrayOssiTaglio.ValueSpessore = szVal
                    
                    ScriviKeyFileConfig("Generale", "Spessore", MettiPunto(szVal), szConfigFilePathOssiTaglio)
                    
                    
                    'AGGIORNAMENTO SCHERMO
                    
                    AggiornaDatiVideo_OssiTaglio(False)
                    bAggiornamentoInCorso = False
                    
                End If
                
                'AGGIORNAMENTO BOTTONI
                
                If butEliminaElemento.Visible = True Then
                    
                    szSession = "Dati Spessori"
                    ' This check uses the MettiPunto form of the whole txtProcesso text, while
                    ' cbSpessore_SelectedValueChanged uses the combo text.
                    szKeyName0 = "Spessore_" & MettiPunto((txtProcesso.Text))
                    
                    If VerificaEsistenzaRecordFAC_OssiTaglio(szSession, szKeyName0) = True Then
                        butEliminaElemento.Enabled = False
                    Else
                        butEliminaElemento.Enabled = True
                    End If
                End If
                bAggiornamentoInCorso = False
                
            End If
            
        End If
        
    End Sub
	
	''' <summary>
	''' Enter clears sParamSelezionato and opens frmSelSpessoreWater, so a dialog closed without a
	''' choice leaves the text unchanged. A non-empty choice is assigned to the text, which raises
	''' txtProcesso_TextChanged and its full reload when no update is in progress.
	''' </summary>
	Private Sub txtProcesso_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtProcesso.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
        If KeyCode = System.Windows.Forms.Keys.Enter Then
            sParamSelezionato = ""
            frmSelSpessoreWater.ShowDialog()
            If sParamSelezionato <> "" Then
                txtProcesso.Text = sParamSelezionato
            End If
        Else
            KeyCode = 0 'FORZO AL LIMITE SINO mi Apre continuamente il form
        End If
    End Sub
    
    ''' <summary>
    ''' Same edit lock as the other parameter fields, applied to the piercing time field.
    ''' </summary>
    Private Sub txtTempoDiPerforazione_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtTempoDiPerforazione.KeyDown
        If bPermettiModificaDati = False Then eventArgs.SuppressKeyPress = True
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000

        If bPermettiModificaDati = False Then
            
            KeyCode = 0
            
        Else
            
        End If
        
        
    End Sub
    
    Private Sub txtTempoDiRiscaldo_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtTempoDiRiscaldo.KeyDown
        If bPermettiModificaDati = False Then eventArgs.SuppressKeyPress = True
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000

        If bPermettiModificaDati = False Then
            
            KeyCode = 0
            
        Else
            
        End If
        
        
    End Sub
    
    Private Sub txtTempoPminPmax_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtTempoPminPmax.KeyDown
        If bPermettiModificaDati = False Then eventArgs.SuppressKeyPress = True
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000

        If bPermettiModificaDati = False Then
            
            KeyCode = 0
            
        Else
            
        End If
        
        
    End Sub
    
    ''' <summary>
    ''' Each parameter field passes CheckAndSetForeColor_OssiTaglio its own fixed index, from 0 for
    ''' txtVelocita to 12 for txtTempoPminPmax. The numbers are distinct and run in the order of the
    ''' handlers below.
    ''' </summary>
    Private Sub txtVelocita_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtVelocita.TextChanged
        
        CheckAndSetForeColor_OssiTaglio(txtVelocita, 0)
        
    End Sub
	
	''' <summary>
	''' Focus on any parameter field hides the buttons shown by cbSpessore_Enter, which also stops
	''' their keys in the form KeyDown handler.
	''' </summary>
	Private Sub txtVelocita_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtVelocita.Enter
		butAggiungiElemento.Visible = False
		butEliminaElemento.Visible = False
	End Sub
	
	Private Sub txtVelocita_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtVelocita.KeyDown
		If bPermettiModificaDati = False Then eventArgs.SuppressKeyPress = True
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000

		If bPermettiModificaDati = False Then
			
			KeyCode = 0
			
		Else
			
		End If
	End Sub
	
	''' <summary>
	''' A field left empty is set to '0', which raises TextChanged again and so runs the colour
	''' check on the new value.
	''' </summary>
	Private Sub txtVelocita_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtVelocita.Leave
		If txtVelocita.Text = "" Then txtVelocita.Text = "0"
	End Sub
	
	''' <summary>
	''' Each character goes through TxtFieldCharManage_OssiTaglio. A KeyAscii of 0 afterwards marks
	''' the key as handled, so it is not inserted. Every parameter field below uses the same scheme.
	''' </summary>
	Private Sub txtVelocita_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtVelocita.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

		TxtFieldCharManage_OssiTaglio(KeyAscii, txtVelocita)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then eventArgs.Handled = True
	End Sub
	
	''' <summary>
	''' Index 1 identifies txtKerf to CheckAndSetForeColor_OssiTaglio.
	''' </summary>
	Private Sub txtKerf_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtKerf.TextChanged
		CheckAndSetForeColor_OssiTaglio(txtKerf, 1)
	End Sub
	
	Private Sub txtKerf_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtKerf.Enter
		butAggiungiElemento.Visible = False
		butEliminaElemento.Visible = False
	End Sub
	
	Private Sub txtKerf_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtKerf.Leave
		If txtKerf.Text = "" Then txtKerf.Text = "0"
	End Sub
	
	Private Sub txtKerf_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtKerf.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

		TxtFieldCharManage_OssiTaglio(KeyAscii, txtKerf)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then eventArgs.Handled = True
	End Sub
	
	Private Sub txtTempoDiRiscaldo_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtTempoDiRiscaldo.TextChanged
		CheckAndSetForeColor_OssiTaglio(txtTempoDiRiscaldo, 2)
	End Sub
	
	Private Sub txtTempoDiRiscaldo_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtTempoDiRiscaldo.Enter
		butAggiungiElemento.Visible = False
		butEliminaElemento.Visible = False
	End Sub
	
	Private Sub txtTempoDiRiscaldo_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtTempoDiRiscaldo.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

		TxtFieldCharManage_OssiTaglio(KeyAscii, txtTempoDiRiscaldo)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then eventArgs.Handled = True
	End Sub
	
	Private Sub txtTempoDiRiscaldo_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtTempoDiRiscaldo.Leave
		If txtTempoDiRiscaldo.Text = "" Then txtTempoDiRiscaldo.Text = "0"
	End Sub
	
	''' <summary>
	''' Index 3 identifies this field; its KeyPress and Leave handlers follow the txtVelocita
	''' pattern.
	''' </summary>
	Private Sub txtTempoDiPerforazione_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtTempoDiPerforazione.TextChanged
		CheckAndSetForeColor_OssiTaglio(txtTempoDiPerforazione, 3)
	End Sub
	
	Private Sub txtTempoDiPerforazione_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtTempoDiPerforazione.Enter
		butAggiungiElemento.Visible = False
		butEliminaElemento.Visible = False
	End Sub
	
	Private Sub txtTempoDiPerforazione_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtTempoDiPerforazione.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

		TxtFieldCharManage_OssiTaglio(KeyAscii, txtTempoDiPerforazione)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then eventArgs.Handled = True
	End Sub
	
	Private Sub txtTempoDiPerforazione_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtTempoDiPerforazione.Leave
		If txtTempoDiPerforazione.Text = "" Then txtTempoDiPerforazione.Text = "0"
	End Sub
	
	Private Sub txtPerforazioneSpegnimento_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtPerforazioneSpegnimento.TextChanged
		CheckAndSetForeColor_OssiTaglio(txtPerforazioneSpegnimento, 4)
	End Sub
	
	Private Sub txtPerforazioneSpegnimento_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtPerforazioneSpegnimento.Enter
		butAggiungiElemento.Visible = False
		butEliminaElemento.Visible = False
	End Sub
	
	Private Sub txtPerforazioneSpegnimento_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtPerforazioneSpegnimento.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

		TxtFieldCharManage_OssiTaglio(KeyAscii, txtPerforazioneSpegnimento)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then eventArgs.Handled = True
	End Sub
	
	Private Sub txtPerforazioneSpegnimento_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtPerforazioneSpegnimento.Leave
		If txtPerforazioneSpegnimento.Text = "" Then txtPerforazioneSpegnimento.Text = "0"
	End Sub
	
	''' <summary>
	''' Index 5 identifies this field; the next two handlers hide the add/delete buttons and restore
	''' an empty value to '0'.
	''' </summary>
	Private Sub txtAccelerazioneInizio_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtAccelerazioneInizio.TextChanged
		CheckAndSetForeColor_OssiTaglio(txtAccelerazioneInizio, 5)
	End Sub
	
	Private Sub txtAccelerazioneinizio_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtAccelerazioneInizio.Enter
		butAggiungiElemento.Visible = False
		butEliminaElemento.Visible = False
	End Sub
	
	Private Sub txtAccelerazioneinizio_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtAccelerazioneInizio.Leave
		If txtAccelerazioneInizio.Text = "" Then txtAccelerazioneInizio.Text = "0"
	End Sub
	
	Private Sub txtAccelerazioneinizio_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtAccelerazioneInizio.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

		TxtFieldCharManage_OssiTaglio(KeyAscii, txtAccelerazioneInizio)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then eventArgs.Handled = True
	End Sub
	
	Private Sub txtPressioneOssigenoPilota_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtPressioneOssigenoPilota.TextChanged
		CheckAndSetForeColor_OssiTaglio(txtPressioneOssigenoPilota, 6)
	End Sub
	
	Private Sub txtPressioneOssigenoPilota_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtPressioneOssigenoPilota.Enter
		butAggiungiElemento.Visible = False
		butEliminaElemento.Visible = False
	End Sub
	
	Private Sub txtPressioneOssigenoPilota_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtPressioneOssigenoPilota.Leave
		If txtPressioneOssigenoPilota.Text = "" Then txtPressioneOssigenoPilota.Text = "0"
	End Sub
	
	Private Sub txtPressioneOssigenoPilota_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtPressioneOssigenoPilota.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

		TxtFieldCharManage_OssiTaglio(KeyAscii, txtPressioneOssigenoPilota)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then eventArgs.Handled = True
	End Sub
	
	''' <summary>
	''' Index 7 identifies this field; the handler names differ in case from the control name, which
	''' Visual Basic ignores.
	''' </summary>
	Private Sub txtPressioneGASPilota_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtPressioneGasPilota.TextChanged
		CheckAndSetForeColor_OssiTaglio(txtPressioneGasPilota, 7)
	End Sub
	
	Private Sub txtPressioneGASPilota_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtPressioneGasPilota.Enter
		butAggiungiElemento.Visible = False
		butEliminaElemento.Visible = False
	End Sub
	
	Private Sub txtPressioneGASPilota_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtPressioneGasPilota.Leave
		If txtPressioneGasPilota.Text = "" Then txtPressioneGasPilota.Text = "0"
	End Sub
	
	Private Sub txtPressioneGASPilota_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtPressioneGasPilota.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

		TxtFieldCharManage_OssiTaglio(KeyAscii, txtPressioneGasPilota)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then eventArgs.Handled = True
	End Sub
	
	Private Sub txtPressioneOssigenoRiscaldo_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtPressioneOssigenoRiscaldo.TextChanged
		CheckAndSetForeColor_OssiTaglio(txtPressioneOssigenoRiscaldo, 8)
	End Sub
	
	Private Sub txtPressioneOssigenoRiscaldo_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtPressioneOssigenoRiscaldo.Enter
		butAggiungiElemento.Visible = False
		butEliminaElemento.Visible = False
	End Sub
	
	Private Sub txtPressioneOssigenoRiscaldo_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtPressioneOssigenoRiscaldo.Leave
		If txtPressioneOssigenoRiscaldo.Text = "" Then txtPressioneOssigenoRiscaldo.Text = "0"
	End Sub
	
	Private Sub txtPressioneOssigenoRiscaldo_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtPressioneOssigenoRiscaldo.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

		TxtFieldCharManage_OssiTaglio(KeyAscii, txtPressioneOssigenoRiscaldo)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then eventArgs.Handled = True
	End Sub
	
	Private Sub txtPressioneGasRiscaldo_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtPressioneGasRiscaldo.TextChanged
		CheckAndSetForeColor_OssiTaglio(txtPressioneGasRiscaldo, 9)
	End Sub
	
	Private Sub txtPressioneGasRiscaldo_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtPressioneGasRiscaldo.Enter
		butAggiungiElemento.Visible = False
		butEliminaElemento.Visible = False
	End Sub
	
	Private Sub txtPressioneGasRiscaldo_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtPressioneGasRiscaldo.Leave
		If txtPressioneGasRiscaldo.Text = "" Then txtPressioneGasRiscaldo.Text = "0"
	End Sub
	
	Private Sub txtPressioneGasRiscaldo_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtPressioneGasRiscaldo.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

		TxtFieldCharManage_OssiTaglio(KeyAscii, txtPressioneGasRiscaldo)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then eventArgs.Handled = True
	End Sub
	
	''' <summary>
	''' Index 10 identifies this field to CheckAndSetForeColor_OssiTaglio.
	''' </summary>
	Private Sub txtPressioneMinOssigeno_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtPressioneMinOssigeno.TextChanged
		CheckAndSetForeColor_OssiTaglio(txtPressioneMinOssigeno, 10)
	End Sub
	
	Private Sub txtPressioneMinOssigeno_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtPressioneMinOssigeno.Enter
		butAggiungiElemento.Visible = False
		butEliminaElemento.Visible = False
	End Sub
	
	Private Sub txtPressioneMinOssigeno_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtPressioneMinOssigeno.Leave
		If txtPressioneMinOssigeno.Text = "" Then txtPressioneMinOssigeno.Text = "0"
	End Sub
	
	Private Sub txtPressioneMinOssigeno_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtPressioneMinOssigeno.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

		TxtFieldCharManage_OssiTaglio(KeyAscii, txtPressioneMinOssigeno)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then eventArgs.Handled = True
	End Sub
	
	Private Sub txtPressioneMaxOssigeno_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtPressioneMaxOssigeno.TextChanged
		CheckAndSetForeColor_OssiTaglio(txtPressioneMaxOssigeno, 11)
	End Sub
	
	Private Sub txtPressioneMaxOssigeno_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtPressioneMaxOssigeno.Enter
		butAggiungiElemento.Visible = False
		butEliminaElemento.Visible = False
	End Sub
	
	Private Sub txtPressioneMaxOssigeno_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtPressioneMaxOssigeno.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

		TxtFieldCharManage_OssiTaglio(KeyAscii, txtPressioneMaxOssigeno)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then eventArgs.Handled = True
	End Sub
	
	Private Sub txtPressioneMaxOssigeno_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtPressioneMaxOssigeno.Leave
		If txtPressioneMaxOssigeno.Text = "" Then txtPressioneMaxOssigeno.Text = "0"
	End Sub
	
	''' <summary>
	''' Index 12 is the highest index passed by any field handler.
	''' </summary>
	Private Sub txtTempoPminPmax_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtTempoPminPmax.TextChanged
		CheckAndSetForeColor_OssiTaglio(txtTempoPminPmax, 12)
	End Sub
	
	Private Sub txtTempoPminPmax_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtTempoPminPmax.Enter
		butAggiungiElemento.Visible = False
		butEliminaElemento.Visible = False
	End Sub
	
	Private Sub txtTempoPminPmax_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtTempoPminPmax.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

		TxtFieldCharManage_OssiTaglio(KeyAscii, txtTempoPminPmax)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then eventArgs.Handled = True
	End Sub
	
	Private Sub txtTempoPminPmax_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtTempoPminPmax.Leave
		If txtTempoPminPmax.Text = "" Then txtTempoPminPmax.Text = "0"
	End Sub
    
    ''' <summary>
    ''' Passes UpdateAll straight to LeggiFileTabelle_OssiTaglio. The combo handler and
    ''' txtProcesso_Click call this with False, while InitAll_OssiTaglio and txtProcesso_TextChanged
    ''' call LeggiFileTabelle_OssiTaglio directly with True.
    ''' </summary>
    Private Sub AggiornaDatiVideo_OssiTaglio(ByRef UpdateAll As Boolean)
        '---------------------------------------------------------------------------
        ' Inserimenta a video i nuovi valori
        ' e carica gli array dati
        '---------------------------------------------------------------------------
        LeggiFileTabelle_OssiTaglio(UpdateAll)
        
        
    End Sub
    
    
    ''' <summary>
    ''' Loads every caption and message from the message file at szMsgFilePathDorbeFen through
    ''' GetPrivateProfileStringW, one key per control, from the 'OssiTaglio' and 'InComune'
    ''' sections. Each read fills a 256-space buffer. A missing key yields the default given just
    ''' before the read, such as 'F1' for butFactory. The delete handler and cbSpessore_Enter use
    ''' the stored messages, so this must run before either.
    ''' </summary>
    Public Sub LeggiFileTesti_OssiTaglio()
        Dim Ret As Integer
        Dim szSession As String
        Dim szKeyName As String
        Dim szDatiFac As String
        Dim szDatiUsr As String

        'Carica i testi fissi dal file messaggi
        szSession = "OssiTaglio"
        szDatiFac = "CCCCC"
        szKeyName = "labTitolo"
        szDatiUsr = Space(256)
        Ret = GetPrivateProfileStringW(szSession, szKeyName, szDatiFac, szDatiUsr, 256, szMsgFilePathDorbeFen)
        ' Trim removes the spaces after the value but not its terminator, and Left drops that last
        ' character. A stored 'Titolo' trims to 'Titolo' plus the terminator (seven characters),
        ' and Left keeps 'Titolo'.
        labTitolo.Text = Microsoft.VisualBasic.Left(Trim(szDatiUsr), Len(Trim(szDatiUsr)) - 1)
        
        szSession = "InComune"
        
        szDatiFac = "F1"
        szKeyName = "butFactory"
        szDatiUsr = Space(256)
        Ret = GetPrivateProfileStringW(szSession, szKeyName, szDatiFac, szDatiUsr, 256, szMsgFilePathDorbeFen)
        butFactory.Text = Microsoft.VisualBasic.Left(Trim(szDatiUsr), Len(Trim(szDatiUsr)) - 1)
        
        szDatiFac = "F2"
        szKeyName = "butSalva"
        szDatiUsr = Space(256)
        Ret = GetPrivateProfileStringW(szSession, szKeyName, szDatiFac, szDatiUsr, 256, szMsgFilePathDorbeFen)
        butSalva.Text = Microsoft.VisualBasic.Left(Trim(szDatiUsr), Len(Trim(szDatiUsr)) - 1)
        
        szDatiFac = "F3"
        
        
        szDatiFac = "F4"
        szKeyName = "butAggiungiElemento"
        szDatiUsr = Space(256)
        Ret = GetPrivateProfileStringW(szSession, szKeyName, szDatiFac, szDatiUsr, 256, szMsgFilePathDorbeFen)
        butAggiungiElemento.Text = Microsoft.VisualBasic.Left(Trim(szDatiUsr), Len(Trim(szDatiUsr)) - 1)
        
        szDatiFac = "F5"
        szKeyName = "butEliminaElemento"
        szDatiUsr = Space(256)
        Ret = GetPrivateProfileStringW(szSession, szKeyName, szDatiFac, szDatiUsr, 256, szMsgFilePathDorbeFen)
        butEliminaElemento.Text = Microsoft.VisualBasic.Left(Trim(szDatiUsr), Len(Trim(szDatiUsr)) - 1)
        
        szDatiFac = "F6"
        szKeyName = "butPlasma"
        szDatiUsr = Space(256)
        Ret = GetPrivateProfileStringW(szSession, szKeyName, szDatiFac, szDatiUsr, 256, szMsgFilePathDorbeFen)
        butPlasma.Text = Microsoft.VisualBasic.Left(Trim(szDatiUsr), Len(Trim(szDatiUsr)) - 1)
        
        szDatiFac = "F7"
        szKeyName = "butOssiTaglio"
        szDatiUsr = Space(256)
        Ret = GetPrivateProfileStringW(szSession, szKeyName, szDatiFac, szDatiUsr, 256, szMsgFilePathDorbeFen)
        butOssiTaglio.Text = Microsoft.VisualBasic.Left(Trim(szDatiUsr), Len(Trim(szDatiUsr)) - 1)
        
        szDatiFac = "F8"
        szKeyName = "butWaterJet"
        szDatiUsr = Space(256)
        Ret = GetPrivateProfileStringW(szSession, szKeyName, szDatiFac, szDatiUsr, 256, szMsgFilePathDorbeFen)
        butWaterJet.Text = Microsoft.VisualBasic.Left(Trim(szDatiUsr), Len(Trim(szDatiUsr)) - 1)
        
        szDatiFac = "F9"
        szKeyName = "butLaser"
        szDatiUsr = Space(256)
        Ret = GetPrivateProfileStringW(szSession, szKeyName, szDatiFac, szDatiUsr, 256, szMsgFilePathDorbeFen)
        butLaser.Text = Microsoft.VisualBasic.Left(Trim(szDatiUsr), Len(Trim(szDatiUsr)) - 1)
        
        szDatiFac = "F10"
        szKeyName = "butInviaDati"
        szDatiUsr = Space(256)
        Ret = GetPrivateProfileStringW(szSession, szKeyName, szDatiFac, szDatiUsr, 256, szMsgFilePathDorbeFen)
        butInviaDati.Text = Microsoft.VisualBasic.Left(Trim(szDatiUsr), Len(Trim(szDatiUsr)) - 1)
        
        ' Section 'InComune' is already current, but it is set again before the two group-box
        ' captions are read.
        szSession = "InComune"
        szDatiFac = "ffff"
        szKeyName = "frmDatiGenerali"
        szDatiUsr = Space(256)
        Ret = GetPrivateProfileStringW(szSession, szKeyName, szDatiFac, szDatiUsr, 256, szMsgFilePathDorbeFen)
        frmDatiGenerali.Text = Microsoft.VisualBasic.Left(Trim(szDatiUsr), Len(Trim(szDatiUsr)) - 1)
        
        szDatiFac = "ffff"
        szKeyName = "frmProcesso"
        szDatiUsr = Space(256)
        Ret = GetPrivateProfileStringW(szSession, szKeyName, szDatiFac, szDatiUsr, 256, szMsgFilePathDorbeFen)
        frmProcesso.Text = Microsoft.VisualBasic.Left(Trim(szDatiUsr), Len(Trim(szDatiUsr)) - 1)
        
        szSession = "OssiTaglio"
        szDatiFac = "llll"
        szKeyName = "labSpessore"
        szDatiUsr = Space(256)
        Ret = GetPrivateProfileStringW(szSession, szKeyName, szDatiFac, szDatiUsr, 256, szMsgFilePathDorbeFen)
        labSpessore.Text = Microsoft.VisualBasic.Left(Trim(szDatiUsr), Len(Trim(szDatiUsr)) - 1)
        
        szSession = "OssiTaglio"
        szDatiFac = "llll"
        szKeyName = "labVelocita"
        szDatiUsr = Space(256)
        Ret = GetPrivateProfileStringW(szSession, szKeyName, szDatiFac, szDatiUsr, 256, szMsgFilePathDorbeFen)
        labVelocita.Text = Microsoft.VisualBasic.Left(Trim(szDatiUsr), Len(Trim(szDatiUsr)) - 1)
        '-
        
        szDatiFac = "llll"
        szKeyName = "labKerf"
        szDatiUsr = Space(256)
        Ret = GetPrivateProfileStringW(szSession, szKeyName, szDatiFac, szDatiUsr, 256, szMsgFilePathDorbeFen)
        labKerf.Text = Microsoft.VisualBasic.Left(Trim(szDatiUsr), Len(Trim(szDatiUsr)) - 1)
        
        szDatiFac = "llll"
        szKeyName = "labTempoDiRiscaldo"
        szDatiUsr = Space(256)
        Ret = GetPrivateProfileStringW(szSession, szKeyName, szDatiFac, szDatiUsr, 256, szMsgFilePathDorbeFen)
        labTempoDiRiscaldo.Text = Microsoft.VisualBasic.Left(Trim(szDatiUsr), Len(Trim(szDatiUsr)) - 1)
        
        szDatiFac = "llll"
        szKeyName = "labTempoDiPerforazione"
        szDatiUsr = Space(256)
        Ret = GetPrivateProfileStringW(szSession, szKeyName, szDatiFac, szDatiUsr, 256, szMsgFilePathDorbeFen)
        labTempoDiPerforazione.Text = Microsoft.VisualBasic.Left(Trim(szDatiUsr), Len(Trim(szDatiUsr)) - 1)
        
        szDatiFac = "llll"
        szKeyName = "labPerforazioneSpegnimento"
        szDatiUsr = Space(256)
        Ret = GetPrivateProfileStringW(szSession, szKeyName, szDatiFac, szDatiUsr, 256, szMsgFilePathDorbeFen)
        labPerforazioneSpegnimento.Text = Microsoft.VisualBasic.Left(Trim(szDatiUsr), Len(Trim(szDatiUsr)) - 1)
        
        szDatiFac = "llll"
        szKeyName = "labAccelerazioneInizio"
        szDatiUsr = Space(256)
        Ret = GetPrivateProfileStringW(szSession, szKeyName, szDatiFac, szDatiUsr, 256, szMsgFilePathDorbeFen)
        labAccelerazioneInizio.Text = Microsoft.VisualBasic.Left(Trim(szDatiUsr), Len(Trim(szDatiUsr)) - 1)
        '-
        
        szDatiFac = "llll"
        szKeyName = "labPressioneOssigenoPilota"
        szDatiUsr = Space(256)
        Ret = GetPrivateProfileStringW(szSession, szKeyName, szDatiFac, szDatiUsr, 256, szMsgFilePathDorbeFen)
        labPressioneOssigenoPilota.Text = Microsoft.VisualBasic.Left(Trim(szDatiUsr), Len(Trim(szDatiUsr)) - 1)
        
        szDatiFac = "llll"
        szKeyName = "labPressioneGasPilota"
        szDatiUsr = Space(256)
        Ret = GetPrivateProfileStringW(szSession, szKeyName, szDatiFac, szDatiUsr, 256, szMsgFilePathDorbeFen)
        labPressioneGasPilota.Text = Microsoft.VisualBasic.Left(Trim(szDatiUsr), Len(Trim(szDatiUsr)) - 1)
        
        szDatiFac = "llll"
        szKeyName = "labPressioneOssigenoRiscaldo"
        szDatiUsr = Space(256)
        Ret = GetPrivateProfileStringW(szSession, szKeyName, szDatiFac, szDatiUsr, 256, szMsgFilePathDorbeFen)
        labPressioneOssigenoRiscaldo.Text = Microsoft.VisualBasic.Left(Trim(szDatiUsr), Len(Trim(szDatiUsr)) - 1)
        
        szDatiFac = "llll"
        szKeyName = "labPressioneGasRiscaldo"
        szDatiUsr = Space(256)
        Ret = GetPrivateProfileStringW(szSession, szKeyName, szDatiFac, szDatiUsr, 256, szMsgFilePathDorbeFen)
        labPressioneGasRiscaldo.Text = Microsoft.VisualBasic.Left(Trim(szDatiUsr), Len(Trim(szDatiUsr)) - 1)
        
        szDatiFac = "llll"
        szKeyName = "labPressioneMinOssigeno"
        szDatiUsr = Space(256)
        Ret = GetPrivateProfileStringW(szSession, szKeyName, szDatiFac, szDatiUsr, 256, szMsgFilePathDorbeFen)
        labPressioneMinOssigeno.Text = Microsoft.VisualBasic.Left(Trim(szDatiUsr), Len(Trim(szDatiUsr)) - 1)
        
        szDatiFac = "llll"
        szKeyName = "labPressioneMaxOssigeno"
        szDatiUsr = Space(256)
        Ret = GetPrivateProfileStringW(szSession, szKeyName, szDatiFac, szDatiUsr, 256, szMsgFilePathDorbeFen)
        labPressioneMaxOssigeno.Text = Microsoft.VisualBasic.Left(Trim(szDatiUsr), Len(Trim(szDatiUsr)) - 1)
        
        szDatiFac = "llll"
        szKeyName = "labTempoPminPmax"
        szDatiUsr = Space(256)
        Ret = GetPrivateProfileStringW(szSession, szKeyName, szDatiFac, szDatiUsr, 256, szMsgFilePathDorbeFen)
        labTempoPminPmax.Text = Microsoft.VisualBasic.Left(Trim(szDatiUsr), Len(Trim(szDatiUsr)) - 1)
        
        ' These strings go into variables rather than controls: MsgAttenzione and
        ' MsgEliminaSpessore form the delete confirmation in butEliminaElemento_Click.
        szSession = "InComune"
        szDatiFac = "###"
        szKeyName = "MsgAttenzione"
        szDatiUsr = Space(256)
        Ret = GetPrivateProfileStringW(szSession, szKeyName, szDatiFac, szDatiUsr, 256, szMsgFilePathDorbeFen)
        MsgAttenzione = Microsoft.VisualBasic.Left(Trim(szDatiUsr), Len(Trim(szDatiUsr)) - 1)
        
        szDatiFac = "###"
        szKeyName = "MsgEliminaSpessore"
        szDatiUsr = Space(256)
        Ret = GetPrivateProfileStringW(szSession, szKeyName, szDatiFac, szDatiUsr, 256, szMsgFilePathDorbeFen)
        MsgEliminaSpessore = Microsoft.VisualBasic.Left(Trim(szDatiUsr), Len(Trim(szDatiUsr)) - 1)
        
        ' These two captions replace the add and delete button captions each time cbSpessore_Enter
        ' runs.
        szSession = "InComune"
        szDatiFac = "#F4"
        szKeyName = "butAggiungiElementoSpessore"
        szDatiUsr = Space(256)
        Ret = GetPrivateProfileStringW(szSession, szKeyName, szDatiFac, szDatiUsr, 256, szMsgFilePathDorbeFen)
        MsgButAggiungiElementoSpessore = Microsoft.VisualBasic.Left(Trim(szDatiUsr), Len(Trim(szDatiUsr)) - 1)
        
        szSession = "InComune"
        szDatiFac = "#F5"
        szKeyName = "butEliminaElementoSpessore"
        szDatiUsr = Space(256)
        Ret = GetPrivateProfileStringW(szSession, szKeyName, szDatiFac, szDatiUsr, 256, szMsgFilePathDorbeFen)
        MsgButEliminaElementoSpessore = Microsoft.VisualBasic.Left(Trim(szDatiUsr), Len(Trim(szDatiUsr)) - 1)
        
        szDatiFac = "###"
        szKeyName = "MsgDatiCambiati"
        szDatiUsr = Space(256)
        Ret = GetPrivateProfileStringW(szSession, szKeyName, szDatiFac, szDatiUsr, 256, szMsgFilePathDorbeFen)
        MsgDatiCambiati = Microsoft.VisualBasic.Left(Trim(szDatiUsr), Len(Trim(szDatiUsr)) - 1)
        
    End Sub
    
    
End Class

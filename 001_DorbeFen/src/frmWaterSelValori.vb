Option Compare Text
Option Explicit On
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6
Friend Class frmWaterSelValori
	Inherits System.Windows.Forms.Form
	
	
	Private Sub butAnnulla_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles butAnnulla.Click
		' Clearing the shared selection globals tells the caller that nothing was chosen, and
		' Escape comes through this same path.
		sParamSelezionato = ""
		nIndexParamSelezionato = ""
		Me.Close()
	End Sub
	
	Private Sub butApplica_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles butApplica.Click
        Dim IndiceInizialeParam As Short
        Dim i As Short

        ' The 1-based box index is the same tQualitaTaglio.nIndex that Activated leaves as the
        ' only enabled box.
        i = CShort(tQualitaTaglio.nIndex)
        ' Enter applies without leaving the box, so Leave has not yet turned an emptied box into "0".
        If Not IsNumeric(Me.txtValue(i).Text) Then Me.txtValue(i).Text = "0"

        ' Base slot per group: nDataEntryValue 0, 1 and 2 give 15, 20 and 25, and any other value
        ' leaves the base at 0. Example: nDataEntryValue 1 with nIndex 3 writes Dati(20 + 2) =
        ' Dati(22).
        Select Case nDataEntryValue
            Case 0
                IndiceInizialeParam = 15
            Case 1
                IndiceInizialeParam = 20
            Case 2
                IndiceInizialeParam = 25
        End Select

        ' Each case stores into the same computed slot, then copies the raw text, not reformatted,
        ' into its own field on frmWaterJet1. Any other nDataEntryValue saves nothing but still
        ' closes the form.
        Select Case nDataEntryValue
            Case 0
                WaterGestioneTabelle.tArrayDati_WaterJet.USR.Dati(CShort(IndiceInizialeParam + (i - 1))) = CDec(Me.txtValue(i).Text)
                Generali.frmWaterJet1.txtVelocitaTaglio.Text = Me.txtValue(i).Text
            Case 1
                WaterGestioneTabelle.tArrayDati_WaterJet.USR.Dati(CShort(IndiceInizialeParam + (i - 1))) = CDec(Me.txtValue(i).Text)
                Generali.frmWaterJet1.txtVelocitaSuRaggio.Text = Me.txtValue(i).Text
            Case 2
                WaterGestioneTabelle.tArrayDati_WaterJet.USR.Dati(CShort(IndiceInizialeParam + (i - 1))) = CDec(Me.txtValue(i).Text)
                Generali.frmWaterJet1.txtAccelerazioneAssi.Text = Me.txtValue(i).Text
        End Select

        Me.Close()
	End Sub
	
	Private Sub frmSelValoriWater_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Activated
		
		Dim IndiceInizialeParam As Short
		Dim i As Short
		
		' The topmost call is made only once the window has a real handle.
		If Me.Handle.ToInt32 <> 0 Then
			SetTopmostWindow(Me.Handle.ToInt32)
		End If
		
		' Only the box matching nIndex can be edited. The rest are disabled and drawn with system
		' colours, so they stay visible as context.
		For i = 1 To 5
			If i = tQualitaTaglio.nIndex Then
				txtValue(i).Enabled = True 
				txtValue(i).BackColor = System.Drawing.ColorTranslator.FromOle(&H80000005)
				txtValue(i).ForeColor = System.Drawing.ColorTranslator.FromOle(&H80000012)
			Else
				txtValue(i).Enabled = False 
				txtValue(i).BackColor = System.Drawing.ColorTranslator.FromOle(&H80000011)
				txtValue(i).ForeColor = System.Drawing.ColorTranslator.FromOle(&H80000012)
			End If
		Next 
		
		i = CShort(tQualitaTaglio.nIndex)
		
        Select Case nDataEntryValue
            Case 0
                IndiceInizialeParam = 15
            Case 1
                IndiceInizialeParam = 20
            Case 2
                IndiceInizialeParam = 25
        End Select
		
		' Compares the edited box with the factory value FAC.Dati at the same slot, and shows it
		' in red (&HFF) when the user value differs.
		If CDbl(txtValue(i).Text) <> CDbl(WaterGestioneTabelle.tArrayDati_WaterJet.FAC.Dati(IndiceInizialeParam + (i - 1))) Then
			txtValue(i).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF)
		Else
			txtValue(i).ForeColor = System.Drawing.ColorTranslator.FromOle(&H80000008)
		End If
	End Sub
	
	Private Sub frmSelValoriWater_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		Dim IndiceInizialeParam As Short
		Dim i As Short
		' The caption comes from sDataEntryText, which the caller sets together with
		' nDataEntryValue.
		Me.Text = sDataEntryText
		
        Select Case nDataEntryValue
            Case 0
                IndiceInizialeParam = 15
            Case 1
                IndiceInizialeParam = 20
            Case 2
                IndiceInizialeParam = 25
        End Select
		
        ' All five boxes load from slots base to base+4. For example, base 25 reads Dati(25) to
        ' Dati(29). Groups 0 and 2 show mm/' with three decimals, and group 1 shows % with two.
        Select Case nDataEntryValue
            Case 0
                For i = 1 To 5
                    labUnita(i).Text = "mm/'"
                    txtValue(i).Text = VB6.Format(WaterGestioneTabelle.tArrayDati_WaterJet.USR.Dati(CShort((IndiceInizialeParam + (i - 1)) + 0)), "0.000")
                Next 
            Case 1
                For i = 1 To 5
                    labUnita(i).Text = "%"
                    txtValue(i).Text = VB6.Format(WaterGestioneTabelle.tArrayDati_WaterJet.USR.Dati(CShort((IndiceInizialeParam + (i - 1)) + 0)), "0.00")
                Next 
            Case 2
                For i = 1 To 5
                    labUnita(i).Text = "mm/'"
                    txtValue(i).Text = VB6.Format(WaterGestioneTabelle.tArrayDati_WaterJet.USR.Dati(CShort((IndiceInizialeParam + (i - 1)) + 0)), "0.000")
                Next 
        End Select
		' lettura variabili di testo nella lingua appropriata
		LeggiFileTestiSelValoriWater()
		
		' annulla selezione del parametro
		sParamSelezionato = ""
		' Starting with the selection cleared means closing the form by any route other than
		' Annulla still leaves it empty.
		nIndexParamSelezionato = ""
	End Sub
	
	''' <summary>
	''' Reads both button captions from section "InComune" of szMsgFilePathDorbeFen, using the
	''' default text when a key is absent.
	''' </summary>
	Public Sub LeggiFileTestiSelValoriWater()
        Dim i As Integer
        Dim sItemSez As String
        Dim sItemKey As String
        Dim sItemDefault As String
        Dim sItemBuff As String

        sItemSez = "InComune"

        ' Butt Annulla
        sItemDefault = "aaaa"
        sItemKey = "butAnnulla"
        ' The 256-space buffer gives the API room to write into. After Trim removes the leftover
        ' padding, Left drops one more character, which is the terminator the API writes after the
        ' text.
        sItemBuff = Space(256)
        i = GetPrivateProfileStringW(sItemSez, sItemKey, sItemDefault, sItemBuff, 256, szMsgFilePathDorbeFen)
        butAnnulla.Text = Microsoft.VisualBasic.Left(Trim(sItemBuff), Len(Trim(sItemBuff)) - 1)

        ' Butt Applica
        sItemDefault = "ssss"
        sItemKey = "butApplica"
        sItemBuff = Space(256)
        i = GetPrivateProfileStringW(sItemSez, sItemKey, sItemDefault, sItemBuff, 256, szMsgFilePathDorbeFen)
        butApplica.Text = Microsoft.VisualBasic.Left(Trim(sItemBuff), Len(Trim(sItemBuff)) - 1)
    End Sub 'LeggiFileTestiSelValori
	
	Private Sub txtValue_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtValue.TextChanged
		Dim Index As Short = txtValue.GetIndex(eventSender)
        ' Recolouring on each edit is handled by CheckAndSetForeColor_WaterJet.
        Call CheckAndSetForeColor_WaterJet(Me.txtValue(Index), 7)
	End Sub
	
	Private Sub txtValue_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtValue.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim Index As Short = txtValue.GetIndex(eventSender)
		
		' While bPermettiModificaDati is False, every key is swallowed, so the value cannot be
		' changed.
		If bPermettiModificaDati = False Then
			KeyCode = 0
			eventArgs.SuppressKeyPress = True
			Exit Sub
		End If
		
	End Sub
	
	Private Sub txtValue_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtValue.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim Index As Short = txtValue.GetIndex(eventSender)
        ' TxtFieldCharManage_WaterJet may rewrite KeyAscii. A result of 0 means the character is
        ' rejected, and Handled stops it reaching the box.
        Call TxtFieldCharManage_WaterJet(KeyAscii, Me.txtValue(Index))
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	Private Sub txtValue_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtValue.Leave
		Dim Index As Short = txtValue.GetIndex(eventSender)
		' An emptied box becomes "0" when focus leaves it, so the CDbl in Activated and the CDec
		' in Applica get a number.
		If txtValue(Index).Text = "" Then
			txtValue(Index).Text = "0"
		End If
	End Sub
	
	Private Sub frmSelValoriWater_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		' Escape behaves exactly like pressing Annulla.
		If KeyCode = System.Windows.Forms.Keys.Escape Then
			butAnnulla_Click(butAnnulla, New System.EventArgs())
		End If
	End Sub
End Class

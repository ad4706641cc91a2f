' Handles typing and focus loss for the form's indexed text boxes that edit thermal cutting
' parameters, and for the material combo that selects a process. Each field follows the same
' cycle. KeyDown blocks keys when bPermettiModificaDati is False, and KeyPress filters characters
' through TxtFieldCharManage_Thermal. TextChanged runs CheckAndSetForeColor_Thermal, and Leave
' copies the text into the process record only if the field's colour is pure red. The record is
' found by using the control-array index minus one into ArrayGeneratori_Thermal, taking that
' generator's sFunzioneH, and resolving it with FindProcessIndexCUT_USR_Thermal into
' tDbThermalCUT.USR.sProcessi. Changing the material rebuilds the dependent combos, stores a new
' process number in sFunzioneH and reloads the screen, with bAggiornamentoInCorso set throughout.
Option Compare Text
Option Strict Off
Option Explicit On

Partial Friend Class frmThermal
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Every field's KeyPress handler follows this pattern. The typed character becomes a Short
	''' code, and TxtFieldCharManage_Thermal gets the code and the text box. Whatever code comes
	''' back is written into KeyChar, and a code of 0 marks the key as handled so the text box
	''' discards it.
	''' </summary>
	Private Sub txtAltezzaTrasferimento_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtAltezzaTrasferimento.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        ' GetIndex returns the control-array index of the sender, so one handler serves every
        ' instance of the field. The same index later picks the generator whose process is edited.
        Dim Index As Short = txtAltezzaTrasferimento.GetIndex(eventSender)
        With txtAltezzaTrasferimento(Index)
            Call TxtFieldCharManage_Thermal(KeyAscii, txtAltezzaTrasferimento(Index))
            ' Writing the code back into KeyChar, rather than only testing it, lets the helper's
            ' value replace the typed character.
            eventArgs.KeyChar = Chr(KeyAscii)
            ' Handled is set only when the helper reduced the code to 0, so the Chr(0) written on
            ' the line above is never inserted into the text.
            If KeyAscii = 0 Then eventArgs.Handled = True
        End With
    End Sub
	''' <summary>
	''' Commits the edited value when the field loses focus. Empty text is first replaced by "0", so
	''' the stored value is never blank and later numeric conversions have something to parse.
	''' </summary>
	Private Sub txtAltezzaTrasferimento_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtAltezzaTrasferimento.Leave
        Dim Index As Short = txtAltezzaTrasferimento.GetIndex(eventSender)
        Dim idx As Short

		idx = Index
		
		With txtAltezzaTrasferimento(Index)
			
			If .Text = "" Then
				.Text = "0"
			End If
			
			' ToOle of pure red is 255, so the write happens only for red text; any other colour
			' leaves the process record as it was. TextChanged runs CheckAndSetForeColor_Thermal
			' on every edit, so that helper's colouring decides whether this save takes place.
			If System.Drawing.ColorTranslator.ToOle(.ForeColor) = 255 Then
				' bUseMaximumIgnitionHeight decides which header field this one text box edits:
				' sMaxIgnHeight when set, sPierceIgnHeight otherwise. The other field is left
				' untouched.
				If Not bUseMaximumIgnitionHeight Then
					' Control index 1 maps to ArrayGeneratori_Thermal(0), so instances of this
					' control array must be numbered from 1. The text is assigned as is; Option
					' Strict Off lets any conversion to the field's type happen implicitly.
					tDbThermalCUT.USR.sProcessi(FindProcessIndexCUT_USR_Thermal(ArrayGeneratori_Thermal(Index - 1).sFunzioneH)).sHeader.sPierceIgnHeight = .Text
				Else
					tDbThermalCUT.USR.sProcessi(FindProcessIndexCUT_USR_Thermal(ArrayGeneratori_Thermal(Index - 1).sFunzioneH)).sHeader.sMaxIgnHeight = .Text
				End If
			End If
		End With
	End Sub
	''' <summary>
	''' Runs CheckAndSetForeColor_Thermal on every text change, including changes made by code, so
	''' the colour that the Leave handler tests is refreshed after each edit.
	''' </summary>
	Private Sub txtCorrenteArco_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtCorrenteArco.TextChanged
        Dim Index As Short = txtCorrenteArco.GetIndex(eventSender)
        Dim r As Boolean
        With txtCorrenteArco(Index)
            r = CheckAndSetForeColor_Thermal(txtCorrenteArco(Index))
            If r And (Not bAggiornamentoInCorso) Then
            End If
        End With
    End Sub
	''' <summary>
	''' When bPermettiModificaDati is False, SuppressKeyPress discards the key before it reaches
	''' KeyPress or the text box, which makes the field read-only from the keyboard. When it is
	''' True, the key passes on to the KeyPress filter.
	''' </summary>
	Private Sub txtCorrenteArco_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtCorrenteArco.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        Dim Index As Short = txtCorrenteArco.GetIndex(eventSender)
        With txtCorrenteArco(Index)
            If Not bPermettiModificaDati Then
                KeyCode = 0
                eventArgs.SuppressKeyPress = True
            Else
            End If
        End With
    End Sub
	''' <summary>
	''' Arc current is not stored in the header. It goes into element 20 of sParam6400.sData of the
	''' process selected through the generator at Index - 1.
	''' </summary>
	Private Sub txtCorrenteArco_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtCorrenteArco.Leave
        Dim Index As Short = txtCorrenteArco.GetIndex(eventSender)
        With txtCorrenteArco(Index)
            If .Text = "" Then
                .Text = "0"
            End If
			
			If System.Drawing.ColorTranslator.ToOle(.ForeColor) = 255 Then
				tDbThermalCUT.USR.sProcessi(FindProcessIndexCUT_USR_Thermal(ArrayGeneratori_Thermal(Index - 1).sFunzioneH)).sParam6400.sData(20) = txtCorrenteArco(Index).Text
			End If
			
		End With
	End Sub
	Private Sub txtCorrenteArco_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtCorrenteArco.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = txtCorrenteArco.GetIndex(eventSender)
        With txtCorrenteArco(Index)
            Call TxtFieldCharManage_Thermal(KeyAscii, txtCorrenteArco(Index))
            eventArgs.KeyChar = Chr(KeyAscii)
            If KeyAscii = 0 Then eventArgs.Handled = True
        End With
    End Sub
	''' <summary>
	''' Kerf follows the common TextChanged pattern; the colour it leaves matters only to
	''' txtKerf_Leave.
	''' </summary>
	Private Sub txtKerf_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtKerf.TextChanged
        Dim Index As Short = txtKerf.GetIndex(eventSender)
        Dim r As Boolean
        With txtKerf(Index)
            r = CheckAndSetForeColor_Thermal(txtKerf(Index))
            If r And (Not bAggiornamentoInCorso) Then
            End If
        End With
    End Sub
	Private Sub txtKerf_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtKerf.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        Dim Index As Short = txtKerf.GetIndex(eventSender)
        With txtKerf(Index)
            If Not bPermettiModificaDati Then
                KeyCode = 0
                eventArgs.SuppressKeyPress = True
            Else
            End If
        End With
    End Sub
	''' <summary>
	''' Stores the kerf text, unconverted, in sHeader.sKerf of the selected process once the
	''' red-colour gate is passed.
	''' </summary>
	Private Sub txtKerf_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtKerf.Leave
        Dim Index As Short = txtKerf.GetIndex(eventSender)
        With txtKerf(Index)
            If .Text = "" Then
                .Text = "0"
            End If
			
			If System.Drawing.ColorTranslator.ToOle(.ForeColor) = 255 Then
				tDbThermalCUT.USR.sProcessi(FindProcessIndexCUT_USR_Thermal(ArrayGeneratori_Thermal(Index - 1).sFunzioneH)).sHeader.sKerf = txtKerf(Index).Text
			End If
			
		End With
	End Sub
	Private Sub txtKerf_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtKerf.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = txtKerf.GetIndex(eventSender)
        With txtKerf(Index)
            Call TxtFieldCharManage_Thermal(KeyAscii, txtKerf(Index))
            eventArgs.KeyChar = Chr(KeyAscii)
            If KeyAscii = 0 Then eventArgs.Handled = True
        End With
    End Sub
	''' <summary>
	''' One of three pressure fields whose Leave handler scales and converts the value instead of
	''' storing the raw text.
	''' </summary>
	Private Sub txtPressionePreflusso_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtPressionePreflusso.TextChanged
        Dim Index As Short = txtPressionePreflusso.GetIndex(eventSender)
        Dim r As Boolean
        With txtPressionePreflusso(Index)
            r = CheckAndSetForeColor_Thermal(txtPressionePreflusso(Index))
            If r And (Not bAggiornamentoInCorso) Then
            End If
        End With
    End Sub
	Private Sub txtPressionePreflusso_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtPressionePreflusso.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        Dim Index As Short = txtPressionePreflusso.GetIndex(eventSender)
        With txtPressionePreflusso(Index)
            If Not bPermettiModificaDati Then
                KeyCode = 0
                eventArgs.SuppressKeyPress = True
            Else
            End If
        End With
    End Sub
	Private Sub txtPressionePreflusso_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtPressionePreflusso.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = txtPressionePreflusso.GetIndex(eventSender)
        With txtPressionePreflusso(Index)
            Call TxtFieldCharManage_Thermal(KeyAscii, txtPressionePreflusso(Index))
            eventArgs.KeyChar = Chr(KeyAscii)
            If KeyAscii = 0 Then eventArgs.Handled = True
        End With
    End Sub
	''' <summary>
	''' Stores pre-flow pressure in sParam14720.sData(0) as ten times the entered number, converted
	''' in metric mode.
	''' </summary>
	Private Sub txtPressionePreflusso_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtPressionePreflusso.Leave
        Dim Index As Short = txtPressionePreflusso.GetIndex(eventSender)
        With txtPressionePreflusso(Index)
            If .Text = "" Then
                .Text = "0"
            End If
			
			' Inside the nested With, leading-dot names refer to the process record, which is why
			' the text box is addressed explicitly as txtPressionePreflusso(Index).
			If System.Drawing.ColorTranslator.ToOle(.ForeColor) = 255 Then
				
				With tDbThermalCUT.USR.sProcessi(FindProcessIndexCUT_USR_Thermal(ArrayGeneratori_Thermal(Index - 1).sFunzioneH))
					
					' In metric mode (bInch False), the number is multiplied by 10 and then passed
					' to BarToPsi with a second argument of 0. In inch mode it is only multiplied
					' by 10, so typing 4.5 stores 45.
					If Not bInch Then
                        ' CDbl parses with the current culture, so the decimal separator it
                        ' expects follows regional settings. The "0" substituted for empty text
                        ' keeps blank input parseable.
                        .sParam14720.sData(0) = BarToPsi(10 * CDbl(txtPressionePreflusso(Index).Text), 0)
                    Else
                        .sParam14720.sData(0) = 10 * CDbl(txtPressionePreflusso(Index).Text)
                    End If
					
				End With
			End If
			
		End With
	End Sub
	Private Sub txtPressioneProtezione_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtPressioneProtezione.TextChanged
        Dim Index As Short = txtPressioneProtezione.GetIndex(eventSender)
        Dim r As Boolean
        With txtPressioneProtezione(Index)
            r = CheckAndSetForeColor_Thermal(txtPressioneProtezione(Index))
            If r And (Not bAggiornamentoInCorso) Then
            End If
        End With
    End Sub
	Private Sub txtPressioneProtezione_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtPressioneProtezione.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        Dim Index As Short = txtPressioneProtezione.GetIndex(eventSender)
        With txtPressioneProtezione(Index)
            If Not bPermettiModificaDati Then
                KeyCode = 0
                eventArgs.SuppressKeyPress = True
            Else
            End If
        End With
    End Sub
	Private Sub txtPressioneProtezione_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtPressioneProtezione.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = txtPressioneProtezione.GetIndex(eventSender)
        With txtPressioneProtezione(Index)
            Call TxtFieldCharManage_Thermal(KeyAscii, txtPressioneProtezione(Index))
            eventArgs.KeyChar = Chr(KeyAscii)
            If KeyAscii = 0 Then eventArgs.Handled = True
        End With
    End Sub
	''' <summary>
	''' The protection value goes to one of two parameter blocks, chosen by sData(2) of sParam10496
	''' in the same process record.
	''' </summary>
	Private Sub txtPressioneProtezione_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtPressioneProtezione.Leave
        Dim Index As Short = txtPressioneProtezione.GetIndex(eventSender)
        With txtPressioneProtezione(Index)
            If .Text = "" Then
                .Text = "0"
            End If
			
			If System.Drawing.ColorTranslator.ToOle(.ForeColor) = 255 Then
				
				With tDbThermalCUT.USR.sProcessi(FindProcessIndexCUT_USR_Thermal(ArrayGeneratori_Thermal(Index - 1).sFunzioneH))
					
					' A value of exactly 10 selects the LpoToGph conversion into sParam14848.
					' Every other value selects BarToPsi into sParam14784, and the block not
					' chosen keeps its previous value.
					Select Case CDbl(.sParam10496.sData(2))
						Case 10
							
							If Not bInch Then
                                ' Here the conversion runs first and its result is then multiplied
                                ' by 10, the opposite order from the pre-flow and cutting pressure
                                ' handlers. In inch mode, typing 3.2 stores 32.
                                .sParam14848.sData(0) = 10 * CDbl(LpoToGph(txtPressioneProtezione(Index).Text, 0))
                            Else
                                .sParam14848.sData(0) = 10 * CDbl(txtPressioneProtezione(Index).Text)
                            End If
							
						Case Else
							
							If Not bInch Then
                                ' On the metric pressure path, BarToPsi is applied to the raw text
                                ' and the result is scaled by 10 before it is stored in
                                ' sParam14784.sData(0).
                                .sParam14784.sData(0) = 10 * CDbl(BarToPsi(txtPressioneProtezione(Index).Text, 0))
                            Else
                                .sParam14784.sData(0) = 10 * CDbl(txtPressioneProtezione(Index).Text)
                            End If
							
					End Select
				End With
			End If
			
		End With
	End Sub
	Private Sub txtPressioneTaglio_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtPressioneTaglio.TextChanged
        Dim Index As Short = txtPressioneTaglio.GetIndex(eventSender)
        Dim r As Boolean
        With txtPressioneTaglio(Index)
            r = CheckAndSetForeColor_Thermal(txtPressioneTaglio(Index))
            If r And (Not bAggiornamentoInCorso) Then
            End If
        End With
    End Sub
	Private Sub txtPressioneTaglio_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtPressioneTaglio.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        Dim Index As Short = txtPressioneTaglio.GetIndex(eventSender)
        With txtPressioneTaglio(Index)
            If Not bPermettiModificaDati Then
                KeyCode = 0
                eventArgs.SuppressKeyPress = True
            Else
            End If
        End With
    End Sub
	Private Sub txtPressioneTaglio_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtPressioneTaglio.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = txtPressioneTaglio.GetIndex(eventSender)
        With txtPressioneTaglio(Index)
            Call TxtFieldCharManage_Thermal(KeyAscii, txtPressioneTaglio(Index))
            eventArgs.KeyChar = Chr(KeyAscii)
            If KeyAscii = 0 Then eventArgs.Handled = True
        End With
    End Sub
	''' <summary>
	''' Cutting pressure is stored in sParam14656.sData(0) with the same scaling as pre-flow
	''' pressure. Metric values are multiplied by 10 before BarToPsi; inch values are only
	''' multiplied by 10, so 6 becomes 60.
	''' </summary>
	Private Sub txtPressioneTaglio_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtPressioneTaglio.Leave
        Dim Index As Short = txtPressioneTaglio.GetIndex(eventSender)
        With txtPressioneTaglio(Index)
            If .Text = "" Then
                .Text = "0"
            End If
			
			If System.Drawing.ColorTranslator.ToOle(.ForeColor) = 255 Then
				
				If Not bInch Then
                    tDbThermalCUT.USR.sProcessi(FindProcessIndexCUT_USR_Thermal(ArrayGeneratori_Thermal(Index - 1).sFunzioneH)).sParam14656.sData(0) = BarToPsi(10 * CDbl(txtPressioneTaglio(Index).Text), 0)
                Else
                    tDbThermalCUT.USR.sProcessi(FindProcessIndexCUT_USR_Thermal(ArrayGeneratori_Thermal(Index - 1).sFunzioneH)).sParam14656.sData(0) = 10 * CDbl(txtPressioneTaglio(Index).Text)
                End If
				
			End If
			
		End With
	End Sub
	Private Sub txtRitardoInserzione_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtRitardoInserzione.TextChanged
        Dim Index As Short = txtRitardoInserzione.GetIndex(eventSender)
        Dim r As Boolean
        With txtRitardoInserzione(Index)
            r = CheckAndSetForeColor_Thermal(txtRitardoInserzione(Index))
            If r And (Not bAggiornamentoInCorso) Then
            End If
        End With
    End Sub
	Private Sub txtRitardoInserzione_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtRitardoInserzione.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        Dim Index As Short = txtRitardoInserzione.GetIndex(eventSender)
        With txtRitardoInserzione(Index)
            If Not bPermettiModificaDati Then
                KeyCode = 0
                eventArgs.SuppressKeyPress = True
            Else
            End If
        End With
    End Sub
	''' <summary>
	''' Insertion delay text goes unchanged into sHeader.sRitIns of the selected process.
	''' </summary>
	Private Sub txtRitardoInserzione_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtRitardoInserzione.Leave
        Dim Index As Short = txtRitardoInserzione.GetIndex(eventSender)
        Dim idx As Short

		idx = Index
		
		With txtRitardoInserzione(Index)
			
			If .Text = "" Then
				.Text = "0"
			End If
			
			If System.Drawing.ColorTranslator.ToOle(.ForeColor) = 255 Then
				tDbThermalCUT.USR.sProcessi(FindProcessIndexCUT_USR_Thermal(ArrayGeneratori_Thermal(Index - 1).sFunzioneH)).sHeader.sRitIns = txtRitardoInserzione(Index).Text
			End If
			
		End With
	End Sub
	Private Sub txtRitardoInserzione_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtRitardoInserzione.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = txtRitardoInserzione.GetIndex(eventSender)
        With txtRitardoInserzione(Index)
            Call TxtFieldCharManage_Thermal(KeyAscii, txtRitardoInserzione(Index))
            eventArgs.KeyChar = Chr(KeyAscii)
            If KeyAscii = 0 Then eventArgs.Handled = True
        End With
    End Sub
	Private Sub txtRitardoMovimento_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtRitardoMovimento.TextChanged
        Dim Index As Short = txtRitardoMovimento.GetIndex(eventSender)
        Dim r As Boolean
        With txtRitardoMovimento(Index)
            r = CheckAndSetForeColor_Thermal(txtRitardoMovimento(Index))
            If r And (Not bAggiornamentoInCorso) Then
            End If
        End With
    End Sub
	Private Sub txtRitardoMovimento_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtRitardoMovimento.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        Dim Index As Short = txtRitardoMovimento.GetIndex(eventSender)
        With txtRitardoMovimento(Index)
            If Not bPermettiModificaDati Then
                KeyCode = 0
                eventArgs.SuppressKeyPress = True
            Else
            End If
        End With
    End Sub
	''' <summary>
	''' Movement delay text goes unchanged into sHeader.sRitMove of the selected process.
	''' </summary>
	Private Sub txtRitardoMovimento_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtRitardoMovimento.Leave
        Dim Index As Short = txtRitardoMovimento.GetIndex(eventSender)
        With txtRitardoMovimento(Index)
            If .Text = "" Then
                .Text = "0"
            End If
			
			If System.Drawing.ColorTranslator.ToOle(.ForeColor) = 255 Then
				tDbThermalCUT.USR.sProcessi(FindProcessIndexCUT_USR_Thermal(ArrayGeneratori_Thermal(Index - 1).sFunzioneH)).sHeader.sRitMove = txtRitardoMovimento(Index).Text
			End If
			
		End With
	End Sub
	Private Sub txtRitardoMovimento_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtRitardoMovimento.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = txtRitardoMovimento.GetIndex(eventSender)
        With txtRitardoMovimento(Index)
            Call TxtFieldCharManage_Thermal(KeyAscii, txtRitardoMovimento(Index))
            eventArgs.KeyChar = Chr(KeyAscii)
            If KeyAscii = 0 Then eventArgs.Handled = True
        End With
    End Sub
	Private Sub txtTempoSfondamento_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtTempoSfondamento.TextChanged
        Dim Index As Short = txtTempoSfondamento.GetIndex(eventSender)
        Dim r As Boolean
        With txtTempoSfondamento(Index)
            r = CheckAndSetForeColor_Thermal(txtTempoSfondamento(Index))
            If r And (Not bAggiornamentoInCorso) Then
            End If
        End With
    End Sub
	Private Sub txtTempoSfondamento_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtTempoSfondamento.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        Dim Index As Short = txtTempoSfondamento.GetIndex(eventSender)
        With txtTempoSfondamento(Index)
            If Not bPermettiModificaDati Then
                KeyCode = 0
                eventArgs.SuppressKeyPress = True
            Else
            End If
        End With
    End Sub
	''' <summary>
	''' Stores the text unchanged in sHeader.sTempSfond, after the same empty-to-zero step and
	''' red-colour gate as the other fields.
	''' </summary>
	Private Sub txtTempoSfondamento_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtTempoSfondamento.Leave
        Dim Index As Short = txtTempoSfondamento.GetIndex(eventSender)
        Dim idx As Short

		idx = Index
		
		With txtTempoSfondamento(Index)
			
			'UPGRADE_WARNING: Empty was upgraded to an empty string. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="0E1196C9-D0D5-476F-AD98-B61FE1F3D4D4"'
			If .Text = "" Then
				.Text = "0"
			End If
			
			If System.Drawing.ColorTranslator.ToOle(.ForeColor) = 255 Then
				tDbThermalCUT.USR.sProcessi(FindProcessIndexCUT_USR_Thermal(ArrayGeneratori_Thermal(Index - 1).sFunzioneH)).sHeader.sTempSfond = txtTempoSfondamento(Index).Text
			End If
			
		End With
	End Sub
	Private Sub txtTempoSfondamento_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtTempoSfondamento.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = txtTempoSfondamento.GetIndex(eventSender)
        With txtTempoSfondamento(Index)
            Call TxtFieldCharManage_Thermal(KeyAscii, txtTempoSfondamento(Index))
            eventArgs.KeyChar = Chr(KeyAscii)
            If KeyAscii = 0 Then eventArgs.Handled = True
        End With
    End Sub
	Private Sub txtTensioneArco_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtTensioneArco.TextChanged
        Dim Index As Short = txtTensioneArco.GetIndex(eventSender)
        Dim r As Boolean
        With txtTensioneArco(Index)
            r = CheckAndSetForeColor_Thermal(txtTensioneArco(Index))
            If r And (Not bAggiornamentoInCorso) Then
            End If
        End With
    End Sub
	Private Sub txtTensioneArco_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtTensioneArco.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        Dim Index As Short = txtTensioneArco.GetIndex(eventSender)
        With txtTensioneArco(Index)
            If Not bPermettiModificaDati Then
                KeyCode = 0
                eventArgs.SuppressKeyPress = True
            Else
            End If
        End With
    End Sub
	''' <summary>
	''' Arc voltage text goes into sHeader.sTensArc without conversion.
	''' </summary>
	Private Sub txtTensioneArco_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtTensioneArco.Leave
        Dim Index As Short = txtTensioneArco.GetIndex(eventSender)
        With txtTensioneArco(Index)
            If .Text = "" Then
                .Text = "0"
            End If
			
			If System.Drawing.ColorTranslator.ToOle(.ForeColor) = 255 Then
				tDbThermalCUT.USR.sProcessi(FindProcessIndexCUT_USR_Thermal(ArrayGeneratori_Thermal(Index - 1).sFunzioneH)).sHeader.sTensArc = txtTensioneArco(Index).Text
			End If
			
		End With
	End Sub
	Private Sub txtTensioneArco_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtTensioneArco.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = txtTensioneArco.GetIndex(eventSender)
        With txtTensioneArco(Index)
            Call TxtFieldCharManage_Thermal(KeyAscii, txtTensioneArco(Index))
            eventArgs.KeyChar = Chr(KeyAscii)
            If KeyAscii = 0 Then eventArgs.Handled = True
        End With
    End Sub
	Private Sub txtVelocita_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtVelocita.TextChanged
        Dim Index As Short = txtVelocita.GetIndex(eventSender)
        Dim r As Boolean
        With txtVelocita(Index)
            r = CheckAndSetForeColor_Thermal(txtVelocita(Index))
            If r And (Not bAggiornamentoInCorso) Then
            End If
        End With
    End Sub
	Private Sub txtVelocita_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtVelocita.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        Dim Index As Short = txtVelocita.GetIndex(eventSender)
        With txtVelocita(Index)
            If Not bPermettiModificaDati Then
                KeyCode = 0
                eventArgs.SuppressKeyPress = True
            Else
            End If
        End With
    End Sub
	''' <summary>
	''' Speed text goes into sHeader.sSpeed without conversion.
	''' </summary>
	Private Sub txtVelocita_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtVelocita.Leave
        Dim Index As Short = txtVelocita.GetIndex(eventSender)
        With txtVelocita(Index)
            If .Text = "" Then
                .Text = "0"
            End If
			
			If System.Drawing.ColorTranslator.ToOle(.ForeColor) = 255 Then
				tDbThermalCUT.USR.sProcessi(FindProcessIndexCUT_USR_Thermal(ArrayGeneratori_Thermal(Index - 1).sFunzioneH)).sHeader.sSpeed = txtVelocita(Index).Text
			End If
			
		End With
	End Sub
	Private Sub txtVelocita_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtVelocita.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = txtVelocita.GetIndex(eventSender)
        With txtVelocita(Index)
            Call TxtFieldCharManage_Thermal(KeyAscii, txtVelocita(Index))
            eventArgs.KeyChar = Chr(KeyAscii)
            If KeyAscii = 0 Then eventArgs.Handled = True
        End With
    End Sub
	''' <summary>
	''' Switches the current generator to a new material and rebuilds everything that depends on it.
	''' Unlike the text handlers, the generator is chosen by IndexGeneratoreAttuale, while the combo
	''' texts read later are taken at this combo's own Index.
	''' </summary>
	Public Sub cbMateriale_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbMateriale.SelectedIndexChanged
        Dim Index As Short = cbMateriale.GetIndex(eventSender)
        With cbMateriale(Index)
            Dim idx, newProcessIdx As Short
            Dim TheProcess As DATI_PROCESSI_ID_T

            ' bAggiornamentoInCorso blocks re-entry. The Update calls below may refill combos and
            ' raise this event again, and such a nested call does nothing while the flag is True.
            If bAggiornamentoInCorso = False Then

                ' Under Option Compare Text the comparison ignores case, so a material name
                ' differing only in case counts as no change. The handler then returns before the
                ' flag is set.
                If ArrayGeneratori_Thermal(IndexGeneratoreAttuale - 1).sMateriale = cbMateriale(Index).Text Then Exit Sub

                bAggiornamentoInCorso = True

                ' The material is recorded before the Update calls run, so any of them that read
                ' the generator's sMateriale see the new value.
                ArrayGeneratori_Thermal(IndexGeneratoreAttuale - 1).sMateriale = cbMateriale(Index).Text

                ' The refresh narrows the choice step by step: materials, then thicknesses, gases,
                ' currents and cut type. Every step after the first receives the same local
                ' TheProcess.
                Call UpdateMateriali_Thermal()
                Call UpdateSpessori_Thermal(TheProcess)
                Call UpdateGasUsati_Thermal(TheProcess)
                Call UpdateCorrenti_Thermal(TheProcess)
                Call UpdateTipoTaglio_Thermal(TheProcess)

                ' The process number is looked up from the texts the combos show after the
                ' refresh; the thickness text is passed through MettiPunto before the search.
                newProcessIdx = FindProcessNumberUSR_Thermal(.Text, MettiPunto(cbSpessore(Index).Text), cbCorrente(Index).Text, cbGasUsati(Index).Text, cbTipoTaglio(Index).Text)

                ' Stored as a string in sFunzioneH, the value every text box Leave handler passes
                ' to FindProcessIndexCUT_USR_Thermal, so later edits go to the new process.
                ArrayGeneratori_Thermal(IndexGeneratoreAttuale - 1).sFunzioneH = CStr(newProcessIdx)

                ' Loads the new process's parameters. AggiornaDatiVideo_Thermal(False) then
                ' refreshes the screen, and any text it sets raises the TextChanged handlers while
                ' the flag is still True.
                Call LoadProcessParametersCutUSR_Thermal(newProcessIdx, TheProcess, idx)
                Call AggiornaDatiVideo_Thermal(False)

                ' The flag is cleared only after the screen refresh, so user-driven selection
                ' changes are handled again once every field shows the new process.
                bAggiornamentoInCorso = False
            End If
        End With
    End Sub

End Class

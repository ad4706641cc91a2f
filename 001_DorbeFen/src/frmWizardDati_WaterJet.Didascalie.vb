' Fills the captions of this water-jet parameter window and several shared text arrays from the
' message file at Generali.szMsgFilePathDorbeFen, and handles mouse and keyboard input for the
' form. The loader reads each entry with GetPrivateProfileStringW, which falls back to a default
' string when the key is missing. It writes the result to a control caption, to MsgAttenzione, or
' to the string arrays inside tTipoAbrasivo and tTipoInizioTaglio. The form can be dragged from
' anywhere on its surface through a Windows message, and the two combo boxes accept only
' navigation keys and drop typed characters while bCbReadOnly is set. The text boxes record the
' active control in ActControl when they lose focus, and the two buttons butSpessorePREV and
' butSpessoreNEXT give focus back to it on mouse up.
Option Compare Text
Option Strict Off
Option Explicit On

Partial Friend Class frmWizardDati_WaterJet
	Inherits System.Windows.Forms.Form
	''' <summary>
	''' Loads every caption and option text of this window from the message file at
	''' Generali.szMsgFilePathDorbeFen. Every entry uses the same steps: set the default in s and the
	''' key in Indice, refill vs, read, then strip the trailing padding.
	''' </summary>
	Sub LeggiFileTestiWizard_WaterJet()
        'questa maschera
        Dim s As String, risp As Integer, Indice As String, Sezione As String
        ' Sezione picks the INI section to search; it stays WaterJet for every read except the
        ' single MsgAttenzione entry further down.
        Sezione = "WaterJet"
        Dim vs As String
        Sezione = "WaterJet"
        s = "Spessore Precedente"
        Indice = "butSpessorePREV"
        ' The buffer is refilled with 256 spaces before each call because the API writes the value
        ' into it and the size passed below caps how many characters it may write; the fresh
        ' string also drops the text of the previous entry.
        vs = Space(256)
        ' If the key is absent from the section, or the file cannot be found, the API copies the
        ' default held in s into the buffer instead, so a caption always receives some text.
        risp = GetPrivateProfileStringW(Sezione, Indice, s, vs, 256, Generali.szMsgFilePathDorbeFen)
        ' Trim strips the unused buffer spaces and any leading spaces of the value, and Left with
        ' the length minus one drops the terminating null the API writes after the text. Example
        ' with the key missing: the default Spessore Precedente has 19 characters, so the buffer
        ' holds those 19, the terminator and 236 spaces; Trim leaves 20 characters and Left keeps
        ' the first 19. An entry with an empty value leaves only the terminator, so the caption
        ' becomes empty.
        butSpessorePREV.Text = Microsoft.VisualBasic.Left(Trim(vs), Len(Trim(vs)) - 1)
        s = "Spessore Successivo"
        Indice = "butSpessoreNEXT"
        vs = Space(256)
        risp = GetPrivateProfileStringW(Sezione, Indice, s, vs, 256, Generali.szMsgFilePathDorbeFen)
        butSpessoreNEXT.Text = Microsoft.VisualBasic.Left(Trim(vs), Len(Trim(vs)) - 1)
        s = "Salva"
        Indice = "butSalvaDb"
        vs = Space(256)
        risp = GetPrivateProfileStringW(Sezione, Indice, s, vs, 256, Generali.szMsgFilePathDorbeFen)
        butSalvaDb.Text = Microsoft.VisualBasic.Left(Trim(vs), Len(Trim(vs)) - 1)
        s = "chiudi"
        Indice = "butChiudi"
        vs = Space(256)
        risp = GetPrivateProfileStringW(Sezione, Indice, s, vs, 256, Generali.szMsgFilePathDorbeFen)
        butChiudi.Text = Microsoft.VisualBasic.Left(Trim(vs), Len(Trim(vs)) - 1)

        s = "Pressione Fissa"
        Indice = "labTipoParam_0"
        vs = Space(256)
        risp = GetPrivateProfileStringW(Sezione, Indice, s, vs, 256, Generali.szMsgFilePathDorbeFen)
        ' These three frame captions come from the keys labTipoParam_0 to _2, which are read a
        ' second time below into tTipoInizioTaglio.sTipoInizioTaglio with a different default.
        frmPressioneFissa.Text = Microsoft.VisualBasic.Left(Trim(vs), Len(Trim(vs)) - 1)

        s = "Con Foratura Dinamica"
        Indice = "labTipoParam_1"
        vs = Space(256)
        risp = GetPrivateProfileStringW(Sezione, Indice, s, vs, 256, Generali.szMsgFilePathDorbeFen)
        frmConForaturaDinamica.Text = Microsoft.VisualBasic.Left(Trim(vs), Len(Trim(vs)) - 1)

        s = "Con Tempi Di Sosta"
        Indice = "labTipoParam_2"
        vs = Space(256)
        risp = GetPrivateProfileStringW(Sezione, Indice, s, vs, 256, Generali.szMsgFilePathDorbeFen)
        frmConTempiDiSosta.Text = Microsoft.VisualBasic.Left(Trim(vs), Len(Trim(vs)) - 1)

        Sezione = "WaterJet"
        s = "Tipo Inizio Taglio"
        Indice = "labTipoInizioTaglio"
        vs = Space(256)
        risp = GetPrivateProfileStringW(Sezione, Indice, s, vs, 256, Generali.szMsgFilePathDorbeFen)
        labTipoInizioTaglio.Text = Microsoft.VisualBasic.Left(Trim(vs), Len(Trim(vs)) - 1)

        '***** QUALITa
        s = "Qualità"
        Indice = "labQualita"
        vs = Space(256)
        risp = GetPrivateProfileStringW(Sezione, Indice, s, vs, 256, Generali.szMsgFilePathDorbeFen)
        labQualita.Text = Microsoft.VisualBasic.Left(Trim(vs), Len(Trim(vs)) - 1)


        '***** TIPO DI TAGLIO
        'Standard
        s = "Codice ISO"
        Indice = "labStandardParam_0"
        vs = Space(256)
        risp = GetPrivateProfileStringW(Sezione, Indice, s, vs, 256, Generali.szMsgFilePathDorbeFen)
        ' The radio buttons take their text from the labStandardParam keys rather than from keys
        ' named after the controls, so an entry in the message file must use the key names written
        ' here.
        rbCodiceISO.Text = Microsoft.VisualBasic.Left(Trim(vs), Len(Trim(vs)) - 1)

        s = "Bassa Pressione"
        Indice = "labStandardParam_1"
        vs = Space(256)
        risp = GetPrivateProfileStringW(Sezione, Indice, s, vs, 256, Generali.szMsgFilePathDorbeFen)
        rbBassaPressione.Text = Microsoft.VisualBasic.Left(Trim(vs), Len(Trim(vs)) - 1)

        s = "Alta Pressione"
        Indice = "labStandardParam_2"
        vs = Space(256)
        risp = GetPrivateProfileStringW(Sezione, Indice, s, vs, 256, Generali.szMsgFilePathDorbeFen)
        rbAltaPressione.Text = Microsoft.VisualBasic.Left(Trim(vs), Len(Trim(vs)) - 1)


        Sezione = "WaterJet"
        s = "Giri Bassa Pressione"
        Indice = "labForaturaParam_0"
        vs = Space(256)
        risp = GetPrivateProfileStringW(Sezione, Indice, s, vs, 256, Generali.szMsgFilePathDorbeFen)
        ' This group of labels uses the keys labForaturaParam_0 to _3, which are read again below
        ' into tConForaturaDinamica.
        labGiriBassaPressione.Text = Microsoft.VisualBasic.Left(Trim(vs), Len(Trim(vs)) - 1)

        s = "Giri Alta Pressione"
        Indice = "labForaturaParam_1"
        vs = Space(256)
        risp = GetPrivateProfileStringW(Sezione, Indice, s, vs, 256, Generali.szMsgFilePathDorbeFen)
        labGiriAltaPressione.Text = Microsoft.VisualBasic.Left(Trim(vs), Len(Trim(vs)) - 1)

        s = "Valore Raggio"
        Indice = "labForaturaParam_2"
        vs = Space(256)
        risp = GetPrivateProfileStringW(Sezione, Indice, s, vs, 256, Generali.szMsgFilePathDorbeFen)
        labValoreRaggio.Text = Microsoft.VisualBasic.Left(Trim(vs), Len(Trim(vs)) - 1)

        s = "Valore Velocità"
        Indice = "labForaturaParam_3"
        vs = Space(256)
        risp = GetPrivateProfileStringW(Sezione, Indice, s, vs, 256, Generali.szMsgFilePathDorbeFen)
        labValoreVelocita.Text = Microsoft.VisualBasic.Left(Trim(vs), Len(Trim(vs)) - 1)

        Sezione = "WaterJet"
        s = "Sosta Bassa Pressione"
        Indice = "labTempiParam_0"
        vs = Space(256)
        risp = GetPrivateProfileStringW(Sezione, Indice, s, vs, 256, Generali.szMsgFilePathDorbeFen)
        labSostaBassaPressione.Text = Microsoft.VisualBasic.Left(Trim(vs), Len(Trim(vs)) - 1)

        s = "Sosta Alta Pressione"
        Indice = "labTempiParam_1"
        vs = Space(256)
        risp = GetPrivateProfileStringW(Sezione, Indice, s, vs, 256, Generali.szMsgFilePathDorbeFen)
        labSostaAltaPressione.Text = Microsoft.VisualBasic.Left(Trim(vs), Len(Trim(vs)) - 1)

        'TIPO ABRASIVO
        Sezione = "WaterJet"
        s = "Abrasivo"
        Indice = "labAbrasivo"
        vs = Space(256)
        risp = GetPrivateProfileStringW(Sezione, Indice, s, vs, 256, Generali.szMsgFilePathDorbeFen)
        labAbrasivo.Text = Microsoft.VisualBasic.Left(Trim(vs), Len(Trim(vs)) - 1)

        '*************** PRESSIONE DI TAGLIO

        s = "labPressioneDiTaglio"
        ' Here the default equals the key name, so when the entry is missing the label shows the
        ' text labPressioneDiTaglio as it stands.
        Indice = "labPressioneDiTaglio"
        vs = Space(256)
        risp = GetPrivateProfileStringW(Sezione, Indice, s, vs, 256, Generali.szMsgFilePathDorbeFen)
        labPressioneDiTaglio.Text = Microsoft.VisualBasic.Left(Trim(vs), Len(Trim(vs)) - 1)

        '*************** QUANTITA'ABRASIVO

        'Bassa Pressione
        s = "Quantità Abrasivo Bassa Pressione"
        Indice = "labQuantitaAbrasivoBassa"
        vs = Space(256)
        risp = GetPrivateProfileStringW(Sezione, Indice, s, vs, 256, Generali.szMsgFilePathDorbeFen)
        labQuantitaAbrasivoBassa.Text = Microsoft.VisualBasic.Left(Trim(vs), Len(Trim(vs)) - 1)
        'Alta Pressione
        s = "Quantità Abrasivo Alta Pressione"
        Indice = "labQuantitaAbrasivoAlta"
        vs = Space(256)
        risp = GetPrivateProfileStringW(Sezione, Indice, s, vs, 256, Generali.szMsgFilePathDorbeFen)
        labQuantitaAbrasivoAlta.Text = Microsoft.VisualBasic.Left(Trim(vs), Len(Trim(vs)) - 1)


        'Anticipo Off Alta Pressione
        s = "Anticipo Off Alta Pressione"
        Indice = "labAnticipoOff"
        vs = Space(256)
        risp = GetPrivateProfileStringW(Sezione, Indice, s, vs, 256, Generali.szMsgFilePathDorbeFen)
        labAnticipoOff.Text = Microsoft.VisualBasic.Left(Trim(vs), Len(Trim(vs)) - 1)

        s = "Attesa Scarico"
        Indice = "labAttesaScarico"
        vs = Space(256)
        risp = GetPrivateProfileStringW(Sezione, Indice, s, vs, 256, Generali.szMsgFilePathDorbeFen)
        labAttesaScarico.Text = Microsoft.VisualBasic.Left(Trim(vs), Len(Trim(vs)) - 1)

        s = "Kerf"
        Indice = "labKerf"
        vs = Space(256)
        risp = GetPrivateProfileStringW(Sezione, Indice, s, vs, 256, Generali.szMsgFilePathDorbeFen)
        labKerf.Text = Microsoft.VisualBasic.Left(Trim(vs), Len(Trim(vs)) - 1)

        s = "Anticipo Rallentamento in Uscita"
        Indice = "labAnticipoRallentamento"
        vs = Space(256)
        risp = GetPrivateProfileStringW(Sezione, Indice, s, vs, 256, Generali.szMsgFilePathDorbeFen)
        labAnticipoRallentamento.Text = Microsoft.VisualBasic.Left(Trim(vs), Len(Trim(vs)) - 1)


        s = "% Velocità in uscita (vs Vel Q1)"
        Indice = "labVelocitaInUscita"
        vs = Space(256)
        risp = GetPrivateProfileStringW(Sezione, Indice, s, vs, 256, Generali.szMsgFilePathDorbeFen)
        labVelocitaInUscita.Text = Microsoft.VisualBasic.Left(Trim(vs), Len(Trim(vs)) - 1)


        'VELOCITA' DI TAGLIO
        s = "% Velocità in uscita (vs Vel Q1)"
        Indice = "labVelocitaInUscita"
        vs = Space(256)
        risp = GetPrivateProfileStringW(Sezione, Indice, s, vs, 256, Generali.szMsgFilePathDorbeFen)
        labVelocitaInUscita.Text = Microsoft.VisualBasic.Left(Trim(vs), Len(Trim(vs)) - 1)

        s = "Qualità di Taglio"
        Indice = "labVelocitaTaglio"
        vs = Space(256)
        risp = GetPrivateProfileStringW(Sezione, Indice, s, vs, 256, Generali.szMsgFilePathDorbeFen)
        labVelocitaTaglio.Text = Microsoft.VisualBasic.Left(Trim(vs), Len(Trim(vs)) - 1)

        s = "% Velocità su Raggio 20mm"
        Indice = "labVelocitaSuRaggio"
        vs = Space(256)
        risp = GetPrivateProfileStringW(Sezione, Indice, s, vs, 256, Generali.szMsgFilePathDorbeFen)
        labVelocitaSuRaggio.Text = Microsoft.VisualBasic.Left(Trim(vs), Len(Trim(vs)) - 1)

        s = "Spazio per Accelerazione Assi"
        Indice = "labAccelerazioneAssi"
        vs = Space(256)
        risp = GetPrivateProfileStringW(Sezione, Indice, s, vs, 256, Generali.szMsgFilePathDorbeFen)
        labAccelerazioneAssi.Text = Microsoft.VisualBasic.Left(Trim(vs), Len(Trim(vs)) - 1)

        ' MsgAttenzione is read from the InComune section, so Sezione switches here; the value
        ' goes to a form-level string rather than a control, with the same trim rule.
        Sezione = "InComune"
        s = "###"
        Indice = "MsgAttenzione"
        vs = Space(256)
        risp = GetPrivateProfileStringW(Sezione, Indice, s, vs, 256, Generali.szMsgFilePathDorbeFen)
        MsgAttenzione = Microsoft.VisualBasic.Left(Trim(vs), Len(Trim(vs)) - 1)


        '*************** TIPO ABRASIVO
        Sezione = "WaterJet"

        ' Sezione was set back to WaterJet just above; without that step this read and every
        ' following one would search the InComune section.
        s = "llll"
        Indice = "labAbrasivo_0"
        vs = Space(256)
        risp = GetPrivateProfileStringW(Sezione, Indice, s, vs, 256, Generali.szMsgFilePathDorbeFen)
        ' Array slots 0 to 2 match the key suffixes _0 to _2; the array must already have room for
        ' these indexes, otherwise the assignment raises an IndexOutOfRangeException.
        tTipoAbrasivo.sTipoAbrasivoText(0) = Microsoft.VisualBasic.Left(Trim(vs), Len(Trim(vs)) - 1)

        s = "llll"
        Indice = "labAbrasivo_1"
        vs = Space(256)
        risp = GetPrivateProfileStringW(Sezione, Indice, s, vs, 256, Generali.szMsgFilePathDorbeFen)
        tTipoAbrasivo.sTipoAbrasivoText(1) = Microsoft.VisualBasic.Left(Trim(vs), Len(Trim(vs)) - 1)

        s = "llll"
        Indice = "labAbrasivo_2"
        vs = Space(256)
        risp = GetPrivateProfileStringW(Sezione, Indice, s, vs, 256, Generali.szMsgFilePathDorbeFen)
        tTipoAbrasivo.sTipoAbrasivoText(2) = Microsoft.VisualBasic.Left(Trim(vs), Len(Trim(vs)) - 1)

        'TIPO PARAMETRI

        Sezione = "WaterJet"

        ' These keys were already read for the frame captions above; because the default here is
        ' "llll", a missing key leaves the caption and the array entry with different texts.
        s = "llll"
        Indice = "labTipoParam_0"
        vs = Space(256)
        risp = GetPrivateProfileStringW(Sezione, Indice, s, vs, 256, Generali.szMsgFilePathDorbeFen)
        tTipoInizioTaglio.sTipoInizioTaglio(0) = Microsoft.VisualBasic.Left(Trim(vs), Len(Trim(vs)) - 1)

        s = "llll"
        Indice = "labTipoParam_1"
        vs = Space(256)
        risp = GetPrivateProfileStringW(Sezione, Indice, s, vs, 256, Generali.szMsgFilePathDorbeFen)
        tTipoInizioTaglio.sTipoInizioTaglio(1) = Microsoft.VisualBasic.Left(Trim(vs), Len(Trim(vs)) - 1)

        s = "llll"
        Indice = "labTipoParam_2"
        vs = Space(256)
        risp = GetPrivateProfileStringW(Sezione, Indice, s, vs, 256, Generali.szMsgFilePathDorbeFen)
        tTipoInizioTaglio.sTipoInizioTaglio(2) = Microsoft.VisualBasic.Left(Trim(vs), Len(Trim(vs)) - 1)

        'Standard
        Sezione = "WaterJet"

        s = "llll"
        Indice = "labStandardParam_0"
        vs = Space(256)
        risp = GetPrivateProfileStringW(Sezione, Indice, s, vs, 256, Generali.szMsgFilePathDorbeFen)
        ' tStandard, tConForaturaDinamica and tConTempiDiSosta are nested inside
        ' tTipoInizioTaglio, so each group of keys fills the array of its own sub-structure.
        tTipoInizioTaglio.tStandard.sStandardText(0) = Microsoft.VisualBasic.Left(Trim(vs), Len(Trim(vs)) - 1)

        s = "llll"
        Indice = "labStandardParam_1"
        vs = Space(256)
        risp = GetPrivateProfileStringW(Sezione, Indice, s, vs, 256, Generali.szMsgFilePathDorbeFen)
        tTipoInizioTaglio.tStandard.sStandardText(1) = Microsoft.VisualBasic.Left(Trim(vs), Len(Trim(vs)) - 1)

        s = "llll"
        Indice = "labStandardParam_2"
        vs = Space(256)
        risp = GetPrivateProfileStringW(Sezione, Indice, s, vs, 256, Generali.szMsgFilePathDorbeFen)
        tTipoInizioTaglio.tStandard.sStandardText(2) = Microsoft.VisualBasic.Left(Trim(vs), Len(Trim(vs)) - 1)


        'CONFORATURADinamica
        Sezione = "WaterJet"

        s = "llll"
        Indice = "labForaturaParam_0"
        vs = Space(256)
        risp = GetPrivateProfileStringW(Sezione, Indice, s, vs, 256, Generali.szMsgFilePathDorbeFen)
        ' Indexes 0 to 3 match the four labForaturaParam keys and the four labels filled from the
        ' same keys earlier in the method.
        tTipoInizioTaglio.tConForaturaDinamica.sConForaturaDinamicaText(0) = Microsoft.VisualBasic.Left(Trim(vs), Len(Trim(vs)) - 1)

        s = "llll"
        Indice = "labForaturaParam_1"
        vs = Space(256)
        risp = GetPrivateProfileStringW(Sezione, Indice, s, vs, 256, Generali.szMsgFilePathDorbeFen)
        tTipoInizioTaglio.tConForaturaDinamica.sConForaturaDinamicaText(1) = Microsoft.VisualBasic.Left(Trim(vs), Len(Trim(vs)) - 1)


        s = "llll"
        Indice = "labForaturaParam_2"
        vs = Space(256)
        risp = GetPrivateProfileStringW(Sezione, Indice, s, vs, 256, Generali.szMsgFilePathDorbeFen)
        tTipoInizioTaglio.tConForaturaDinamica.sConForaturaDinamicaText(2) = Microsoft.VisualBasic.Left(Trim(vs), Len(Trim(vs)) - 1)

        s = "llll"
        Indice = "labForaturaParam_3"
        vs = Space(256)
        risp = GetPrivateProfileStringW(Sezione, Indice, s, vs, 256, Generali.szMsgFilePathDorbeFen)
        tTipoInizioTaglio.tConForaturaDinamica.sConForaturaDinamicaText(3) = Microsoft.VisualBasic.Left(Trim(vs), Len(Trim(vs)) - 1)

        Sezione = "WaterJet"

        s = "llll"
        Indice = "labTempiParam_0"
        vs = Space(256)
        risp = GetPrivateProfileStringW(Sezione, Indice, s, vs, 256, Generali.szMsgFilePathDorbeFen)
        ' Only two entries are filled for this group, matching the two labTempiParam keys.
        tTipoInizioTaglio.tConTempiDiSosta.sConTempiDiSostaText(0) = Microsoft.VisualBasic.Left(Trim(vs), Len(Trim(vs)) - 1)

        s = "llll"
        Indice = "labTempiParam_1"
        vs = Space(256)
        risp = GetPrivateProfileStringW(Sezione, Indice, s, vs, 256, Generali.szMsgFilePathDorbeFen)
        tTipoInizioTaglio.tConTempiDiSosta.sConTempiDiSostaText(1) = Microsoft.VisualBasic.Left(Trim(vs), Len(Trim(vs)) - 1)

    End Sub

    'permette lo spostamento della finestra trascinandola con il mouse
    Private Sub frmWaterJetWizardDati1_MouseDown(ByVal eventSender As Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        ' Dividing by &H100000 turns MouseButtons.Left into 1, and dividing the modifier keys by
        ' &H10000 turns Shift, Control and Alt into 1, 2 and 4.
        Dim Button As Short = eventArgs.Button \ &H100000
        Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
        Dim X As Single = eventArgs.X
        Dim Y As Single = eventArgs.Y

        ' Mouse capture is released first so that Windows can take over the mouse for the move;
        ' while the form still holds the button-down capture, the drag loop would not receive it.
        Call ReleaseCapture()
        ' &HA1 is WM_NCLBUTTONDOWN and 2 is HTCAPTION, so Windows treats the press as one on the
        ' title bar and moves the window for as long as the button is held.
        Call SendMessage(Me.Handle.ToInt32, &HA1, 2, 0)

    End Sub
    Private Sub cbTipoInizioTaglio_KeyDown(ByVal eventSender As System.Object, ByVal EventArgs As System.Windows.Forms.KeyEventArgs) Handles cbTipoInizioTaglio.KeyDown
        Dim KeyCode As Short = EventArgs.KeyCode
        ' KeyData carries the modifier bits above the key code; dividing by &H10000 gives 1 for
        ' Shift, 2 for Control and 4 for Alt, summed when combined, so Shift = 4 below means Alt
        ' with no other modifier.
        Dim Shift As Short = EventArgs.KeyData \ &H10000

        ' Only Escape, Enter, Up, Down and keys pressed with Alt alone get through; for example
        ' Alt+F4 gives Shift 4 and passes, while Ctrl+C gives 2 with a key code outside the list
        ' and is swallowed.
        If Not ((KeyCode = System.Windows.Forms.Keys.Escape) Or (KeyCode = System.Windows.Forms.Keys.Enter) Or (Shift = 4) Or (KeyCode = System.Windows.Forms.Keys.Up) Or (KeyCode = System.Windows.Forms.Keys.Down)) Then
            ' Marking the key handled keeps the combo box from acting on any key outside the list
            ' above.
            EventArgs.Handled = True
            My.Computer.Keyboard.SendKeys("")
        End If
    End Sub

    Private Sub cbTipoInizioTaglio_KeyPress(ByVal eventSender As System.Object, ByVal EventArgs As System.Windows.Forms.KeyPressEventArgs) Handles cbTipoInizioTaglio.KeyPress
        ' Asc turns the typed character into its code so that 0 can serve as the marker for a
        ' discarded key.
        Dim KeyAscii As Short = Asc(EventArgs.KeyChar)

        ' While bCbReadOnly is set every typed character is replaced by code 0 and marked handled,
        ' so nothing reaches the box; otherwise the same character is written back unchanged.
        If bCbReadOnly Then KeyAscii = 0
        EventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then EventArgs.Handled = True
    End Sub

    ''' <summary>
    ''' Same key filter as cbTipoInizioTaglio_KeyDown, applied to cbAbrasivo.
    ''' </summary>
    Private Sub cbAbrasivo_KeyDown(ByVal eventSender As System.Object, ByVal EventArgs As System.Windows.Forms.KeyEventArgs) Handles cbAbrasivo.KeyDown
        Dim KeyCode As Short = EventArgs.KeyCode
        Dim Shift As Short = EventArgs.KeyData \ &H10000

        If Not ((KeyCode = System.Windows.Forms.Keys.Escape) Or (KeyCode = System.Windows.Forms.Keys.Enter) Or (Shift = 4) Or (KeyCode = System.Windows.Forms.Keys.Up) Or (KeyCode = System.Windows.Forms.Keys.Down)) Then
            EventArgs.Handled = True
            My.Computer.Keyboard.SendKeys("")
        End If
    End Sub

    ''' <summary>
    ''' Same rule as cbTipoInizioTaglio_KeyPress under the same bCbReadOnly flag, so both combo
    ''' boxes lock and unlock together.
    ''' </summary>
    Private Sub cbAbrasivo_KeyPress(ByVal eventSender As System.Object, ByVal EventArgs As System.Windows.Forms.KeyPressEventArgs) Handles cbAbrasivo.KeyPress
        Dim KeyAscii As Short = Asc(EventArgs.KeyChar)

        If bCbReadOnly Then KeyAscii = 0
        EventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then EventArgs.Handled = True
    End Sub

    Private Sub butSpessorePREV_GotFocus(sender As Object, e As EventArgs) Handles butSpessorePREV.GotFocus
    End Sub

    Private Sub butSpessoreNEXT_GotFocus(sender As Object, e As EventArgs) Handles butSpessoreNEXT.GotFocus
    End Sub

    Private Sub butSpessorePREV_MouseUp(sender As Object, e As MouseEventArgs) Handles butSpessorePREV.MouseUp
        ' ActControl is the control recorded by the LostFocus handlers of the text boxes; if its
        ' Name is empty focus stays where it is, otherwise focus returns to that control instead
        ' of staying on the button.
        If ActControl.Name <> "" Then
            ActControl.Focus()
        End If
    End Sub

    Private Sub butSpessoreNEXT_MouseUp(sender As Object, e As MouseEventArgs) Handles butSpessoreNEXT.MouseUp
        ' Same focus return as butSpessorePREV_MouseUp, using the same shared ActControl.
        If ActControl.Name <> "" Then
            ActControl.Focus()
        End If
    End Sub

    Private Sub txtAnticipoOff_LostFocus(sender As Object, e As EventArgs) Handles txtAnticipoOff.LostFocus
        ' This handler and the eight after it store whatever the form reports as its active
        ' control at the moment the text box loses focus; that shared field is what the two button
        ' MouseUp handlers read.
        ActControl = Me.ActiveControl
    End Sub

    Private Sub txtAnticipoRallentamento_LostFocus(sender As Object, e As EventArgs) Handles txtAnticipoRallentamento.LostFocus
        ActControl = Me.ActiveControl
    End Sub

    Private Sub txtAttesaScarico_LostFocus(sender As Object, e As EventArgs) Handles txtAttesaScarico.LostFocus
        ActControl = Me.ActiveControl
    End Sub

    Private Sub txtGiriAltaPressione_LostFocus(sender As Object, e As EventArgs) Handles txtGiriAltaPressione.LostFocus
        ActControl = Me.ActiveControl
    End Sub

    Private Sub txtGiriBassaPressione_LostFocus(sender As Object, e As EventArgs) Handles txtGiriBassaPressione.LostFocus
        ActControl = Me.ActiveControl
    End Sub
    Private Sub txtKerf_LostFocus(sender As Object, e As EventArgs) Handles txtKerf.LostFocus
        ActControl = Me.ActiveControl
    End Sub
    Private Sub txtPressioneDiTaglio_LostFocus(sender As Object, e As EventArgs) Handles txtPressioneDiTaglio.LostFocus
        ActControl = Me.ActiveControl
    End Sub

    Private Sub txtQuantitaAbrasivoAlta_LostFocus(sender As Object, e As EventArgs) Handles txtQuantitaAbrasivoAlta.LostFocus
        ActControl = Me.ActiveControl
    End Sub

    Private Sub txtQuantitaAbrasivoBassa_LostFocus(sender As Object, e As EventArgs) Handles txtQuantitaAbrasivoBassa.LostFocus
        ' Last of the recording handlers; a control without such a handler leaves ActControl
        ' unchanged when it loses focus.
        ActControl = Me.ActiveControl
    End Sub
End Class

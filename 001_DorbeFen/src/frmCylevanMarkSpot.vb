' Shows and edits the marking (MARK) parameters of one generator: four gas pressures and the arc
' current, with the gas names fixed to Argon. ShowParametriMarcatura_Cylevan fills the boxes from
' a process record and then snapshots them into tDatiVideoMARK_Cylevan. Load reads the captions
' and takes the same snapshot. Typing is gated by bPermettiModificaDati, and each text change
' calls CheckAndSetForeColor_Cylevan. When a box whose fore color is pure red loses focus, its
' text goes into the matching field of the user process in tDbCylevanMARK.USR. Generator lookups
' use IndexGeneratoreAttuale as a 1-based index, except in Activated, which reads the selected tab
' of frmPlasmaCylevan1.
Option Compare Text
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports DorbeFen.CylevanGenerali
Imports DorbeFen.CylevanGestioneTabelle
Partial Friend Class frmCylevanMarkSpot
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads this dialog's captions from the language file at szMsgFilePathDorbeFen. Each default is
    ''' the key name itself, so a missing key shows that name as the caption.
    ''' </summary>
    Sub LeggiFileTestiMarkSpot_Cylevan()

        Dim RitLet As Integer
        Dim Prodotto As String
        Dim Key As String
        Dim sRitorno As String


        Prodotto = "Cylevan"

        Key = "butChiudi"
        sRitorno = Space(256)
        ' GetPrivateProfileStringW fills the 256-space buffer from the Cylevan section, or with
        ' the default when the key is missing. For butChiudi that default is "F10", not the key
        ' name as for the other captions.
        RitLet = GetPrivateProfileStringW(Prodotto, Key, "F10", sRitorno, 256, szMsgFilePathDorbeFen)
        ' Every caption is the buffer with its surrounding spaces trimmed and then its final
        ' character cut off. The trimmed buffer must therefore hold at least one character,
        ' because VB.Left cannot take a length of -1.
        butChiudi.Text = VB.Left(Trim(sRitorno), Len(Trim(sRitorno)) - 1)
        Key = "frmMarcatura"
        sRitorno = Space(256)
        RitLet = GetPrivateProfileStringW(Prodotto, Key, "frmMarcatura", sRitorno, 256, szMsgFilePathDorbeFen)
        ' frmMarcatura here is a member of this form whose Text receives the caption; the form's
        ' own title is not set by this method.
        frmMarcatura.Text = VB.Left(Trim(sRitorno), Len(Trim(sRitorno)) - 1)

        Key = "labPlasmaPreflow"
        sRitorno = Space(256)
        ' From here the key names differ from the control names: the key "labPlasmaPreflow" fills
        ' labPlasmaPreflowMark, and the next three follow the same pattern. Only
        ' labCorrenteArcoMark uses its own name as its key.
        RitLet = GetPrivateProfileStringW(Prodotto, Key, "labPlasmaPreflow", sRitorno, 256, szMsgFilePathDorbeFen)
        labPlasmaPreflowMark.Text = VB.Left(Trim(sRitorno), Len(Trim(sRitorno)) - 1)
        Key = "labPlasmaCutflow"
        sRitorno = Space(256)
        RitLet = GetPrivateProfileStringW(Prodotto, Key, "labPlasmaCutflow", sRitorno, 256, szMsgFilePathDorbeFen)
        labPlasmaCutflowMark.Text = VB.Left(Trim(sRitorno), Len(Trim(sRitorno)) - 1)
        Key = "labSecondaryPreflow"
        sRitorno = Space(256)
        RitLet = GetPrivateProfileStringW(Prodotto, Key, "labSecondaryPreflow", sRitorno, 256, szMsgFilePathDorbeFen)
        labSecondaryPreflowMark.Text = VB.Left(Trim(sRitorno), Len(Trim(sRitorno)) - 1)
        Key = "labSecondaryCutflow"
        sRitorno = Space(256)
        RitLet = GetPrivateProfileStringW(Prodotto, Key, "labSecondaryCutflow", sRitorno, 256, szMsgFilePathDorbeFen)
        labSecondaryCutflowMark.Text = VB.Left(Trim(sRitorno), Len(Trim(sRitorno)) - 1)
        Key = "labCorrenteArcoMark"
        sRitorno = Space(256)
        RitLet = GetPrivateProfileStringW(Prodotto, Key, "labCorrenteArcoMark", sRitorno, 256, szMsgFilePathDorbeFen)
        labCorrenteArcoMark.Text = VB.Left(Trim(sRitorno), Len(Trim(sRitorno)) - 1)


        ' The reset and save captions come from the shared "InComune" section. The other captions
        ' come from the "Cylevan" section.
        Prodotto = "InComune"
        Key = "butFactory"
        sRitorno = Space(256)
        RitLet = GetPrivateProfileStringW(Prodotto, Key, "butFactory", sRitorno, 256, szMsgFilePathDorbeFen)
        butFactory.Text = VB.Left(Trim(sRitorno), Len(Trim(sRitorno)) - 1)
        Key = "butSalva"
        sRitorno = Space(256)
        RitLet = GetPrivateProfileStringW(Prodotto, Key, "butSalva", sRitorno, 256, szMsgFilePathDorbeFen)
        butSalva.Text = VB.Left(Trim(sRitorno), Len(Trim(sRitorno)) - 1)

    End Sub

    ''' <summary>
    ''' Loads one process record into the boxes and then snapshots what they show. tProcessoMARK is
    ''' passed ByRef but is only read here.
    ''' </summary>
    Public Sub ShowParametriMarcatura_Cylevan(ByRef tProcessoMARK As DATI_PROCESSO_C)
        Dim IndexGeneratore As Short

        IndexGeneratore = IndexGeneratoreAttuale

        ' The four gas boxes always get the fixed text Argon whatever the record holds, so only
        ' the pressures and the current come from the record.
        txtGasPreflowMark.Text = "Argon"
        txtGasCutflowMark.Text = "Argon"
        txtGasSecondaryPreflowMark.Text = "Argon"
        txtGasSecondaryCutflowMark.Text = "Argon"

        ' Each field read here is the same one that the matching Leave handler writes in the user
        ' process. For example, sPressionePreflow is read into txtPressionePreflowMark, and
        ' txtPressionePreflowMark_Leave writes it back. Every value passes through AggiornaPunto
        ' on the way in.
        txtPressionePreflowMark.Text = AggiornaPunto(tProcessoMARK.sPressionePreflow)
        txtPressioneCutflowMark.Text = AggiornaPunto(tProcessoMARK.sPressioneCutflow)
        txtPressioneSecondaryPreflowMark.Text = AggiornaPunto(tProcessoMARK.sPressioneSecondaryPreflow)
        txtPressioneSecondaryCutflowMark.Text = AggiornaPunto(tProcessoMARK.sPressioneSecondaryCutflow)

        txtCorrenteArcoMark.Text = AggiornaPunto(tProcessoMARK.sCurrentSet)

        ' Setting a box's Text above raises its TextChanged handler whenever the text actually
        ' changes, so those handlers run before this snapshot stores the newly loaded values.
        MemorizzaParametriVisualizzatiMARK_Cylevan()

    End Sub

    Private Sub frmCylevanMarkSpot_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        ' Load runs when the form is first shown. The snapshot below takes whatever the boxes hold
        ' then: the values from ShowParametriMarcatura_Cylevan if it ran earlier, otherwise the
        ' designer texts.
        LeggiFileTestiMarkSpot_Cylevan()

        MemorizzaParametriVisualizzatiMARK_Cylevan()

    End Sub

    Private Sub frmCylevanMarkSpot_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Activated

        Dim i As Short
        Dim IndexGeneratore As Short
        Dim sProces As String

        ' Option Strict Off lets the Integer handle serve as the condition, so any nonzero handle
        ' counts as true.
        If Me.Handle.ToInt32 Then
            Call SetTopmostWindow(Me.Handle.ToInt32)
        End If

        ' The generator comes from the selected tab of frmPlasmaCylevan1 (0-based, hence + 1). The
        ' other methods use IndexGeneratoreAttuale instead. If the two differ, the caption names a
        ' different generator from the one being edited.
        IndexGeneratore = frmPlasmaCylevan1.tabStripCylevan.SelectedIndex + 1
        ' The tab index has 1 added and then 1 taken away again, so tab 0 reads element 0 of
        ' tArrayGeneratori_Cylevan.
        sProces = tArrayGeneratori_Cylevan(IndexGeneratore - 1).sFunzioneH

        ' The loop has no Exit For, so when several entries match, the last one wins. When no
        ' entry matches, txtProcessoAttivo keeps whatever text it had before.
        For i = 0 To UBound(ArrayProcessi_Cylevan)
            ' Characters 2 to 6 of each entry are compared with sFunzioneH. Option Compare Text
            ' makes the test case-insensitive: an entry "xABCDE rest" matches "abcde". An
            ' sFunzioneH of any length other than five never matches.
            If sProces = Mid(ArrayProcessi_Cylevan(i), 2, 5) Then
                txtProcessoAttivo.Text = ArrayProcessi_Cylevan(i)
            End If
        Next i

        VerificaSeDatiSonoCambiatiSettaColore_Cylevan()

        ' DoEvents processes the pending window messages before Activated returns, so the new
        ' process text can paint at once.
        System.Windows.Forms.Application.DoEvents()

    End Sub

    ''' <summary>
    ''' Copies the shown pressures and arc current into tDatiVideoMARK_Cylevan for the current
    ''' generator.
    ''' </summary>
    Sub MemorizzaParametriVisualizzatiMARK_Cylevan()
        Dim IndexGeneratore As Short

        ' IndexGeneratoreAttuale is used as a 1-based index, so generator 1 maps to element 0 and
        ' the value must be at least 1.
        IndexGeneratore = IndexGeneratoreAttuale


        With tDatiVideoMARK_Cylevan(IndexGeneratore - 1)
            ' The fixed gas boxes are not part of the snapshot; only the four pressures and the
            ' arc current are kept.
            .txtPressionePreflowMark = txtPressionePreflowMark.Text
            .txtPressioneCutflowMark = txtPressioneCutflowMark.Text
            .txtPressioneSecondaryPreflowMark = txtPressioneSecondaryPreflowMark.Text
            .txtPressioneSecondaryCutflowMark = txtPressioneSecondaryCutflowMark.Text
            .txtCorrenteArcoMark = txtCorrenteArcoMark.Text

        End With


    End Sub

    Private Sub butFactory_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles butFactory.Click

        ' The reset and the recolor run only while the button is enabled. The recolor comes after
        ' RipristinaDatiFactory_Cylevan so that it sees the data the reset leaves behind.
        If butFactory.Enabled = True Then
            RipristinaDatiFactory_Cylevan()
            VerificaSeDatiSonoCambiatiSettaColore_Cylevan()
        End If

    End Sub

    Private Sub butSalva_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles butSalva.Click

        If butSalva.Enabled = True Then

            ' Saving comes before the recolor so that the recolor runs against the data as it
            ' stands after the save.
            SalvaProcessoAttuale_Cylevan()

            VerificaSeDatiSonoCambiatiSettaColore_Cylevan()

        End If

    End Sub
    Private Sub butChiudi_Click(ByVal sender As System.Object, ByVal eventArgs As System.EventArgs) Handles butChiudi.Click

        ' Closing saves first, with no prompt, whenever butSalva is enabled, and then closes in
        ' every case. When butSalva is disabled, any edits are left unsaved by this handler.
        If butSalva.Enabled = True Then
            SalvaProcessoAttuale_Cylevan()
            VerificaSeDatiSonoCambiatiSettaColore_Cylevan()
        End If
        Me.Close()

    End Sub

    ''' <summary>
    ''' The Boolean result is discarded; only the call matters. The Leave handler below then decides
    ''' from this box's ForeColor whether to store the value.
    ''' </summary>
    Private Sub txtPressionePreflowMark_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtPressionePreflowMark.TextChanged
        Dim ReturnValue As Boolean
        ReturnValue = CheckAndSetForeColor_Cylevan(txtPressionePreflowMark)
    End Sub
    Private Sub txtPressionePreflowMark_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtPressionePreflowMark.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        ' When editing is not allowed, SuppressKeyPress stops the KeyPress event, so no character
        ' reaches the box. KeyCode and Shift are locals, so clearing KeyCode affects nothing
        ' outside this handler.
        If bPermettiModificaDati = False Then
            KeyCode = 0
            eventArgs.SuppressKeyPress = True
            Exit Sub
        End If

    End Sub
    Private Sub txtPressionePreflowMark_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtPressionePreflowMark.KeyPress
        ' Whatever value KeyAscii holds after TxtFieldCharManage_Cylevan is written back as the
        ' typed character. A value of 0 drops the keystroke instead.
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        TxtFieldCharManage_Cylevan(KeyAscii, txtPressionePreflowMark)
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    Private Sub txtPressionePreflowMark_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtPressionePreflowMark.Leave
        Dim IndexProcess As Short
        Dim IndexGeneratore As Short

        IndexGeneratore = IndexGeneratoreAttuale
        ' An emptied box becomes "0" before the color test. Setting Text raises TextChanged, so
        ' CheckAndSetForeColor_Cylevan runs on the "0" before the color is read.
        If txtPressionePreflowMark.Text = "" Then txtPressionePreflowMark.Text = "0"

        ' OLE value 255 is pure red. Only a box in that color is copied into the user process; any
        ' other color leaves tDbCylevanMARK untouched.
        If System.Drawing.ColorTranslator.ToOle(txtPressionePreflowMark.ForeColor) = 255 Then
            ' The user process is found from the current generator's sFunzioneH, which is the same
            ' key Activated uses to fill txtProcessoAttivo.
            IndexProcess = FindProcessIndexMARK_USR_Cylevan(tArrayGeneratori_Cylevan(IndexGeneratore - 1).sFunzioneH)
            With tDbCylevanMARK.USR.sProcessi(IndexProcess)
                ' The text goes through MettiPunto twice before it is stored. Only the USR record
                ' changes here; the tDatiVideoMARK_Cylevan snapshot keeps the value from the last
                ' Show or Load.
                .sPressionePreflow = MettiPunto(MettiPunto(txtPressionePreflowMark.Text))
            End With
        End If
    End Sub
    Private Sub txtPressioneCutflowMark_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtPressioneCutflowMark.TextChanged
        Dim ReturnValue As Boolean
        ReturnValue = CheckAndSetForeColor_Cylevan(txtPressioneCutflowMark)
    End Sub
    Private Sub txtPressioneCutflowMark_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtPressioneCutflowMark.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        If bPermettiModificaDati = False Then
            KeyCode = 0
            eventArgs.SuppressKeyPress = True
            Exit Sub
        End If

    End Sub
    Private Sub txtPressioneCutflowMark_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtPressioneCutflowMark.KeyPress
        ' Asc and Chr convert between the typed char and a Short code, so
        ' TxtFieldCharManage_Cylevan can swap the character as well as drop it.
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        TxtFieldCharManage_Cylevan(KeyAscii, txtPressioneCutflowMark)
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    Private Sub txtPressioneCutflowMark_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtPressioneCutflowMark.Leave
        Dim IndexProcess As Short
        Dim IndexGeneratore As Short

        IndexGeneratore = IndexGeneratoreAttuale
        If txtPressioneCutflowMark.Text = "" Then txtPressioneCutflowMark.Text = "0"

        ' This is the same red-only rule as for the preflow box: a box in any other color is reset
        ' to "0" if empty but not stored.
        If System.Drawing.ColorTranslator.ToOle(txtPressioneCutflowMark.ForeColor) = 255 Then
            IndexProcess = FindProcessIndexMARK_USR_Cylevan(tArrayGeneratori_Cylevan(IndexGeneratore - 1).sFunzioneH)
            With tDbCylevanMARK.USR.sProcessi(IndexProcess)
                ' Writes sPressioneCutflow, the field that ShowParametriMarcatura_Cylevan loads
                ' into this box.
                .sPressioneCutflow = MettiPunto(MettiPunto(txtPressioneCutflowMark.Text))
            End With
        End If
    End Sub
    ''' <summary>
    ''' The handler names put Secondary and Pressione in the opposite order from the control names.
    ''' The Handles clause, not the name, binds each handler to its box.
    ''' </summary>
    Private Sub txtSecondaryPressionePreflowMark_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtPressioneSecondaryPreflowMark.TextChanged
        Dim ReturnValue As Boolean
        ReturnValue = CheckAndSetForeColor_Cylevan(txtPressioneSecondaryPreflowMark)
    End Sub
    Private Sub txtSecondaryPressionePreflowMark_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtPressioneSecondaryPreflowMark.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        If bPermettiModificaDati = False Then
            KeyCode = 0
            eventArgs.SuppressKeyPress = True
            Exit Sub
        End If

    End Sub
    Private Sub txtSecondaryPressionePreflowMark_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtPressioneSecondaryPreflowMark.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        TxtFieldCharManage_Cylevan(KeyAscii, txtPressioneSecondaryPreflowMark)
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    Private Sub txtSecondaryPressionePreflowMark_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtPressioneSecondaryPreflowMark.Leave
        Dim IndexProcess As Short
        Dim IndexGeneratore As Short

        IndexGeneratore = IndexGeneratoreAttuale
        If txtPressioneSecondaryPreflowMark.Text = "" Then txtPressioneSecondaryPreflowMark.Text = "0"

        If System.Drawing.ColorTranslator.ToOle(txtPressioneSecondaryPreflowMark.ForeColor) = 255 Then
            IndexProcess = FindProcessIndexMARK_USR_Cylevan(tArrayGeneratori_Cylevan(IndexGeneratore - 1).sFunzioneH)
            With tDbCylevanMARK.USR.sProcessi(IndexProcess)
                ' Writes sPressioneSecondaryPreflow of the user process for the generator in
                ' IndexGeneratoreAttuale, which can differ from the tab Activated reads.
                .sPressioneSecondaryPreflow = MettiPunto(MettiPunto(txtPressioneSecondaryPreflowMark.Text))
            End With
        End If
    End Sub
    Private Sub txtSecondaryPressioneCutflowMark_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtPressioneSecondaryCutflowMark.TextChanged
        Dim ReturnValue As Boolean
        ReturnValue = CheckAndSetForeColor_Cylevan(txtPressioneSecondaryCutflowMark)
    End Sub
    Private Sub txtSecondaryPressioneCutflowMark_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtPressioneSecondaryCutflowMark.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        If bPermettiModificaDati = False Then
            KeyCode = 0
            eventArgs.SuppressKeyPress = True
            Exit Sub
        End If

    End Sub
    Private Sub txtSecondaryPressioneCutflowMark_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtPressioneSecondaryCutflowMark.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        TxtFieldCharManage_Cylevan(KeyAscii, txtPressioneSecondaryCutflowMark)
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    Private Sub txtSecondaryPressioneCutflowMark_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtPressioneSecondaryCutflowMark.Leave
        Dim IndexProcess As Short
        Dim IndexGeneratore As Short

        IndexGeneratore = IndexGeneratoreAttuale
        If txtPressioneSecondaryCutflowMark.Text = "" Then txtPressioneSecondaryCutflowMark.Text = "0"

        If System.Drawing.ColorTranslator.ToOle(txtPressioneSecondaryCutflowMark.ForeColor) = 255 Then
            IndexProcess = FindProcessIndexMARK_USR_Cylevan(tArrayGeneratori_Cylevan(IndexGeneratore - 1).sFunzioneH)
            With tDbCylevanMARK.USR.sProcessi(IndexProcess)
                ' Writes sPressioneSecondaryCutflow in the same way; each Leave handler touches
                ' only its own field of the record.
                .sPressioneSecondaryCutflow = MettiPunto(MettiPunto(txtPressioneSecondaryCutflowMark.Text))
            End With
        End If
    End Sub

    Private Sub txtCorrenteArcoMark_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtCorrenteArcoMark.TextChanged
        Dim ReturnValue As Boolean
        ReturnValue = CheckAndSetForeColor_Cylevan(txtCorrenteArcoMark)
    End Sub

    Private Sub txtCorrenteArcoMark_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtCorrenteArcoMark.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        ' The same edit gate guards the arc current as the pressures, so while
        ' bPermettiModificaDati is False none of the five boxes accepts typed characters.
        If bPermettiModificaDati = False Then
            KeyCode = 0
            eventArgs.SuppressKeyPress = True
            Exit Sub
        End If

    End Sub

    Private Sub txtCorrenteArcoMark_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtCorrenteArcoMark.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        TxtFieldCharManage_Cylevan(KeyAscii, txtCorrenteArcoMark)
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub txtCorrenteArcoMark_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtCorrenteArcoMark.Leave
        Dim IndexProcess As Short
        Dim IndexGeneratore As Short

        IndexGeneratore = IndexGeneratoreAttuale
        ' The arc current follows the same empty-to-"0" rule, applied before the color check.
        If txtCorrenteArcoMark.Text = "" Then txtCorrenteArcoMark.Text = "0"

        If System.Drawing.ColorTranslator.ToOle(txtCorrenteArcoMark.ForeColor) = 255 Then
            IndexProcess = FindProcessIndexMARK_USR_Cylevan(tArrayGeneratori_Cylevan(IndexGeneratore - 1).sFunzioneH)
            With tDbCylevanMARK.USR.sProcessi(IndexProcess)
                ' sCurrentSet is both the field that Show reads for this box and the field written
                ' here, so a stored edit comes back the next time the record is shown.
                .sCurrentSet = MettiPunto(MettiPunto(txtCorrenteArcoMark.Text))
            End With
        End If
    End Sub

End Class

' Lets the user pick a value not yet in the combo box held in Generali.cbAttiva, and hands it back
' through Generali.szElementoSelezionato. On load the caller's control name selects a category
' (currents, gas types or thicknesses) stored in Generali.szComboBOX, which LeggiTesti then uses
' to read captions from the message INI file. Candidates come from numbered keys in the calling
' form's configuration INI file; Aggiungi returns the chosen text and Esci an empty string, both
' closing the form.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Friend Class frmSelezionaItem
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Reads the title and button captions from section InComune; szComboBOX must be set first, as
    ''' Load does, because it picks the title key and unit label.
    ''' </summary>
    Private Sub LeggiTesti()
        '-------------------------------------------------------
        ' Descrizione:
        '  Lettura dei messaggi di ritorno da file INI
        '-------------------------------------------------------
        '-------------------------------------------------------
        ' Dati Dichiarati
        '-------------------------------------------------------
        Dim x As Integer
        Dim MieAppString As String
        Dim Chiave As String
        Dim ValoreDefault As String
        Dim strField As String
        '-------------------------------------------------------
        MieAppString = ""
        Select Case Generali.szComboBOX
            Case "Correnti"
                MieAppString = "frmSelezionaItemTitolo_Corrente"
                labCombo.Text = "amps"
            Case "Tipi Di Gas"
                MieAppString = "frmSelezionaItemTitolo_Gas"
                labCombo.Text = ""
            Case "Spessori"
                MieAppString = "frmSelezionaItemTitolo_Spessore"
                labCombo.Text = "mm"
        End Select
        Chiave = "InComune"
        ValoreDefault = "cccc"
        strField = Space(256)
        x = Generali.GetPrivateProfileString(Chiave, MieAppString, ValoreDefault, strField, 256, Generali.szMsgFilePathDorbeFen)
        ' The 256-space buffer receives the value plus a terminating null, so Trim strips the
        ' trailing spaces and Left drops the null; a missing key yields the default, e.g. cccc.
        Me.Text = VB.Left(Trim(strField), Len(Trim(strField)) - 1)

        MieAppString = "frmSelezionaItem_butEsci"
        ValoreDefault = "bbbb"
        strField = Space(256)
        x = Generali.GetPrivateProfileString(Chiave, MieAppString, ValoreDefault, strField, 256, Generali.szMsgFilePathDorbeFen)
        butEsci.Text = VB.Left(Trim(strField), Len(Trim(strField)) - 1)

        MieAppString = "frmSelezionaItem_butAggiungi"
        ValoreDefault = "bbbb"
        strField = Space(256)
        x = Generali.GetPrivateProfileString(Chiave, MieAppString, ValoreDefault, strField, 256, Generali.szMsgFilePathDorbeFen)
        butAggiungi.Text = VB.Left(Trim(strField), Len(Trim(strField)) - 1)

    End Sub

    Private Sub frmSelezionaItem_Activated(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles MyBase.Activated
        ' Re-asserts topmost placement each time the form is activated.
        If (Me.Handle.ToInt32 <> 0) Then
            Call Generali.SetTopmostWindow(Me.Handle.ToInt32)
        End If
    End Sub
    Private Sub frmSelezionaItem_Load(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles MyBase.Load
        '------------------------------------------------------------
        ' Descrizione:
        '  Gestisce la valorizzazione della combo seondo quella
        '  Richiamante
        '------------------------------------------------------------
        ' Dati Dichiarati
        '------------------------------------------------------------
        '------------------------------------------------------------
        Dim x As Short
        Dim y As Short
        Dim max As Short
        Dim _App_ As String
        Dim _Chiave_ As String
        Dim _Key_ As String
        Dim _Ritorno_ As Short
        Dim MyControlReturnString As String
        Dim MyControlReturnClean As String
        Dim MyControlName As String
        Dim MyControlIndex As Short
        _App_ = ""
        _Key_ = ""
        MyControlName = Generali.cbAttiva.Name
        MyControlIndex = InStr(MyControlName, "_")
        ' A name containing an underscore loses its first and last two characters: _cbCorrente_0,
        ' 13 characters, becomes Mid from position 2 for 10 characters, cbCorrente.
        If MyControlIndex <> 0 Then
            MyControlName = Mid(MyControlName, 2, Len(MyControlName) - 3)
        End If
        Select Case MyControlName
            Case "cbCorrente"
                _App_ = "Correnti"
                Generali.szComboBOX = "Correnti"
            Case "cbTipoGas"
                _App_ = "Tipi Di Gas"
                Generali.szComboBOX = "Tipi Di Gas"
            Case "cbSpessore"
                _App_ = "Spessori"
                Generali.szComboBOX = "Spessori"
        End Select
        Call LeggiTesti()
        cbElementi.Items.Clear()
        x = 0
        ' Keys 00, 01, 02 and so on are read in order until a lookup returns 0 characters; the
        ' empty default makes a missing key return 0, so a gap or an empty value ends the list,
        ' and a caller form other than frmHyper or frmOssiTaglio ends it at once.
        Do
            _Chiave_ = VB6.Format(x, "00")
            MyControlReturnString = Space(256)
            Select Case Generali.cbAttiva.FindForm.Name
                Case "frmHyper"
                    _Ritorno_ = Generali.GetPrivateProfileString(_App_, _Chiave_, _Key_, MyControlReturnString, 256, HyperGenerali.szConfigFilePathHyper)
                Case "frmOssiTaglio"
                    _Ritorno_ = Generali.GetPrivateProfileString(_App_, _Chiave_, _Key_, MyControlReturnString, 256, OssitaglioGenerali.szConfigFilePathOssiTaglio)
                Case Else
                    _Ritorno_ = 0
            End Select
            If _Ritorno_ = 0 Then
                ' Aggiungi is enabled only when a candidate was found, with the first preselected.
                If cbElementi.Items.Count > 0 Then
                    cbElementi.SelectedIndex = 0
                    butAggiungi.Enabled = True
                Else
                    butAggiungi.Enabled = False
                End If
                Exit Do
            Else
                MyControlReturnClean = VB.Left(Trim(MyControlReturnString), Len(Trim(MyControlReturnString)) - 1)
                MyControlReturnClean = Utility.AggiornaPunto(MyControlReturnClean)
                ' Values already in the calling combo box are skipped by jumping to the counter
                ' increment; comparison uses the text returned by Utility.AggiornaPunto.
                max = Generali.cbAttiva.Items.Count - 1
                For y = 0 To max
                    If MyControlReturnClean = VB6.GetItemString(Generali.cbAttiva, y) Then
                        GoTo nextX
                    End If
                Next y
                cbElementi.Items.Add((MyControlReturnClean))
            End If
nextX:
            x = x + 1
        Loop
    End Sub
    '------------------------------------------------------------
    ' Gestione Tastiera in Form
    '------------------------------------------------------------
    Private Sub frmSelezionaItem_KeyDown(ByVal eventSender As Object, ByVal eventArgs As KeyEventArgs) Handles MyBase.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        ' Dividing KeyData by &H10000 leaves the modifier bits: 1 is Shift, 2 Control, 4 Alt
        ' alone.
        Dim Shift As Short = eventArgs.KeyData \ &H10000

        ' Every key other than Escape, Space, Return, Up and Down is marked handled, unless Alt
        ' alone is held.
        If KeyCode <> System.Windows.Forms.Keys.Escape And KeyCode <> System.Windows.Forms.Keys.Space And KeyCode <> System.Windows.Forms.Keys.Return And (Shift <> 4 And (KeyCode <> System.Windows.Forms.Keys.Up And KeyCode <> System.Windows.Forms.Keys.Down)) Then
            KeyCode = 0
            eventArgs.Handled = True
        End If
    End Sub
    Private Sub frmSelezionaItem_KeyPress(ByVal eventSender As Object, ByVal eventArgs As KeyPressEventArgs) Handles MyBase.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

        ' Every typed character is swallowed: KeyAscii is forced to 0, so the character becomes
        ' Chr(0) and Handled is always set.
        KeyAscii = 0
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    Private Sub butEsci_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles butEsci.Click
        '--------------------------------------------------------------
        ' Descrizione:
        '  Esce dalla visualizzazione, Senza selezione
        '--------------------------------------------------------------
        Generali.szElementoSelezionato = ""
        Me.Close()
    End Sub
    Private Sub butAggiungi_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles butAggiungi.Click
        '-------------------------------------------------------------
        ' Descrizione:
        '  Ritorna l'Elemento selezionato come scelto dall'utente
        '-------------------------------------------------------------
        Generali.szElementoSelezionato = cbElementi.Text
        Me.Close()
    End Sub
End Class

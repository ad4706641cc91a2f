' Loads this form's on-screen text from a Windows INI-style language file, one key at a time,
' through GetPrivateProfileStringW. Every lookup follows the same steps: choose a section, a key
' and a fallback text, give the call a fresh 256-character buffer, then trim the result and drop
' its last character before assigning it. Keys come from either the Kjellberg section or the
' InComune section, and most label keys fill a pair of controls indexed 1 and 2. Some controls are
' written more than once in the sequence, so the last read decides their caption and the order of
' the blocks matters.
Partial Friend Class frmKjellberg
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads every caption of this form from the language file at szMsgFilePathDorbeFen and also
    ''' sets the shared strings MsgAttenzione, MsgRipristinaDatiFactory, stbInitInCorso_K and
    ''' MemFrmGasPlasma. Each block only reassigns what differs from the block before, so Sezione
    ''' and Formato carry over until they are set again.
    ''' </summary>
    Public Sub LeggiFileTesti_Kjellberg()
        ' Receives the character count that GetPrivateProfileStringW returns; each call overwrites
        ' it.
        Dim i As Int32
        Dim Sezione As String
        Dim Chiave As String
        ' Formato is the fallback text the API copies into the buffer when the key is not found in
        ' the section, so it is what the screen shows when the language file has no entry for that
        ' key.
        Dim Formato As String
        ' Appoggio is the receiving buffer, and it must be at least as long as the size argument
        ' of 256 passed along with it.
        Dim Appoggio As String

        Sezione = "Kjellberg"
        Chiave = "labTitolo"
        Formato = "tttt"
        ' A new buffer of 256 spaces is built before each read so its length matches the size of
        ' 256 given to the call; the same reset is repeated before every later lookup.
        Appoggio = Space(256)
        ' GetPrivateProfileStringW looks up Chiave in the Sezione section of the file named by
        ' szMsgFilePathDorbeFen and writes the value, or Formato when the key is absent, into
        ' Appoggio.
        i = GetPrivateProfileStringW(Sezione, Chiave, Formato, Appoggio, 256, szMsgFilePathDorbeFen)
        ' Trim strips the padding spaces, then Left keeps all but the final character of what
        ' remains, so a trimmed text of 9 characters yields its first 8. The trimmed text needs at
        ' least one character, because a length of -1 makes Strings.Left raise an
        ' ArgumentException.
        labTitolo.Text = Strings.Left(Trim(Appoggio), Len(Trim(Appoggio)) - 1)

        Sezione = "InComune"
        Formato = "Plasma"
        Chiave = "tabStripText"
        Dim NumLinguaggi As Int16
        Appoggio = Space(256)
        i = GetPrivateProfileStringW(Sezione, Chiave, Formato, Appoggio, 256, szMsgFilePathDorbeFen)
        ' NumLinguaggi counts from 1 so it can be shown in the caption, while TabPages is
        ' zero-based, hence the -1. If the shortened text is Plasma and there are two pages, the
        ' tabs read Plasma 1 and Plasma 2; with no pages the loop does not run.
        For NumLinguaggi = 1 To tabStripKjellberg.TabPages.Count
            ' Every page gets the same text read once above, so only the appended number tells the
            ' pages apart.
            tabStripKjellberg.TabPages.Item(NumLinguaggi - 1).Text = Strings.Left(Trim(Appoggio), Len(Trim(Appoggio)) - 1) & " " & CStr(NumLinguaggi)
            ' Appearance is set inside the loop, so it is applied once per page and never when the
            ' control has no pages.
            tabStripKjellberg.Appearance = TabAppearance.Normal
        Next

        ' The function-key buttons follow, with fallbacks F1 to F10; Sezione changes only where
        ' the next button's key lives in the other section.
        Sezione = "InComune"
        Formato = "F1"
        Chiave = "butFactory"
        Appoggio = Space(256)
        i = GetPrivateProfileStringW(Sezione, Chiave, Formato, Appoggio, 256, szMsgFilePathDorbeFen)
        butFactory.Text = Strings.Left(Trim(Appoggio), Len(Trim(Appoggio)) - 1)

        ' Sezione is still InComune from the block above, so butSalva is looked up there.
        Formato = "F2"
        Chiave = "butSalva"
        Appoggio = Space(256)
        i = GetPrivateProfileStringW(Sezione, Chiave, Formato, Appoggio, 256, szMsgFilePathDorbeFen)
        butSalva.Text = Strings.Left(Trim(Appoggio), Len(Trim(Appoggio)) - 1)

        ' butPartiDiUsura, butFaultInfo and butMonitor are read from the Kjellberg section, which
        ' the next two blocks keep.
        Sezione = "Kjellberg"
        Formato = "F3"
        Chiave = "butPartiDiUsura"
        Appoggio = Space(256)
        i = GetPrivateProfileStringW(Sezione, Chiave, Formato, Appoggio, 256, szMsgFilePathDorbeFen)
        butPartiDiUsura.Text = Strings.Left(Trim(Appoggio), Len(Trim(Appoggio)) - 1)

        Formato = "F4"
        Chiave = "butFaultInfo"
        Appoggio = Space(256)
        i = GetPrivateProfileStringW(Sezione, Chiave, Formato, Appoggio, 256, szMsgFilePathDorbeFen)
        butFaultInfo.Text = Strings.Left(Trim(Appoggio), Len(Trim(Appoggio)) - 1)

        Formato = "F5"
        Chiave = "butMonitor"
        Appoggio = Space(256)
        i = GetPrivateProfileStringW(Sezione, Chiave, Formato, Appoggio, 256, szMsgFilePathDorbeFen)
        butMonitor.Text = Strings.Left(Trim(Appoggio), Len(Trim(Appoggio)) - 1)

        ' Back to InComune for butPlasma through butInviaDati, whose fallbacks run from F6 to F10.
        Sezione = "InComune"
        Formato = "F6"
        Chiave = "butPlasma"
        Appoggio = Space(256)
        i = GetPrivateProfileStringW(Sezione, Chiave, Formato, Appoggio, 256, szMsgFilePathDorbeFen)
        butPlasma.Text = Strings.Left(Trim(Appoggio), Len(Trim(Appoggio)) - 1)

        Formato = "F7"
        Chiave = "butOssiTaglio"
        Appoggio = Space(256)
        i = GetPrivateProfileStringW(Sezione, Chiave, Formato, Appoggio, 256, szMsgFilePathDorbeFen)
        butOssiTaglio.Text = Strings.Left(Trim(Appoggio), Len(Trim(Appoggio)) - 1)

        Formato = "F8"
        Chiave = "butWaterJet"
        Appoggio = Space(256)
        i = GetPrivateProfileStringW(Sezione, Chiave, Formato, Appoggio, 256, szMsgFilePathDorbeFen)
        butWaterJet.Text = Strings.Left(Trim(Appoggio), Len(Trim(Appoggio)) - 1)

        Formato = "F9"
        Chiave = "butLaser"
        Appoggio = Space(256)
        i = GetPrivateProfileStringW(Sezione, Chiave, Formato, Appoggio, 256, szMsgFilePathDorbeFen)
        butLaser.Text = Strings.Left(Trim(Appoggio), Len(Trim(Appoggio)) - 1)

        Formato = "F10"
        Chiave = "butInviaDati"
        Appoggio = Space(256)
        i = GetPrivateProfileStringW(Sezione, Chiave, Formato, Appoggio, 256, szMsgFilePathDorbeFen)
        butInviaDati.Text = Strings.Left(Trim(Appoggio), Len(Trim(Appoggio)) - 1)

        ' Sezione is already InComune at this point, so reassigning it does not change the lookup.
        Sezione = "InComune"
        Formato = "ffff"
        Chiave = "frmProcesso"
        Appoggio = Space(256)
        i = GetPrivateProfileStringW(Sezione, Chiave, Formato, Appoggio, 256, szMsgFilePathDorbeFen)
        ' Risposta indexes the paired controls, and every loop that uses it assumes that indexes 1
        ' and 2 both exist in each control array.
        Dim Risposta As Short
        For Risposta = 1 To 2
            frmProcesso(Risposta).Text = Strings.Left(Trim(Appoggio), Len(Trim(Appoggio)) - 1)
        Next Risposta

        ' Chiave is still frmProcesso, so this second read fetches the same text as the block
        ' above and caches it in the shared MemFrmGasPlasma before setting frmProcessiTaglio.
        Formato = "ffff"
        Appoggio = Space(256)
        i = GetPrivateProfileStringW(Sezione, Chiave, Formato, Appoggio, 256, szMsgFilePathDorbeFen)
        MemFrmGasPlasma = Strings.Left(Trim(Appoggio), Len(Trim(Appoggio)) - 1)
        frmProcessiTaglio.Text = MemFrmGasPlasma


        ' Section and fallback carry over from the frmProcesso read, so this key is looked up in
        ' InComune with the fallback ffff.
        Chiave = "frmDatiGenerali"
        Appoggio = Space(256)
        i = GetPrivateProfileStringW(Sezione, Chiave, Formato, Appoggio, 256, szMsgFilePathDorbeFen)
        For Risposta = 1 To 2
            frmDatiGenerali(Risposta).Text = Strings.Left(Trim(Appoggio), Len(Trim(Appoggio)) - 1)
        Next Risposta

        ' From here on the label keys come from the Kjellberg section.
        Sezione = "Kjellberg"
        Formato = "ffff"
        Chiave = "frmGasPlasma"
        Appoggio = Space(256)
        i = GetPrivateProfileStringW(Sezione, Chiave, Formato, Appoggio, 256, szMsgFilePathDorbeFen)
        ' MemFrmGasPlasma is overwritten here, so after the method ends it holds the frmGasPlasma
        ' text and not the frmProcesso text stored above.
        MemFrmGasPlasma = Strings.Left(Trim(Appoggio), Len(Trim(Appoggio)) - 1)
        For Risposta = 1 To 2
            frmGasPlasma(Risposta).Text = MemFrmGasPlasma
        Next Risposta

        ' The three labPlasmaPG captions set in these blocks are read again further down with a
        ' dotted fallback. Their final text is therefore either the file's entry or the dots, and
        ' the plasma gas fallbacks given here never last past the method.
        Formato = "plasma gas 1"
        Chiave = "labPlasmaPG1"
        Appoggio = Space(256)
        i = GetPrivateProfileStringW(Sezione, Chiave, Formato, Appoggio, 256, szMsgFilePathDorbeFen)
        For Risposta = 1 To 2
            labPlasmaPG1(Risposta).Text = Strings.Left(Trim(Appoggio), Len(Trim(Appoggio)) - 1)
        Next Risposta

        Formato = "plasma gas 2"
        Chiave = "labPlasmaPG2"
        Appoggio = Space(256)
        i = GetPrivateProfileStringW(Sezione, Chiave, Formato, Appoggio, 256, szMsgFilePathDorbeFen)
        For Risposta = 1 To 2
            labPlasmaPG2(Risposta).Text = Strings.Left(Trim(Appoggio), Len(Trim(Appoggio)) - 1)
        Next Risposta

        Formato = "plasma gas 3"
        Chiave = "labPlasmaPG3"
        Appoggio = Space(256)
        i = GetPrivateProfileStringW(Sezione, Chiave, Formato, Appoggio, 256, szMsgFilePathDorbeFen)
        For Risposta = 1 To 2
            labPlasmaPG3(Risposta).Text = Strings.Left(Trim(Appoggio), Len(Trim(Appoggio)) - 1)
        Next Risposta

        Formato = "swirl gas WG1"
        Chiave = "labPlasmaWG1"
        Appoggio = Space(256)
        i = GetPrivateProfileStringW(Sezione, Chiave, Formato, Appoggio, 256, szMsgFilePathDorbeFen)
        For Risposta = 1 To 2
            labPlasmaWG1(Risposta).Text = Strings.Left(Trim(Appoggio), Len(Trim(Appoggio)) - 1)
        Next Risposta

        Formato = "swirl gas WG2"
        Chiave = "labPlasmaWG2"
        Appoggio = Space(256)
        i = GetPrivateProfileStringW(Sezione, Chiave, Formato, Appoggio, 256, szMsgFilePathDorbeFen)
        For Risposta = 1 To 2
            labPlasmaWG2(Risposta).Text = Strings.Left(Trim(Appoggio), Len(Trim(Appoggio)) - 1)
        Next Risposta

        ' The text for labIgnitionGasZG comes from the key labSwirlZG, not from a key with the
        ' control's own name.
        Formato = "gas ZG"
        Chiave = "labSwirlZG"
        Appoggio = Space(256)
        i = GetPrivateProfileStringW(Sezione, Chiave, Formato, Appoggio, 256, szMsgFilePathDorbeFen)
        For Risposta = 1 To 2
            labIgnitionGasZG(Risposta).Text = Strings.Left(Trim(Appoggio), Len(Trim(Appoggio)) - 1)
        Next Risposta

        ' From here on each fallback is a run of dots, which is what a label shows when its key is
        ' missing from the file.
        Formato = "..........."
        Chiave = "labMateriale"
        Appoggio = Space(256)
        i = GetPrivateProfileStringW(Sezione, Chiave, Formato, Appoggio, 256, szMsgFilePathDorbeFen)
        For Risposta = 1 To 2
            labMateriale(Risposta).Text = Strings.Left(Trim(Appoggio), Len(Trim(Appoggio)) - 1)
        Next Risposta

        Formato = "..........."
        Chiave = "labSpessore"
        Appoggio = Space(256)
        i = GetPrivateProfileStringW(Sezione, Chiave, Formato, Appoggio, 256, szMsgFilePathDorbeFen)
        For Risposta = 1 To 2
            labSpessore(Risposta).Text = Strings.Left(Trim(Appoggio), Len(Trim(Appoggio)) - 1)
        Next Risposta

        ' The labCorrenteNominale text set here is replaced later by the labCorrenteArco entry, so
        ' this value does not last past the method.
        Formato = "..........."
        Chiave = "labCorrenteNominale"
        Appoggio = Space(256)
        i = GetPrivateProfileStringW(Sezione, Chiave, Formato, Appoggio, 256, szMsgFilePathDorbeFen)
        For Risposta = 1 To 2
            labCorrenteNominale(Risposta).Text = Strings.Left(Trim(Appoggio), Len(Trim(Appoggio)) - 1)
        Next Risposta

        Formato = "..........."
        Chiave = "labTipoDiTaglio"
        Appoggio = Space(256)
        i = GetPrivateProfileStringW(Sezione, Chiave, Formato, Appoggio, 256, szMsgFilePathDorbeFen)
        For Risposta = 1 To 2
            labTipoTaglio(Risposta).Text = Strings.Left(Trim(Appoggio), Len(Trim(Appoggio)) - 1)
        Next Risposta

        ' Second read of labPlasmaPG1; it overrides the text set by the block whose fallback was
        ' plasma gas 1.
        Formato = "..........."
        Chiave = "labPlasmaPG1"
        Appoggio = Space(256)
        i = GetPrivateProfileStringW(Sezione, Chiave, Formato, Appoggio, 256, szMsgFilePathDorbeFen)
        For Risposta = 1 To 2
            labPlasmaPG1(Risposta).Text = Strings.Left(Trim(Appoggio), Len(Trim(Appoggio)) - 1)
        Next Risposta

        Formato = "..........."
        Chiave = "labPlasmaPG2"
        Appoggio = Space(256)
        i = GetPrivateProfileStringW(Sezione, Chiave, Formato, Appoggio, 256, szMsgFilePathDorbeFen)
        For Risposta = 1 To 2
            labPlasmaPG2(Risposta).Text = Strings.Left(Trim(Appoggio), Len(Trim(Appoggio)) - 1)
        Next Risposta

        Formato = "..........."
        Chiave = "labPlasmaPG3"
        Appoggio = Space(256)
        i = GetPrivateProfileStringW(Sezione, Chiave, Formato, Appoggio, 256, szMsgFilePathDorbeFen)
        For Risposta = 1 To 2
            labPlasmaPG3(Risposta).Text = Strings.Left(Trim(Appoggio), Len(Trim(Appoggio)) - 1)
        Next Risposta

        Formato = "..........."
        Chiave = "labVelocita"
        Appoggio = Space(256)
        i = GetPrivateProfileStringW(Sezione, Chiave, Formato, Appoggio, 256, szMsgFilePathDorbeFen)
        For Risposta = 1 To 2
            labVelocita(Risposta).Text = Strings.Left(Trim(Appoggio), Len(Trim(Appoggio)) - 1)
        Next Risposta

        Formato = "..........."
        Chiave = "labKerf"
        Appoggio = Space(256)
        i = GetPrivateProfileStringW(Sezione, Chiave, Formato, Appoggio, 256, szMsgFilePathDorbeFen)
        For Risposta = 1 To 2
            labKerf(Risposta).Text = Strings.Left(Trim(Appoggio), Len(Trim(Appoggio)) - 1)
        Next Risposta

        Formato = "..........."
        Chiave = "labRitardoSfondamento"
        Appoggio = Space(256)
        i = GetPrivateProfileStringW(Sezione, Chiave, Formato, Appoggio, 256, szMsgFilePathDorbeFen)
        For Risposta = 1 To 2
            labRitardoSfondamento(Risposta).Text = Strings.Left(Trim(Appoggio), Len(Trim(Appoggio)) - 1)
        Next Risposta

        ' Each HCS label pair is filled the same way as the labels above, with the key matching
        ' the control's name.
        Formato = "..........."
        Chiave = "labRitardoInserzioneHCS"
        Appoggio = Space(256)
        i = GetPrivateProfileStringW(Sezione, Chiave, Formato, Appoggio, 256, szMsgFilePathDorbeFen)
        For Risposta = 1 To 2
            labRitardoInserzioneHCS(Risposta).Text = Strings.Left(Trim(Appoggio), Len(Trim(Appoggio)) - 1)
        Next Risposta

        Formato = "..........."
        Chiave = "labRitardoMovimentoHCS"
        Appoggio = Space(256)
        i = GetPrivateProfileStringW(Sezione, Chiave, Formato, Appoggio, 256, szMsgFilePathDorbeFen)
        For Risposta = 1 To 2
            labRitardoMovimentoHCS(Risposta).Text = Strings.Left(Trim(Appoggio), Len(Trim(Appoggio)) - 1)
        Next Risposta

        Formato = "..........."
        Chiave = "labAltezzaTaglio"
        Appoggio = Space(256)
        i = GetPrivateProfileStringW(Sezione, Chiave, Formato, Appoggio, 256, szMsgFilePathDorbeFen)
        For Risposta = 1 To 2
            labAltezzaTaglio(Risposta).Text = Strings.Left(Trim(Appoggio), Len(Trim(Appoggio)) - 1)
        Next Risposta

        Formato = "..........."
        Chiave = "labAltezzaInnesco"
        Appoggio = Space(256)
        i = GetPrivateProfileStringW(Sezione, Chiave, Formato, Appoggio, 256, szMsgFilePathDorbeFen)
        For Risposta = 1 To 2
            labAltezzaInnesco(Risposta).Text = Strings.Left(Trim(Appoggio), Len(Trim(Appoggio)) - 1)
        Next Risposta

        Formato = "..........."
        Chiave = "labAltezzaSfondamento"
        Appoggio = Space(256)
        i = GetPrivateProfileStringW(Sezione, Chiave, Formato, Appoggio, 256, szMsgFilePathDorbeFen)
        For Risposta = 1 To 2
            labAltezzaSfondamento(Risposta).Text = Strings.Left(Trim(Appoggio), Len(Trim(Appoggio)) - 1)
        Next Risposta

        Formato = "..........."
        Chiave = "labTensioneArco"
        Appoggio = Space(256)
        i = GetPrivateProfileStringW(Sezione, Chiave, Formato, Appoggio, 256, szMsgFilePathDorbeFen)
        For Risposta = 1 To 2
            labTensioneArco(Risposta).Text = Strings.Left(Trim(Appoggio), Len(Trim(Appoggio)) - 1)
        Next Risposta

        Formato = "..........."
        Chiave = "labCorrenteArco"
        Appoggio = Space(256)
        i = GetPrivateProfileStringW(Sezione, Chiave, Formato, Appoggio, 256, szMsgFilePathDorbeFen)
        ' One read fills both labCorrenteNominale and labCorrenteArco, so both show the
        ' labCorrenteArco entry and the earlier labCorrenteNominale text is lost.
        For Risposta = 1 To 2
            labCorrenteNominale(Risposta).Text = Strings.Left(Trim(Appoggio), Len(Trim(Appoggio)) - 1)
            labCorrenteArco(Risposta).Text = Strings.Left(Trim(Appoggio), Len(Trim(Appoggio)) - 1)
        Next Risposta

        Formato = "..........."
        Chiave = "labCorrenteSpigolo"
        Appoggio = Space(256)
        i = GetPrivateProfileStringW(Sezione, Chiave, Formato, Appoggio, 256, szMsgFilePathDorbeFen)
        For Risposta = 1 To 2
            labCorrenteSpigolo(Risposta).Text = Strings.Left(Trim(Appoggio), Len(Trim(Appoggio)) - 1)
        Next Risposta


        ' The last three reads fill module-level strings instead of controls, and those values
        ' stay in the variables after the method returns.
        Sezione = "InComune"
        Formato = "..."
        Chiave = "MsgAttenzione"
        Appoggio = Space(256)
        i = GetPrivateProfileStringW(Sezione, Chiave, Formato, Appoggio, 256, szMsgFilePathDorbeFen)
        MsgAttenzione = Strings.Left(Trim(Appoggio), Len(Trim(Appoggio)) - 1)

        ' MsgRipristinaDatiFactory is still read from InComune, but with an empty fallback instead
        ' of dots.
        Formato = ""
        Chiave = "MsgRipristinaDatiFactory"
        Appoggio = Space(256)
        i = GetPrivateProfileStringW(Sezione, Chiave, Formato, Appoggio, 256, szMsgFilePathDorbeFen)
        MsgRipristinaDatiFactory = Strings.Left(Trim(Appoggio), Len(Trim(Appoggio)) - 1)


        ' The key stbInitInCorso is read from the Kjellberg section, and its text is stored in
        ' stbInitInCorso_K, whose name differs from the key.
        Sezione = "Kjellberg"
        Formato = "..."
        Chiave = "stbInitInCorso"
        Appoggio = Space(256)
        i = GetPrivateProfileStringW(Sezione, Chiave, Formato, Appoggio, 256, szMsgFilePathDorbeFen)
        stbInitInCorso_K = Strings.Left(Trim(Appoggio), Len(Trim(Appoggio)) - 1)

    End Sub

End Class

' Drives the technology screen forms from bits exchanged with a controller. Each section of
' BIT_Gestione_OssiTaglio_WaterJet tests an input bit with BIT_IN_Chk, updates a module flag or a
' control, then calls BIT_Copia with the same bit. Forms are touched only for a technology whose
' Presente field is "YES" or "SI". Because of Option Compare Text, those comparisons and the
' Select Case on sConsoleAutomatica ignore letter case. Bit 64 carries a request/acknowledge cycle
' for sending technology data, and a pending error code blocks a new send until it is
' acknowledged.
Option Compare Text
Option Strict On
Option Explicit On

Imports System
Imports Microsoft.VisualBasic.Collection
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility

Partial Module Generali


#Region "Definizione Maschere Automatica"


#End Region

#Region "Definizione Gestione Stato Form"

#End Region

#Region "FrmOssiTaglio Permission"

#End Region

#Region "File Di Log"

    ''' <summary>
    ''' Each buffer structure allocates its Dati array only in Initialize. An array field in a
    ''' structure starts as Nothing, so indexing Dati before Initialize raises a
    ''' NullReferenceException. Here ReDim Dati(13) gives indices 0 through 13.
    ''' </summary>
    Structure R_FLAG    'TxMode
        <VBFixedArray(14)> Dim Dati() As Double
        Public Sub Initialize()
            ReDim Dati(13)
        End Sub
    End Structure

    Structure TX_R_PS  'serve x tx i parametri
        <VBFixedArray(7)> Dim Dati() As Double
        Public Sub Initialize()
            ReDim Dati(6)
        End Sub
    End Structure


    Structure TX_R_GAC  'seve per tx g-code e comandi manuali
        <VBFixedArray(9)> Dim Dati() As Double
        Public Sub Initialize()
            ReDim Dati(8)
        End Sub
    End Structure

    Structure RX_R_PSE  'serve x rx tabella materiali
        <VBFixedArray(2)> Dim Dati() As Double
        Public Sub Initialize()
            ReDim Dati(1)
        End Sub
    End Structure

    Structure RX_R_PSP   'serve x appoggio copia parametri
        <VBFixedArray(18)> Dim Dati() As Double
        Public Sub Initialize()
            ReDim Dati(17)
        End Sub
    End Structure

    Structure RX_R_GCE    'serve x i codici errore
        <VBFixedArray(2)> Dim Dati() As Double
        Public Sub Initialize()
            ReDim Dati(1)
        End Sub
    End Structure

    Structure RX_R_GCP       'serve x ottenere rx stat pros
        <VBFixedArray(12)> Dim Dati() As Double
        Public Sub Initialize()
            ReDim Dati(11)
        End Sub
    End Structure

    Structure R_COM      'serve alla porta
        <VBFixedArray(2)> Dim Dati() As Double
        Public Sub Initialize()
            ReDim Dati(1)
        End Sub
    End Structure

    Structure R_DEBUG    'serve ..a capire che c ..roba
        <VBFixedArray(31)> Dim Dati() As Double
        Public Sub Initialize()
            ReDim Dati(30)
        End Sub
    End Structure


    ''' <summary>
    ''' Holds one instance of each buffer. AREE_R.Initialize is the one call that allocates all nine
    ''' arrays, so a new AREE_R must go through it before any Dati is read or written.
    ''' </summary>
    Structure AREE_R

        Public Flag As R_FLAG
        Public TxPS As TX_R_PS
        Public TxGAC As TX_R_GAC
        Public RxPSE As RX_R_PSE
        Public RxPSP As RX_R_PSP
        Public RxGCE As RX_R_GCE
        Public RxGCP As RX_R_GCP
        Public PortaCom As R_COM
        Public Stat As R_DEBUG

        Public Sub Initialize()

            Flag.Initialize()
            TxPS.Initialize()
            TxGAC.Initialize()
            RxPSE.Initialize()
            RxPSP.Initialize()
            RxGCE.Initialize()
            RxGCP.Initialize()
            PortaCom.Initialize()
            Stat.Initialize()

        End Sub

    End Structure

    ''' <summary>
    ''' Each pass advances every handshake by at most one step. Finishing a bit 64 request needs a
    ''' later pass that sees input 64 drop.
    ''' </summary>
    Public Sub BIT_Gestione_OssiTaglio_WaterJet()
        Dim bPermettiModificaSpessore As Boolean
        Dim sCommand As String

        'Ossi Taglio
        '***************************************************************************************************************************

        'Reset Partenza Ossi Taglio
        If BIT_IN_Chk(1) = 0 Then
            ' With input bit 1 clear, each present technology's main form is hidden.
            If ArrayOssiTaglio.Presente = "YES" Or ArrayOssiTaglio.Presente = "SI" Then frmOssiTaglio1.Visible = False
            If tArray_WaterJet.Presente = "YES" Or tArray_WaterJet.Presente = "SI" Then frmWaterJet1.Visible = False

        End If
        'Avvia  TECNOLOGIA_A_VIDEO
        If BIT_IN_Chk(1) = 1 And BIT_OUT_Chk(1) = 0 Then
            ' Bit 1 set while output bit 1 is still clear picks the visible form from
            ' IN_TECNOLOGIA_A_VIDEO. A value of 0 shows frmOssiTaglio1 and hides frmWaterJet1, 5
            ' hides the OssiTaglio form, and 1 to 4 change nothing.
            Select Case IN_TECNOLOGIA_A_VIDEO

                Case 1 To 4

                Case 0      'ossi..Taglio
                    If ArrayOssiTaglio.Presente = "YES" Or ArrayOssiTaglio.Presente = "SI" Then frmOssiTaglio1.Visible = True
                    If tArray_WaterJet.Presente = "YES" Or tArray_WaterJet.Presente = "SI" Then frmWaterJet1.Visible = False
                Case 5
                    If ArrayOssiTaglio.Presente = "YES" Or ArrayOssiTaglio.Presente = "SI" Then frmOssiTaglio1.Visible = False
                    If tArray_WaterJet.Presente = "YES" Or tArray_WaterJet.Presente = "SI" Then
                        ' frmWaterJet1 is shown only when none of the three water jet wizard forms
                        ' is visible, so an open wizard keeps the main form hidden.
                        If frmWizardSelMateriale_WaterJet.Visible = False And frmWizardSelSpessore_WaterJet.Visible = False And frmWaterJetWizardDati1.Visible = False Then
                            frmWaterJet1.Visible = True
                        End If

                    End If
            End Select
            ' The displayed technology is echoed to the output for any value, including 1 to 4 and
            ' values matching no case.
            OUT_TECNOLOGIA_A_VIDEO = IN_TECNOLOGIA_A_VIDEO
        End If

        'Copia BIT
        '-----------------------------------------------------
        BIT_Copia(1)

        'Abilita Aggiungi Elimina
        If BIT_IN_Chk(2) = 1 Then
            bPermettiAggiungiElimina = True
        Else
            bPermettiAggiungiElimina = False
        End If
        'abilita Aggiungi Elimina
        Select Case IN_TECNOLOGIA_A_VIDEO

            Case 1 To 4

            Case 0      'ossi..Taglio
                If ArrayOssiTaglio.Presente = "YES" Or ArrayOssiTaglio.Presente = "SI" Then

                    With frmOssiTaglio1

                        .butFactory.Enabled = bPermettiAggiungiElimina
                        .butSalva.Enabled = bPermettiAggiungiElimina
                        .butAggiungiElemento.Enabled = bPermettiAggiungiElimina
                        .butEliminaElemento.Enabled = bPermettiAggiungiElimina

                    End With
                End If
            Case 5
                If tArray_WaterJet.Presente = "YES" Or tArray_WaterJet.Presente = "SI" Then

                    With frmWaterJet1
                        .butFactory.Enabled = bPermettiAggiungiElimina
                        .butSalva.Enabled = bPermettiAggiungiElimina
                    End With
                End If
        End Select

        'Copia BIT
        '-----------------------------------------------------
        BIT_Copia(2)

        'Abilita Modifica Dati
        If BIT_IN_Chk(4) = 1 Then
            ' bPermettiModificaDati is only stored here; no control in this routine reads it.
            bPermettiModificaDati = True
        Else
            bPermettiModificaDati = False
        End If

        'Copia BIT
        '-----------------------------------------------------
        BIT_Copia(4)

        'Abilita Modifica Spessore
        If BIT_IN_Chk(8) = 1 Then
            ' The thickness flag is local and drives only cbSpessore on the OssiTaglio form, so it
            ' is not kept after the call.
            bPermettiModificaSpessore = True
        Else
            bPermettiModificaSpessore = False
        End If
        If ArrayOssiTaglio.Presente = "YES" Or ArrayOssiTaglio.Presente = "SI" Then
            frmOssiTaglio1.cbSpessore.Enabled = bPermettiModificaSpessore
        End If

        'Copia BIT
        '-----------------------------------------------------
        BIT_Copia(8)
        'BUT Plasma Permesso
        If BIT_IN_Chk(1024) = 1 Then
            ' The plasma button needs bit 1024 and a console letter H, T or K. For example, bit
            ' 1024 set with sConsoleAutomatica = "t" still enables it under Option Compare Text,
            ' while any other letter disables it.
            Select Case sConsoleAutomatica
                Case "H", "T", "K"
                    bPermettiButPlasma = True
                Case Else
                    bPermettiButPlasma = False
            End Select
        Else
            bPermettiButPlasma = False
        End If
        If ArrayOssiTaglio.Presente = "YES" Or ArrayOssiTaglio.Presente = "SI" Then
            frmOssiTaglio1.butPlasma.Enabled = bPermettiButPlasma
        End If
        If tArray_WaterJet.Presente = "YES" Or tArray_WaterJet.Presente = "SI" Then
            frmWaterJet1.butPlasma.Enabled = bPermettiButPlasma
        End If
        'Copia BIT
        '-----------------------------------------------------
        BIT_Copia(1024)
        'BUT OssiTaglio Permesso
        If BIT_IN_Chk(512) = 1 And (ArrayOssiTaglio.Presente = "YES" Or ArrayOssiTaglio.Presente = "SI") Then
            ' Each form carries the button for the other technology. Bit 512 enables butOssiTaglio
            ' on the water jet form, but only if OssiTaglio is itself present.
            bPermettiButOssiTaglio = True
        Else
            bPermettiButOssiTaglio = False
        End If
        If tArray_WaterJet.Presente = "YES" Or tArray_WaterJet.Presente = "SI" Then
            frmWaterJet1.butOssiTaglio.Enabled = bPermettiButOssiTaglio
        End If

        'Copia BIT
        '-----------------------------------------------------
        BIT_Copia(512)

        'BUT OssiTaglio Permesso
        If BIT_IN_Chk(256) = 1 And (tArray_WaterJet.Presente = "YES" Or tArray_WaterJet.Presente = "SI") Then
            ' Bit 256 enables butWaterJet on the OssiTaglio form, and only when the water jet
            ' technology is present.
            bPermettiButWaterJet = True
        Else
            bPermettiButWaterJet = False
        End If

        If ArrayOssiTaglio.Presente = "YES" Or ArrayOssiTaglio.Presente = "SI" Then
            frmOssiTaglio1.butWaterJet.Enabled = bPermettiButWaterJet
        End If

        'Copia BIT
        '-----------------------------------------------------
        BIT_Copia(256)

        'abilita tutto con c32
        If BIT_IN_Chk(C0_ESE) = 1 Then
            ' C0_ESE alone decides whether the send-data button is usable on both forms.
            If ArrayOssiTaglio.Presente = "YES" Or ArrayOssiTaglio.Presente = "SI" Then frmOssiTaglio1.butInviaDati.Enabled = True
            If tArray_WaterJet.Presente = "YES" Or tArray_WaterJet.Presente = "SI" Then frmWaterJet1.butInviaDati.Enabled = True

        Else
            If ArrayOssiTaglio.Presente = "YES" Or ArrayOssiTaglio.Presente = "SI" Then frmOssiTaglio1.butInviaDati.Enabled = False
            If tArray_WaterJet.Presente = "YES" Or tArray_WaterJet.Presente = "SI" Then frmWaterJet1.butInviaDati.Enabled = False
        End If

        'Copia BIT
        '-----------------------------------------------------
        BIT_Copia(C0_ESE)

        'Abilita Test Generatore
        If BIT_IN_Chk(128) = 1 Then
            ' bPermettiTestGeneratore is only stored here.
            bPermettiTestGeneratore = True
        Else
            bPermettiTestGeneratore = False
        End If

        'Copia BIT
        '-----------------------------------------------------
        BIT_Copia(128)


        'Richiesta Invio Dati  TECNOLOGIA_DATI
        '------------------------------------------------------
        If BIT_IN_Chk(64) = 1 And BIT_OUT_Chk(64) = 0 And IN_FUNZIONE_H <> 0 Then

            'Richiesta Invio Dati Tecnologia OssiTaglio
            'Richiesta Invio Dati Tecnologia OssiTaglio
            If IN_TECNOLOGIA_DATI = 0 And OUT_ERRORE_0 = 0 Then
                ' A send starts only on a new request: input 64 set, output 64 clear, a non-zero
                ' function number and no pending error for that technology. The command joins the
                ' letter H to IN_FUNZIONE_H before VB6.Format is applied; for example, 12 gives
                ' "H12".
                sCommand = VB6.Format("H" & CStr(IN_FUNZIONE_H), "000000")
                Call InviaDatiA_Cnc_DaPlc_OssiTaglio(sCommand)

                OUT_FUNZIONE_H = IN_FUNZIONE_H
                OUT_TECNOLOGIA_DATI = IN_TECNOLOGIA_DATI
                ' Setting output 64 acknowledges the request and blocks another send on later
                ' passes until input 64 drops. OUT_TECNOLOGIA_DATI records which technology was
                ' served.
                BIT_OUT_Set(64)
            End If
            'Richiesta Invio Dati Tecnologia Water Jet
            'Richiesta Invio Dati Tecnologia Water Jet
            If IN_TECNOLOGIA_DATI = 5 And OUT_ERRORE_5 = 0 Then
                ' Technology 5 follows the same sequence. Values other than 0 and 5 leave the
                ' request unanswered and output 64 clear.
                sCommand = VB6.Format("H" & CStr(IN_FUNZIONE_H), "000000")
                Call InviaDatiA_Cnc_DaPlc_WaterJet(sCommand)

                OUT_FUNZIONE_H = IN_FUNZIONE_H
                OUT_TECNOLOGIA_DATI = IN_TECNOLOGIA_DATI
                BIT_OUT_Set(64)
            End If
        End If

        'Reset Segnalazione Errore 
        '------------------------------------------------------------------------
        'Reset  Segnalazione Errore Per TECNOLOGIA_DATI  0   e   5  
        If IN_ERRORE_0 <> 0 And OUT_ERRORE_0 = IN_ERRORE_0 Then OUT_ERRORE_0 = 0

        ' An error code is cleared once the input carries the same non-zero value, for technology
        ' 0 and 5 alike. For example, OUT_ERRORE_5 = 3 with IN_ERRORE_5 = 3 sets OUT_ERRORE_5 to
        ' 0, which lets the next technology 5 send go ahead.
        If IN_ERRORE_5 <> 0 And OUT_ERRORE_5 = IN_ERRORE_5 Then OUT_ERRORE_5 = 0

        'Reset Comando Centralina Tavola Vuoto
        '------------------------------------------------------------------------------------------------------------
        If BIT_IN_Chk(64) = 0 And BIT_OUT_Chk(64) = 1 Then
            ' Output 64 is released after input 64 falls, but only while the recorded technology
            ' still equals the input one. If IN_TECNOLOGIA_DATI changed meanwhile, output 64 stays
            ' set and no new send can start.
            If OUT_TECNOLOGIA_DATI = IN_TECNOLOGIA_DATI Then BIT_OUT_Clr(64)
        End If

        'Reset Comando Centralina Tavola Vuoto
        '------------------------------------------------------------------------------------------------------------
        If BIT_OUT_Chk(C0_VL1) = 1 And BIT_IN_Chk(C0_VL1) = 1 Then
            ' Output C0_VL1 is cleared once the input reports the same bit, which ends that
            ' command.
            BIT_OUT_Clr(C0_VL1)
        End If

        ' Bit 32768 is passed to BIT_Copia without a test of its own.
        BIT_Copia(32768)

    End Sub

    ''' <summary>
    ''' Enables or disables the sixteen parameter text boxes of the current generator on
    ''' frmPlasmaHyper1. bLook True enables them and False locks them. IndexGeneratoreAttuale must
    ''' be a valid index into every one of those control arrays.
    ''' </summary>
    Public Sub UnLockData_Hyper(ByVal bLook As Boolean)
        With frmPlasmaHyper1
            .txtVelocita(IndexGeneratoreAttuale).Enabled = bLook
            .txtKerf(IndexGeneratoreAttuale).Enabled = bLook
            .txtTempoSfondamento(IndexGeneratoreAttuale).Enabled = bLook
            .txtRitardoMovimento(IndexGeneratoreAttuale).Enabled = bLook
            .txtAltezzaTaglio(IndexGeneratoreAttuale).Enabled = bLook
            .txtAltezzaTrasferimento(IndexGeneratoreAttuale).Enabled = bLook
            .txtAltezzaSfondamento(IndexGeneratoreAttuale).Enabled = bLook
            .txtTensioneArco(IndexGeneratoreAttuale).Enabled = bLook
            .txtCorrenteArco(IndexGeneratoreAttuale).Enabled = bLook
            .txtCorrenteSpigolo(IndexGeneratoreAttuale).Enabled = bLook
            .txtPlasmaPreflusso(IndexGeneratoreAttuale).Enabled = bLook
            .txtPlasmaTaglio(IndexGeneratoreAttuale).Enabled = bLook
            .txtGas1(IndexGeneratoreAttuale).Enabled = bLook
            .txtGas2(IndexGeneratoreAttuale).Enabled = bLook
            .txtProtezionePreflusso(IndexGeneratoreAttuale).Enabled = bLook
            .txtProtezioneTaglio(IndexGeneratoreAttuale).Enabled = bLook
        End With
    End Sub

    ''' <summary>
    ''' Writes sText as one line to file number nFileLogNumber only when nStatoSeriale_Thermal is 3
    ''' or 4; in any other state the text is dropped. The file number must refer to a file already
    ''' open for output, or PrintLine fails.
    ''' </summary>
    Public Sub WriteLogFile(ByRef nGen As Short, ByRef sText As String)
        Select Case nStatoSeriale_Thermal
            Case 3, 4
                PrintLine(nFileLogNumber, sText)
        End Select
    End Sub

#End Region

#Region "Dichiarazione Variabili Lette Da Nuovo Plc"

#End Region

#Region "Dichiarazione Target Nuovo Plc"

#End Region

End Module

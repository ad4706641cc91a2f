' Runs as a hidden form that starts the application and then drives it from one Windows Forms
' timer. Sub_Main, called from Load, checks the ini files, reads the CNC option word, sizes the
' exchange arrays, publishes a configuration word to the PLC, builds the forms for the console
' letter in sConsoleAutomatica and sets the timer period. Each tick refreshes the clocks on
' visible status bars and then hands control to one console pass. That pass steps a state machine
' held in a shared state number and talks to the PLC through IN_ and OUT_ words and numbered bits.
' Statics inside each pass carry timers and the generator being served from one tick to the next,
' so every tick resumes where the last one left off.
Option Compare Text
Option Strict Off
Option Explicit On
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6
Friend Class frmTimerSistema
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Win32 message number 0x10, which asks a window to close.
	''' </summary>
	Public Const WM_CLOSE As Integer = &H10
	''' <summary>
	''' FindWindowA is the ANSI export of user32. It returns a zero handle when no top-level window
	''' matches, and a Nothing argument matches any class or title.
	''' </summary>
	Public Declare Function FindWindow Lib "user32" Alias "FindWindowA" (ByVal lpClassName As String, ByVal lpWindowName As String) As IntPtr
	''' <summary>
	''' SendMessageA delivers the message synchronously. It returns only after the target window
	''' procedure has handled it.
	''' </summary>
	Public Declare Function SendMessage Lib "user32" Alias "SendMessageA" (ByVal hWnd As IntPtr, ByVal wMsg As Integer, ByVal wParam As Integer, ByVal lParam As Long) As Long


	''' <summary>
	''' Entry points of interf.dll used by the tick handler. IniSWint is called before the access
	''' level is read, and the low byte of that level decides whether database management is enabled
	''' on the water-jet form.
	''' </summary>
	Private Declare Function IniSWint Lib "interf.dll" Alias "IniSWint" () As Integer
	Private Declare Function GetLivelloAttualeDiAccesso Lib "interf.dll" Alias "GetLivelloAttualeDiAccesso" () As UInteger


	''' <summary>
	''' Access level last computed by the tick handler. It stays 0 until the first tick that finds a
	''' water-jet table present.
	''' </summary>
	Private nPswLevel As UInteger = 0

	Private Sub frmTimerSistema_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Activated
		' Hiding again on every activation keeps the form off screen while it owns the timer.
		Me.Hide()
	End Sub

	Private Sub frmTimerSistema_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		' The form hides before start-up runs. Sub_Main can end the whole program with End before
		' Load returns, when an ini file is missing, the option word rejects the machine or the
		' console K generator layout is refused.
		Me.Hide()
        Sub_Main()
    End Sub

    ''' <summary>
    ''' Timer pass for console K. After the halt check, the reset check and the re-entry guard, it
    ''' serves the command queue and then advances the state machine in nStatoSeriale_Kjellberg on
    ''' one eligible pass in four. States 1 and 2 start a PLC-driven or operator-driven send, 3 and
    ''' 4 wait for the queue to drain, 5 and 6 record the result, 7 to 10 handle purging, 11 hands
    ''' the outcome back and 12 keeps polling an online generator.
    ''' </summary>
    Private Sub tmrSistema_Kjellberg()
        ' These statics keep their values between ticks: the re-entry flag, the generator being
        ' served, the pacing counter and limit, whether the running sequence came from the PLC,
        ' and the start time of the purge wait.
        Static bSuspended As Boolean = False
        Static iGeneratoreCom As Short
        Static nCommMaxDeviceTime As Short
        Static nCommDeviceTimer As Short
        Static bGestioneDaPLC As Boolean
        Static tStartPurging As Decimal

        Dim pComando As Short
        Dim nBitGen As Short
        Dim nBitMaintenance As Short

        Dim bGeneratoreInviato As Boolean
        Dim bTempoPSScaduto As Boolean
        Dim bTempoGACScaduto As Boolean
        Dim tCurrentPurging As Decimal

        Dim Posizione As Short

        Dim NomeTab As String
        Dim Chiave As String
        Dim Valore As String

        Try
            ' When IsInAlt returns 1, every form of this console is hidden and the pass ends
            ' before any communication. An exception from the check is swallowed, and the pass
            ' then carries on as if no halt had been reported.
            If Cnc.IsInAlt() = 1 Then
                frmPlasmaKjellberg1.Visible = False
                frmPlasmaKjellbergMonitor1.Visible = False
                frmKjellbergConsumabili1.Visible = False
                frmKjellbergInfoConditionGAC.Visible = False
                frmKjellbergInfoConditionPS.Visible = False
                frmKjellbergInfoErrori.Visible = False
                frmTrace1.Visible = False
                Exit Sub
            End If
        Catch ex As Exception
        End Try

        ' A pending reset is consumed once. The flag is cleared and the monitor page is redrawn if
        ' visible. The port is reopened when element 12 of tAreeR.Flag.Dati reads -1. The machine
        ' restarts in monitoring state 12 when communications are configured and generator 1 is
        ' initialised, and in idle state 0 otherwise.
        If bPremutoReset Then
            bPremutoReset = False
            frmTrace1.ShowTrace("reset errore con [RESET] o [REL]")
            bResetErroreCOMx_K = False
            'aggiorna pagina monitor in caso di errore bloccante
            If frmPlasmaKjellberg1.Visible Then
                Call frmPlasmaKjellberg1.AggiornaDatiVideo_Kjellberg(True)
            End If
            If tAreeR.Flag.Dati(12) = -1 Then
                Call InitPortCOMx()
            End If
            If bComunicazioniConfigurate And tArrayGeneratori_Kjellberg(0).bInizializzato Then
                nStatoSeriale_Kjellberg = 12
            Else
                nStatoSeriale_Kjellberg = 0
            End If
        End If
        ' Re-entry guard. The flag is set for the whole pass and cleared at its end. A tick raised
        ' while a message box inside the pass is pumping messages therefore finds the flag set,
        ' clears it and returns without touching the state machine.
        If bSuspended Then
            bSuspended = False
            Exit Sub
        Else
            bSuspended = True
        End If

        Call ShowErrors_Kjellberg()

        With frmPlasmaKjellberg1
            ' The command handler runs before the state step on every guarded pass. pComando is
            ' then traced as the number of queued commands, and nStatoSeriale_Kjellberg is traced
            ' before any step changes it.
            bGeneratoreInviato = GestisciComandi_Kjellberg(pComando)
            frmTrace1.ShowTrace("nComandiInCoda: " & pComando)
            frmTrace1.ShowTrace("nStatoSeriale-0: " & nStatoSeriale_Kjellberg)

            Call LoopGenerale()

            ' Under Option Strict Off the Short converts to Boolean, so any non-zero value ends
            ' the pass right after LoopGenerale. Queued commands are then served before any new
            ' state step, and the re-entry flag is released first.
            If pComando Then
                bSuspended = False
                Exit Sub
            End If

            ' Pacing: the counter climbs 0, 1, 2, 3, and only the pass that finds it at 3 resets
            ' it and runs a state step. One eligible pass in four reaches the state machine, which
            ' with a 50 ms timer is about one step every 200 ms.
            nCommMaxDeviceTime = 3
            If nCommDeviceTimer < nCommMaxDeviceTime Then
                nCommDeviceTimer += 1
            Else
                nCommDeviceTimer = 0
                ' The loop sets iGeneratoreCom to 1 and leaves only when slot 0 is marked present.
                ' Sub_Main ends the program when a second generator is configured for console K,
                ' or the first is not, so this sequence works on generator 1 alone.
                Do
                    iGeneratoreCom = 1
                Loop Until tArrayGeneratori_Kjellberg(iGeneratoreCom - 1).bPresente
                ' Generator 1 watches bits 1 and 256 of IN_STATO_GEN, and generator 2 watches bits
                ' 2 and 512. State 12 needs both bits of its generator set before it polls.
                Select Case iGeneratoreCom
                    Case 1
                        nBitGen = 1
                        nBitMaintenance = 256
                    Case 2
                        nBitGen = 2
                        nBitMaintenance = 512
                End Select

                ' A one-shot loop. Exit Do at the bottom ends it after a single state, while
                ' Continue Do re-enters the Select with the new state in the same pass, as states
                ' 5 and 6 do to reach state 7 at once.
                Do
                    'stampa di diagnostica
                    frmTrace1.ShowTrace("nStatoSeriale-1: " & nStatoSeriale_Kjellberg)
                    ' States without a Case here, 0 and 13 among them, change nothing on this
                    ' pass.
                    Select Case nStatoSeriale_Kjellberg
                        ' PLC-driven start. The generator number comes from IN_TECNOLOGIA_DATI,
                        ' and bGestioneDaPLC stays true so that state 11 later echoes the PLC's
                        ' own values back with bit 64.
                        Case 1
                            If tAreeR.Flag.Dati(12) = -1 Then InitPortCOMx()
                            bResetErroreCOMx_K = False
                            bInitInCorso_K = True
                            'inizializzazione
                            bGestioneDaPLC = True
                            bInitAbort_K = False
                            bInitError_K = False
                            ' Clears the low four bits of OUT_STATO_GEN and keeps the rest, so
                            ' &H0127 becomes &H0120.
                            OUT_STATO_GEN = CType(OUT_STATO_GEN And &HFFF0, UShort)

                            iGeneratoreCom = IN_TECNOLOGIA_DATI

                            ' A send starts only when the circular command buffer is empty, which
                            ' shows as equal free and to-do pointers. Otherwise the state stays 1
                            ' and the test repeats on a later eligible pass.
                            If tComandiDaInviare_Kjellberg.pFree = tComandiDaInviare_Kjellberg.pToDo Then
                                If MemAndSendDatiToCncAndGeneratore_Kjellberg(True) Then
                                    If frmPlasmaKjellberg1.Visible Then
                                        ' Tabs and editing buttons are disabled only while the
                                        ' main form is visible. The monitor button is enabled
                                        ' either way. The status text reads "(PLASMA 1) " followed
                                        ' by the init message for generator 1.
                                        For Posizione = 0 To frmPlasmaKjellberg1.tabStripKjellberg.TabPages.Count - 1
                                            frmPlasmaKjellberg1.tabStripKjellberg.TabPages(Posizione).Enabled = False
                                        Next Posizione
                                        frmPlasmaKjellberg1.stbPlasmaKjellberg.Items(0).Text = "(PLASMA " & iGeneratoreCom & ") " & stbInitInCorso_K
                                        .butFactory.Enabled = False
                                        .butSalva.Enabled = False
                                        .butPartiDiUsura.Enabled = False
                                        .butFaultInfo.Enabled = False
                                        .butOssiTaglio.Enabled = False
                                        .butWaterJet.Enabled = False
                                        .butInviaDati.Enabled = False
                                    End If
                                    .butMonitor.Enabled = True
                                    ' With communications configured and the full option present,
                                    ' the machine waits for the queue in state 3. Without them
                                    ' there is nothing to wait for, so it records the result
                                    ' directly in state 5.
                                    If bComunicazioniConfigurate And bOpzDbtFullPresente Then
                                        nStatoSeriale_Kjellberg = 3
                                    Else
                                        nStatoSeriale_Kjellberg = 5
                                    End If
                                Else
                                    ' Failure path. The requested generator's error word gets 1002
                                    ' only if it still reads zero, so an earlier error code
                                    ' survives. The PLC's function and technology are echoed with
                                    ' bit 64. An already initialised generator goes on to the
                                    ' purge wait in state 8, and any other generator returns to
                                    ' idle.
                                    bGeneratoreInviato = False
                                    Select Case IN_TECNOLOGIA_DATI
                                        Case 1
                                            If OUT_ERRORE_1 = 0 Then OUT_ERRORE_1 = 1002
                                        Case 2
                                            If OUT_ERRORE_2 = 0 Then OUT_ERRORE_2 = 1002
                                    End Select
                                    bInitError_K = True
                                    bGestioneDaPLC = True
                                    bInitInCorso_K = False
                                    bInitAbort_K = False
                                    ' abilitazione caricamento
                                    OUT_FUNZIONE_H = IN_FUNZIONE_H
                                    OUT_TECNOLOGIA_DATI = IN_TECNOLOGIA_DATI
                                    BIT_OUT_Set(64)
                                    ' Generator numbers start at 1 while the array starts at 0, so
                                    ' IN_TECNOLOGIA_DATI must be 1 or 2 to index a slot here.
                                    If tArrayGeneratori_Kjellberg(IN_TECNOLOGIA_DATI - 1).bInizializzato Then
                                        nStatoSeriale_Kjellberg = 8
                                    Else
                                        nStatoSeriale_Kjellberg = 0
                                    End If
                                End If
                            End If
                        Case 2
                            ' Operator-driven start. The generator is the selected tab plus one,
                            ' so tab 0 means generator 1. bGestioneDaPLC is false, so state 11
                            ' later sends the stored function with bit 8192 instead of echoing the
                            ' PLC.
                            bResetErroreCOMx_K = False
                            bInitInCorso_K = True
                            'inizializzazione
                            bGestioneDaPLC = False
                            bInitAbort_K = False
                            bInitError_K = False
                            iGeneratoreCom = CType(frmPlasmaKjellberg1.tabStripKjellberg.SelectedIndex + 1, Short)

                            If tComandiDaInviare_Kjellberg.pFree = tComandiDaInviare_Kjellberg.pToDo Then
                                If MemAndSendDatiToCncAndGeneratore_Kjellberg(False) Then
                                    frmPlasmaKjellberg1.stbPlasmaKjellberg.Items(0).Text = "(PLASMA " & iGeneratoreCom & ") " & stbInitInCorso_K
                                    For Posizione = 0 To frmPlasmaKjellberg1.tabStripKjellberg.TabPages.Count - 1
                                        frmPlasmaKjellberg1.tabStripKjellberg.TabPages(Posizione).Enabled = False
                                    Next Posizione
                                    .butFactory.Enabled = False

                                    .butSalva.Enabled = False
                                    .butPartiDiUsura.Enabled = False
                                    .butFaultInfo.Enabled = False
                                    .butOssiTaglio.Enabled = False
                                    .butWaterJet.Enabled = False
                                    .butInviaDati.Enabled = False

                                    If bComunicazioniConfigurate And bOpzDbtFullPresente Then
                                    End If
                                    nStatoSeriale_Kjellberg = 4
                                Else
                                    ' When nothing can be sent, the state stays 2, so the attempt
                                    ' and this message come back on the next eligible pass.
                                    MsgBox("Process not found", MsgBoxStyle.Critical, "WARNING")
                                End If
                            End If
                        Case 3
                            ' States 3 and 4 wait until no command is pending, then move on to
                            ' recording. On abort, the tabs of present generators are re-enabled
                            ' and the machine goes idle. In state 3 that return to idle happens
                            ' only while the main form is visible; otherwise the state stays 3.
                            If tComandiDaInviare_Kjellberg.nComandiPresenti = 0 Then
                                If Not bInitAbort_K Then
                                    nStatoSeriale_Kjellberg = 5
                                Else
                                    ' rimozione della finestra trasparente
                                    If frmPlasmaKjellberg1.Visible Then
                                        For Posizione = 0 To 1
                                            If tArrayGeneratori_Kjellberg(Posizione).bPresente = True Then frmPlasmaKjellberg1.tabStripKjellberg.TabPages(Posizione).Enabled = True
                                        Next Posizione
                                        nStatoSeriale_Kjellberg = 0
                                    End If
                                End If
                            End If
                        Case 4
                            If tComandiDaInviare_Kjellberg.nComandiPresenti = 0 Then
                                If Not bInitAbort_K Then
                                    nStatoSeriale_Kjellberg = 6
                                Else
                                    ' rimozione della finestra trasparente
                                    For Posizione = 0 To 1
                                        If tArrayGeneratori_Kjellberg(Posizione).bPresente = True Then frmPlasmaKjellberg1.tabStripKjellberg.TabPages(Posizione).Enabled = True
                                    Next Posizione

                                    nStatoSeriale_Kjellberg = 0
                                End If
                            End If
                        Case 5
                            If bComunicazioniConfigurate And bOpzDbtFullPresente Then
                            End If
                            ' Records a PLC-driven send. An init error becomes code 1003 on the
                            ' requested generator unless an error is already stored. On success,
                            ' the generator is marked initialised and the record is copied into
                            ' DatiInviati_Kjellberg after that flag is set. The ini file then gets
                            ' the active generator under [Generale] and the PLC function under
                            ' [Generatore n], for example [Generatore 1].
                            If bInitError_K Then
                                bInitError_K = False
                                Select Case IN_TECNOLOGIA_DATI
                                    Case 1
                                        If OUT_ERRORE_1 = 0 Then OUT_ERRORE_1 = 1003
                                    Case 2
                                        If OUT_ERRORE_2 = 0 Then OUT_ERRORE_2 = 1003
                                End Select
                            Else
                                tArrayGeneratori_Kjellberg(IN_TECNOLOGIA_DATI - 1).bInizializzato = True
                                DatiInviati_Kjellberg(IN_TECNOLOGIA_DATI - 1) = tArrayGeneratori_Kjellberg(IN_TECNOLOGIA_DATI - 1)

                                NomeTab = "Generale"
                                Chiave = "GeneratoreAttivo"
                                Valore = VB6.Format(IN_TECNOLOGIA_DATI)
                                Call ScriviKeyFileConfig(NomeTab, Chiave, Valore, szConfigFilePathKjellberg)
                                'la configurazione corrente verrà letta automaticamente
                                'alla comparsa (o riabilitazione) del form
                                NomeTab = "Generatore " & IN_TECNOLOGIA_DATI
                                Chiave = "FunzioneH"
                                Valore = IN_FUNZIONE_H
                                Call ScriviKeyFileConfig(NomeTab, Chiave, Valore, szConfigFilePathKjellberg)
                            End If
                            ' Continue Do goes straight on to state 7 in this same pass, so the
                            ' outcome reaches the PLC without waiting another four ticks.
                            nStatoSeriale_Kjellberg = 7
                            Continue Do
                        Case 6
                            If bComunicazioniConfigurate And bOpzDbtFullPresente Then
                            End If
                            ' Records an operator-driven send for IndexGeneratoreAttuale. On
                            ' failure only a message is shown; no error word is written.
                            If bInitError_K Then
                                bInitError_K = False
                                MsgBox("Inizialization Failed" & Chr(13) & Chr(10) & "View Log file", MsgBoxStyle.Information)
                            Else
                                tArrayGeneratori_Kjellberg(IndexGeneratoreAttuale - 1).bInizializzato = True
                                DatiInviati_Kjellberg(IndexGeneratoreAttuale - 1) = tArrayGeneratori_Kjellberg(IndexGeneratoreAttuale - 1)

                                NomeTab = "Generale"
                                Chiave = "GeneratoreAttivo"
                                Valore = VB6.Format(IndexGeneratoreAttuale)
                                Call ScriviKeyFileConfig(NomeTab, Chiave, Valore, szConfigFilePathKjellberg)
                                'la configurazione corrente verrà letta automaticamente
                                'alla comparsa (o riabilitazione) del form
                                NomeTab = "Generatore " & IndexGeneratoreAttuale
                                Chiave = "FunzioneH"
                                ' Mid starts at the second character and takes at most five. A
                                ' text of "#00123" stores "00123", and a text shorter than two
                                ' characters stores an empty value.
                                Valore = Mid(.txtFunzioneH.Text, 2, 5)
                                Call ScriviKeyFileConfig(NomeTab, Chiave, Valore, szConfigFilePathKjellberg)
                            End If
                            nStatoSeriale_Kjellberg = 7
                            Continue Do
                        Case 7
                            ' The PLC's function and technology are echoed with bit 64, and the
                            ' tabs of present generators come back. With full communications the
                            ' purge start time is reset to 0 so that state 8 begins a fresh wait.
                            ' Without them purging is skipped and state 11 follows on the next
                            ' step.
                            OUT_FUNZIONE_H = IN_FUNZIONE_H
                            OUT_TECNOLOGIA_DATI = IN_TECNOLOGIA_DATI
                            BIT_OUT_Set(64)
                            If frmPlasmaKjellberg1.Visible Then
                                For Posizione = 0 To frmPlasmaKjellberg1.tabStripKjellberg.TabPages.Count - 1
                                    If tArrayGeneratori_Kjellberg(Posizione).bPresente Then frmPlasmaKjellberg1.tabStripKjellberg.TabPages(Posizione).Enabled = True
                                Next Posizione
                            End If
                            If bComunicazioniConfigurate And bOpzDbtFullPresente Then
                                tStartPurging = 0
                                nStatoSeriale_Kjellberg = 8
                            Else
                                nStatoSeriale_Kjellberg = 11
                            End If
                        Case 8
                            frmTrace1.ShowTrace("Attesa inizio Purging")
                            ' Zero means no purge start time has been taken yet. The first pass in
                            ' state 8 stamps it, and later passes measure the elapsed time against
                            ' that stamp.
                            If tStartPurging = 0 Then
                                ReadTimerMilliSec(tStartPurging)
                            End If
                            ReadTimerMilliSec(tCurrentPurging)
                            ' Elapsed milliseconds are compared with the configured maximum purge
                            ' time. For example, a start of 10000 and a reading of 13500 give
                            ' 3500, which abandons the wait to state 10 only when the maximum is
                            ' below 3500. Until then the GAC parameters are refreshed, and a value
                            ' of 3, 4 or 5 in word 9 of the reply means purging has begun.
                            If CDbl(tCurrentPurging - tStartPurging) > ComKjellberg.MaxPurgeTime Then
                                frmTrace1.ShowTrace("Purging non eseguito")
                                nStatoSeriale_Kjellberg = 10
                            Else
                                Memorizza_GetParameters_GAC()
                                With tAreeR.RxGCP
                                    If .Dati(9) = 3 Or .Dati(9) = 4 Or .Dati(9) = 5 Then
                                        frmTrace1.ShowTrace("Purging iniziato")
                                        nStatoSeriale_Kjellberg = 9
                                        bTempoPSScaduto = False
                                        bTempoGACScaduto = False
                                    End If
                                End With
                            End If
                        Case 9
                            ' Purging ends when word 10 of the PS reply and word 9 of the GAC
                            ' reply both read 0. The two flags are locals reset on every call, so
                            ' both words must read 0 in the same pass to reach state 10. Until
                            ' then each unfinished side is polled again.
                            If tAreeR.RxPSP.Dati(10) = 0 Then bTempoPSScaduto = True
                            If tAreeR.RxGCP.Dati(9) = 0 Then bTempoGACScaduto = True

                            If bTempoPSScaduto And bTempoGACScaduto Then
                                nStatoSeriale_Kjellberg = 10
                            Else
                                If Not bTempoPSScaduto Then Memorizza_GetParameters_PS()
                                If Not bTempoGACScaduto Then Memorizza_GetParameters_GAC()
                            End If
                        Case 10
                            nStatoSeriale_Kjellberg = 11
                        Case 11
                            ' Hands the outcome back. A PLC-driven sequence echoes function,
                            ' technology and generator status with bit 64. An operator-driven one
                            ' sends the stored function of IndexGeneratoreAttuale, clears
                            ' IN_FUNZIONE_H and raises bit 8192.
                            If frmPlasmaKjellberg1.Visible Then
                                Call .AggiornaDatiVideo_Kjellberg(True)
                            End If

                            If bGestioneDaPLC Then
                                OUT_FUNZIONE_H = IN_FUNZIONE_H
                                OUT_TECNOLOGIA_DATI = IN_TECNOLOGIA_DATI
                                OUT_STATO_GEN = IN_STATO_GEN
                                BIT_OUT_Set(64)
                            Else
                                ' sFunzioneH is text converted to Short, and CType throws if the
                                ' text is not a whole number within the Short range.
                                OUT_FUNZIONE_H = CType(tArrayGeneratori_Kjellberg(IndexGeneratoreAttuale - 1).sFunzioneH, Short)
                                OUT_TECNOLOGIA_DATI = IndexGeneratoreAttuale
                                IN_FUNZIONE_H = 0
                                'finito di inviare dati
                                BIT_OUT_Set(8192)
                            End If

                            ' With full communications, monitoring begins only once the command
                            ' buffer is empty; until then state 11 repeats on later eligible
                            ' passes. Without them the machine goes idle.
                            If bComunicazioniConfigurate And bOpzDbtFullPresente Then
                                If tComandiDaInviare_Kjellberg.pFree = tComandiDaInviare_Kjellberg.pToDo Then nStatoSeriale_Kjellberg = 12
                            Else
                                nStatoSeriale_Kjellberg = 0
                            End If
                        Case 12
                            ' Monitoring. When the online and maintenance bits of generator 1 are
                            ' both set, the generator is initialised and no command is queued or
                            ' pending, fresh PS and GAC parameters are requested. The state does
                            ' not change here, so each eligible pass repeats the poll.
                            If ((IN_STATO_GEN And nBitGen) <> 0) And ((IN_STATO_GEN And nBitMaintenance) <> 0) Then
                                'LETTURA I/O
                                If tArrayGeneratori_Kjellberg(iGeneratoreCom - 1).bInizializzato Then
                                    If tComandiDaInviare_Kjellberg.nComandiPresenti = 0 And tComandiDaInviare_Kjellberg.pFree = tComandiDaInviare_Kjellberg.pToDo Then
                                        Memorizza_GetParameters_PS()
                                        Memorizza_GetParameters_GAC()
                                    End If
                                End If
                            End If
                        Case 14
                            ' State 14 does nothing but return the machine to idle.
                            nStatoSeriale_Kjellberg = 0
                    End Select
                    Exit Do
                Loop
            End If
        End With
        ' Normal end of the pass. Releasing the re-entry flag lets the next tick run.
        bSuspended = False
    End Sub

    ''' <summary>
    ''' Timer pass for console T. Like the console K pass, it serves the command queue first and
    ''' runs one state step on one eligible pass in four. It also rotates over up to four
    ''' generators, keeps a log file and progress bar during init, and handles purging through input
    ''' bit 4096 and bPurgingInCorso_T.
    ''' </summary>
    Private Sub tmrSistema_Thermal()
        Static bSuspended As Boolean = False
        ' Starts at generator 1, so the presence check below has a valid index on the very first
        ' pass.
        Static iGeneratoreCom As Short = 1
        Static nCommMaxDeviceTime As Short
        Static nCommDeviceTimer As Short
        Static bGestioneDaPLC As Boolean
        Static tStartPurging As Decimal

        Dim pComando As Short
        Dim nBitGen As Short
        Dim bGeneratoreInviato As Boolean
        Dim tCurrentPurging As Decimal

        Dim Posizione As Short

        Dim NomeTab As String
        Dim Chiave As String
        Dim Valore As String
        Dim stKey As String

        If bSuspended Then
            bSuspended = False
            Exit Sub
        Else
            bSuspended = True
        End If

        ' Errors are redrawn only while no command is pending.
        If tComandiDaInviare_Thermal.nComandiPresenti = 0 Then ShowErrors_Thermal()

        With frmPlasmaThermal1
            'specie per inizializzazione
            bGeneratoreInviato = GestisciComandi_Thermal(pComando)

            Call LoopGenerale()

            ' Unlike console K, the pass stops here when the command handler reports that nothing
            ' was sent. The state machine therefore advances only on passes where that call
            ' returns true.
            If Not bGeneratoreInviato Then
                bSuspended = False
                Exit Sub
            End If

            ' Same pacing as console K: the counter runs 0 to 3, and only one eligible pass in
            ' four reaches the state step.
            nCommMaxDeviceTime = 3
            If nCommDeviceTimer < nCommMaxDeviceTime Then
                nCommDeviceTimer = nCommDeviceTimer + 1
            Else
                nCommDeviceTimer = 0

                ' The generator changes only outside init states 1 to 10, or when the current one
                ' is absent, so a whole init sequence talks to one unit. The search wraps from 4
                ' to 1 and stops on the first present generator. For example, on generator 2 in
                ' state 12 with generators 1 and 3 present, it moves to 3; the next rotation tries
                ' 4 and then wraps to 1.
                If Not (nStatoSeriale_Thermal >= 1 And nStatoSeriale_Thermal <= 10) OrElse Not ArrayGeneratori_Thermal(iGeneratoreCom - 1).bPresente Then
                    Do
                        Select Case iGeneratoreCom
                            Case 0
                                iGeneratoreCom = 1
                            Case 4
                                iGeneratoreCom = 1
                            Case Else
                                iGeneratoreCom += 1
                        End Select
                    Loop Until ArrayGeneratori_Thermal(iGeneratoreCom - 1).bPresente
                End If

                ' Generator n is reported by bit 2^(n-1) of IN_STATO_GEN, that is 1, 2, 4 or 8.
                Select Case iGeneratoreCom
                    Case 1
                        nBitGen = 1
                    Case 2
                        nBitGen = 2
                    Case 3
                        nBitGen = 4
                    Case 4
                        nBitGen = 8
                End Select

                Do
                    Select Case nStatoSeriale_Thermal
                        Case 1
                            bInitInCorso_T = True
                            'inizializzazione
                            bGestioneDaPLC = True
                            bInitAbort_T = False
                            bInitError_T = False

                            ' PLC-driven start, as in console K. On success with full
                            ' communications, the progress bar is prepared and a fresh log file is
                            ' opened before the queue is awaited in state 3.
                            iGeneratoreCom = IN_TECNOLOGIA_DATI

                            If tComandiDaInviare_Thermal.pFree = tComandiDaInviare_Thermal.pToDo Then
                                If MemAndSendDatiToCncAndGeneratore_Thermal(True) Then
                                    frmPlasmaThermal1.stbPlasmaThermal.Items(0).Text = "(PLASMA " & iGeneratoreCom & ") " & stbInitInCorso_T
                                    For Posizione = 0 To frmPlasmaThermal1.tabStripThermal.TabPages.Count - 1
                                        frmPlasmaThermal1.tabStripThermal.TabPages(Posizione).Enabled = False
                                    Next Posizione
                                    .butFactory.Enabled = False
                                    .butOssiTaglio.Enabled = False
                                    .butWaterJet.Enabled = False
                                    .butInviaDati.Enabled = False

                                    If bComunicazioniConfigurate And bOpzDbtFullPresente Then
                                        'apertura file per nuovo log file
                                        .progBarLoader.Minimum = 0
                                        ' A zero command count would leave the bar with no range,
                                        ' so the maximum is kept at one step or more.
                                        If nCommandsToSend_T > 0 Then
                                            .progBarLoader.Maximum = nCommandsToSend_T
                                        Else
                                            .progBarLoader.Maximum = 1
                                        End If
                                        .progBarLoader.Value = .progBarLoader.Minimum
                                        ' The log name carries the generator number, so generator
                                        ' 2 writes InitPlasma2.log in the executable's directory.
                                        ' OpenMode.Output creates the file or truncates a log left
                                        ' by an earlier init.
                                        sFileLog = My.Application.Info.DirectoryPath & "\InitPlasma" & iGeneratoreCom & ".log"
                                        ' FreeFile supplies an unused file number. nFileLogNumber
                                        ' keeps it so that states 3 to 6 can close the file, with
                                        ' 0 meaning no log is open.
                                        nFileLogNumber = FreeFile()
                                        FileOpen(nFileLogNumber, sFileLog, OpenMode.Output, OpenAccess.Write)
                                        nStatoSeriale_Thermal = 3
                                    Else
                                        nStatoSeriale_Thermal = 5
                                    End If
                                Else
                                    ' Same failure handling as console K, spread over four error
                                    ' words. An already initialised generator goes straight to
                                    ' state 11 instead of waiting for a purge.
                                    bGeneratoreInviato = False
                                    Select Case IN_TECNOLOGIA_DATI
                                        Case 1
                                            If OUT_ERRORE_1 = 0 Then OUT_ERRORE_1 = 1002
                                        Case 2
                                            If OUT_ERRORE_2 = 0 Then OUT_ERRORE_2 = 1002
                                        Case 3
                                            If OUT_ERRORE_3 = 0 Then OUT_ERRORE_3 = 1002
                                        Case 4
                                            If OUT_ERRORE_4 = 0 Then OUT_ERRORE_4 = 1002
                                    End Select
                                    bInitError_T = True
                                    bGestioneDaPLC = True
                                    bInitInCorso_T = False
                                    bInitAbort_T = False
                                    ' abilitazione caricamento
                                    OUT_FUNZIONE_H = IN_FUNZIONE_H
                                    OUT_TECNOLOGIA_DATI = IN_TECNOLOGIA_DATI
                                    BIT_OUT_Set(64)
                                    If ArrayGeneratori_Thermal(IN_TECNOLOGIA_DATI - 1).bInizializzato Then
                                        nStatoSeriale_Thermal = 11
                                    Else
                                        nStatoSeriale_Thermal = 0
                                    End If
                                End If
                            End If
                        Case 2
                            bInitInCorso_T = True
                            'inizializzazione
                            bGestioneDaPLC = False
                            bInitAbort_T = False
                            bInitError_T = False
                            ' Operator-driven start from the selected tab. State 4 follows whether
                            ' or not a log file was opened.
                            iGeneratoreCom = CType(frmPlasmaThermal1.tabStripThermal.SelectedIndex + 1, Short)

                            If tComandiDaInviare_Thermal.pFree = tComandiDaInviare_Thermal.pToDo Then
                                If MemAndSendDatiToCncAndGeneratore_Thermal(False) Then
                                    frmPlasmaThermal1.stbPlasmaThermal.Items(0).Text = "(PLASMA " & iGeneratoreCom & ") " & stbInitInCorso_T
                                    For Posizione = 0 To frmPlasmaThermal1.tabStripThermal.TabPages.Count - 1
                                        frmPlasmaThermal1.tabStripThermal.TabPages(Posizione).Enabled = False
                                    Next Posizione
                                    .butFactory.Enabled = False
                                    .butOssiTaglio.Enabled = False
                                    .butWaterJet.Enabled = False
                                    .butInviaDati.Enabled = False

                                    If bComunicazioniConfigurate And bOpzDbtFullPresente Then
                                        'apertura file per nuovo log file
                                        .progBarLoader.Minimum = 0
                                        If nCommandsToSend_T > 0 Then
                                            .progBarLoader.Maximum = nCommandsToSend_T
                                        Else
                                            .progBarLoader.Maximum = 1
                                        End If
                                        .progBarLoader.Value = .progBarLoader.Minimum
                                        ' Here the log is named after the generator of the first
                                        ' queued command, tComando(1), rather than after
                                        ' iGeneratoreCom.
                                        sFileLog = My.Application.Info.DirectoryPath & "\InitPlasma" & tComandiDaInviare_Thermal.tComando(1).nGeneratore & ".log"
                                        nFileLogNumber = FreeFile()
                                        FileOpen(nFileLogNumber, sFileLog, OpenMode.Output, OpenAccess.Write)
                                    End If
                                    nStatoSeriale_Thermal = 4
                                Else
                                    MsgBox("Process not found", MsgBoxStyle.Critical, "WARNING")
                                End If
                            End If
                        Case 3
                            ' On abort, the log is closed if one is open, the software version is
                            ' redrawn and the tabs of present generators are re-enabled before
                            ' going idle. Without an abort the result is recorded in state 5.
                            If tComandiDaInviare_Thermal.nComandiPresenti = 0 Then
                                If Not bInitAbort_T Then
                                    nStatoSeriale_Thermal = 5
                                Else
                                    If nFileLogNumber <> 0 Then
                                        FileClose(nFileLogNumber)
                                        nFileLogNumber = 0
                                    End If
                                    frmPlasmaThermal1.ShowSwVersion_Thermal()
                                    For Posizione = 0 To 3
                                        If ArrayGeneratori_Thermal(Posizione).bPresente Then frmPlasmaThermal1.tabStripThermal.TabPages(Posizione).Enabled = True
                                    Next Posizione
                                    nStatoSeriale_Thermal = 0
                                End If
                            End If
                        Case 4
                            If tComandiDaInviare_Thermal.nComandiPresenti = 0 Then
                                If Not bInitAbort_T Then
                                    nStatoSeriale_Thermal = 6
                                Else
                                    If nFileLogNumber <> 0 Then
                                        FileClose(nFileLogNumber)
                                        nFileLogNumber = 0
                                    End If
                                    frmPlasmaThermal1.ShowSwVersion_Thermal()
                                    For Posizione = 0 To 3
                                        If ArrayGeneratori_Thermal(Posizione).bPresente Then frmPlasmaThermal1.tabStripThermal.TabPages(Posizione).Enabled = True
                                    Next Posizione
                                    nStatoSeriale_Thermal = 0
                                End If
                            End If
                        Case 5
                            ' The log opened in state 1 is closed when full communications are on.
                            ' The result is then recorded as for console K, with error 1003 spread
                            ' over four generators.
                            If bComunicazioniConfigurate And bOpzDbtFullPresente Then
                                FileClose(nFileLogNumber)
                                nFileLogNumber = 0
                            End If
                            If bInitError_T Then
                                bInitError_T = False
                                Select Case IN_TECNOLOGIA_DATI
                                    Case 1
                                        If OUT_ERRORE_1 = 0 Then OUT_ERRORE_1 = 1003
                                    Case 2
                                        If OUT_ERRORE_2 = 0 Then OUT_ERRORE_2 = 1003
                                    Case 3
                                        If OUT_ERRORE_3 = 0 Then OUT_ERRORE_3 = 1003
                                    Case 4
                                        If OUT_ERRORE_4 = 0 Then OUT_ERRORE_4 = 1003
                                End Select
                            Else
                                ArrayGeneratori_Thermal(IN_TECNOLOGIA_DATI - 1).bInizializzato = True
                                DatiInviati_Thermal(IN_TECNOLOGIA_DATI - 1) = ArrayGeneratori_Thermal(IN_TECNOLOGIA_DATI - 1)

                                NomeTab = "Generale"
                                Chiave = "GeneratoreAttivo"
                                Valore = VB6.Format(IN_TECNOLOGIA_DATI)
                                Call ScriviKeyFileConfig(NomeTab, Chiave, Valore, szConfigFilePathThermal)
                                'la configurazione corrente verrà letta automaticamente
                                'alla comparsa (o riabilitazione) del form
                                NomeTab = "Generatore " & IN_TECNOLOGIA_DATI
                                Chiave = "FunzioneH"
                                Valore = IN_FUNZIONE_H
                                Call ScriviKeyFileConfig(NomeTab, Chiave, Valore, szConfigFilePathThermal)
                            End If
                            nStatoSeriale_Thermal = 7
                            Continue Do
                        Case 6
                            ' Closes the operator-driven log, then records the result under
                            ' IndexGeneratoreAttuale with the function text taken from the form.
                            If bComunicazioniConfigurate And bOpzDbtFullPresente Then
                                FileClose(nFileLogNumber)
                                nFileLogNumber = 0
                            End If
                            If bInitError_T Then
                                bInitError_T = False
                                MsgBox("Inizialization Failed" & Chr(13) & Chr(10) & "View Log file", MsgBoxStyle.Information)
                            Else
                                ArrayGeneratori_Thermal(IndexGeneratoreAttuale - 1).bInizializzato = True
                                DatiInviati_Thermal(IndexGeneratoreAttuale - 1) = ArrayGeneratori_Thermal(IndexGeneratoreAttuale - 1)

                                NomeTab = "Generale"
                                Chiave = "GeneratoreAttivo"
                                Valore = VB6.Format(IndexGeneratoreAttuale)
                                Call ScriviKeyFileConfig(NomeTab, Chiave, Valore, szConfigFilePathThermal)
                                'la configurazione corrente verrà letta automaticamente
                                'alla comparsa (o riabilitazione) del form
                                NomeTab = "Generatore " & IndexGeneratoreAttuale
                                Chiave = "FunzioneH"
                                Valore = Mid(.txtFunzioneH.Text, 2, 5)
                                Call ScriviKeyFileConfig(NomeTab, Chiave, Valore, szConfigFilePathThermal)
                            End If
                            nStatoSeriale_Thermal = 7
                            Continue Do
                        Case 7
                            ' Both branches end in Continue Do, so the next state, 8 or 11, runs
                            ' in this same pass.
                            .progBarLoader.Value = .progBarLoader.Minimum
                            If bComunicazioniConfigurate And bOpzDbtFullPresente Then
                                tStartPurging = 0
                                ' Clearing the start time makes state 8 stamp a fresh one, and the
                                ' status bar tells the operator that purging is awaited.
                                frmPlasmaThermal1.stbPlasmaThermal.Items(0).Text = "(PLASMA " & iGeneratoreCom & ") " & stbAttesaInizioPurging_T
                                nStatoSeriale_Thermal = 8
                            Else
                                ' Without full communications there is no purge. The controls come
                                ' back, the PLC's values are echoed with bit 64 and this
                                ' generator's purge flag is cleared.
                                frmPlasmaThermal1.ShowSwVersion_Thermal()
                                For Posizione = 0 To frmPlasmaThermal1.tabStripThermal.TabPages.Count - 1
                                    If ArrayGeneratori_Thermal(Posizione).bPresente Then frmPlasmaThermal1.tabStripThermal.TabPages(Posizione).Enabled = True
                                Next Posizione
                                .butFactory.Enabled = True
                                If bOssiTaglioEnabled Then .butOssiTaglio.Enabled = True

                                If bWaterJetEnabled Then .butWaterJet.Enabled = True
                                OUT_FUNZIONE_H = IN_FUNZIONE_H
                                OUT_TECNOLOGIA_DATI = IN_TECNOLOGIA_DATI

                                BIT_OUT_Set(64)
                                ' bPurgingInCorso_T is indexed by the generator number itself,
                                ' while the generator array uses that number minus one.
                                bPurgingInCorso_T(iGeneratoreCom) = False
                                tStartPurging = 0
                                nStatoSeriale_Thermal = 11
                            End If
                            Continue Do
                        Case 8
                            If tStartPurging = 0 Then
                                ReadTimerMilliSec(tStartPurging)
                            End If
                            ReadTimerMilliSec(tCurrentPurging)

                            Dim nTimeOutPurging As Boolean
                            ' Elapsed milliseconds are divided by 1000 and compared with
                            ' MaxSecPurging. A start of 2000 and a reading of 62000 give 60
                            ' seconds, which times out when the limit is below 60.
                            nTimeOutPurging = CDbl((tCurrentPurging - tStartPurging) / 1000) > ComThermal.MaxSecPurging
                            ' Purging ends on timeout or when input bit 4096 is set; the trace in
                            ' tmrSistema_Cylevan names that input [RESET] or [REL]. The input is
                            ' answered by raising output 4096. An initialised generator then goes
                            ' to state 10, and one that is not goes to idle.
                            If nTimeOutPurging Or BIT_IN_Chk(4096) = 1 Then
                                bPurgingInCorso_T(iGeneratoreCom) = False
                                If BIT_IN_Chk(4096) = 1 Then BIT_OUT_Set(4096)
                                If ArrayGeneratori_Thermal(iGeneratoreCom - 1).bInizializzato Then
                                    nStatoSeriale_Thermal = 10
                                Else
                                    nStatoSeriale_Thermal = 0
                                End If
                            Else
                                ' gestione rallentamento
                                If Not bPurgingInCorso_T(iGeneratoreCom) Then
                                    If (IN_STATO_GEN And nBitGen) <> 0 Then
                                        If ArrayGeneratori_Thermal(iGeneratoreCom - 1).bInizializzato Then
                                            If tComandiDaInviare_Thermal.nComandiPresenti = 0 And tComandiDaInviare_Thermal.pFree = tComandiDaInviare_Thermal.pToDo Then
                                                InitBufferCircolare_Thermal()
                                                .MemRichiesteInfoGeneratore_Thermal(iGeneratoreCom, True)
                                            End If
                                        End If
                                    End If
                                Else
                                    nStatoSeriale_Thermal = 9
                                End If
                            End If
                        Case 9
                            ' Input bit 4096 ends the purge early and is answered with output
                            ' 4096. An initialised generator then goes to state 10, and any other
                            ' generator goes idle.
                            If BIT_IN_Chk(4096) = 1 Then
                                bPurgingInCorso_T(iGeneratoreCom) = False
                                BIT_OUT_Set(4096)
                                If ArrayGeneratori_Thermal(iGeneratoreCom - 1).bInizializzato Then
                                    nStatoSeriale_Thermal = 10
                                Else
                                    nStatoSeriale_Thermal = 0
                                End If
                            Else
                                ' The purge time is shown as minutes and seconds without
                                ' zero-padding, so an nSecPurging of 125 reads "2:5".
                                stKey = (tDatiPerTest_T(iGeneratoreCom - 1).nSecPurging \ 60)
                                stKey = stKey & ":" & (tDatiPerTest_T(iGeneratoreCom - 1).nSecPurging Mod 60)
                                frmPlasmaThermal1.stbPlasmaThermal.Items(0).Text = "(PLASMA " & iGeneratoreCom & ") " & stbPurgingInCorso_T & " (" & stKey & " min.)"
                                ' When the purge flag clears, the machine moves to state 10. While
                                ' it stays set, the generator keeps being queried.
                                If Not bPurgingInCorso_T(iGeneratoreCom) Then
                                    nStatoSeriale_Thermal = 10
                                Else
                                    If (IN_STATO_GEN And nBitGen) <> 0 Then
                                        If ArrayGeneratori_Thermal(iGeneratoreCom - 1).bInizializzato Then
                                            If tComandiDaInviare_Thermal.nComandiPresenti = 0 And tComandiDaInviare_Thermal.pFree = tComandiDaInviare_Thermal.pToDo Then
                                                InitBufferCircolare_Thermal()
                                                .MemRichiesteInfoGeneratore_Thermal(iGeneratoreCom, True)
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        Case 10
                            ' End of init: bInitInCorso_T is cleared, tabs and buttons come back,
                            ' and with full communications one more info request is queued for an
                            ' online, initialised generator.
                            bInitInCorso_T = False
                            For Posizione = 0 To frmPlasmaThermal1.tabStripThermal.TabPages.Count - 1
                                If ArrayGeneratori_Thermal(Posizione).bPresente Then frmPlasmaThermal1.tabStripThermal.TabPages(Posizione).Enabled = True
                            Next Posizione
                            frmPlasmaThermal1.ShowSwVersion_Thermal()

                            .butFactory.Enabled = True
                            If bOssiTaglioEnabled Then .butOssiTaglio.Enabled = True
                            If bWaterJetEnabled Then .butWaterJet.Enabled = True
                            .butInviaDati.Enabled = True
                            If Not bComunicazioniConfigurate Or Not bOpzDbtFullPresente Then
                                nStatoSeriale_Thermal = 0
                            Else
                                If (IN_STATO_GEN And nBitGen) <> 0 Then
                                    If ArrayGeneratori_Thermal(iGeneratoreCom - 1).bInizializzato Then
                                        If tComandiDaInviare_Thermal.nComandiPresenti = 0 And tComandiDaInviare_Thermal.pFree = tComandiDaInviare_Thermal.pToDo Then
                                            InitBufferCircolare_Thermal()
                                            .MemRichiesteInfoGeneratore_Thermal(iGeneratoreCom, True)
                                        End If
                                    End If
                                End If
                            End If
                            ' Both branches above end here in state 11, which runs on the next
                            ' eligible pass.
                            nStatoSeriale_Thermal = 11
                        Case 11
                            ' Same hand-back as console K, except that the screen is refreshed
                            ' without checking visibility and OUT_STATO_GEN is not echoed.
                            Call .AggiornaDatiVideo_Thermal(True)

                            If bGestioneDaPLC Then
                                OUT_FUNZIONE_H = IN_FUNZIONE_H
                                OUT_TECNOLOGIA_DATI = IN_TECNOLOGIA_DATI
                                ' parola di stato inizializzata
                                BIT_OUT_Set(64)
                            Else
                                OUT_FUNZIONE_H = CType(ArrayGeneratori_Thermal(IndexGeneratoreAttuale - 1).sFunzioneH, Short)
                                OUT_TECNOLOGIA_DATI = IndexGeneratoreAttuale
                                IN_FUNZIONE_H = 0
                                'finito di inviare dati
                                BIT_OUT_Set(8192)
                            End If

                            If bComunicazioniConfigurate And bOpzDbtFullPresente Then
                                If tComandiDaInviare_Thermal.pFree = tComandiDaInviare_Thermal.pToDo Then nStatoSeriale_Thermal = 12
                            Else
                                nStatoSeriale_Thermal = 0
                            End If
                        Case 12
                            ' Monitoring polls with False as the second argument, whereas the
                            ' purge states pass True.
                            If (IN_STATO_GEN And nBitGen) <> 0 Then
                                'LETTURA I/O
                                If ArrayGeneratori_Thermal(iGeneratoreCom - 1).bInizializzato Then
                                    If tComandiDaInviare_Thermal.nComandiPresenti = 0 And tComandiDaInviare_Thermal.pFree = tComandiDaInviare_Thermal.pToDo Then
                                        InitBufferCircolare_Thermal()
                                        .MemRichiesteInfoGeneratore_Thermal(iGeneratoreCom, False)
                                    End If
                                End If
                            End If
                        Case 14
                            nStatoSeriale_Thermal = 0
                    End Select
                    Exit Do
                Loop
            End If
        End With
        ' Releases the re-entry flag at the end of a full pass.
        bSuspended = False
    End Sub

    ''' <summary>
    ''' This is the timer pass for console C. It runs the state machine in nStatoSeriale_Cylevan,
    ''' hands data over through PLC bits 64 and 8192, and applies a timeout from ComCylevan.Timeout.
    ''' </summary>
    Private Sub tmrSistema_Cylevan()
        ' Statics: the re-entry flag, the generator visited on this pass, and the start and latest
        ' readings of the millisecond timer used for PLC handshake timeouts.
        Static bSuspended As Boolean = False
        Static TecnologiaCorrente_C As Short
        Static tStartTimeOutSegnaleInvioComando_PLC As Decimal
        Static tEndWaitTimeOutPLCSends As Decimal

        Dim nGeneratore As Short
        Dim nBitGen As Short

        Dim bGeneratoreInviato As Boolean

        Dim Posizione As Short
        Dim iGenToAbort As Short

        Dim NomeTab As String
        Dim Chiave As String
        Dim Valore As String

        Try
            ' Same halt check as console K: the console's forms are hidden and the pass ends. An
            ' exception from IsInAlt is swallowed.
            If Cnc.IsInAlt() = 1 Then
                frmPlasmaCylevan1.Visible = False
                frmCylevanDiag1.Visible = False
                frmCylevanConsumabili1.Visible = False
                frmCylevanInfoErrori1.Visible = False
                frmCylevanMarkSpot1.Visible = False
                frmTrace1.Visible = False
                Exit Sub
            End If
        Catch ex As Exception
        End Try
        ' Re-entry guard. The flag is cleared on the normal exit, so only a tick nested inside a
        ' running pass sees it set.
        If bSuspended Then
            bSuspended = False
            Exit Sub
        Else
            bSuspended = True
        End If

        Call ShowErrors_Cylevan()
        ' TecnologiaCorrente_C is read before the rotation below, so the status shown belongs to
        ' the generator visited on the previous pass. It is shown only when that generator is the
        ' one in IndexGeneratoreAttuale.
        If IndexGeneratoreAttuale = TecnologiaCorrente_C Then
            Call ShowGenStatus_Cylevan(TecnologiaCorrente_C, frmPlasmaCylevan1.stbPlasmaCylevan)
        End If

        With frmPlasmaCylevan1
            Call LoopGenerale()

            ' No pacing here: every pass alternates between generators 1 and 2 and skips an absent
            ' one. With only generator 2 present, a value of 2 moves to 1, is rejected, and comes
            ' back to 2.
            Do
                Select Case TecnologiaCorrente_C
                    Case 0
                        TecnologiaCorrente_C = 1
                    Case 1
                        TecnologiaCorrente_C = 2
                    Case 2
                        TecnologiaCorrente_C = 1
                    Case Else
                        TecnologiaCorrente_C = 1
                End Select
            Loop Until tArrayGeneratori_Cylevan(TecnologiaCorrente_C - 1).bPresente

            ' Generator 1 maps to bit 256 and generator 2 to bit 512.
            Select Case TecnologiaCorrente_C
                Case 1
                    nGeneratore = 1
                    nBitGen = 256
                Case 2
                    nGeneratore = 2
                    nBitGen = 512
            End Select

            ' One-shot loop as in the other passes. After a successful start, Continue Do runs the
            ' first handshake state in the same pass.
            Do
                'stampa di diagnostica
                frmTrace1.ShowTrace("nStatoSeriale: " & nStatoSeriale_Cylevan)
                Select Case nStatoSeriale_Cylevan
                    Case 0
                        ' Idle. Input bit 4096 clears the timeout flag of both generators.
                        If (BIT_IN_Chk(4096) = 1) Then
                            frmTrace1.ShowTrace("Premuto [RESET] o [REL] ")
                            For iGenToAbort = 1 To 2
                                tDatiPerTest_C(iGenToAbort - 1).bTimeOut = False
                            Next iGenToAbort
                        End If
                    ' PLC-driven start for the generator in IN_TECNOLOGIA_DATI. On success, the
                    ' handshake start time is stamped and state 2 runs at once. On failure, 1002
                    ' is stored only if no error is pending, the PLC's values are echoed with bit
                    ' 64 and the machine goes idle.
                    Case 1
                        bUpdateDaPLC_C = True
                        bInitInCorso_C = True

                        'inizializzazione
                        bInitError_C = False

                        ' Clears the low four bits of OUT_STATO_GEN, as console K does.
                        OUT_STATO_GEN = OUT_STATO_GEN And &HFFF0

                        TecnologiaCorrente_C = IN_TECNOLOGIA_DATI
                        If InviaProcessoGeneratorePlc_Cylevan(True) Then

                            For Posizione = 0 To 1
                                frmPlasmaCylevan1.tabStripCylevan.TabPages(Posizione).Enabled = False
                            Next Posizione
                            frmPlasmaCylevan1.stbPlasmaCylevan.Items(0).Text = "(PLASMA " & TecnologiaCorrente_C & ") " & stbInitInCorso_C
                            .butFactory.Enabled = False

                            .butSalva.Enabled = False
                            .butPartiDiUsura.Enabled = False
                            .butFaultInfo.Enabled = False
                            .butMonitor.Enabled = True
                            .butMarkSpot.Enabled = True
                            .butWaterJet.Enabled = False
                            .butOssiTaglio.Enabled = False
                            .butInviaDati.Enabled = False

                            ReadTimerMilliSec(tStartTimeOutSegnaleInvioComando_PLC)
                            frmTrace1.ShowTrace("segnala al PLC che i dati disponibili per l'invio")
                            nStatoSeriale_Cylevan = 2
                            Continue Do
                        Else
                            bGeneratoreInviato = False
                            Select Case IN_TECNOLOGIA_DATI
                                Case 1
                                    If OUT_ERRORE_1 = 0 Then OUT_ERRORE_1 = 1002
                                Case 2
                                    If OUT_ERRORE_2 = 0 Then OUT_ERRORE_2 = 1002
                            End Select
                            bInitError_C = True
                            bInitInCorso_C = False
                            ' abilitazione caricamento
                            OUT_FUNZIONE_H = IN_FUNZIONE_H
                            OUT_TECNOLOGIA_DATI = IN_TECNOLOGIA_DATI
                            BIT_OUT_Set(64)
                            nStatoSeriale_Cylevan = 0
                        End If
                    Case 2
                        ' PLC-driven handshake. Output bit 64 is raised on every pass and kept
                        ' high while input bit 64 is set. When the PLC clears that input, the wait
                        ' ends: the output drops, the timer is restarted and state 3 follows.
                        OUT_FUNZIONE_H = IN_FUNZIONE_H
                        OUT_TECNOLOGIA_DATI = IN_TECNOLOGIA_DATI
                        ' parola di stato inizializzata
                        BIT_OUT_Set(64)
                        If (BIT_IN_Chk(64) <> 0) Then
                            frmTrace1.ShowTrace("attesa che PLC termini invio dati al generatore")

                            ReadTimerMilliSec(tEndWaitTimeOutPLCSends)
                            ' The comparison is >=, so a wait equal to ComCylevan.Timeout already
                            ' fails: a start of 1000 and a current reading of 6000 against a
                            ' Timeout of 5000 time out. The generator's bTimeOut is set, and the
                            ' machine returns to idle without recording the process.
                            If CDbl(tEndWaitTimeOutPLCSends - tStartTimeOutSegnaleInvioComando_PLC) >= ComCylevan.Timeout Then
                                'indica errore di timeout generatore
                                frmTrace1.ShowTrace("il PLC non ha risposto")

                                ' nTimeOut is reset on each timeout path of this handshake.
                                nTimeOut = 0

                                tDatiPerTest_C(IN_TECNOLOGIA_DATI - 1).bTimeOut = True
                                nStatoSeriale_Cylevan = 0
                            End If
                        Else
                            frmTrace1.ShowTrace("il PLC ha terminato l'invio")

                            BIT_OUT_Clr(64)
                            ReadTimerMilliSec(tStartTimeOutSegnaleInvioComando_PLC)
                            nStatoSeriale_Cylevan = 3
                        End If
                    Case 3
                        ' Clears bit 64 a second time, which adds one pass before recording in
                        ' state 4.
                        frmTrace1.ShowTrace("PLC ha finito l'invio: send ACK al PLC")

                        BIT_OUT_Clr(64)

                        nStatoSeriale_Cylevan = 4
                    Case 4
                        ' Recording copies the process and gas settings into tDatiPerTest_C, marks
                        ' the generator initialised, keeps a copy in tDatiInviati_Cylevan and
                        ' writes the active generator and its function to the ini file. The screen
                        ' controls are then restored in state 10.
                        With tArrayGeneratori_Cylevan(IN_TECNOLOGIA_DATI - 1)
                            tDatiPerTest_C(IN_TECNOLOGIA_DATI - 1).sProcess = .sFunzioneH
                            tDatiPerTest_C(IN_TECNOLOGIA_DATI - 1).sGasPlasmaPreflow = .sGasPreflow
                            tDatiPerTest_C(IN_TECNOLOGIA_DATI - 1).sGasPlasmaCutflow = .sGasCutflow
                            tDatiPerTest_C(IN_TECNOLOGIA_DATI - 1).sGasSecondaryPreflow = .sGasSecondaryPreflow
                            tDatiPerTest_C(IN_TECNOLOGIA_DATI - 1).sGasSecondaryCutflow = .sGasSecondaryCutflow
                        End With
                        ' The snapshot in tDatiInviati_Cylevan is taken after the initialised flag
                        ' is set, so the copy carries it.
                        tArrayGeneratori_Cylevan(IN_TECNOLOGIA_DATI - 1).bInizializzato = True
                        tDatiInviati_Cylevan(IN_TECNOLOGIA_DATI - 1) = tArrayGeneratori_Cylevan(IN_TECNOLOGIA_DATI - 1)

                        NomeTab = "Generale"
                        Chiave = "GeneratoreAttivo"
                        Valore = VB6.Format(IN_TECNOLOGIA_DATI)
                        Call ScriviKeyFileConfig(NomeTab, Chiave, Valore, szConfigFilePathCylevan)
                        'la configurazione corrente verrà letta automaticamente
                        'alla comparsa (o riabilitazione) del form
                        NomeTab = "Generatore " & IN_TECNOLOGIA_DATI
                        Chiave = "FunzioneH"
                        Valore = IN_FUNZIONE_H
                        Call ScriviKeyFileConfig(NomeTab, Chiave, Valore, szConfigFilePathCylevan)
                        nStatoSeriale_Cylevan = 10
                    Case 5
                        ' Operator-driven start from the selected tab. Unlike state 1, the monitor
                        ' and mark-spot buttons are disabled, and the handshake goes through bit
                        ' 8192 in states 6 and 7.
                        bUpdateDaPLC_C = False
                        bInitInCorso_C = True
                        bInitError_C = False
                        TecnologiaCorrente_C = CType(frmPlasmaCylevan1.tabStripCylevan.SelectedIndex + 1, Short)
                        If InviaProcessoGeneratorePlc_Cylevan(False) Then
                            frmPlasmaCylevan1.stbPlasmaCylevan.Items(0).Text = "(PLASMA " & TecnologiaCorrente_C & ") " & stbInitInCorso_C
                            For Posizione = 0 To 1
                                frmPlasmaCylevan1.tabStripCylevan.TabPages(Posizione).Enabled = False
                            Next Posizione
                            .butFactory.Enabled = False
                            .butSalva.Enabled = False
                            .butPartiDiUsura.Enabled = False
                            .butFaultInfo.Enabled = False
                            .butMonitor.Enabled = False
                            .butMarkSpot.Enabled = False
                            .butOssiTaglio.Enabled = False
                            .butWaterJet.Enabled = False
                            .butInviaDati.Enabled = False

                            ReadTimerMilliSec(tStartTimeOutSegnaleInvioComando_PLC)
                            frmTrace1.ShowTrace("segnala al PLC che i dati disponibili per l'invio")
                            nStatoSeriale_Cylevan = 6
                            Continue Do
                        Else
                            MsgBox("Process not found", MsgBoxStyle.Critical, "WARNING")
                        End If
                    Case 6
                        ' Publishes the selected generator's stored function and number and raises
                        ' bit 8192 until input 8192 is seen; then the output drops and the timer
                        ' restarts. Without that input, a wait at or past the configured timeout
                        ' sets bTimeOut for IndexGeneratoreAttuale and returns to idle.
                        OUT_FUNZIONE_H = CType(tArrayGeneratori_Cylevan(IndexGeneratoreAttuale - 1).sFunzioneH, Short)
                        OUT_TECNOLOGIA_DATI = IndexGeneratoreAttuale
                        BIT_OUT_Set(8192)
                        If (BIT_IN_Chk(8192) <> 0) Then
                            frmTrace1.ShowTrace("PLC ha finito l'invio: send ACK al PLC")
                            BIT_OUT_Clr(8192)
                            ReadTimerMilliSec(tStartTimeOutSegnaleInvioComando_PLC)
                            nStatoSeriale_Cylevan = 7
                        Else
                            frmTrace1.ShowTrace("il PLC non ha terminato l'invio, verifica TimeOut")
                            ReadTimerMilliSec(tEndWaitTimeOutPLCSends)
                            If CDbl(tEndWaitTimeOutPLCSends - tStartTimeOutSegnaleInvioComando_PLC) >= ComCylevan.Timeout Then
                                frmTrace1.ShowTrace("il PLC non ha risposto")
                                nTimeOut = 0
                                tDatiPerTest_C(IndexGeneratoreAttuale - 1).bTimeOut = True
                                nStatoSeriale_Cylevan = 0
                            End If
                        End If
                    Case 7
                        frmTrace1.ShowTrace("il PLC ha terminato l'invio, verifica TimeOut")
                        ' Waits for input 8192 to fall before recording in state 8. The timeout is
                        ' measured from the stamp taken when state 6 saw the input rise.
                        If BIT_IN_Chk(8192) = 0 Then
                            nStatoSeriale_Cylevan = 8
                        Else
                            ReadTimerMilliSec(tEndWaitTimeOutPLCSends)
                            If CDbl(tEndWaitTimeOutPLCSends - tStartTimeOutSegnaleInvioComando_PLC) >= ComCylevan.Timeout Then
                                frmTrace1.ShowTrace("il PLC non ha risposto")
                                nTimeOut = 0
                                tDatiPerTest_C(IndexGeneratoreAttuale - 1).bTimeOut = True
                                nStatoSeriale_Cylevan = 0
                            End If
                        End If
                    Case 8
                        ' Records an operator-driven send like state 4, but the function text is
                        ' taken from txtFunzioneH. An init error only shows a message.
                        If bInitError_C Then
                            MsgBox("Inizialization Failed" & Chr(13) & Chr(10) & "View Log file", MsgBoxStyle.Information)

                            bInitError_C = False
                        Else
                            With tArrayGeneratori_Cylevan(IndexGeneratoreAttuale - 1)
                                tDatiPerTest_C(IndexGeneratoreAttuale - 1).sProcess = .sFunzioneH
                                tDatiPerTest_C(IndexGeneratoreAttuale - 1).sGasPlasmaPreflow = .sGasPreflow
                                tDatiPerTest_C(IndexGeneratoreAttuale - 1).sGasPlasmaCutflow = .sGasCutflow
                                tDatiPerTest_C(IndexGeneratoreAttuale - 1).sGasSecondaryPreflow = .sGasSecondaryPreflow
                                tDatiPerTest_C(IndexGeneratoreAttuale - 1).sGasSecondaryCutflow = .sGasSecondaryCutflow
                            End With
                            tArrayGeneratori_Cylevan(IndexGeneratoreAttuale - 1).bInizializzato = True
                            tDatiInviati_Cylevan(IndexGeneratoreAttuale - 1) = tArrayGeneratori_Cylevan(IndexGeneratoreAttuale - 1)

                            NomeTab = "Generale"
                            Chiave = "GeneratoreAttivo"
                            Valore = VB6.Format(IndexGeneratoreAttuale)
                            Call ScriviKeyFileConfig(NomeTab, Chiave, Valore, szConfigFilePathCylevan)
                            'la configurazione corrente verrà letta automaticamente
                            'alla comparsa (o riabilitazione) del form
                            NomeTab = "Generatore " & IndexGeneratoreAttuale
                            Chiave = "FunzioneH"
                            Valore = Mid(.txtFunzioneH.Text, 2, 5)
                            Call ScriviKeyFileConfig(NomeTab, Chiave, Valore, szConfigFilePathCylevan)
                        End If
                        nStatoSeriale_Cylevan = 10
                    Case 10
                        ' Final step of both sequences. Tabs of present generators come back and
                        ' the screen is refreshed when visible. IN_FUNZIONE_H is cleared only
                        ' after an operator-driven send.
                        For Posizione = 0 To 1
                            If tArrayGeneratori_Cylevan(Posizione).bPresente Then frmPlasmaCylevan1.tabStripCylevan.TabPages(Posizione).Enabled = True
                        Next Posizione

                        If frmPlasmaCylevan1.Visible Then
                            Call .AggiornaDatiVideo_Cylevan(True)
                        End If

                        If bUpdateDaPLC_C Then
                            'Prevede come unico accesso la richiesta da PLC della funzione da eseguire
                        Else
                            IN_FUNZIONE_H = 0
                        End If

                        nStatoSeriale_Cylevan = 0
                End Select
                Exit Do
            Loop
        End With
        bSuspended = False
    End Sub

    ''' <summary>
    ''' Timer pass for console H. Behind the re-entry check it runs the console's command call, asks
    ''' one generator for information on one pass in eleven, rotating through generators 1 to 4, and
    ''' ends with LoopGenerale.
    ''' </summary>
    Private Sub tmrSistema_Hyper()
        Static bSuspended As Boolean
        Static nCounterGenDaInfo As Short
        Static iGeneratoreDaInfo As Short

        ' A pass that finds the flag set returns and leaves it set. The flag is raised only after
        ' EseguiComando_Hyper has run.
        If bSuspended Then Exit Sub

        EseguiComando_Hyper()

        bSuspended = True

        Dim nBitGen As Short

        ' The counter runs 0 to 10, so ten passes only count and the eleventh resets it and acts.
        ' With a 50 ms timer, one generator is queried about every 550 ms.
        If nCounterGenDaInfo < 10 Then
            nCounterGenDaInfo = nCounterGenDaInfo + 1
        Else
            nCounterGenDaInfo = 0
            ' The rotation visits 1, 2, 3, 4 and wraps to 1 without skipping absent generators. An
            ' absent one simply gets no request on its turn, so with only generator 1 present it
            ' is asked once in every four rotations.
            Select Case iGeneratoreDaInfo
                Case 0
                    iGeneratoreDaInfo = 1
                Case 4
                    iGeneratoreDaInfo = 1
                Case Else
                    iGeneratoreDaInfo = iGeneratoreDaInfo + 1
            End Select

            ' Generator n maps to bit 2^(n-1) of IN_STATO_GEN, and a request goes out only while
            ' that bit is set.
            If ArrayGeneratori_Hyper(iGeneratoreDaInfo - 1).bPresente Then
                Select Case iGeneratoreDaInfo
                    Case 1
                        nBitGen = 1
                    Case 2
                        nBitGen = 2
                    Case 3
                        nBitGen = 4
                    Case 4
                        nBitGen = 8
                End Select

                If (IN_STATO_GEN And nBitGen) <> 0 Then
                    'LETTURA I/O
                    ChiediInfoGeneratore_Hyper(iGeneratoreDaInfo)
                End If
            End If
        End If

        Call LoopGenerale()

        bSuspended = False
    End Sub

    ''' <summary>
    ''' This is the timer pass for console X. It uses the state numbering and bit handshakes of
    ''' tmrSistema_Cylevan, with timeouts from ComHyperXPR.Timeout.
    ''' </summary>
    Private Sub tmrSistema_HyperXPR()
        ' Statics mirror the console C pass: the re-entry flag, the generator visited on this
        ' pass, and the handshake start time and latest reading.
        Static bSuspended As Boolean = False
        Static TecnologiaCorrente_XPR As Short
        Static tStartTimeOutSegnaleInvioComando_PLC_XPR As Decimal
        Static tEndWaitTimeOutPLCSends_XPR As Decimal

        Dim Posizione2 As String
        Dim nGeneratore As Short
        Dim nBitGen As Short

        Dim bGeneratoreInviato As Boolean

        Dim Posizione As Short
        Dim iGenToAbort As Short

        Dim NomeTab As String
        Dim Chiave As String
        Dim Valore As String

        Try
            If Cnc.IsInAlt() = 1 Then
                frmPlasmaHyperXPR1.Visible = False
                frmHyperDiagXPR1.Visible = False
                frmHyperConsumabiliXPR1.Visible = False
                frmHyperDiagXPR1.Visible = False
                frmTrace1.Visible = False
                Exit Sub
            End If
        Catch ex As Exception
        End Try
        ' A pass that finds the flag set returns and leaves it set. The flag is cleared only at
        ' the end of a completed pass.
        If bSuspended Then
            Exit Sub
        Else
            bSuspended = True
        End If

        ' The command call runs on every guarded pass, before the state step.
        EseguiComando_HyperXPR()


        ' The status of the generator visited on the previous pass is drawn on both the main and
        ' the diagnostic form, whichever are visible, when it matches IndexGeneratoreAttuale.
        If IndexGeneratoreAttuale = TecnologiaCorrente_XPR Then
            If frmPlasmaHyperXPR1.Visible Then
                Call ShowGenStatus_HyperXPR(TecnologiaCorrente_XPR, frmPlasmaHyperXPR1)
            End If
            If frmHyperDiagXPR1.Visible Then
                Call ShowGenStatus_HyperXPR(TecnologiaCorrente_XPR, frmHyperDiagXPR1)
            End If
        End If

        With frmPlasmaHyperXPR1
            Call LoopGenerale()

            ' Alternates between generators 1 and 2 on every pass and skips an absent one, exactly
            ' as console C does.
            Do
                Select Case TecnologiaCorrente_XPR
                    Case 0
                        TecnologiaCorrente_XPR = 1
                    Case 1
                        TecnologiaCorrente_XPR = 2
                    Case 2
                        TecnologiaCorrente_XPR = 1
                    Case Else
                        TecnologiaCorrente_XPR = 1
                End Select
            Loop Until ArrayGeneratori_HyperXPR(TecnologiaCorrente_XPR - 1).bPresente

            Select Case TecnologiaCorrente_XPR
                Case 1
                    nGeneratore = 1
                    nBitGen = 256
                Case 2
                    nGeneratore = 2
                    nBitGen = 512
            End Select

            Do
                'stampa di diagnostica
                frmTrace1.ShowTrace("nStatoSeriale: " & nStatoSeriale_HyperXPR)

                Select Case nStatoSeriale_HyperXPR
                    Case 0
                        If (BIT_IN_Chk(4096) = 1) Then
                            frmTrace1.ShowTrace("Premuto [RESET] o [REL] ")

                            For iGenToAbort = 1 To 2
                            Next iGenToAbort
                        End If
                    Case 1
                        bUpdateDaPLC_XPR = True
                        bInitInCorso_XPR = True

                        'inizializzazione
                        bInitError_XPR = False

                        OUT_STATO_GEN = OUT_STATO_GEN And &HFFF0

                        ' Unlike console C, only tab 0 is disabled and the test button is enabled,
                        ' and the send call also receives Posizione2.
                        TecnologiaCorrente_XPR = IN_TECNOLOGIA_DATI

                        If InviaProcessoGeneratoreDaPLCoPulsante_HyperXPR(True, Posizione2) Then

                            frmPlasmaHyperXPR1.tabStripHyper.TabPages(0).Enabled = False
                            frmPlasmaHyperXPR1.stbPlasmaHyper.Items(0).Text = "(PLASMA " & TecnologiaCorrente_XPR & ") " & stbInitInCorso_XPR
                            .butFactory.Enabled = False

                            .butSalva.Enabled = False
                            .butConsumabili.Enabled = False
                            .butTest.Enabled = True
                            .butWaterJet.Enabled = False
                            .butOssiTaglio.Enabled = False
                            .butInviaDati.Enabled = False

                            ReadTimerMilliSec(tStartTimeOutSegnaleInvioComando_PLC_XPR)
                            frmTrace1.ShowTrace("segnala al PLC che i dati disponibili per l'invio")
                            nStatoSeriale_HyperXPR = 2
                            Continue Do
                        Else
                            bGeneratoreInviato = False
                            Select Case IN_TECNOLOGIA_DATI
                                Case 1
                                    If OUT_ERRORE_1 = 0 Then OUT_ERRORE_1 = 1002
                                Case 2
                                    If OUT_ERRORE_2 = 0 Then OUT_ERRORE_2 = 1002
                            End Select
                            bInitError_XPR = True
                            bInitInCorso_XPR = False
                            ' abilitazione caricamento
                            OUT_FUNZIONE_H = IN_FUNZIONE_H
                            OUT_TECNOLOGIA_DATI = IN_TECNOLOGIA_DATI
                            BIT_OUT_Set(64)
                            nStatoSeriale_HyperXPR = 0
                        End If
                    Case 2
                        OUT_FUNZIONE_H = IN_FUNZIONE_H
                        OUT_TECNOLOGIA_DATI = IN_TECNOLOGIA_DATI
                        ' parola di stato inizializzata
                        BIT_OUT_Set(64)
                        If (BIT_IN_Chk(64) <> 0) Then
                            frmTrace1.ShowTrace("attesa che PLC termini invio dati al generatore")

                            ReadTimerMilliSec(tEndWaitTimeOutPLCSends_XPR)
                            ' On timeout, error 1000 is written to OUT_ERRORE_1 only if it is
                            ' zero, whichever generator was requested. No per-generator timeout
                            ' flag is set.
                            If CDbl(tEndWaitTimeOutPLCSends_XPR - tStartTimeOutSegnaleInvioComando_PLC_XPR) >= ComHyperXPR.Timeout Then
                                'indica errore di timeout generatore
                                frmTrace1.ShowTrace("il PLC non ha risposto")
                                If OUT_ERRORE_1 = 0 Then OUT_ERRORE_1 = 1000
                                nTimeOut = 0
                                nStatoSeriale_HyperXPR = 0
                            End If
                        Else
                            frmTrace1.ShowTrace("il PLC ha terminato l'invio")

                            BIT_OUT_Clr(64)
                            ReadTimerMilliSec(tStartTimeOutSegnaleInvioComando_PLC_XPR)
                            nStatoSeriale_HyperXPR = 3
                        End If
                    Case 3
                        frmTrace1.ShowTrace("PLC ha finito l'invio: send ACK al PLC")

                        BIT_OUT_Clr(64)

                        nStatoSeriale_HyperXPR = 4
                    Case 4
                        ' Recording marks the generator initialised and writes the two ini keys.
                        ' It does not make the test-data copy or the sent-data snapshot that
                        ' console C makes.
                        ArrayGeneratori_HyperXPR(IN_TECNOLOGIA_DATI - 1).bInizializzato = True

                        NomeTab = "Generale"
                        Chiave = "GeneratoreAttivo"
                        Valore = VB6.Format(IN_TECNOLOGIA_DATI)
                        Call ScriviKeyFileConfig(NomeTab, Chiave, Valore, szConfigFilePathHyperXPR)
                        'la configurazione corrente verrà letta automaticamente
                        'alla comparsa (o riabilitazione) del form
                        NomeTab = "Generatore " & IN_TECNOLOGIA_DATI
                        Chiave = "FunzioneH"
                        Valore = IN_FUNZIONE_H
                        Call ScriviKeyFileConfig(NomeTab, Chiave, Valore, szConfigFilePathHyperXPR)

                        nStatoSeriale_HyperXPR = 10
                    Case 5
                        bUpdateDaPLC_XPR = False
                        bInitInCorso_XPR = True
                        bInitError_XPR = False
                        TecnologiaCorrente_XPR = CType(frmPlasmaHyperXPR1.tabStripHyper.SelectedIndex + 1, Short)
                        If InviaProcessoGeneratoreDaPLCoPulsante_HyperXPR(False, Posizione2) Then
                            frmPlasmaHyperXPR1.stbPlasmaHyper.Items(0).Text = "(PLASMA " & TecnologiaCorrente_XPR & ") " & stbInitInCorso_XPR
                            frmPlasmaHyperXPR1.tabStripHyper.TabPages(0).Enabled = False
                            .butFactory.Enabled = False
                            .butSalva.Enabled = False
                            .butConsumabili.Enabled = False
                            .butTest.Enabled = False
                            .butOssiTaglio.Enabled = False
                            .butWaterJet.Enabled = False
                            .butInviaDati.Enabled = False

                            ReadTimerMilliSec(tStartTimeOutSegnaleInvioComando_PLC_XPR)
                            frmTrace1.ShowTrace("segnala al PLC che i dati disponibili per l'invio")
                            nStatoSeriale_HyperXPR = 6
                            Continue Do
                        Else
                            MsgBox("Process not found", MsgBoxStyle.Critical, "WARNING")
                        End If
                    Case 6
                        ' Besides the function code, the generator's sFunzXPR is converted to
                        ' Short and published in OUT_FUNZIONE_XPR before bit 8192 is raised.
                        OUT_FUNZIONE_H = CType(ArrayGeneratori_HyperXPR(IndexGeneratoreAttuale - 1).sFunzioneH, Short)
                        OUT_FUNZIONE_XPR = CType(ArrayGeneratori_HyperXPR(IndexGeneratoreAttuale - 1).sFunzXPR, Short)
                        OUT_TECNOLOGIA_DATI = IndexGeneratoreAttuale
                        BIT_OUT_Set(8192)
                        If (BIT_IN_Chk(8192) <> 0) Then
                            frmTrace1.ShowTrace("PLC ha finito l'invio: send ACK al PLC")
                            BIT_OUT_Clr(8192)
                            ReadTimerMilliSec(tStartTimeOutSegnaleInvioComando_PLC_XPR)
                            nStatoSeriale_HyperXPR = 7
                        Else
                            frmTrace1.ShowTrace("il PLC non ha terminato l'invio, verifica TimeOut")
                            ReadTimerMilliSec(tEndWaitTimeOutPLCSends_XPR)
                            If CDbl(tEndWaitTimeOutPLCSends_XPR - tStartTimeOutSegnaleInvioComando_PLC_XPR) >= ComHyperXPR.Timeout Then
                                frmTrace1.ShowTrace("il PLC non ha risposto")
                                If OUT_ERRORE_1 = 0 Then OUT_ERRORE_1 = 1000
                                nTimeOut = 0
                                nStatoSeriale_HyperXPR = 0
                            End If
                        End If
                    Case 7
                        frmTrace1.ShowTrace("il PLC ha terminato l'invio, verifica TimeOut")
                        If BIT_IN_Chk(8192) = 0 Then
                            nStatoSeriale_HyperXPR = 8
                        Else
                            ReadTimerMilliSec(tEndWaitTimeOutPLCSends_XPR)
                            ' A timeout in this state returns to idle without writing an error
                            ' code.
                            If CDbl(tEndWaitTimeOutPLCSends_XPR - tStartTimeOutSegnaleInvioComando_PLC_XPR) >= ComHyperXPR.Timeout Then
                                frmTrace1.ShowTrace("il PLC non ha risposto")
                                nTimeOut = 0
                                nStatoSeriale_HyperXPR = 0
                            End If
                        End If
                    Case 8
                        If bInitError_XPR Then
                            MsgBox("Inizialization Failed" & Chr(13) & Chr(10) & "View Log file", MsgBoxStyle.Information)

                            bInitError_XPR = False
                        Else
                            ArrayGeneratori_HyperXPR(IndexGeneratoreAttuale - 1).bInizializzato = True
                            NomeTab = "Generale"
                            Chiave = "GeneratoreAttivo"
                            Valore = VB6.Format(IndexGeneratoreAttuale)
                            Call ScriviKeyFileConfig(NomeTab, Chiave, Valore, szConfigFilePathHyperXPR)
                            'la configurazione corrente verrà letta automaticamente
                            'alla comparsa (o riabilitazione) del form
                            NomeTab = "Generatore " & IndexGeneratoreAttuale
                            Chiave = "FunzioneH"
                            Valore = Mid(.txtFunzioneH.Text, 2, 5)
                            Call ScriviKeyFileConfig(NomeTab, Chiave, Valore, szConfigFilePathHyperXPR)
                        End If
                        nStatoSeriale_HyperXPR = 10
                    Case 10
                        ' Tabs of present generators come back, and IN_FUNZIONE_H is cleared only
                        ' after an operator-driven send.
                        For Posizione = 0 To 1
                            If ArrayGeneratori_HyperXPR(Posizione).bPresente Then frmPlasmaHyperXPR1.tabStripHyper.TabPages(Posizione).Enabled = True
                        Next Posizione

                        If frmPlasmaHyperXPR1.Visible Then
                        End If

                        If bUpdateDaPLC_XPR Then
                            'Prevede come unico accesso la richiesta da PLC della funzione da eseguire
                        Else
                            IN_FUNZIONE_H = 0
                        End If

                        nStatoSeriale_HyperXPR = 0
                End Select
                Exit Do
            Loop
        End With
        ' LoopGenerale runs a second time at the end of every completed pass.
        Call LoopGenerale()
        bSuspended = False
    End Sub
    ''' <summary>
    ''' Pass for any console letter not handled by the dispatcher. It only calls LoopGenerale.
    ''' </summary>
    Private Sub tmrSistema_OssiTaglio_WaterJet()
        Static bSuspended As Boolean
        If bSuspended Then Exit Sub


        Call LoopGenerale()

        bSuspended = False


    End Sub


    Private Sub frmTimerSistema_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' The timer stops first, so no console pass runs during shutdown.
        tmrSistema.Enabled = False
        ' bUnloading is set before the loop, so a repeated call while forms are closing skips the
        ' loop.
        If Not bUnloading Then
            bUnloading = True
            Dim t As Short
            ' Walking the index downward keeps lower indexes valid as each closed form leaves
            ' OpenForms. The form at index 0 is not closed here.
            For t = Application.OpenForms.Count - 1 To 1 Step -1
                With Application.OpenForms.Item(t)
                    .Close()
                End With
            Next t
        End If
    End Sub


    ''' <summary>
    ''' Runs on the UI thread at every timer interval. It refreshes date and time on the visible
    ''' status bars of the active console, redraws diagnostic data, updates the oxyfuel and
    ''' water-jet bars and the access level, and then dispatches to one console pass.
    ''' </summary>
    Private Sub tmrSistema_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tmrSistema.Tick
        ' String Select Case follows Option Compare Text, so console letters match regardless of
        ' case.
        Select Case sConsoleAutomatica
            Case "H"
                If frmPlasmaHyper1.Visible Then
                    ' Status-bar item numbers differ from form to form. Here item 6 takes the date
                    ' and item 5 the time.
                    frmPlasmaHyper1.stbPlasmaHyper.Items(6).Text = VB6.Format(Today, "Medium Date")
                    frmPlasmaHyper1.stbPlasmaHyper.Items(5).Text = VB6.Format(Now, "Short Time")
                End If
                If frmHyperDiag.Visible Then
                    frmHyperDiag.statusBar.Items(6).Text = VB6.Format(Today, "Medium Date")
                    frmHyperDiag.statusBar.Items(5).Text = VB6.Format(Now, "Short Time")
                End If


            Case "T"
                If frmPlasmaThermal1.Visible Then
                    ' On this console's forms, item 3 holds the date and item 2 the time, and the
                    ' diagnostic form redraws its test data on every tick.
                    frmPlasmaThermal1.stbPlasmaThermal.Items(3).Text = VB6.Format(Today, "Medium Date")
                    frmPlasmaThermal1.stbPlasmaThermal.Items(2).Text = VB6.Format(Now, "Short Time")
                End If
                If frmThermalDiag.Visible Then
                    frmThermalDiag.statusBar.Items(3).Text = VB6.Format(Today, "Medium Date")
                    frmThermalDiag.statusBar.Items(2).Text = VB6.Format(Now, "Short Time")
                End If

                If frmThermalDiag.Visible Then frmThermalDiag.ShowDataTest_Thermal()
            Case "K"
                If frmPlasmaKjellberg1.Visible Then
                    frmPlasmaKjellberg1.stbPlasmaKjellberg.Items(3).Text = VB6.Format(Today, "Medium Date")
                    frmPlasmaKjellberg1.stbPlasmaKjellberg.Items(2).Text = VB6.Format(Now, "Short Time")
                End If
                If frmPlasmaKjellbergMonitor1.Visible Then
                    frmPlasmaKjellbergMonitor1.statusBar.Items(3).Text = VB6.Format(Today, "Medium Date")
                    frmPlasmaKjellbergMonitor1.statusBar.Items(2).Text = VB6.Format(Now, "Short Time")
                End If

                If frmPlasmaKjellbergMonitor1.Visible Then frmPlasmaKjellbergMonitor1.ShowDataTest_Kjellberg()
            Case "C"
                If frmPlasmaCylevan1.Visible Then
                    ' On the console C main form the order is reversed: item 8 holds the time and
                    ' item 9 the date.
                    frmPlasmaCylevan1.stbPlasmaCylevan.Items(8).Text = VB6.Format(Now, "Short Time")
                    frmPlasmaCylevan1.stbPlasmaCylevan.Items(9).Text = VB6.Format(Today, "Medium Date")
                End If
                If frmCylevanDiag1.Visible Then
                    frmCylevanDiag1.statusBar.Items(1).Text = VB6.Format(Now, "Short Time")
                    frmCylevanDiag1.statusBar.Items(2).Text = VB6.Format(Today, "Medium Date")
                End If

                If frmCylevanDiag1.Visible Then frmCylevanDiag1.ShowDataTest_Cylevan()
            Case "X"
                If frmPlasmaHyperXPR1.Visible Then
                    frmPlasmaHyperXPR1.stbPlasmaHyper.Items(6).Text = VB6.Format(Today, "Medium Date")
                    frmPlasmaHyperXPR1.stbPlasmaHyper.Items(5).Text = VB6.Format(Now, "Short Time")
                End If
                If frmHyperDiagXPR1.Visible Then
                    frmHyperDiagXPR1.statusBar.Items(6).Text = VB6.Format(Today, "Medium Date")
                    frmHyperDiagXPR1.statusBar.Items(5).Text = VB6.Format(Now, "Short Time")
                    ' IndexGeneratoreAttuale must be 1 or more here, since it is reduced by one to
                    ' index the array.
                    frmHyperDiagXPR1.ShowDataTest_HyperXPR(ArrayGeneratori_HyperXPR(IndexGeneratoreAttuale - 1).sFunzioneH)
                End If
        End Select

        ' "YES" or "SI" marks a table present, and under Option Compare Text "yes" or "Si" match
        ' as well.
        If OssitaglioGestioneTabelle.ArrayOssiTaglio.Presente = "YES" Or OssitaglioGestioneTabelle.ArrayOssiTaglio.Presente = "SI" Then
            If frmOssiTaglio1.Visible Then
                frmOssiTaglio1.stbOssitaglio.Items(2).Text = VB6.Format(Today, "Medium Date")
                frmOssiTaglio1.stbOssitaglio.Items(1).Text = VB6.Format(Now, "Short Time")
            End If
        End If
        If WaterGestioneTabelle.tArray_WaterJet.Presente = "YES" Or WaterGestioneTabelle.tArray_WaterJet.Presente = "SI" Then
            If frmWaterJet1.Visible Then
                frmWaterJet1.stbWaterJet.Items(2).Text = VB6.Format(Today, "Medium Date")
                frmWaterJet1.stbWaterJet.Items(1).Text = VB6.Format(Now, "Short Time")
            End If
        End If

        ' The access level for the water-jet database button is recomputed on every tick while
        ' that table is present.
        If WaterGestioneTabelle.tArray_WaterJet.Presente = "YES" Or WaterGestioneTabelle.tArray_WaterJet.Presente = "SI" Then
            If Not bDebug Then
                ' Outside debug, IniSWint is called on every such tick, and bInterfInitialized is
                ' then set to true.
                Call IniSWint()
                bInterfInitialized = True
            End If
            If bDebug Then
                ' Debug mode uses level 40, which is above the threshold of 30.
                nPswLevel = 40
            Else
                If bInterfInitialized Then
                    ' Only the low byte of the returned level is kept. A raw value of &H1234 gives
                    ' &H34, which is 52 and enables the button.
                    nPswLevel = CUInt(GetLivelloAttualeDiAccesso())
                    nPswLevel = CUInt(nPswLevel And CUInt(255))
                Else
                    ' This expression evaluates to 10, below the threshold, so the button would
                    ' stay disabled.
                    nPswLevel = CUInt(10 * 512 / 512)
                End If

            End If
            With frmWaterJet1
                ' A level of 30 or more enables database management; 29 or less disables it.
                If nPswLevel >= 30 Then .butManageDB.Enabled = True Else .butManageDB.Enabled = False

            End With


        End If


        ' Dispatch comes after all screen updates. Letters other than H, T, K, C and X run the
        ' pass that only calls LoopGenerale.
        Select Case sConsoleAutomatica
            Case "H"
                Call tmrSistema_Hyper()
            Case "T"
                Call tmrSistema_Thermal()
            Case "K"
                Call tmrSistema_Kjellberg()
            Case "C"
                Call tmrSistema_Cylevan()
            Case "X"
                Call tmrSistema_HyperXPR()

            Case Else
                Call tmrSistema_OssiTaglio_WaterJet()
        End Select

    End Sub


    ''' <summary>
    ''' Start-up sequence, called once from Load. LeggiFileConfig runs before the first branch on
    ''' sConsoleAutomatica, and the structures are reset before the per-console ini readers run.
    ''' OUT_CONFIG is published before forms are built from its bits, and ports are opened before
    ''' the timer period is set and the exchange areas are first swapped. Each fatal check ends the
    ''' program with End, which stops it at once.
    ''' </summary>
    Sub Sub_Main()
        'AUTO-RILEVAMENTO DISPONIBILITA' DI COMUNICAZIONI E TECNOLOGIE

        ' Inizializzazione variabile globale
        bInterfInitialized = False

        ' All ini files live in the Configuration folder under the executable's directory.
        szConfigFilePath = My.Application.Info.DirectoryPath & "\Configuration\DorbeFen.ini"
        Dim nPosizione As Short
        ' A path longer than 11 characters takes the part before \CutDataBase as the CNC root, so
        ' C:\CNC\CutDataBase\DorbeFen gives C:\CNC\. A shorter path uses the drive of the config
        ' path plus a fixed folder.
        If Len(My.Application.Info.DirectoryPath) > 11 Then
            nPosizione = InStr(Replace(My.Application.Info.DirectoryPath, "/", "\"), "\CutDataBase")
            szPathRootCnc = Mid(My.Application.Info.DirectoryPath, 1, nPosizione - 1) & "\"
        Else
            szPathRootCnc = Mid(szConfigFilePath, 1, 3) & "DORDANOR.CNC\"
        End If

        szConfigFilePathHyper = My.Application.Info.DirectoryPath & "\Configuration\HyperTherm.ini"
        szConfigFilePathThermal = My.Application.Info.DirectoryPath & "\Configuration\ThermaDyne.ini"
        szConfigFilePathKjellberg = My.Application.Info.DirectoryPath & "\Configuration\Kjellberg.ini"
        szConfigFilePathCylevan = My.Application.Info.DirectoryPath & "\Configuration\Cylevan.ini"
        szConfigFilePathOssiTaglio = My.Application.Info.DirectoryPath & "\Configuration\OssiTaglio.ini"
        szConfigFilePathWaterJet = My.Application.Info.DirectoryPath & "\Configuration\WaterJet.ini"
        szConfigFilePathHyperXPR = My.Application.Info.DirectoryPath & "\Configuration\HyperThermXPR.ini"

        ' A missing file is reported by its full path and ends the program. The checks run in
        ' order, so only the first missing file is named.
        If Dir(szConfigFilePath) = "" Then
            MsgBox(szConfigFilePath, MsgBoxStyle.Exclamation, "DorbeFen: configuration file not found")
            End
        End If

        If Dir(szConfigFilePathHyper) = "" Then
            MsgBox(szConfigFilePathHyper, MsgBoxStyle.Exclamation, "HyperTherm: configuration file not found")
            End
        End If

        If Dir(szConfigFilePathThermal) = "" Then
            MsgBox(szConfigFilePathThermal, MsgBoxStyle.Exclamation, "ThermaDyne: configuration file not found")
            End
        End If

        If Dir(szConfigFilePathKjellberg) = "" Then
            MsgBox(szConfigFilePathKjellberg, MsgBoxStyle.Exclamation, "Kjellberg: configuration file not found")
            End
        End If

        If Dir(szConfigFilePathCylevan) = "" Then
            MsgBox(szConfigFilePathCylevan, MsgBoxStyle.Exclamation, "Cylevan: configuration file not found")
            End
        End If

        If Dir(szConfigFilePathOssiTaglio) = "" Then
            MsgBox(szConfigFilePathOssiTaglio, MsgBoxStyle.Exclamation, "Oxyfuel: configuration file not found")
            End
        End If

        If Dir(szConfigFilePathWaterJet) = "" Then
            MsgBox(szConfigFilePathWaterJet, MsgBoxStyle.Exclamation, "WaterJet: configuration file not found")
            End
        End If


        If Dir(szConfigFilePathHyperXPR) = "" Then
            MsgBox(szConfigFilePathHyperXPR, MsgBoxStyle.Exclamation, "HyperTherm XPR: configuration file not found")
            End
        End If

        ' Reads the main configuration before the command line, the option word and any branch on
        ' the console letter.
        Call LeggiFileConfig()

        bDebug = False
        bTrace = False

        ' The command line is split on spaces, and each token is compared under Option Compare
        ' Text, so _debug turns debug on as well. The loop runs only when UBound is above 0, that
        ' is with two or more tokens.
        Dim arrParameters() As String = Split(Command(), " ", -1, CompareMethod.Text)
        If UBound(arrParameters) > 0 Then
            For nPosizione = 0 To UBound(arrParameters)
                Select Case arrParameters(nPosizione)
                    Case "_DEBUG" : bDebug = True
                    Case "_TRACE" : bTrace = True
                End Select
            Next nPosizione
        End If

        ' Ten Shorts, indexes 0 to 9, passed through an Object so that the late-bound
        ' GetOptionWord call can fill them. A return other than 1 is reported except on the
        ' emulator, and start-up carries on with whatever the array holds.
        Dim OptionWord(9) As Short
        Dim vOptionWord As Object = OptionWord
        Dim nRetWord As Short
        nRetWord = CncCnf.GetOptionWord(vOptionWord)
        If nRetWord <> 1 Then
            If Not IsEmulator() Then MsgBox("GetOptionWord() errore: " & nRetWord)
        End If

        ' Debug forces the full option. Otherwise bit 4096 of option word 2 turns it on; without
        ' that bit, bit 512 must be set or the program ends. A word of 512 gives no full option
        ' but lets start-up go on, while 0 ends it.
        If bDebug Then
            bOpzDbtFullPresente = True
        Else
            If (vOptionWord(2) And (1024 * 4)) <> 0 Then
                bOpzDbtFullPresente = True
            Else
                bOpzDbtFullPresente = False
                If (vOptionWord(2) And 512) = 0 Then End
            End If
        End If
        ' ReDim takes an upper bound, so each count is reduced by one to give exactly that many
        ' elements.
        ReDim ReadWordU(ReadWordNumeroU - 1) 'read to Visual
        ReDim WriteWordU(WriteWordNumeroU - 1) 'write from Visual
        ReDim ReadWordU_XPR(ReadWordNumeroU_XPR - 1) 'read to Visual
        ReDim WriteWordU_XPR(WriteWordNumeroU_XPR - 1) 'write from Visual


        ' An upper bound of 16 gives seventeen elements, indexes 0 to 16.
        ReDim ArrayDatiDaInviareAiGeneratori.Dati(16)

        Select Case sConsoleAutomatica

            Case "C"
                ReDim DigInpWriteWord_Cylevan(DigInpWriteWordNumero_Cylevan - 1)
                ReDim AnaInpWriteWord_Cylevan(AnaInpWriteWordNumero_Cylevan - 1)
                ReDim DigOutReadWord_Cylevan(DigOutReadWordNumero_Cylevan - 1)
                ReDim AnaOutReadWord_Cylevan(AnaOutReadWordNumero_Cylevan - 1)
                ReDim DataReadLong_Cylevan(DataReadLongNumero_Cylevan - 1)
                ReDim DataWriteLong_Cylevan(DataWriteLongNumero_Cylevan - 1)


            Case "K"
                ' variabile per la gestione della linea seriale
                bComPortInizializzata = False
                tAreeR.Initialize()

        End Select

        MemorizzaStartTimerMillisec()

        GetSeparatoreDecimali(SeparatoreDecimali)

        Select Case sConsoleAutomatica
            Case "H"

                ' Nine gas names, indexes 0 to 8, assigned only for console H.
                sCodiciGas = New Object() {"None", "O2", "CH4", "H35", "H5", "Air", "N2", "AR", "F5"}


        End Select

        ' bAggiornamentoInCorso is raised before the structures are reset, and again before each
        ' InitAll call further down.
        bAggiornamentoInCorso = True

        'aggiorna variabili generali
        ArrayDatiOssiTaglio.Initialize()
        tListaSpessoriOssiTaglio.Initialize()

        'aggiorna variabili WATER
        tArrayDati_WaterJet.Initialize()
        tListaSpessoriPerMateriale_WaterJet.Initialize()
        tQualitaTaglio.Initialize()
        tTipoAbrasivo.Initialize()
        tTipoInizioTaglio.Initialize()

        ' Only the structures of the active console are reset. Console T loops over four generator
        ' slots, and consoles H, K, C and X over two.
        Select Case sConsoleAutomatica
            Case "H"
                ArrayGeneratori_Hyper.Initialize()
                ArrayDatiGeneratori_Hyper.Initialize()
                For Posizione As Short = 0 To 1
                    ArrayDatiGeneratori_Hyper(Posizione).Initialize()
                Next
                tComandiDaInviare_Hyper.Initialize()
            Case "T"
                tComandiDaInviare_Thermal.Initialize()
                For Posizione As Short = 0 To 3
                    ArrayGeneratori_Thermal(Posizione).Initialize()
                    tDatiPerTest_T(Posizione).Initialize()
                    tDiagDaGen_T(Posizione).Initialize()
                    tDbThermalCUT.Initialize()
                    tDbThermalMARK.Initialize()
                Next

                tDbThermalFULL.Initialize()
                tDbThermalCUT.FAC.Initialize()
                tDbThermalCUT.USR.Initialize()
            Case "K"
                tComandiDaInviare_Kjellberg.Initialize()
                For Posizione As Short = 0 To 1
                    tArrayGeneratori_Kjellberg(Posizione).Initialize()
                    tDiagDaGen_K(Posizione).Initialize()
                Next
                tDbKjellbergFULL.Initialize()
                tDbKjellbergCUT.Initialize()
                tDbKjellbergMARK.Initialize()
            Case "C"
                tComandiDaInviare_Cylevan.Initialize()
                For Posizione As Short = 0 To 1
                    tArrayGeneratori_Cylevan(Posizione).Initialize()
                    tDatiPerTest_C(Posizione).Initialize()
                    tDiagDaGen_C(Posizione).Initialize()
                Next
                tDbCylevanFULL.Initialize()
                tDbCylevanCUT.Initialize()
                tDbCylevanMARK.Initialize()
                tDbCylevanSPOT.Initialize()
            Case "X"
                ArrayGeneratori_HyperXPR.Initialize()
                ArrayDatiGeneratori_HyperXPR.Initialize()
                For Posizione As Short = 0 To 1
                    ArrayDatiGeneratori_HyperXPR(Posizione).Initialize()
                Next
                tComandiDaInviare_HyperXPR.Initialize()



        End Select

        ' nConfig is the configuration word for the PLC. It holds a base code per console, one
        ' higher when communications are configured and the full option is present. It adds bit
        ' 256, 512, 1024 or 2048 for each present generator 1 to 4, and bits 16384 and 32768 for
        ' oxyfuel and water jet. For console T with communications and generators 1 and 3: 4 Or
        ' 256 Or 1024 = 1284.
        Dim nConfig As UShort
        Select Case sConsoleAutomatica
            Case "H"
                LeggiFileConfig_Hyper()
                If bComunicazioniConfigurate And bOpzDbtFullPresente Then
                    nConfig = 2
                Else
                    nConfig = 1
                End If
                If ArrayGeneratori_Hyper(0).bPresente Then nConfig = nConfig Or 256
                If ArrayGeneratori_Hyper(1).bPresente Then nConfig = nConfig Or 512
                If ArrayGeneratori_Hyper(2).bPresente Then nConfig = nConfig Or 1024
                If ArrayGeneratori_Hyper(3).bPresente Then nConfig = nConfig Or 2048
            Case "T"
                LeggiFileConfig_Thermal()
                If bComunicazioniConfigurate And bOpzDbtFullPresente Then
                    nConfig = 4
                Else
                    nConfig = 3
                End If
                If ArrayGeneratori_Thermal(0).bPresente Then nConfig = nConfig Or 256
                If ArrayGeneratori_Thermal(1).bPresente Then nConfig = nConfig Or 512
                If ArrayGeneratori_Thermal(2).bPresente Then nConfig = nConfig Or 1024
                If ArrayGeneratori_Thermal(3).bPresente Then nConfig = nConfig Or 2048

            Case "K"
                'attenzione: si dichiara qui una variabile stringa modificata nella costruzione
                'per tener conto delle configurazioni macchina con più generatori
                'per Kjellberg IPCOMPARALLELO attualmente restituisce una unica stringa IP 
                'con _ tra le porte e l'indirizzo IP


                sDiagCOMx = ""
                LeggiFileConfig_Kjellberg()

                ' Only one generator is allowed for console K, and the state machine in
                ' tmrSistema_Kjellberg works on generator 1 alone, which must then be present.
                If tArrayGeneratori_Kjellberg(1).bPresente Or Not tArrayGeneratori_Kjellberg(0).bPresente Then
                    MsgBox("Only one Kjellberg generator is Allowed", MsgBoxStyle.Exclamation, "WARNING")
                    End
                End If

                If bComunicazioniConfigurate And bOpzDbtFullPresente Then
                    nConfig = 6
                Else
                    nConfig = 5
                End If

                If tArrayGeneratori_Kjellberg(0).bPresente Then nConfig = nConfig Or 256
                If tArrayGeneratori_Kjellberg(1).bPresente Then nConfig = nConfig Or 512

            Case "C"
                LeggiFileConfig_Cylevan()

                If bComunicazioniConfigurate And bOpzDbtFullPresente Then
                    nConfig = 8
                Else
                    nConfig = 7
                End If

                If tArrayGeneratori_Cylevan(0).bPresente Then nConfig = nConfig Or 256
                If tArrayGeneratori_Cylevan(1).bPresente Then nConfig = nConfig Or 512


            Case "X"
                LeggiFileConfig_HyperXPR()

                If bComunicazioniConfigurate And bOpzDbtFullPresente Then
                    nConfig = 10
                Else
                    nConfig = 9
                End If

                If ArrayGeneratori_HyperXPR(0).bPresente Then nConfig = nConfig Or 256
                If ArrayGeneratori_HyperXPR(1).bPresente Then nConfig = nConfig Or 512
        End Select
        ' The oxyfuel and water-jet ini files are read only when their feature is enabled.
        If bOssiTaglioEnabled Then
            nConfig = nConfig Or 16384
            'lettura parametri e funzionamento Oxyfuel
            LeggiFileConfig_OssiTaglio()
        End If

        If bWaterJetEnabled Then
            nConfig = nConfig Or 32768
            'lettura parametri e funzionamento WaterJet
            LeggiFileConfig_WaterJet()
        End If
        ' Published once here. Later tests of bits 16384 and 32768 in OUT_CONFIG decide which
        ' option forms are built and initialised.
        OUT_CONFIG = nConfig
        Select Case sConsoleAutomatica
            Case "T"
                ' Bit &H800 of OUT_NOTIFICHE follows bUseMaximumIgnitionHeight. It is set with Or
                ' and cleared with And Not, and the other bits are left as they were.
                If bUseMaximumIgnitionHeight Then
                    'attivazione bit di notifica al PLC che questa icona altezza massima d’innesco è abilitata
                    OUT_NOTIFICHE = OUT_NOTIFICHE Or &H800
                Else
                    'disattivazione bit di notifica al PLC che questa icona altezza massima d’innesco è abilitata
                    OUT_NOTIFICHE = OUT_NOTIFICHE And Not &H800
                End If
        End Select


        ' The language folder is found by pattern: the CNC language number padded to two digits,
        ' so 3 gives 03, matched as 03.* under LANGUAGES. The text after the last dot of the first
        ' match becomes the extension, so 03.XYZ gives XYZ. With no match, language 01 with
        ' extension ENG is used.
        sLangExtension = Space(256)
        nLangID = Cnc.ReadCNCLanguage()
        sLangID = VB6.Format(nLangID, "00")
        Dim sPathLang As String = My.Application.Info.DirectoryPath & "\LANGUAGES\" & sLangID & ".*"
        Dim sFile As String = Dir(sPathLang, FileAttribute.Directory)
        If sFile <> "" Then
            nPosizione = InStrRev(sFile, ".", -1, CompareMethod.Text)
            sLangExtension = Mid(sFile, nPosizione + 1)
        Else
            sLangID = "01"
            sLangExtension = "ENG"
        End If

        ' Message files sit inside that folder and carry the same extension, so folder 03.XYZ
        ' holds files ending in .XYZ.
        szMsgFilePathDorbeFen = My.Application.Info.DirectoryPath & "\LANGUAGES\" & sLangID & "." & sLangExtension & "\DorbeFen." & sLangExtension
        szMsgFilePathMateriali = My.Application.Info.DirectoryPath & "\LANGUAGES\" & sLangID & "." & sLangExtension & "\DbMaterialiWater." & sLangExtension

        ' Forms are created here only for the active console. Console X also clears output bit
        ' 16384 before building its forms.
        Select Case sConsoleAutomatica
            Case "H"
                frmPlasmaHyper1 = New frmHyper()
            Case "T"
                frmPlasmaThermal1 = New frmThermal()
            Case "K"
                frmPlasmaKjellberg1 = New frmKjellberg()
                frmKjellbergConsumabili1 = New frmKjellbergConsumabili()
                frmPlasmaKjellbergMonitor1 = New frmKjellbergMonitor()
            Case "C"
                frmPlasmaCylevan1 = New frmCylevan()
                frmCylevanDiag1 = New frmCylevanDiag()
                frmCylevanConsumabili1 = New frmCylevanConsumabili()
                frmCylevanMarkSpot1 = New frmCylevanMarkSpot()
                frmCylevanInfoErrori1 = New frmCylevanInfoErrori()

            Case "X"
                BIT_OUT_Clr(16384)

                frmPlasmaHyperXPR1 = New frmHyperXPR()

                frmHyperDiagXPR1 = New frmHyperDiagXPR()

                frmHyperConsumabiliXPR1 = New frmHyperConsumabiliXPR()
                If bDebug Then
                    frmPlasmaHyperXPR1.Text = "-------DEBUG---------"
                    frmHyperDiagXPR1.Text = "-------DEBUG---------"
                End If
        End Select


        ' OUT_CONFIG And 16384 is non-zero only when oxyfuel was enabled above, and under Option
        ' Strict Off a non-zero result counts as true.
        If OUT_CONFIG And 16384 Then
            frmOssiTaglio1 = New frmOssiTaglio()
        End If

        If OUT_CONFIG And 32768 Then
            frmWaterJet1 = New frmWaterJet()
            frmWaterJetWizardDati1 = New frmWizardDati_WaterJet()
        End If

        ' The trace form is created for every console because the console passes write trace lines
        ' through it. It is shown, and made topmost, only with the _TRACE switch.
        frmTiming1 = New frmTiming()

        frmTrace1 = New frmTrace()

        If bTrace Then
            frmTrace1.Show()
            frmTrace1.txtTrace.Text = ""
            SetTopmostWindow(frmTrace1.Handle.ToInt32)
        End If

        'Resets the export folder
        Dim di As New IO.DirectoryInfo(szPathFileExport)
        ' GetFiles lists only the top level of the export folder, so files there are deleted while
        ' subfolders and their contents stay.
        Dim aryFi As IO.FileInfo() = di.GetFiles()
        Dim fi As IO.FileInfo
        For Each fi In aryFi
            fi.Delete()
        Next fi

        ' The main form of the active console is initialised before the oxyfuel and water-jet
        ' forms.
        Select Case sConsoleAutomatica
            Case "H"
                bAggiornamentoInCorso = True
                frmPlasmaHyper1.InitAll_Hyper()
            Case "T"
                bAggiornamentoInCorso = True
                frmPlasmaThermal1.InitAll_Thermal()
            Case "K"
                bAggiornamentoInCorso = True
                frmPlasmaKjellberg1.InitAll_Kjellberg()
            Case "C"
                bAggiornamentoInCorso = True
                frmPlasmaCylevan1.InitAll_Cylevan()
            Case "X"
                bAggiornamentoInCorso = True
                frmPlasmaHyperXPR1.InitAll_HyperXPR()
        End Select

        If OUT_CONFIG And 16384 Then
            bAggiornamentoInCorso = True
            frmOssiTaglio1.InitAll_OssiTaglio()
        End If

        If OUT_CONFIG And 32768 Then
            bAggiornamentoInCorso = True
            frmWaterJet1.InitAll_WaterJet()
        End If

        ' Only the first running process named WaitDorbeFen is killed.
        Dim ProcName As String = "WaitDorbeFen"
        Dim AllProcesses() As Process = System.Diagnostics.Process.GetProcessesByName(ProcName)
        ' GetProcessesByName returns an empty array when no such process runs, and then nothing is
        ' killed.
        If (AllProcesses.Length > 0) Then AllProcesses(0).Kill()

        ' Start process now
        Select Case sConsoleAutomatica
            ' Consoles H and T end the program if their serial port cannot be opened. Console K
            ' keeps running and reports the failure as 1005 in OUT_ERRORE_1, while C and X only
            ' clear their error words.
            Case "H"
                If bComunicazioniConfigurate Then
                    With frmPlasmaHyper1.MSComm
                        If Not .PortOpen Then
                            If Not OpenPort_Hyper() Then End
                        End If
                    End With
                End If
            Case "T"

                If bComunicazioniConfigurate Then
                    With frmPlasmaThermal1.MSComm
                        If Not .PortOpen Then
                            If Not OpenPort_Thermal() Then End
                        End If
                    End With
                End If
            Case "K"
                'errori generati nella InitPortCOMx
                If bComunicazioniConfigurate Then
                    If InitPortCOMx() Then
                        OUT_ERRORE_1 = 0
                    Else
                        OUT_ERRORE_1 = 1005
                    End If
                End If
            Case "C"
                OUT_ERRORE_1 = 0
            Case "X"
                OUT_ERRORE_1 = 0
                OUT_ERRORE_2 = 0
        End Select

        ' The Windows Forms timer raises Tick on the UI thread, and Sub_Main runs inside Load on
        ' that same thread. The first console pass therefore starts after start-up returns, unless
        ' something below pumps messages first.
        Select Case sConsoleAutomatica

            Case "H"
                ' A cycle time of 0 leaves the timer off. A value below 50 is raised to 50 ms and
                ' saved back to the ini, so 20 becomes 50; larger values are used as they are.
                ' tCyc is compared as a number but stored as text, which works through Option
                ' Strict Off conversions.
                If tCyc <> 0 Then
                    If tCyc < 50 Then

                        tCyc = CStr(50)
                        tmrSistema.Interval = CInt(tCyc)
                        Call ScriviKeyFileConfig("Comunicazioni", "TempoDiCiclo", tCyc, szConfigFilePathHyper)
                    Else
                        tmrSistema.Interval = CInt(tCyc)
                    End If

                    tmrSistema.Enabled = True
                Else
                    tmrSistema.Enabled = False
                End If
            Case "T"
                If tCyc <> 0 Then
                    If tCyc < 50 Then

                        tCyc = CStr(50)
                        tmrSistema.Interval = CInt(tCyc)
                        Call ScriviKeyFileConfig("Comunicazioni", "TempoDiCiclo", tCyc, szConfigFilePathThermal)
                    Else
                        tmrSistema.Interval = CInt(tCyc)
                    End If

                    tmrSistema.Enabled = True
                Else
                    tmrSistema.Enabled = False
                End If
            Case "K"
                If tCyc <> 0 Then
                    If tCyc < 50 Then

                        tCyc = CStr(50)
                        tmrSistema.Interval = CInt(tCyc)
                        Call ScriviKeyFileConfig("Comunicazioni", "TempoDiCiclo", tCyc, szConfigFilePathKjellberg)
                    Else
                        tmrSistema.Interval = CInt(tCyc)
                    End If

                    tmrSistema.Enabled = True
                Else
                    tmrSistema.Enabled = False
                End If
            Case "C"
                If tCyc <> 0 Then
                    If tCyc < 50 Then

                        tCyc = CStr(50)
                        tmrSistema.Interval = CInt(tCyc)
                        Call ScriviKeyFileConfig("Comunicazioni", "TempoDiCiclo", tCyc, szConfigFilePathCylevan)
                    Else
                        tmrSistema.Interval = CInt(tCyc)
                    End If

                    tmrSistema.Enabled = True
                Else
                    tmrSistema.Enabled = False
                End If
            ' Console X and any other letter use a fixed 50 ms period, whatever cycle time is
            ' configured.
            Case Else
                tmrSistema.Interval = 50
                tmrSistema.Enabled = True


        End Select
        'this set of instructions is to be called before each
        'check  on the receive/send buffers
        Call ScambiaAreeU()

        ' The first bit handling runs after the first area swap. Console K also sets up and reads
        ' its R areas before its bit handling.
        Select Case sConsoleAutomatica
            Case "H"
                Call BIT_Gestione_Hyper()
            Case "T"
                Call BIT_Gestione_Thermal()
            Case "K"
                Call InitAreeR()
                Call LeggiAreeR()
                Call BIT_Gestione_Kjellberg()
            Case "C"
                Call BIT_Gestione_Cylevan()
            Case "X"
                Call BIT_Gestione_HyperXPR()

        End Select

        ' permette di aprire le varie finestre alla richiesta del PLC
        bToOpen = True

        'LETTURA INFO GENERATORI
        Dim iUpdateGen As Short
        ' Start-up information: console T asks for hardware and firmware info at once, console K
        ' resets its circular buffer and raises bInfoDaChiedere, and console C resets its buffer.
        Select Case sConsoleAutomatica
            Case "T"

                If bComunicazioniConfigurate And bOpzDbtFullPresente Then frmPlasmaThermal1.GetInfoHwFw_Thermal()
            Case "K"
                If bComunicazioniConfigurate And bOpzDbtFullPresente Then
                    InitBufferCircolare_Kjellberg()
                    bInfoDaChiedere = True
                End If
            Case "C"
                If bComunicazioniConfigurate And bOpzDbtFullPresente Then
                    InitBufferCircolare_Cylevan()
                    For iUpdateGen = 1 To 2
                        If tArrayGeneratori_Cylevan(iUpdateGen - 1).bPresente Then

                        End If
                    Next iUpdateGen
                End If

        End Select

        ' Cleared last, so the next FormClosed treats that close as the first one and closes the
        ' remaining forms.
        bUnloading = False

    End Sub

End Class

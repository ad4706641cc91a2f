' Implements a debug and trace window for serial traffic to a generator console, selected by
' sConsoleAutomatica. ShowTrace is called from outside with each "TX" or "RX" line; it stamps the
' line with a time or a reply time, prepends it to txtTrace, optionally appends it to a log file,
' and updates the message counters. Two 16-bit words, D_IN_ABILITAZIONI and D_OUT_NOTIFICHE, are
' kept in step three ways: as global values, as four-digit hex text in txtPlcIN(0)/txtPlcOUT(0),
' and as sixteen check boxes each. ShowBit pushes the words into the boxes under the
' Generali.bAggiornamentoInCorso guard, while the check-box handlers push box changes back into
' the hex text and the words. The log-file state (bWriteFileLOG, nFileNumberLOG) is opened and
' closed by butSalva and written by ShowTrace, and bStopTrace, toggled by butStop, freezes the
' on-screen trace.
Option Compare Text
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6

Friend Class frmTrace
	Inherits System.Windows.Forms.Form
   
    Private Structure BROWSEINFO
        Dim hOwner As Integer
        Dim pidlRoot As Integer
        Dim pszDisplayName As String 'receives the display name of the folder selected by the user
        Dim lpszTitle As String 'text to appear above the treeview control in the dialog box
        Dim ulFlags As Integer 'flags that specify the options for the dialog box
        Dim lpfn As Integer 'pointer to an application-defined function that the dialog box calls when an event occurs
        Dim lParam As Integer 'application-defined value that the dialog box passes to the callback function, if specified
        Dim iImage As Integer 'variable to receive the image associated with the selected folder
    End Structure

    ''' <summary>
    ''' Passed ByRef to the ANSI common-dialog functions below, so the fields must keep this order
    ''' and these widths to match the Win32 structure layout; lStructSize is filled at run time from
    ''' Marshal.SizeOf rather than hard-coded.
    ''' </summary>
    Private Structure OPENFILENAME
        Dim lStructSize As Integer   'long
        Dim hwndOwner As IntPtr       'handle
        Dim hInstance As IntPtr     'handle
        Dim lpstrFilter As String
        Dim lpstrCustomFilter As String
        Dim nMaxCustFilter As Integer
        Dim nFilterIndex As Integer
        Dim lpstrFile As String
        Dim nMaxFile As Integer
        Dim lpstrFileTitle As String
        Dim nMaxFileTitle As Integer
        Dim lpstrInitialDir As String
        Dim lpstrTitle As String
        Dim flags As Integer
        Dim nFileOffset As Short ' integer
        Dim nFileExtension As Short ' integer
        Dim lpstrDefExt As String
        Dim lCustData As IntPtr 'pointer-sized
        Dim lpfnHook As IntPtr 'pointer
        Dim lpTemplateName As String
    End Structure


    ''' <summary>
    ''' Counts of "TX" and "RX" lines seen by ShowTrace while the form is visible; reset by Load and
    ''' by butClear.
    ''' </summary>
    Public nNumMsgTX As Long
    Public nNumMsgRX As Long
    ''' <summary>
    ''' Only displayed in txtXPRprocessID; within this form it is set to 0 on Load and Clear,
    ''' otherwise its value comes from outside.
    ''' </summary>
    Public nXPRprocessID As Long

    'Costanti per la gestione della finestra di dialogo "cerca file"
    Const OFN_ALLOWMULTISELECT As Integer = &H200
    Const OFN_CREATEPROMPT As Integer = &H2000
    Const OFN_DONTADDTORECENT As Integer = &H2000000
    Const OFN_ENABLEHOOK As Integer = &H20
    Const OFN_ENABLEINCLUDENOTIFY As Integer = &H400000
    Const OFN_ENABLESIZING As Integer = &H800000
    Const OFN_ENABLETEMPLATE As Integer = &H40
    Const OFN_ENABLETEMPLATEHANDLE As Integer = &H80
    Const OFN_EX_NOPLACESBAR As Integer = &H1
    Const OFN_EXPLORER As Integer = &H80000
    Const OFN_EXTENSIONDIFFERENT As Integer = &H400
    Const OFN_FILEMUSTEXIST As Integer = &H1000
    Const OFN_FORCESHOWHIDDEN As Integer = &H10000000
    Const OFN_HIDEREADONLY As Integer = &H4
    Const OFN_LONGNAMES As Integer = &H200000
    Const OFN_NOCHANGEDIR As Integer = &H8
    Const OFN_NODEREFERENCELINKS As Integer = &H100000
    Const OFN_NOLONGNAMES As Integer = &H40000
    Const OFN_NONETWORKBUTTON As Integer = &H20000
    Const OFN_NOREADONLYRETURN As Integer = &H8000
    Const OFN_NOTESTFILECREATE As Integer = &H10000
    Const OFN_NOVALIDATE As Integer = &H100
    Const OFN_OVERWRITEPROMPT As Integer = &H2
    Const OFN_PATHMUSTEXIST As Integer = &H800
    Const OFN_READONLY As Integer = &H1
    Const OFN_SHAREAWARE As Integer = &H4000
    Const OFN_SHAREFALLTHROUGH As Integer = &H2
    Const OFN_SHARENOWARN As Integer = &H1
    Const OFN_SHAREWARN As Integer = &H0
    Const OFN_SHOWHELP As Integer = &H10
    Const OFN_USEMONIKERS As Integer = &H1000000

    'per la selezione del folder
    Const BIF_RETURNONLYFSDIRS As Integer = &H1

    ''' <summary>
    ''' Module-level so the same structure instance is refilled on every open-file request before
    ''' being handed to GetOpenFileName.
    ''' </summary>
    Private OFName As OPENFILENAME   'struttura per il componente "cerca file"

    ''' <summary>
    ''' File number from FreeFile while a log is open; meaningful only while bWriteFileLOG is True.
    ''' </summary>
    Public nFileNumberLOG As Short
    Public bWriteFileLOG As Boolean

    ''' <summary>
    ''' The "A" alias selects the ANSI entry point, so the String fields of OPENFILENAME are
    ''' marshalled as ANSI buffers.
    ''' </summary>
    Private Declare Function GetOpenFileName Lib "comdlg32.dll" Alias "GetOpenFileNameA" (ByRef pOpenfilename As OPENFILENAME) As Integer
    Private Declare Function GetSaveFileName Lib "comdlg32.dll" Alias "GetSaveFileNameA" (ByRef pOpenfilename As OPENFILENAME) As Integer

    ''' <summary>
    ''' Mirrors each of the 16 low bits of D_IN_ABILITAZIONI into chkBit(0..15) and of
    ''' D_OUT_NOTIFICHE into chkBitOut(0..15), bit i having value 2^i; for example a word of 5
    ''' checks boxes 0 and 2 and clears the rest.
    ''' </summary>
    Public Sub ShowBit()
        ' Raised for the whole update so the CheckStateChanged handlers exit at once instead of
        ' rebuilding the hex text from half-updated boxes.
        Generali.bAggiornamentoInCorso = True
        If Me.Visible And IsIconic(Me.Handle.ToInt32) = 0 Then
        End If
        If (D_IN_ABILITAZIONI And 1) <> 0 Then
            chkBit(0).CheckState = System.Windows.Forms.CheckState.Checked
        Else
            chkBit(0).CheckState = System.Windows.Forms.CheckState.Unchecked
        End If
        If (D_IN_ABILITAZIONI And 2) <> 0 Then
            chkBit(1).CheckState = System.Windows.Forms.CheckState.Checked
        Else
            chkBit(1).CheckState = System.Windows.Forms.CheckState.Unchecked
        End If
        If (D_IN_ABILITAZIONI And 4) <> 0 Then
            chkBit(2).CheckState = System.Windows.Forms.CheckState.Checked
        Else
            chkBit(2).CheckState = System.Windows.Forms.CheckState.Unchecked
        End If
        If (D_IN_ABILITAZIONI And 8) <> 0 Then
            chkBit(3).CheckState = System.Windows.Forms.CheckState.Checked
        Else
            chkBit(3).CheckState = System.Windows.Forms.CheckState.Unchecked
        End If
        If (D_IN_ABILITAZIONI And 16) <> 0 Then
            chkBit(4).CheckState = System.Windows.Forms.CheckState.Checked
        Else
            chkBit(4).CheckState = System.Windows.Forms.CheckState.Unchecked
        End If
        If (D_IN_ABILITAZIONI And 32) <> 0 Then
            chkBit(5).CheckState = System.Windows.Forms.CheckState.Checked
        Else
            chkBit(5).CheckState = System.Windows.Forms.CheckState.Unchecked
        End If
        If (D_IN_ABILITAZIONI And 64) <> 0 Then
            chkBit(6).CheckState = System.Windows.Forms.CheckState.Checked
        Else
            chkBit(6).CheckState = System.Windows.Forms.CheckState.Unchecked
        End If
        If (D_IN_ABILITAZIONI And 128) <> 0 Then
            chkBit(7).CheckState = System.Windows.Forms.CheckState.Checked
        Else
            chkBit(7).CheckState = System.Windows.Forms.CheckState.Unchecked
        End If
        If (D_IN_ABILITAZIONI And 256) <> 0 Then
            chkBit(8).CheckState = System.Windows.Forms.CheckState.Checked
        Else
            chkBit(8).CheckState = System.Windows.Forms.CheckState.Unchecked
        End If
        If (D_IN_ABILITAZIONI And 512) <> 0 Then
            chkBit(9).CheckState = System.Windows.Forms.CheckState.Checked
        Else
            chkBit(9).CheckState = System.Windows.Forms.CheckState.Unchecked
        End If
        If (D_IN_ABILITAZIONI And 1024) <> 0 Then
            chkBit(10).CheckState = System.Windows.Forms.CheckState.Checked
        Else
            chkBit(10).CheckState = System.Windows.Forms.CheckState.Unchecked
        End If
        If (D_IN_ABILITAZIONI And 2048) <> 0 Then
            chkBit(11).CheckState = System.Windows.Forms.CheckState.Checked
        Else
            chkBit(11).CheckState = System.Windows.Forms.CheckState.Unchecked
        End If
        If (D_IN_ABILITAZIONI And 4096) <> 0 Then
            chkBit(12).CheckState = System.Windows.Forms.CheckState.Checked
        Else
            chkBit(12).CheckState = System.Windows.Forms.CheckState.Unchecked
        End If
        If (D_IN_ABILITAZIONI And 8192) <> 0 Then
            chkBit(13).CheckState = System.Windows.Forms.CheckState.Checked
        Else
            chkBit(13).CheckState = System.Windows.Forms.CheckState.Unchecked
        End If
        If (D_IN_ABILITAZIONI And 16384) <> 0 Then
            chkBit(14).CheckState = System.Windows.Forms.CheckState.Checked
        Else
            chkBit(14).CheckState = System.Windows.Forms.CheckState.Unchecked
        End If
        If (D_IN_ABILITAZIONI And 32768) <> 0 Then
            chkBit(15).CheckState = System.Windows.Forms.CheckState.Checked
        Else
            chkBit(15).CheckState = System.Windows.Forms.CheckState.Unchecked
        End If


        If (D_OUT_NOTIFICHE And 1) <> 0 Then
            chkBitOut(0).CheckState = System.Windows.Forms.CheckState.Checked
        Else
            chkBitOut(0).CheckState = System.Windows.Forms.CheckState.Unchecked
        End If
        If (D_OUT_NOTIFICHE And 2) <> 0 Then
            chkBitOut(1).CheckState = System.Windows.Forms.CheckState.Checked
        Else
            chkBitOut(1).CheckState = System.Windows.Forms.CheckState.Unchecked
        End If
        If (D_OUT_NOTIFICHE And 4) <> 0 Then
            chkBitOut(2).CheckState = System.Windows.Forms.CheckState.Checked
        Else
            chkBitOut(2).CheckState = System.Windows.Forms.CheckState.Unchecked
        End If
        If (D_OUT_NOTIFICHE And 8) <> 0 Then
            chkBitOut(3).CheckState = System.Windows.Forms.CheckState.Checked
        Else
            chkBitOut(3).CheckState = System.Windows.Forms.CheckState.Unchecked
        End If
        If (D_OUT_NOTIFICHE And 16) <> 0 Then
            chkBitOut(4).CheckState = System.Windows.Forms.CheckState.Checked
        Else
            chkBitOut(4).CheckState = System.Windows.Forms.CheckState.Unchecked
        End If
        If (D_OUT_NOTIFICHE And 32) <> 0 Then
            chkBitOut(5).CheckState = System.Windows.Forms.CheckState.Checked
        Else
            chkBitOut(5).CheckState = System.Windows.Forms.CheckState.Unchecked
        End If
        If (D_OUT_NOTIFICHE And 64) <> 0 Then
            chkBitOut(6).CheckState = System.Windows.Forms.CheckState.Checked
        Else
            chkBitOut(6).CheckState = System.Windows.Forms.CheckState.Unchecked
        End If
        If (D_OUT_NOTIFICHE And 128) <> 0 Then
            chkBitOut(7).CheckState = System.Windows.Forms.CheckState.Checked
        Else
            chkBitOut(7).CheckState = System.Windows.Forms.CheckState.Unchecked
        End If
        If (D_OUT_NOTIFICHE And 256) <> 0 Then
            chkBitOut(8).CheckState = System.Windows.Forms.CheckState.Checked
        Else
            chkBitOut(8).CheckState = System.Windows.Forms.CheckState.Unchecked
        End If
        If (D_OUT_NOTIFICHE And 512) <> 0 Then
            chkBitOut(9).CheckState = System.Windows.Forms.CheckState.Checked
        Else
            chkBitOut(9).CheckState = System.Windows.Forms.CheckState.Unchecked
        End If
        If (D_OUT_NOTIFICHE And 1024) <> 0 Then
            chkBitOut(10).CheckState = System.Windows.Forms.CheckState.Checked
        Else
            chkBitOut(10).CheckState = System.Windows.Forms.CheckState.Unchecked
        End If
        If (D_OUT_NOTIFICHE And 2048) <> 0 Then
            chkBitOut(11).CheckState = System.Windows.Forms.CheckState.Checked
        Else
            chkBitOut(11).CheckState = System.Windows.Forms.CheckState.Unchecked
        End If
        If (D_OUT_NOTIFICHE And 4096) <> 0 Then
            chkBitOut(12).CheckState = System.Windows.Forms.CheckState.Checked
        Else
            chkBitOut(12).CheckState = System.Windows.Forms.CheckState.Unchecked
        End If
        If (D_OUT_NOTIFICHE And 8192) <> 0 Then
            chkBitOut(13).CheckState = System.Windows.Forms.CheckState.Checked
        Else
            chkBitOut(13).CheckState = System.Windows.Forms.CheckState.Unchecked
        End If
        If (D_OUT_NOTIFICHE And 16384) <> 0 Then
            chkBitOut(14).CheckState = System.Windows.Forms.CheckState.Checked
        Else
            chkBitOut(14).CheckState = System.Windows.Forms.CheckState.Unchecked
        End If
        If (D_OUT_NOTIFICHE And 32768) <> 0 Then
            chkBitOut(15).CheckState = System.Windows.Forms.CheckState.Checked
        Else
            chkBitOut(15).CheckState = System.Windows.Forms.CheckState.Unchecked
        End If
        ' Cleared only at the end, after all 32 boxes are set; an exception partway through would
        ' leave it True and the check boxes would stop responding.
        Generali.bAggiornamentoInCorso = False

    End Sub

    ''' <summary>
    ''' Copies the editable text boxes into the global input words; box 0 is read as hex, the others
    ''' as decimal.
    ''' </summary>
    Private Sub butInvia_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles butInvia.Click
        D_IN_ABILITAZIONI = HexToDec(txtPlcIN(0).Text)

        ' CShort raises an exception on text that is not numeric or is outside -32768..32767, and
        ' there is no handler here, so later fields in this list would keep their old values.
        D_IN_TECNOLOGIA_A_VIDEO = CShort(txtPlcIN(1).Text)
        D_IN_TECNOLOGIA_DATI = CShort(txtPlcIN(2).Text)
        ' This field alone goes through CInt, so it accepts values beyond the Short range; the key
        ' handlers also let this box grow past four characters.
        D_IN_FUNZIONE_H = CInt(txtPlcIN(3).Text)
        D_IN_STATO_GEN = CShort(txtPlcIN(4).Text)
        D_IN_ERRORE_1 = CShort(txtPlcIN(5).Text)
        D_IN_ERRORE_2 = CShort(txtPlcIN(6).Text)
        D_IN_ERRORE_3 = CShort(txtPlcIN(7).Text)
        D_IN_ERRORE_4 = CShort(txtPlcIN(8).Text)
        D_IN_ERRORE_0 = CShort(txtPlcIN(9).Text)
        D_IN_ERRORE_5 = CShort(txtPlcIN(10).Text)
    End Sub

    ''' <summary>
    ''' Lets the user pick an existing .log file, starting in the application folder, and opens it
    ''' in Notepad.
    ''' </summary>
    Private Sub butOpenFile_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles butOpenFile.Click

        Dim sFile As String
        Dim sTemp As String
        Dim sFilter As String

        ' Any error, including a failing dialog or launch, jumps to the empty handler and is
        ' dropped silently.
        On Error GoTo ErrorHandler

        Dim nRetValue As Integer

        ' The filter is description/pattern pairs separated by null characters; the extra Chr(0)
        ' appended below ends the list.
        sFilter = "Files di LOG (*.log)" & Chr(0) & "*.log"
        With OFName
            .lStructSize = System.Runtime.InteropServices.Marshal.SizeOf(OFName)
            .hwndOwner = Me.Handle
            .hInstance = VB6.Support.GetHInstance
            .lpstrFilter = sFilter & Chr(0)
            .lpstrFile = Space(254) ' buffer for returned filename
            .nMaxFile = 255
            .lpstrFileTitle = Space(254) ' file title
            .nMaxFileTitle = 255
            .lpstrInitialDir = My.Application.Info.DirectoryPath 'current dir
            .lpstrTitle = "Seleziona il file da aprire"
            ' Explorer-style dialog, accepting only files that exist, with long names and no
            ' read-only check box.
            .flags = OFN_EXPLORER Or OFN_FILEMUSTEXIST Or OFN_LONGNAMES Or OFN_HIDEREADONLY
        End With

        nRetValue = GetOpenFileName(OFName)
        ' GetOpenFileName returns nonzero only when the user confirmed a file; on cancel nothing
        ' is launched.
        If nRetValue Then
            sTemp = "NOTEPAD.EXE "
            sFile = Trim(OFName.lpstrFile)
            ' The path is wrapped in double quotes so names with spaces reach Notepad as a single
            ' argument; the second argument 1 is the normal-window show command.
            nRetValue = WinExec(sTemp + Chr(34) + sFile + Chr(34), 1)
        Else
            sFile = ""
        End If
        Exit Sub
ErrorHandler:
    End Sub

    ''' <summary>
    ''' Toggles logging: the first click opens a new file and turns the button red, the next click
    ''' closes it and restores the default colour.
    ''' </summary>
    Private Sub butSalva_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles butSalva.Click
        Dim sFileName As String

        If Me.bWriteFileLOG = False Then
            Me.butSalva.Text = "STOP Salvataggio LOG file"
            Me.butSalva.BackColor = ColorTranslator.FromOle(&HFF)
            ' Built from the current date and time parts without zero padding, so a time of
            ' 9:05:03 yields "...-9-5-3.log"; two starts within the same second produce the same
            ' name.
            sFileName = My.Application.Info.DirectoryPath & "\" & Year(Now) & "-" & Month(Now) & "-" _
                                    & DateAndTime.Day(Now) & "-" & DateAndTime.Hour(Now) & "-" & DateAndTime.Minute(Now) & "-" _
                                    & DateAndTime.Second(Now) & ".log"
            ' FreeFile picks an unused file number, which ShowTrace later uses with PrintLine
            ' while bWriteFileLOG is True.
            Me.nFileNumberLOG = FreeFile()
            Me.bWriteFileLOG = True
            FileOpen(Me.nFileNumberLOG, sFileName, OpenMode.Output)
        Else
            ' Closes the file number opened on the previous click; the flag is cleared after it so
            ' ShowTrace stops writing.
            FileClose(Me.nFileNumberLOG)
            Me.butSalva.Text = "Start Salvataggio LOG file"
            Me.butSalva.BackColor = ColorTranslator.FromOle(&H8000000F)
            Me.bWriteFileLOG = False
        End If
    End Sub

    ''' <summary>
    ''' Formats one traffic line, shows it and counts it; lines with another prefix are still shown
    ''' with the current time.
    ''' </summary>
    Public Sub ShowTrace(ByRef sText As String)
        REM Attenzione le stringhe vengono visualizzate in modo inverso, la piu' recente compare prima
        Dim sMessage As String
        Dim i As Short
        Dim AsciiString As String
        Dim nTempTime As Long

        sMessage = ""
        AsciiString = ""

        ' When the form is hidden the line is dropped completely: no timestamp, no counting, no
        ' log-file write and no timing sample.
        If Not Me.Visible Then Exit Sub

        ' ReadTimerMilliSec takes the value by reference, so it is copied out of Timers, refreshed
        ' and stored back.
        nTempTime = Timers.nActTimer
        ReadTimerMilliSec(nTempTime)
        Timers.nActTimer = nTempTime
        ' Option Compare Text makes this comparison case-insensitive, so "tx" or "Tx" also counts
        ' as a transmitted line.
        If Mid(sText, 1, 2) = "TX" Then
            TimeToAsciiMilliSec(Timers.nActTimer, sMessage)
        ElseIf Mid(sText, 1, 2) = "RX" Then

            'Calcola il tempo di risposta del generatore e lo invia alla classe frmTiming
            Select Case sConsoleAutomatica
                Case "H"
                    If tComandiDaInviare_Hyper.pToDo <> 0 Then
                        With tComandiDaInviare_Hyper

                            TimeToAsciiMilliSec(.tComando(.pToDo).cTimeRX - .tComando(.pToDo).cTimeTX, sMessage)
                            ' Negative differences, as when the reply time has not yet been
                            ' stored, are still shown but are not added to the timing statistics.
                            If (.tComando(.pToDo).cTimeRX - .tComando(.pToDo).cTimeTX) >= 0 Then
                                frmTiming1.AggiungiValore(CShort(.tComando(.pToDo).cTimeRX - .tComando(.pToDo).cTimeTX))
                            End If
                        End With
                    End If

                Case "T"
                    If tComandiDaInviare_Thermal.pToDo <> 0 Then
                        With tComandiDaInviare_Thermal

                            TimeToAsciiMilliSec(.tComando(.pToDo).cTimeRX - .tComando(.pToDo).cTimeTX, sMessage)
                            If (.tComando(.pToDo).cTimeRX - .tComando(.pToDo).cTimeTX) >= 0 Then
                                frmTiming1.AggiungiValore((.tComando(.pToDo).cTimeRX - .tComando(.pToDo).cTimeTX))
                            End If
                        End With
                    End If

                Case "K"
                    If tComandiDaInviare_Kjellberg.pToDo <> 0 Then
                        With tComandiDaInviare_Kjellberg

                            TimeToAsciiMilliSec(.tComando(.pToDo).cTimeRX - .tComando(.pToDo).cTimeTX, sMessage)
                            If (.tComando(.pToDo).cTimeRX - .tComando(.pToDo).cTimeTX) >= 0 Then
                                frmTiming1.AggiungiValore((.tComando(.pToDo).cTimeRX - .tComando(.pToDo).cTimeTX))
                            End If
                        End With
                    End If

                Case "C"
                    If tComandiDaInviare_Cylevan.pToDo <> 0 Then
                        With tComandiDaInviare_Cylevan

                            TimeToAsciiMilliSec(.tComando(.pToDo).cTimeRX - .tComando(.pToDo).cTimeTX, sMessage)
                            If (.tComando(.pToDo).cTimeRX - .tComando(.pToDo).cTimeTX) >= 0 Then
                                frmTiming1.AggiungiValore((.tComando(.pToDo).cTimeRX - .tComando(.pToDo).cTimeTX))
                            End If
                        End With
                    End If

                Case "X"
                    If tComandiDaInviare_HyperXPR.pToDo <> 0 Then
                        With tComandiDaInviare_HyperXPR

                            TimeToAsciiMilliSec(.tComando(.pToDo).cTimeRX - .tComando(.pToDo).cTimeTX, sMessage)
                            If (.tComando(.pToDo).cTimeRX - .tComando(.pToDo).cTimeTX) >= 0 Then
                                frmTiming1.AggiungiValore((.tComando(.pToDo).cTimeRX - .tComando(.pToDo).cTimeTX))
                            End If
                        End With
                    End If

            End Select

        Else
            TimeToAsciiMilliSec(Timers.nActTimer, sMessage)
        End If

        REM Scrive il comando sulla riga del tempo
        AsciiString = sMessage & " - " & sText

        ' Only the "T" console also sends the line to the per-generator log, keyed by the
        ' generator number of the current command.
        Select Case sConsoleAutomatica
            Case "T"
                If tComandiDaInviare_Thermal.pToDo <> 0 Then
                    With tComandiDaInviare_Thermal
                        Call WriteLogFile(.tComando(.pToDo).nGeneratore, AsciiString)
                    End With
                End If
        End Select

        With txtTrace
            If .Visible Then
                If Not bStopTrace Then
                    ' Once the box holds 20000 characters or more it is emptied, so the trace
                    ' never grows without limit; older history is lost and kept only in the log
                    ' file, if one is open.
                    If Len(.Text) >= 20000 Then
                        .Text = ""
                    End If
                    ' Prepending puts the newest line at the top, which is why the trace reads in
                    ' reverse order.
                    .Text = AsciiString & vbNewLine & .Text

                    'aggiunta scrittura su file di LOG
                    If Me.bWriteFileLOG = True Then
                        PrintLine(Me.nFileNumberLOG, AsciiString)
                    End If
                    .SelectionStart = Len(.Text)
                    .Refresh()
                End If
            End If
            txtXPRprocessID.Text = CStr(nXPRprocessID)
            If Mid(sText, 1, 2) = "TX" Then
                ' Counters keep increasing while the trace is stopped; only their display is
                ' frozen until Restart.
                nNumMsgTX += 1
                If Not bStopTrace Then
                    txtNumMsgTX.Text = CStr(nNumMsgTX)
                End If
            End If
            If Mid(sText, 1, 2) = "RX" Then
                nNumMsgRX += 1
                If Not bStopTrace Then
                    txtNumMsgRX.Text = CStr(nNumMsgRX)
                End If
            End If
        End With

        With txtTrace
            ' Fields 5 to 10 of the output row are shown white on red whenever their text is
            ' anything other than "0", and reset to the normal colours otherwise.
            For i = 5 To 10
                If txtPlcOUT(i).Text <> "0" Then
                    txtPlcOUT(i).BackColor = Color.Red
                    txtPlcOUT(i).ForeColor = Color.White
                Else
                    txtPlcOUT(i).BackColor = Color.WhiteSmoke
                    txtPlcOUT(i).ForeColor = Color.Black
                End If
            Next
        End With
    End Sub

    ''' <summary>
    ''' Applies one check-box change to the input word: the box index i selects bit value 2^i, which
    ''' is set or cleared in the current hex text and written back, then the global word is re-read
    ''' from that text.
    ''' </summary>
    Private Sub chkBit_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkBit.CheckStateChanged
        Dim Index As Short = chkBit.GetIndex(eventSender)
        Dim lResult As Integer 'era Long
        Dim lFrequencia As Object
        Dim sHex As String
        ' Ignore changes made by ShowBit, which would otherwise rewrite the hex text from
        ' partially updated boxes.
        If Generali.bAggiornamentoInCorso Then Exit Sub

        lResult = HexToDec(txtPlcIN(0).Text)

        ' 2 ^ Index yields a Double held in an Object and is converted to an integer by the Or and
        ' And Not below; Index 3 gives 8.
        lFrequencia = 2 ^ Index

        If chkBit(Index).CheckState = System.Windows.Forms.CheckState.Checked Then
            lResult = lResult Or lFrequencia
        Else
            lResult = lResult And Not lFrequencia
        End If
        ' For example, text "0004" with box 3 checked gives 4 Or 8 = 12, which Hex renders as "C";
        ' Strings.Right then keeps at most the last four hex characters, so nothing above bit 15
        ' is kept.
        sHex = VB6.Format(Hex(lResult), "0000")
        txtPlcIN(0).Text = Strings.Right(sHex, 4)

        ' The global word is taken from the text rather than from lResult, so text and word always
        ' agree.
        D_IN_ABILITAZIONI = HexToDec(txtPlcIN(0).Text)


    End Sub
    ''' <summary>
    ''' Same bit toggling as chkBit_CheckStateChanged, applied to txtPlcOUT(0) and D_OUT_NOTIFICHE.
    ''' </summary>
    Private Sub chkBitOut_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkBitOut.CheckStateChanged
        Dim Index As Short = chkBitOut.GetIndex(eventSender)
        Dim lResult As Integer
        Dim lFrequencia As Object
        Dim sHex As String
        If Generali.bAggiornamentoInCorso Then Exit Sub

        lResult = HexToDec(txtPlcOUT(0).Text)

        lFrequencia = 2 ^ Index

        If chkBitOut(Index).CheckState = System.Windows.Forms.CheckState.Checked Then
            lResult = lResult Or lFrequencia
        Else
            lResult = lResult And Not lFrequencia
        End If
        sHex = VB6.Format(Hex(lResult), "0000")
        txtPlcOUT(0).Text = Strings.Right(sHex, 4)

        D_OUT_NOTIFICHE = HexToDec(txtPlcOUT(0).Text)

    End Sub

    ''' <summary>
    ''' Shows frmTiming1 as a topmost window when checked and hides it when cleared; re-setting the
    ''' same CheckState is not a change, so the handler is not raised again.
    ''' </summary>
    Private Sub chkTiming_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkTiming.CheckStateChanged
        If chkTiming.CheckState = System.Windows.Forms.CheckState.Checked Then
            frmTiming1.Show()
            SetTopmostWindow(frmTiming1.Handle.ToInt32())
            chkTiming.CheckState = System.Windows.Forms.CheckState.Checked
        Else
            frmTiming1.Hide()
            chkTiming.CheckState = System.Windows.Forms.CheckState.Unchecked
        End If
    End Sub

    ''' <summary>
    ''' Each time this form is activated it is made topmost again, and a visible timing window is
    ''' re-attached through AgganciaForm.
    ''' </summary>
    Private Sub frmTrace1_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Activated
        SetTopmostWindow(Me.Handle.ToInt32())
        If frmTiming1.Visible Then frmTiming1.AgganciaForm()

    End Sub

    ''' <summary>
    ''' Resets counters and status fields, enables the log buttons only for certain OUT_CONFIG
    ''' values, locks the editable fields outside debug mode, and loads an initial input word into
    ''' the check boxes.
    ''' </summary>
    Private Sub frmTrace_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Dim i As Short

        Me.nNumMsgTX = 0
        Me.nNumMsgRX = 0
        Me.nXPRprocessID = 0

        txtNumMsgTX.Text = CStr(nNumMsgTX)
        txtNumMsgRX.Text = CStr(nNumMsgRX)
        txtXPRprocessID.Text = CStr(nXPRprocessID)

        'Lettura del tracciaggio
        If (OUT_CONFIG And 15) = 2 Or (OUT_CONFIG And 15) = 4 Or (OUT_CONFIG And 15) = 6 Then
            butOpenFile.Enabled = True
            butSalva.Enabled = True
        Else
            butOpenFile.Enabled = False
            butSalva.Enabled = False
        End If

        bWriteFileLOG = False
        bStopTrace = False
        butStop.Text = "Stop"
        ' Queue pointers are shown only for the "T" and "K" consoles; for the others these boxes
        ' keep their designer text.
        Select Case sConsoleAutomatica
            Case "T"
                txtToDo.Text = CStr(tComandiDaInviare_Thermal.pToDo)
                txtFree.Text = CStr(tComandiDaInviare_Thermal.pFree)
                txtNC.Text = CStr(tComandiDaInviare_Thermal.nComandiPresenti)
            Case "K"
                txtToDo.Text = CStr(tComandiDaInviare_Kjellberg.pToDo)
                txtFree.Text = CStr(tComandiDaInviare_Kjellberg.pFree)
                txtNC.Text = CStr(tComandiDaInviare_Kjellberg.nComandiPresenti)
        End Select

        txtTimeOut.Text = CStr(0)
        txtCrc.Text = CStr(0)
        txtTimeOut.BackColor = ColorTranslator.FromOle(&H80000005)
        txtTimeOut.ForeColor = ColorTranslator.FromOle(&H80000012)
        txtCrc.BackColor = ColorTranslator.FromOle(&H80000005)
        txtCrc.ForeColor = ColorTranslator.FromOle(&H80000012)

        If Not bDebug Then
            ' Relies on txtPlcIN and txtPlcOUT having at least UBound(ReadWordU) elements; indexes
            ' 0 to UBound - 1 are disabled.
            For i = 0 To UBound(ReadWordU) - 1
                txtPlcIN(i).Enabled = False
                txtPlcOUT(i).Enabled = False
            Next
            butInvia.Enabled = False
            Label1.Enabled = False
            Label2.Enabled = False
            Label3.Enabled = False
        End If

        For i = 0 To 15
            If Not bDebug Then
                chkBit(i).Enabled = False
            Else
                chkBit(i).Enabled = True
            End If
        Next i
        ' Boxes 4 and 14 stay disabled even in debug mode, so those two bits can change only
        ' through the hex field or ShowBit.
        chkBit(4).Enabled = False
        chkBit(14).Enabled = False
        ' The initial input word is assigned here and ShowBit then copies it into the sixteen
        ' check boxes.
        D_IN_ABILITAZIONI = 34734
        Me.ShowBit()
    End Sub

    ''' <summary>
    ''' Resets the counters and the trace box, and returns the timeout and CRC fields to "0" with
    ''' the same system colours set on Load; an open log file is left open.
    ''' </summary>
    Private Sub butClear_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles butClear.Click
        Me.nNumMsgTX = 0
        Me.nNumMsgRX = 0
        Me.nXPRprocessID = 0

        txtNumMsgTX.Text = CStr(nNumMsgTX)
        txtNumMsgRX.Text = CStr(nNumMsgRX)
        txtXPRprocessID.Text = CStr(nXPRprocessID)

        txtTrace.Text = ""
        txtTimeOut.Text = "0"
        txtTimeOut.BackColor = ColorTranslator.FromOle(&H80000005)
        txtTimeOut.ForeColor = ColorTranslator.FromOle(&H80000012)
        txtCrc.Text = "0"
        txtCrc.BackColor = ColorTranslator.FromOle(&H80000005)
        txtCrc.ForeColor = ColorTranslator.FromOle(&H80000012)
    End Sub

    ''' <summary>
    ''' Flips bStopTrace, which ShowTrace reads to freeze the trace box and the counter displays,
    ''' and relabels the button to match.
    ''' </summary>
    Private Sub butStop_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles butStop.Click
        If bStopTrace = False Then
            butStop.Text = "Restart"
            bStopTrace = True
        Else
            butStop.Text = "Stop"
            bStopTrace = False
        End If
    End Sub

    ''' <summary>
    ''' For box 0 a hex digit key overwrites the character under the caret directly in the text and
    ''' moves the caret right, stopping at position 3, so the field stays at four hex digits; keys
    ''' 37 and 39 are Left and Right.
    ''' </summary>
    Private Sub txtPlcIN_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtPlcIN.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        Dim Index As Short = txtPlcIN.GetIndex(eventSender)

        Dim A As String
        ' Passing through CStr and UCase and back to Short leaves the numeric key code unchanged;
        ' digits are codes 48 to 57 and letters A to F are codes 65 to 70.
        Dim KeyAscii As Short = Strings.UCase(CStr(KeyCode))
        Dim posizione As Short = CType(txtPlcIN(Index).SelectionStart, Short)

        If Index = 0 Then
            If KeyAscii = 37 Then
                Exit Sub
            End If
            If KeyAscii = 39 Then
                If (posizione = 3) Then
                    KeyCode = 0
                Else

                End If
            ElseIf ((KeyAscii >= 48 And KeyAscii <= 57) Or (KeyAscii >= Asc("A") And KeyAscii <= Asc("F"))) Then
                A = txtPlcIN(Index).Text
                ' Mid used as a statement replaces one character in place, so the text length does
                ' not change; with caret 1 and key "B", "0000" becomes "0B00".
                Mid(A, posizione + 1, 1) = Chr(KeyAscii)
                txtPlcIN(Index).Text = A
                If posizione < 3 Then posizione = posizione + 1
                txtPlcIN(Index).SelectionStart = posizione

                KeyCode = 0

            Else
                KeyCode = 0
            End If
        Else
            If (KeyAscii < 48 Or KeyAscii > 57) And KeyAscii <> 37 And KeyAscii <> 39 And KeyAscii <> 46 And KeyAscii <> 8 Then
                KeyCode = 0
            End If
        End If

    End Sub

    ''' <summary>
    ''' Filters typed characters: box 0 accepts none, since KeyDown has already written the hex
    ''' digit, and the other boxes accept decimal digits, Backspace and the characters with codes
    ''' 37, 39 and 46.
    ''' </summary>
    Private Sub txtPlcIN_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtPlcIN.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = txtPlcIN.GetIndex(eventSender)
        Dim A As Short = Strings.UCase(CStr(KeyAscii))
        Dim posizione As Short = CType(txtPlcIN(Index).SelectionStart, Short)

        ' For every box except 3, a caret past position 3 exits with the character unchanged, so
        ' it is passed on to the text box.
        If Index <> 3 Then
            If posizione > 3 Then GoTo EventExitSub
        End If

        ' Backspace is refused in box 0 so its length stays fixed at four characters.
        If Index = 0 And A = 8 Then
            KeyAscii = 0
        Else
            If Index <> 0 And ((A >= 48) And (A <= 57)) Then
                GoTo EventExitSub
            End If
            If KeyAscii <> 37 And KeyAscii <> 39 And KeyAscii <> 46 And A <> 8 Then
                KeyAscii = 0
            End If
        End If
EventExitSub:
        ' Reaching here with KeyAscii set to 0 marks the event as handled, which drops the
        ' character; any other value is passed on unchanged.
        eventArgs.KeyChar = Strings.Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
End Class

' Shows the error status of a Kjellberg generator, with captions read from the message file at
' szMsgFilePathDorbeFen. On Load, LeggiFileTestiInfoErrori_Kjellberg sets the captions of the form
' and its controls. On every Activated event the form makes itself topmost and takes the function
' code of the generator whose tab is selected on frmPlasmaKjellberg1. It then calls
' VisualizzaErrori_Kjellberg, which turns word 10 of tAreeR.RxGCP.Dati into coloured error boxes.
' Load runs before the first Activated event, so the captions are set before any error state is
' drawn.
Option Compare Text
Option Strict Off
Option Explicit On
Friend Class frmKjellbergInfoErrori
	Inherits System.Windows.Forms.Form
	
	
	''' <summary>
	''' Reads each caption from the "Kjellberg" section of the message file, using the control name
	''' as the key. Each read reuses the same 256-character space buffer, and nSize must match that
	''' buffer length.
	''' </summary>
	Public Sub LeggiFileTestiInfoErrori_Kjellberg()
		
		
		Dim lpAppName As String
		Dim lpKeyName As String
		Dim lpDefault As String
		Dim lpReturnedString As String
		Dim nSize As Integer
		Dim nResult As Integer
		Dim INDICE_LINGUA As String
		
		' "...." is the text shown when a key is missing from the file. It is replaced by "F10"
		' only for the close button and then restored for the two frame captions.
		lpDefault = "...."
		lpAppName = "Kjellberg"
		
		lpKeyName = "frmInfoErroriKjellberg"
		' The buffer is refilled with spaces before each call, so text left over from a longer
		' earlier caption cannot linger in the unused tail.
		lpReturnedString = Space(256)
		nSize = 256
		
		nResult = GetPrivateProfileStringW(lpAppName, lpKeyName, lpDefault, lpReturnedString, nSize, szMsgFilePathDorbeFen)
		
		' Trim removes the space padding around the returned text, and Left then drops the last
		' remaining character. This is the same clean-up applied to every caption below.
		Me.Text = Microsoft.VisualBasic.Left(Trim(lpReturnedString), Len(Trim(lpReturnedString)) - 1)
		
        lpKeyName = "labErrorGAC"
		lpReturnedString = Space(256)
		nSize = 256
		
		nResult = GetPrivateProfileStringW(lpAppName, lpKeyName, lpDefault, lpReturnedString, nSize, szMsgFilePathDorbeFen)
		
		labErrorGAC.Text = Microsoft.VisualBasic.Left(Trim(lpReturnedString), Len(Trim(lpReturnedString)) - 1)
		
		lpDefault = "F10"
		lpKeyName = "butChiudi"
		lpReturnedString = Space(256)
		nSize = 256
		
		nResult = GetPrivateProfileStringW(lpAppName, lpKeyName, lpDefault, lpReturnedString, nSize, szMsgFilePathDorbeFen)
		
		butChiudi.Text = Microsoft.VisualBasic.Left(Trim(lpReturnedString), Len(Trim(lpReturnedString)) - 1)
		
		lpDefault = "...."
		lpKeyName = "frmPGC1"
		lpReturnedString = Space(256)
		nSize = 256
		
		nResult = GetPrivateProfileStringW(lpAppName, lpKeyName, lpDefault, lpReturnedString, nSize, szMsgFilePathDorbeFen)
		frmPGC1.Text = Microsoft.VisualBasic.Left(Trim(lpReturnedString), Len(Trim(lpReturnedString)) - 1)
		
		lpKeyName = "frmPGC3"
		lpReturnedString = Space(256)
		nSize = 256
		
		nResult = GetPrivateProfileStringW(lpAppName, lpKeyName, lpDefault, lpReturnedString, nSize, szMsgFilePathDorbeFen)
		frmPGC3.Text = Microsoft.VisualBasic.Left(Trim(lpReturnedString), Len(Trim(lpReturnedString)) - 1)
	End Sub
	
    ''' <summary>
    ''' Recomputes the whole display for one generator function code. It shows the matching process
    ''' name, looks up the process record, and repaints every error box from the status bits, so
    ''' repeated calls never leave stale highlights.
    ''' </summary>
    Public Sub VisualizzaErrori_Kjellberg(ByRef sFunzioneH As String)
		
		Dim i As Short
		Dim tKjellberg As DATI_PROCESSI_ID_K
		Dim k As Short
		Dim byte1 As UInteger
		Dim byte2 As UInteger
		
		
		Dim cColoreFondoCasellaLibera As Object
		Dim cColoreFondoCasellaOcupata As Object
		Dim cColoreFondoErrore As Object
		Dim cColoreTestoErrore As Object
		
		cColoreFondoCasellaLibera = System.Drawing.Color.DarkGray
		cColoreFondoCasellaOcupata = System.Drawing.Color.White
		cColoreFondoErrore = System.Drawing.Color.Red
		cColoreTestoErrore = System.Drawing.Color.Black
		
		
        For i = 0 To UBound(ArrayProcessi_Kjellberg)
            ' Characters 2 to 6 of each process entry hold the code. For example, an entry "X12345
            ' ..." matches sFunzioneH "12345". Option Compare Text makes the match
            ' case-insensitive, and because the loop never exits early, the last matching entry
            ' wins.
            If sFunzioneH = Mid(ArrayProcessi_Kjellberg(i), 2, 5) Then
                txtProcessoAttivo.Text = ArrayProcessi_Kjellberg(i)
            End If
        Next i
		
        ' tKjellberg is cleared first, so it stays initialized when no process has this cut ID.
        ' Otherwise it receives the first match, and Exit For stops the search there.
        tKjellberg.Initialize()
        With tDbKjellbergFULL.USR
            For k = 0 To UBound(.sProcessi)

                If .sProcessi(k).sHeader.sProcCutID = sFunzioneH Then

                    tKjellberg = .sProcessi(k)

                    Exit For

                End If

            Next k

        End With
		
        ' Word 10 of the received data is shown in full through DoubleToHex before it is split
        ' into bit fields.
        txtErrorGAC1.Text = DoubleToHex(tAreeR.RxGCP.Dati(10), True)
		' byte1 keeps the low 16 bits and byte2 keeps bits 16 to 23. For example, &H12345 gives
		' byte1 = &H2345 and byte2 = &H01.
		byte1 = CUInt(tAreeR.RxGCP.Dati(10) And 65535)
		byte2 = CUInt((tAreeR.RxGCP.Dati(10) >> 16) And 255)
		
		' Every box is first reset to the idle colours: a white background with dark grey text.
		' Only the bit tests below turn a box red, so an error that has cleared shows as idle
		' again.
		txtErrorGAC1_1.ForeColor = cColoreFondoCasellaLibera
		txtErrorGAC1_1.BackColor = cColoreFondoCasellaOcupata
		
		txtErrorGAC1_2.ForeColor = cColoreFondoCasellaLibera
		txtErrorGAC1_2.BackColor = cColoreFondoCasellaOcupata
		txtErrorGAC1_3.ForeColor = cColoreFondoCasellaLibera
		txtErrorGAC1_3.BackColor = cColoreFondoCasellaOcupata
		txtErrorGAC1_4.ForeColor = cColoreFondoCasellaLibera
		txtErrorGAC1_4.BackColor = cColoreFondoCasellaOcupata
		txtErrorGAC1_5.ForeColor = cColoreFondoCasellaLibera
		txtErrorGAC1_5.BackColor = cColoreFondoCasellaOcupata
		txtErrorGAC1_6.ForeColor = cColoreFondoCasellaLibera
		txtErrorGAC1_6.BackColor = cColoreFondoCasellaOcupata
		txtErrorGAC1_7.ForeColor = cColoreFondoCasellaLibera
		txtErrorGAC1_7.BackColor = cColoreFondoCasellaOcupata
		txtErrorGAC1_8.ForeColor = cColoreFondoCasellaLibera
		txtErrorGAC1_8.BackColor = cColoreFondoCasellaOcupata
		txtErrorGAC1_9.ForeColor = cColoreFondoCasellaLibera
		txtErrorGAC1_9.BackColor = cColoreFondoCasellaOcupata
		txtErrorGAC3_1.ForeColor = cColoreFondoCasellaLibera
		txtErrorGAC3_1.BackColor = cColoreFondoCasellaOcupata
		txtErrorGAC3_2.ForeColor = cColoreFondoCasellaLibera
		txtErrorGAC3_2.BackColor = cColoreFondoCasellaOcupata
		txtErrorGAC3_3.ForeColor = cColoreFondoCasellaLibera
		txtErrorGAC3_3.BackColor = cColoreFondoCasellaOcupata
		txtErrorGAC3_4.ForeColor = cColoreFondoCasellaLibera
		txtErrorGAC3_4.BackColor = cColoreFondoCasellaOcupata
		txtErrorGAC3_5.ForeColor = cColoreFondoCasellaLibera
		txtErrorGAC3_5.BackColor = cColoreFondoCasellaOcupata
		txtErrorGAC3_6.ForeColor = cColoreFondoCasellaLibera
		txtErrorGAC3_6.BackColor = cColoreFondoCasellaOcupata
		txtErrorGAC3_7.ForeColor = cColoreFondoCasellaLibera
		txtErrorGAC3_7.BackColor = cColoreFondoCasellaOcupata
		txtErrorGAC3_8.ForeColor = cColoreFondoCasellaLibera
		txtErrorGAC3_8.BackColor = cColoreFondoCasellaOcupata
		txtErrorGAC3_9.ForeColor = cColoreFondoCasellaLibera
		txtErrorGAC3_9.BackColor = cColoreFondoCasellaOcupata
		txtErrorGAC3_10.ForeColor = cColoreFondoCasellaLibera
		txtErrorGAC3_10.BackColor = cColoreFondoCasellaOcupata
		txtErrorGAC3_11.ForeColor = cColoreFondoCasellaLibera
		txtErrorGAC3_11.BackColor = cColoreFondoCasellaOcupata
		txtErrorGAC3_12.ForeColor = cColoreFondoCasellaLibera
		txtErrorGAC3_12.BackColor = cColoreFondoCasellaOcupata
		txtErrorGAC3_13.ForeColor = cColoreFondoCasellaLibera
		txtErrorGAC3_13.BackColor = cColoreFondoCasellaOcupata
		txtErrorGAC3_14.ForeColor = cColoreFondoCasellaLibera
		txtErrorGAC3_14.BackColor = cColoreFondoCasellaOcupata
		txtErrorGAC3_15.ForeColor = cColoreFondoCasellaLibera
		txtErrorGAC3_15.BackColor = cColoreFondoCasellaOcupata
		txtErrorGAC3_16.ForeColor = cColoreFondoCasellaLibera
		txtErrorGAC3_16.BackColor = cColoreFondoCasellaOcupata
		txtErrorGAC3_17.ForeColor = cColoreFondoCasellaLibera
		txtErrorGAC3_17.BackColor = cColoreFondoCasellaOcupata
		txtErrorGAC3_18.ForeColor = cColoreFondoCasellaLibera
		txtErrorGAC3_18.BackColor = cColoreFondoCasellaOcupata

        'byte1
        If (byte1 And (&H1)) = &H1 Then
            txtErrorGAC1_1.ForeColor = cColoreTestoErrore
            txtErrorGAC1_1.BackColor = cColoreFondoErrore
        End If

        If (byte1 And (&H4)) = &H4 Then
            txtErrorGAC1_2.ForeColor = cColoreTestoErrore
            txtErrorGAC1_2.BackColor = cColoreFondoErrore
        End If
        If (byte1 And (&H8)) = &H8 Then
            txtErrorGAC1_3.ForeColor = cColoreTestoErrore
            txtErrorGAC1_3.BackColor = cColoreFondoErrore
        End If
        ' Each test needs every bit of its mask, not just one. &H102 lights GAC1_4 only when both
        ' &H100 and &H2 are set, so byte1 = &H100 alone leaves it idle.
        If (byte1 And (&H102)) = &H102 Then
            txtErrorGAC1_4.ForeColor = cColoreTestoErrore
            txtErrorGAC1_4.BackColor = cColoreFondoErrore
        End If
        If (byte1 And (&H202)) = &H202 Then
            txtErrorGAC1_5.ForeColor = cColoreTestoErrore
            txtErrorGAC1_5.BackColor = cColoreFondoErrore
        End If
        If (byte1 And (&H402)) = &H402 Then
            txtErrorGAC1_6.ForeColor = cColoreTestoErrore
            txtErrorGAC1_6.BackColor = cColoreFondoErrore
        End If
        If (byte1 And (&H1002)) = &H1002 Then
            txtErrorGAC1_7.ForeColor = cColoreTestoErrore
            txtErrorGAC1_7.BackColor = cColoreFondoErrore
        End If
        If (byte1 And (&H2002)) = &H2002 Then
            txtErrorGAC1_8.ForeColor = cColoreTestoErrore
            txtErrorGAC1_8.BackColor = cColoreFondoErrore
        End If
        If (byte1 And (&H8002)) = &H8002 Then
            txtErrorGAC1_9.ForeColor = cColoreTestoErrore
            txtErrorGAC1_9.BackColor = cColoreFondoErrore
        End If
        ' The same bits drive the GAC3 boxes. &H1 lights GAC3_1 together with GAC1_1, and &H4 and
        ' &H8 light GAC3_17 and GAC3_18 together with GAC1_2 and GAC1_3.
        If (byte1 And (&H1)) = &H1 Then
            txtErrorGAC3_1.ForeColor = cColoreTestoErrore
            txtErrorGAC3_1.BackColor = cColoreFondoErrore
        End If
        If (byte1 And (&H4)) = &H4 Then
            txtErrorGAC3_17.ForeColor = cColoreTestoErrore
            txtErrorGAC3_17.BackColor = cColoreFondoErrore
        End If
        If (byte1 And (&H8)) = &H8 Then
            txtErrorGAC3_18.ForeColor = cColoreTestoErrore
            txtErrorGAC3_18.BackColor = cColoreFondoErrore

        End If
        ' The masks &H12 to &H82 overlap, so one value can light several boxes. For example, byte1
        ' = &H32 passes &H12, &H22 and &H32 and lights GAC3_2, GAC3_3 and GAC3_4. byte1 = &H102
        ' fails &H12, because &H102 And &H12 gives &H2.
        If (byte1 And (&H12)) = &H12 Then
            txtErrorGAC3_2.ForeColor = cColoreTestoErrore
            txtErrorGAC3_2.BackColor = cColoreFondoErrore
        End If
        If (byte1 And (&H22)) = &H22 Then
            txtErrorGAC3_3.ForeColor = cColoreTestoErrore
            txtErrorGAC3_3.BackColor = cColoreFondoErrore
        End If
        If (byte1 And (&H32)) = &H32 Then
            txtErrorGAC3_4.ForeColor = cColoreTestoErrore
            txtErrorGAC3_4.BackColor = cColoreFondoErrore
        End If
        If (byte1 And (&H42)) = &H42 Then
            txtErrorGAC3_5.ForeColor = cColoreTestoErrore
            txtErrorGAC3_5.BackColor = cColoreFondoErrore
        End If
        If (byte1 And (&H52)) = &H52 Then
            txtErrorGAC3_6.ForeColor = cColoreTestoErrore
            txtErrorGAC3_6.BackColor = cColoreFondoErrore
        End If
        If (byte1 And (&H62)) = &H62 Then
            txtErrorGAC3_7.ForeColor = cColoreTestoErrore
            txtErrorGAC3_7.BackColor = cColoreFondoErrore
        End If
        If (byte1 And (&H72)) = &H72 Then
            txtErrorGAC3_8.ForeColor = cColoreTestoErrore
            txtErrorGAC3_8.BackColor = cColoreFondoErrore
        End If
        If (byte1 And (&H82)) = &H82 Then
            txtErrorGAC3_9.ForeColor = cColoreTestoErrore
            txtErrorGAC3_9.BackColor = cColoreFondoErrore
        End If
        ' These masks match the GAC1_4 to GAC1_9 tests, so each of those bits also lights a GAC3
        ' box. &H4002 is tested only here, for GAC3_15.
        If (byte1 And (&H102)) = &H102 Then
            txtErrorGAC3_10.ForeColor = cColoreTestoErrore
            txtErrorGAC3_10.BackColor = cColoreFondoErrore
        End If
        If (byte1 And (&H202)) = &H202 Then
            txtErrorGAC3_11.ForeColor = cColoreTestoErrore
            txtErrorGAC3_11.BackColor = cColoreFondoErrore
        End If
        If (byte1 And (&H402)) = &H402 Then
            txtErrorGAC3_12.ForeColor = cColoreTestoErrore
            txtErrorGAC3_12.BackColor = cColoreFondoErrore
        End If
        If (byte1 And (&H1002)) = &H1002 Then
            txtErrorGAC3_13.ForeColor = cColoreTestoErrore
            txtErrorGAC3_13.BackColor = cColoreFondoErrore
        End If
        If (byte1 And (&H2002)) = &H2002 Then
            txtErrorGAC3_14.ForeColor = cColoreTestoErrore
            txtErrorGAC3_14.BackColor = cColoreFondoErrore
        End If
        If (byte1 And (&H4002)) = &H4002 Then
            txtErrorGAC3_15.ForeColor = cColoreTestoErrore
            txtErrorGAC3_15.BackColor = cColoreFondoErrore
        End If
        If (byte1 And (&H8002)) = &H8002 Then
            txtErrorGAC3_16.ForeColor = cColoreTestoErrore
            txtErrorGAC3_16.BackColor = cColoreFondoErrore
        End If

    End Sub
	
	''' <summary>
	''' Runs every time the form gains focus, so the error boxes are refreshed from the current data
	''' on each return to the form.
	''' </summary>
	Private Sub frmKjellbergInfoErrori_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Activated
		
		Dim i As Short
		Dim sFunzioneH As String
		
		
		' The window is made topmost only when it has a non-zero handle.
		If Me.Handle.ToInt32 <> 0 Then SetTopmostWindow(Me.Handle.ToInt32)
        ' Adding 1 and then subtracting it again leaves the index equal to SelectedIndex. For
        ' example, the first tab (index 0) reads tArrayGeneratori_Kjellberg(0).
        i = frmPlasmaKjellberg1.tabStripKjellberg.SelectedIndex + 1
		sFunzioneH = tArrayGeneratori_Kjellberg(i - 1).sFunzioneH
		VisualizzaErrori_Kjellberg(sFunzioneH)
		
	End Sub
	
	''' <summary>
	''' The captions are loaded once, when the form is created. The error display is then refreshed
	''' on each activation rather than here.
	''' </summary>
	Private Sub frmInfoErroriKjellberg_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		
        LeggiFileTestiInfoErrori_Kjellberg()
		
	End Sub
	
	''' <summary>
	''' Closing the form ends this display. It opens again through Load and Activated.
	''' </summary>
	Private Sub butChiudi_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles butChiudi.Click
		Me.Close()
	End Sub
End Class

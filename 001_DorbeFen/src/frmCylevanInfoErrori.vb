' Drives the Cylevan error-information window. On Load it fills its captions from the message file
' and then loads the language's fault-code list into TextBox1. On every activation it brings
' itself to the top and shows the current generator's error code and process. The 1-based
' IndexGeneratoreAttuale selects entries in tArrayGeneratori_Cylevan and tDatiPerTest_C, both read
' at index minus 1. Option Compare Text makes the string comparisons below case-insensitive.
Option Compare Text
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports System.IO
Partial Friend Class frmCylevanInfoErrori
	Inherits System.Windows.Forms.Form
	
	Sub LeggiFileTestiInfoErrori_Cylevan()
		
		Dim sApp As String
		Dim sKey As String
		Dim sDef As String
		Dim wRitorno As Integer
		
		Dim sNomeFunzione As String
		'«««« INFO ERRORI ««««
		sApp = "Cylevan"
		sNomeFunzione = "frmInfoErroriCylevan"
		sKey = "frmInfoErroriCylevan"
		sDef = Space(256)
		wRitorno = GetPrivateProfileStringW(sApp, sKey, sNomeFunzione, sDef, 256, szMsgFilePathDorbeFen)
		Me.Text = VB.Left(Trim(sDef), Len(Trim(sDef)) - 1)
		
		sNomeFunzione = "labError"
		sKey = "labError"
		sDef = Space(256)
		wRitorno = GetPrivateProfileStringW(sApp, sKey, sNomeFunzione, sDef, 256, szMsgFilePathDorbeFen)
		labError.Text = VB.Left(Trim(sDef), Len(Trim(sDef)) - 1)
		
		sNomeFunzione = "butChiudi"
		sKey = "butChiudi"
		
		sDef = Space(256)
		wRitorno = GetPrivateProfileStringW(sApp, sKey, sNomeFunzione, sDef, 256, szMsgFilePathDorbeFen)
		butChiudi.Text = VB.Left(Trim(sDef), Len(Trim(sDef)) - 1)
		
	End Sub
	
	Sub VisualizzaErrori_Cylevan(ByVal nGen As Short, ByRef sFunzioneH As String)

		Dim Index As Short
		
		' nGen is 1-based, so nGen 1 reads element 0.
		txtErrorNumber.Text = tDatiPerTest_C(nGen - 1).sErrorCode
		
		'Descrizione processo operativo associato all'errore restituito
		For Index = 0 To UBound(ArrayProcessi_Cylevan)
			' Characters 2 to 6 of each process entry are compared with sFunzioneH. The loop does
			' not stop at a match, so the last matching entry wins, and with no match
			' txtProcessoAttivo keeps its previous text.
			If sFunzioneH = Mid(ArrayProcessi_Cylevan(Index), 2, 5) Then
				txtProcessoAttivo.Text = ArrayProcessi_Cylevan(Index)
			End If
		Next Index
		
		
	End Sub
	
	Private Sub frmCylevanInfoErrori_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Activated

		Dim nFunzione As Short
		Dim sFunzioneH As String
		
		If Me.Handle.ToInt32 <> 0 Then
			SetTopmostWindow(Me.Handle.ToInt32)
		End If
		
		' Activated fires each time the window regains focus, so the display is refreshed for
		' whichever generator is current at that moment.
		nFunzione = IndexGeneratoreAttuale
		sFunzioneH = tArrayGeneratori_Cylevan(nFunzione - 1).sFunzioneH
		VisualizzaErrori_Cylevan(nFunzione, sFunzioneH)
		
	End Sub
	
	Private Sub frmInfoErroriCylevan_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		LeggiFileTestiInfoErrori_Cylevan()
		ShowFileFaults_Plasma_Cylevan()
	End Sub
	
	Private Sub butChiudi_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles butChiudi.Click
		Me.Close()
	End Sub


    Public Sub ShowFileFaults_Plasma_Cylevan()
        Dim linea As String
        Dim fp As StreamReader
        ' For example, sLangID "01" and sLangExtension "ITA" give
        ' LANGUAGES\01.ITA\FaultCodesCylevan.ITA under the program folder.
        szCylevanFaultFile = My.Application.Info.DirectoryPath & "\LANGUAGES\" & sLangID & "." & sLangExtension & "\FaultCodesCylevan." & sLangExtension
        ' If the fault file for the language extension is missing, the ENG file in the same
        ' language folder is used, for example LANGUAGES\01.ITA\FaultCodesCylevan.ENG.
        If Dir$(szCylevanFaultFile) = "" Then szCylevanFaultFile = My.Application.Info.DirectoryPath & "\LANGUAGES\" & sLangID & "." & sLangExtension & "\FaultCodesCylevan.ENG"
        fp = New StreamReader(szCylevanFaultFile)
        linea = fp.ReadLine()
        Do While Not linea Is Nothing
            ' A line break is added only between lines, so the text has no leading empty line.
            If TextBox1.Text <> "" Then
                TextBox1.Text = TextBox1.Text & vbCrLf
            End If
            TextBox1.Text = TextBox1.Text + linea
            'Read the next line.
            linea = fp.ReadLine()
        Loop
        'Close the file.
        fp.Close()
    End Sub
    
End Class

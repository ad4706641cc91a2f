' Measures and formats elapsed time from the Windows high-resolution performance counter, and
' provides a busy-wait pause. A Memorizza routine stores a start mark in the shared cStartTimer,
' and the matching ReadTimer routine later returns the current reading minus that mark, so start
' and read calls must use the same unit. The TimeToAscii routines turn such a value into an
' HH:MM:SS:mmm string. Each routine caches the counter frequency in its own Static variable,
' querying it only on its first call.
Imports Microsoft.VisualBasic.Compatibility
Module Timers
    ''' <summary>
    ''' Windows Sleep suspends the calling thread for the given milliseconds, whereas WaitMicroSec
    ''' keeps the thread spinning.
    ''' </summary>
    Public Declare Sub Sleep Lib "Kernel32" _
(ByVal dwMilliseconds As Integer _
)
    ''' <summary>
    ''' Start mark shared by the start and read routines; its unit is microseconds or milliseconds
    ''' depending on which Memorizza routine last set it.
    ''' </summary>
    Public cStartTimer As Decimal
    Public nActTimer As Decimal

    Public Sub MemorizzaStartTimerMicroSec()
        '------------------------------------------
        ' Descrizione:
        '  Memorizzo il valore del timer
        '  in microsecondi nella variabile Globale
        '  cStartTimer
        '------------------------------------------
        Static nFreq As Int64
        Dim fValue As Int64

        If nFreq = 0 Then
            QueryPerformanceFrequency(nFreq)
        End If
        QueryPerformanceCounter(fValue)
        ' Ticks become microseconds since the counter origin: at 10,000,000 Hz, 1000000 / nFreq is
        ' 0.1, so a reading of 25,000,000 ticks gives a mark of 2,500,000.
        cStartTimer = 1000000 / nFreq * fValue
    End Sub

    Public Sub MemorizzaStartTimerMillisec()
        '------------------------------------------
        ' Descrizione:
        '  Memorizzo il valore del timer
        '  in millisecondi nella variabile Globale
        '  cStartTimer
        '------------------------------------------
        Static nFreq As Int64
        Dim fValue As Int64
        Dim lngMicroSec As Int64

        If nFreq = 0 Then
            QueryPerformanceFrequency(nFreq)
        End If
        QueryPerformanceCounter(fValue)
        ' Storing in Int64 first rounds to whole microseconds, so the millisecond mark keeps three
        ' decimals, e.g. 2,500,123 becomes 2500.123.
        lngMicroSec = (1000000 / nFreq * fValue)
        cStartTimer = lngMicroSec / 1000
    End Sub

    Public Sub ReadTimerMicroSec(ByRef nActTim As Int64)
        '----------------------------------------------------
        ' Descrizione:
        '  Legge il valore del timer
        '  in microsecondi nella variabile passata
        '  al netto del tempo di partenza
        '----------------------------------------------------
        Static nFreq As Int64
        Dim fValue As Int64

        If nFreq = 0 Then
            QueryPerformanceFrequency(nFreq)
        End If
        QueryPerformanceCounter(fValue)
        ' Meaningful only after MemorizzaStartTimerMicroSec; assigning to Int64 rounds the
        ' difference to whole microseconds.
        nActTim = 1000000 / nFreq * fValue - cStartTimer
    End Sub

    Public Sub ReadTimerMilliSec(ByRef nActTim As Int64)
        '----------------------------------------------------
        ' Descrizione:
        '  Legge il valore del timer
        '  in millisecondi nella variabile passata
        '  al netto del tempo di partenza
        '----------------------------------------------------

        Dim fValue As Int64
        Static nFreq As Int64
        If nFreq = 0 Then
            QueryPerformanceFrequency(nFreq)
        End If
        QueryPerformanceCounter(fValue)

        ' Uses 1000 per second, so cStartTimer must come from MemorizzaStartTimerMillisec; the
        ' difference is rounded to whole milliseconds.
        nActTim = 1000 / nFreq * fValue - cStartTimer
    End Sub

    Public Sub TimeToAsciiMicroSec(ByRef nTimer As Decimal, ByRef sTime As String)
        '--------------------------------------------------------------
        ' Descrizione:
        '  Trasforma nTimer ( in microsecondi ) in stringa HH:MM:SS:MIL
        '--------------------------------------------------------------
        Dim vnAppit As Long
        Dim vnHour As Decimal
        Dim vnMin As Decimal
        Dim vnSec As Decimal
        Dim vnMilliSec As Decimal

        ' CLng holds microsecond values far beyond any practical elapsed time.
        vnAppit = CLng(nTimer)
        ' Integer division drops sub-millisecond digits: 3,723,456,789 µs becomes 3,723,456 ms,
        ' giving 1 h, 2 min, 3 s, 456 ms and the string 01:02:03:456.
        vnAppit = vnAppit \ 1000

        vnHour = vnAppit \ 3600000
        vnMin = CLng(vnAppit - vnHour * 3600000) \ 60000
        vnSec = CLng(vnAppit - vnHour * 3600000 - vnMin * 60000) \ 1000
        vnMilliSec = vnAppit - vnHour * 3600000 - vnMin * 60000 - vnSec * 1000

        sTime = (VB6.Format(vnHour, "00") & ":" & VB6.Format(vnMin, "00") & ":" & VB6.Format(vnSec, "00") & ":" & VB6.Format(vnMilliSec, "000"))

    End Sub

    Public Sub TimeToAsciiMilliSec(ByRef nTimer As Decimal, ByRef sTime As String)
        '--------------------------------------------------------------
        ' Descrizione:
        '  Trasforma nTimer ( in millisecondi ) in stringa HH:MM:SS:MIL
        '--------------------------------------------------------------
        Dim vnAppit As Integer
        Dim vnHour As Decimal
        Dim vnMin As Decimal
        Dim vnSec As Decimal
        Dim vnMilliSec As Decimal

        ' nTimer must fit in an Integer, about 596 hours of milliseconds, or CInt raises an
        ' overflow; a fraction is rounded.
        vnAppit = CInt(nTimer)

        vnHour = vnAppit \ 3600000
        vnMin = CLng(vnAppit - vnHour * 3600000) \ 60000
        vnSec = CLng(vnAppit - vnHour * 3600000 - vnMin * 60000) \ 1000
        vnMilliSec = vnAppit - vnHour * 3600000 - vnMin * 60000 - vnSec * 1000

        sTime = (VB6.Format(vnHour, "00") & ":" & VB6.Format(vnMin, "00") & ":" & VB6.Format(vnSec, "00") & ":" & VB6.Format(vnMilliSec, "000"))

    End Sub

    Public Function WaitMicroSec(ByRef MicroSec As Integer) As Object
        '----------------------------------------------
        ' Descrizione:
        '  Pause di micro secondi
        '  Ferma il processo per il numero di microsecondi
        '----------------------------------------------
        Static nFreq As Int64
        Dim fValueStart As Int64
        Dim fValueEnd As Int64
        '----------------------------------------------
        If nFreq = 0 Then
            QueryPerformanceFrequency(nFreq)
        End If
        QueryPerformanceCounter(fValueStart)
        QueryPerformanceCounter(fValueEnd)
        ' Spins until enough ticks pass: at 10,000,000 Hz a 500 µs wait needs 5,000 ticks, and
        ' zero or negative waits return at once. DoEvents lets other UI events, including this
        ' form's own handlers, run during the wait.
        Do While ((1000000 * (fValueEnd - fValueStart)) / nFreq) < MicroSec
            QueryPerformanceCounter(fValueEnd)
            System.Windows.Forms.Application.DoEvents()
        Loop
    End Function

    Public Function TimerApi() As Single
        Dim cTimer As Single
        Static fValue As Int64
        Static fBase As Int64

        If fBase = 0 Then
            QueryPerformanceFrequency(fBase)
        End If
        QueryPerformanceCounter(fValue)
        ' If the frequency is still 0 the result is 0 instead of a division by zero.
        If fBase <> 0 Then
            cTimer = fValue / fBase
        Else
            cTimer = 0
        End If

        ' Seconds become milliseconds returned as Single, whose roughly seven significant digits
        ' limit fine resolution once the counter value is large.
        cTimer = cTimer * 1000
        TimerApi = cTimer
    End Function

End Module

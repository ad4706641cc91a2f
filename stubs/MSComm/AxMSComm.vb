Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.IO
Imports System.IO.Ports
Imports System.Windows.Forms

' Stand-in for the MSComm ActiveX control (AxMSCommLib.AxMSComm over MSCOMM32.OCX) and the MSCommLib
' constants, in text mode with events. CommPort n is the device named by the environment variable COMn
' (e.g. COM1=/tmp/ttyH), else /dev/ttyS(n-1); it is opened with System.IO.Ports.SerialPort, or as a plain
' file when that refuses it (Mono's SerialPort cannot open the pseudo-terminals socat makes). Characters map
' to bytes as Chr/Asc do, so binary frames built with Chr pass unchanged. OnComm (comEvReceive) is raised on
' the UI thread, by a timer, when RThreshold characters are waiting and new ones have come.
Namespace MSCommLib
    Public Enum HandshakeConstants
        comNone = 0
    End Enum

    Public Enum InputModeConstants
        comInputModeText = 0
    End Enum

    Public Enum OnCommConstants
        comEvSend = 1
        comEvReceive = 2
        comEvCTS = 3
        comEvDSR = 4
        comEvCD = 5
        comEvRing = 6
        comEvEOF = 7
    End Enum

    Public Enum CommEventConstants
        comEventBreak = 1001
        comEventCTSTO = 1002
        comEventDSRTO = 1003
        comEventFrame = 1004
        comEventOverrun = 1006
        comEventCDTO = 1007
        comEventRxOver = 1008
        comEventRxParity = 1009
        comEventTxFull = 1010
        comEventDCB = 1011
    End Enum
End Namespace

Namespace AxMSCommLib
    Public Class AxMSComm
        Inherits Control
        Implements ISupportInitialize

        Public Event OnComm As EventHandler
        Public Property OcxState As AxHost.State
        Public Property CommPort As Short = 1
        Public Property Settings As String = "9600,n,8,1"
        Public Property Handshaking As MSCommLib.HandshakeConstants
        Public Property RTSEnable As Boolean
        Public Property DTREnable As Boolean
        Public Property OutBufferSize As Short = 512
        Public Property SThreshold As Short
        Public Property RThreshold As Short
        Public Property InputMode As MSCommLib.InputModeConstants
        Public Property InputLen As Short
        Public ReadOnly Property CommEvent As Short
        ' Output writes straight to the device, so nothing is ever left waiting.
        Public ReadOnly Property OutBufferCount As Short = 0

        Private mIn, mOut As Stream, mChiave As String, mAperta, mInEvento As Boolean
        Private ReadOnly mRx As New List(Of Byte)
        Private mArrivati, mVisti As Integer
        Private WithEvents mTimer As New Timer With {.Interval = 10}

        Public Sub New()
            Visible = False
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        ' Opening and closing empty the receive buffer. A port that cannot be opened raises 8002.
        Public Property PortOpen As Boolean
            Get
                Return mAperta
            End Get
            Set(value As Boolean)
                If value Then Apri()
                SyncLock mRx
                    mRx.Clear()
                    mAperta = value
                End SyncLock
                mTimer.Enabled = value
            End Set
        End Property

        Public ReadOnly Property InBufferCount As Short
            Get
                SyncLock mRx
                    Return mRx.Count
                End SyncLock
            End Get
        End Property

        ' InputLen characters (0 = all) taken from the receive buffer.
        Public ReadOnly Property Input As Object
            Get
                SyncLock mRx
                    Dim n As Integer = If(InputLen = 0, mRx.Count, Math.Min(InputLen, mRx.Count))
                    Dim s As String = String.Concat(mRx.Take(n).Select(Function(b) Chr(b)))
                    mRx.RemoveRange(0, n)
                    Return s
                End SyncLock
            End Get
        End Property

        Public WriteOnly Property Output As Object
            Set(value As Object)
                Dim b() As Byte = CStr(value).Select(Function(c) CByte(Asc(c) And &HFF)).ToArray()
                mOut.Write(b, 0, b.Length)
                mOut.Flush()
            End Set
        End Property

        ' The device stays open after PortOpen = False (bytes coming meanwhile are dropped) and is opened
        ' again only when port or settings change, so a reader still waiting on it cannot take the bytes
        ' of a new one.
        Private Sub Apri()
            Dim sDev As String = Environ("COM" & CommPort)
            If sDev = "" Then sDev = "/dev/ttyS" & (CommPort - 1)
            Dim sChiave As String = sDev & "|" & Settings & "|" & Handshaking & RTSEnable & DTREnable
            If sChiave = mChiave Then Return
            Try
                If mIn IsNot Nothing Then mIn.Close() : mOut.Close()
                mChiave = Nothing
                Dim s() As String = Split(Settings, ",")
                Try
                    Dim sp As New SerialPort(sDev, CInt(s(0)), InStr("noems", LCase(s(1))) - 1, CInt(s(2)), CInt(s(3)))
                    sp.Handshake = Handshaking : sp.RtsEnable = RTSEnable : sp.DtrEnable = DTREnable
                    sp.Open()
                    mIn = sp.BaseStream : mOut = mIn
                Catch ex As IOException When File.Exists(sDev)
                    ' A pseudo-terminal has no modem lines and no parity; socat has made it raw already.
                    mIn = New FileStream(sDev, FileMode.Open, FileAccess.Read, FileShare.ReadWrite, 1)
                    mOut = New FileStream(sDev, FileMode.Open, FileAccess.Write, FileShare.ReadWrite, 1)
                End Try
            Catch ex As Exception
                Err.Raise(8002, "MSComm", "Invalid Port Number (" & sDev & ": " & ex.Message & ")")
            End Try
            mChiave = sChiave
            Dim st As Stream = mIn
            Dim t As New Threading.Thread(Sub() Leggi(st)) With {.IsBackground = True}
            t.Start()
        End Sub

        Private Sub Leggi(st As Stream)
            Dim b(255) As Byte, n As Integer
            Try
                Do
                    n = st.Read(b, 0, b.Length)
                    SyncLock mRx
                        If mAperta AndAlso st Is mIn Then mRx.AddRange(b.Take(n)) : mArrivati += n
                    End SyncLock
                Loop While n > 0
            Catch
            End Try
        End Sub

        Private Sub mTimer_Tick(sender As Object, e As EventArgs) Handles mTimer.Tick
            Dim nArrivati As Integer = mArrivati
            If mInEvento OrElse nArrivati = mVisti OrElse RThreshold <= 0 OrElse InBufferCount < RThreshold Then Return
            mVisti = nArrivati
            _CommEvent = MSCommLib.OnCommConstants.comEvReceive
            mInEvento = True
            Try
                RaiseEvent OnComm(Me, EventArgs.Empty)
            Finally
                mInEvento = False
            End Try
        End Sub
    End Class
End Namespace

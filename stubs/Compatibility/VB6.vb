Option Strict Off
Option Explicit On

' Stand-in for Microsoft.VisualBasic.Compatibility (the VB6 compatibility library), which is not
' available under Mono. It holds only what the forms and modules call: the control arrays of the
' designers and the VB6 functions Format, CopyArray, GetItemString, the twip conversions and
' GetHInstance.

Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms

Namespace Microsoft.VisualBasic.Compatibility.VB6

    ''' <summary>
    ''' A VB6 control array. The designer gives each member its index with SetIndex; from then on
    ''' the array raises the events of every member again, with the member as sender, so that one
    ''' handler serves them all and finds the index with GetIndex(eventSender).
    ''' </summary>
    Public MustInherit Class ControlArray(Of T As Control)
        Inherits Component
        Implements ISupportInitialize

        Private ReadOnly mIndici As New Dictionary(Of T, Short)
        Private ReadOnly mControlli As New Dictionary(Of Short, T)

        Public Event Click As EventHandler
        Public Event Enter As EventHandler
        Public Event Leave As EventHandler
        Public Event TextChanged As EventHandler
        Public Event KeyDown As KeyEventHandler
        Public Event KeyPress As KeyPressEventHandler

        Protected Sub New(ByVal Container As IContainer)
            If Container IsNot Nothing Then Container.Add(Me)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Default Public ReadOnly Property Item(ByVal Index As Short) As T
            Get
                Return If(mControlli.ContainsKey(Index), mControlli(Index), Nothing)
            End Get
        End Property

        Public Function GetIndex(ByVal o As T) As Short
            Return mIndici(o)
        End Function

        ' A member given a new index keeps its hooks and leaves its old index free.
        Public Sub SetIndex(ByVal o As T, ByVal Index As Short)
            If mIndici.ContainsKey(o) Then mControlli.Remove(mIndici(o)) Else Aggancia(o)
            mIndici(o) = Index
            mControlli(Index) = o
        End Sub

        Protected Overridable Sub Aggancia(ByVal o As T)
            AddHandler o.Click, Sub(s, e) RaiseEvent Click(s, e)
            AddHandler o.Enter, Sub(s, e) RaiseEvent Enter(s, e)
            AddHandler o.Leave, Sub(s, e) RaiseEvent Leave(s, e)
            AddHandler o.TextChanged, Sub(s, e) RaiseEvent TextChanged(s, e)
            AddHandler o.KeyDown, Sub(s, e) RaiseEvent KeyDown(s, e)
            AddHandler o.KeyPress, Sub(s, e) RaiseEvent KeyPress(s, e)
        End Sub
    End Class

    Public Class LabelArray
        Inherits ControlArray(Of Label)
        Public Sub New(ByVal Container As IContainer)
            MyBase.New(Container)
        End Sub
    End Class

    Public Class TextBoxArray
        Inherits ControlArray(Of TextBox)
        Public Sub New(ByVal Container As IContainer)
            MyBase.New(Container)
        End Sub
    End Class

    Public Class GroupBoxArray
        Inherits ControlArray(Of GroupBox)
        Public Sub New(ByVal Container As IContainer)
            MyBase.New(Container)
        End Sub
    End Class

    Public Class ComboBoxArray
        Inherits ControlArray(Of ComboBox)
        Public Event SelectedIndexChanged As EventHandler
        Public Sub New(ByVal Container As IContainer)
            MyBase.New(Container)
        End Sub
        Protected Overrides Sub Aggancia(ByVal o As ComboBox)
            MyBase.Aggancia(o)
            AddHandler o.SelectedIndexChanged, Sub(s, e) RaiseEvent SelectedIndexChanged(s, e)
        End Sub
    End Class

    Public Class CheckBoxArray
        Inherits ControlArray(Of CheckBox)
        Public Event CheckStateChanged As EventHandler
        Public Sub New(ByVal Container As IContainer)
            MyBase.New(Container)
        End Sub
        Protected Overrides Sub Aggancia(ByVal o As CheckBox)
            MyBase.Aggancia(o)
            AddHandler o.CheckStateChanged, Sub(s, e) RaiseEvent CheckStateChanged(s, e)
        End Sub
    End Class

    Public Class RadioButtonArray
        Inherits ControlArray(Of RadioButton)
        Public Event CheckedChanged As EventHandler
        Public Sub New(ByVal Container As IContainer)
            MyBase.New(Container)
        End Sub
        Protected Overrides Sub Aggancia(ByVal o As RadioButton)
            MyBase.Aggancia(o)
            AddHandler o.CheckedChanged, Sub(s, e) RaiseEvent CheckedChanged(s, e)
        End Sub
    End Class

    ''' <summary>
    ''' The VB6 functions. Being a module, they are called as VB6.Format as well as Support.Format.
    ''' </summary>
    Public Module Support

        ' Screen resolution in dots per inch; a twip is 1/1440 inch (15 per pixel at 96 dpi).
        Private Function Dpi() As SizeF
            Using g As Graphics = Graphics.FromHwnd(IntPtr.Zero)
                Return New SizeF(g.DpiX, g.DpiY)
            End Using
        End Function

        ''' <summary>
        ''' VB6 Format: a string that reads as a number is formatted as that number and any other
        ''' string comes back unchanged ("H12" with "000000" stays "H12"); "Medium Date" is
        ''' dd-MMM-yy and "Short Time" is always 24-hour. The rest is Strings.Format.
        ''' </summary>
        Public Function Format(ByVal Expression As Object, Optional ByVal Style As String = "") As String
            If TypeOf Expression Is String AndAlso Style <> "" Then
                If Not IsNumeric(Expression) Then Return Expression
                Expression = CDbl(Expression)
            End If
            Select Case LCase(Style)
                Case "medium date" : Style = "dd-MMM-yy"
                Case "short time" : Style = "HH:mm"
            End Select
            Return Strings.Format(Expression, Style)
        End Function

        Public Function CopyArray(ByVal Src As Object) As Object
            Return If(Src Is Nothing, Nothing, DirectCast(Src, Array).Clone())
        End Function

        Public Function GetItemString(ByVal LB As ComboBox, ByVal Index As Integer) As String
            Return LB.GetItemText(LB.Items(Index))
        End Function

        Public Function PixelsToTwipsX(ByVal X As Double) As Double
            Return X * 1440 / Dpi().Width
        End Function

        Public Function PixelsToTwipsY(ByVal Y As Double) As Double
            Return Y * 1440 / Dpi().Height
        End Function

        Public Function TwipsToPixelsY(ByVal Y As Double) As Double
            Return Y * Dpi().Height / 1440
        End Function

        Public Function GetHInstance() As IntPtr
            Return System.Runtime.InteropServices.Marshal.GetHINSTANCE(System.Reflection.Assembly.GetEntryAssembly().ManifestModule)
        End Function
    End Module

End Namespace

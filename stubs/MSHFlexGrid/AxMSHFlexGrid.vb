Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms

' Stand-in for the MSDATASRC interop type that the designers' "DataSource = Nothing" line refers to.
Namespace MSDATASRC
    Public Interface DataSource
    End Interface
End Namespace

' Stand-in for the MSHFlexGrid ActiveX control (AxMSHierarchicalFlexGridLib.AxMSHFlexGrid) of the three list
' dialogs: one column, no fixed rows, a text and a back colour per cell, drawn by the control itself. Sizes
' are given in twips (15 per pixel). Code moves (Row, TopRow) raise no event; keys and clicks raise SelChange.
Namespace AxMSHierarchicalFlexGridLib
    Public Class AxMSHFlexGrid
        Inherits Control
        Implements ISupportInitialize

        Private testi As New List(Of String), colori As New List(Of Color)
        Private nRow, nTop As Integer, nColWidth As Integer = 64, nRowHeight As Integer = 16
        Private WithEvents barra As New VScrollBar With {.Dock = DockStyle.Right, .Visible = False}
        Public Event ClickEvent As EventHandler
        Public Event SelChange As EventHandler
        Public Property OcxState As AxHost.State
        Public Property DataSource As MSDATASRC.DataSource
        Public Property BackColorSel As Color = SystemColors.Highlight
        Public Property Col As Integer
        ' 1 = left, centre; the cells are always drawn left-aligned and centred vertically.
        Public Property CellAlignment As Short

        Public Sub New()
            SetStyle(ControlStyles.Selectable Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
            BackColor = SystemColors.Window
            Controls.Add(barra)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Public ReadOnly Property hWnd As Integer
            Get
                Return Handle.ToInt32()
            End Get
        End Property

        Public Property Rows As Integer
            Get
                Return testi.Count
            End Get
            Set(value As Integer)
                Do While testi.Count < value : testi.Add("") : colori.Add(Color.Empty) : Loop
                If value < testi.Count Then testi.RemoveRange(value, testi.Count - value) : colori.RemoveRange(value, colori.Count - value)
                Aggiorna()
            End Set
        End Property

        Public Property Row As Integer
            Get
                Return nRow
            End Get
            Set(value As Integer)
                nRow = value : Invalidate()
            End Set
        End Property

        Public ReadOnly Property RowSel As Integer
            Get
                Return nRow
            End Get
        End Property

        Public Property TopRow As Integer
            Get
                Return nTop
            End Get
            Set(value As Integer)
                nTop = Math.Max(0, Math.Min(value, Rows - RigheVisibili()))
                Aggiorna()
            End Set
        End Property

        ' Text of the current cell.
        Public Overrides Property Text As String
            Get
                Return If(nRow < testi.Count, testi(nRow), "")
            End Get
            Set(value As String)
                If nRow < testi.Count Then testi(nRow) = value : Invalidate()
            End Set
        End Property

        Public WriteOnly Property CellBackColor As Color
            Set(value As Color)
                colori(nRow) = value : Invalidate()
            End Set
        End Property

        ' Empties every cell and drops the cell colours; the number of rows stays.
        Public Sub Clear()
            For i = 0 To testi.Count - 1 : testi(i) = "" : colori(i) = Color.Empty : Next
            Invalidate()
        End Sub

        Public Sub set_ColWidth(ByVal nColonna As Integer, ByVal nTwips As Integer)
            nColWidth = nTwips \ 15 : Invalidate()
        End Sub

        ' One height for all rows, as the dialogs give every row the same.
        Public Sub set_RowHeight(ByVal nRiga As Integer, ByVal nTwips As Integer)
            nRowHeight = Math.Max(1, nTwips \ 15) : Aggiorna()
        End Sub

        Private Function RigheVisibili() As Integer
            Return Math.Max(1, ClientSize.Height \ nRowHeight)
        End Function

        ' Shows the scroll bar when not all rows fit and keeps it on TopRow.
        Private Sub Aggiorna()
            barra.Visible = Rows > RigheVisibili()
            barra.Maximum = Math.Max(0, Rows - 1) : barra.LargeChange = RigheVisibili()
            barra.Value = Math.Min(nTop, barra.Maximum)
            Invalidate()
        End Sub

        Private Sub barra_Scroll(sender As Object, e As ScrollEventArgs) Handles barra.Scroll
            nTop = Math.Min(e.NewValue, Math.Max(0, Rows - RigheVisibili())) : Invalidate()
        End Sub

        ' Moves the current row as a user would, scrolls it into view and raises SelChange.
        Private Sub Sposta(ByVal nRiga As Integer)
            If Rows = 0 Then Exit Sub
            nRow = Math.Max(0, Math.Min(nRiga, Rows - 1))
            If nRow < nTop Then nTop = nRow
            If nRow >= nTop + RigheVisibili() Then nTop = nRow - RigheVisibili() + 1
            Aggiorna()
            RaiseEvent SelChange(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Function IsInputKey(ByVal keyData As Keys) As Boolean
            Return (keyData And Keys.KeyCode) = Keys.Up OrElse (keyData And Keys.KeyCode) = Keys.Down OrElse MyBase.IsInputKey(keyData)
        End Function

        Protected Overrides Sub OnKeyDown(ByVal e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            Select Case e.KeyCode
                Case Keys.Up : Sposta(nRow - 1)
                Case Keys.Down : Sposta(nRow + 1)
                ' Mono's SendKeys has no X key for {PGUP}/{PGDN} and sends the keys of "!" and """" instead
                ' (1, and ' or 2 by layout); the grid takes no typing, so those keys page too.
                Case Keys.PageUp, Keys.D1 : Sposta(nRow - RigheVisibili())
                Case Keys.PageDown, Keys.Oem7, Keys.D2 : Sposta(nRow + RigheVisibili())
                Case Keys.Home : Sposta(0)
                Case Keys.End : Sposta(Rows - 1)
            End Select
        End Sub

        Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
            Focus()
            If nTop + e.Y \ nRowHeight < Rows Then Sposta(nTop + e.Y \ nRowHeight)
            MyBase.OnMouseDown(e)
        End Sub

        Protected Overrides Sub OnClick(ByVal e As EventArgs)
            MyBase.OnClick(e)
            RaiseEvent ClickEvent(Me, e)
        End Sub

        Protected Overrides Sub OnMouseWheel(ByVal e As MouseEventArgs)
            TopRow = nTop - Math.Sign(e.Delta) * 3
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            For i = nTop To Math.Min(Rows - 1, nTop + RigheVisibili())
                Dim r As New Rectangle(0, (i - nTop) * nRowHeight, nColWidth, nRowHeight)
                Using b As New SolidBrush(If(colori(i).IsEmpty, BackColor, colori(i)))
                    e.Graphics.FillRectangle(b, r)
                End Using
                e.Graphics.DrawRectangle(SystemPens.ControlDark, r)
                TextRenderer.DrawText(e.Graphics, testi(i), Font, r, ForeColor, TextFormatFlags.VerticalCenter Or TextFormatFlags.Left Or TextFormatFlags.EndEllipsis)
                If i = nRow Then ControlPaint.DrawFocusRectangle(e.Graphics, Rectangle.Inflate(r, -1, -1))
            Next
        End Sub
    End Class
End Namespace

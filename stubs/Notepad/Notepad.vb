Option Strict Off
Option Explicit On

' Stand-in for NOTEPAD.EXE, which frmTrace starts through WinExec on a saved trace .log: a window
' that shows the file named on the command line.

Imports System.Drawing
Imports System.IO
Imports System.Windows.Forms

Namespace Notepad

    Module Notepad

        Sub Main(ByVal args() As String)
            Dim sFile As String = String.Join(" ", args).Trim(""""c)
            Dim frmNote As New Form With {.Text = Path.GetFileName(sFile) & " - Notepad", .Size = New Size(800, 600)}
            frmNote.Controls.Add(New TextBox With {.Multiline = True, .ReadOnly = True, .WordWrap = False, .ScrollBars = ScrollBars.Both,
                .Dock = DockStyle.Fill, .Font = New Font(FontFamily.GenericMonospace, 9),
                .Text = If(File.Exists(sFile), File.ReadAllText(sFile), "")})
            Application.Run(frmNote)
        End Sub

    End Module

End Namespace

Option Strict Off
Option Explicit On

' Stand-in for WaitDorbeFen.exe, which the waterjet wizards start with Shell while the tables are
' saved, and which Sub_Main ends by its process name: a wait window that stays until it is ended.

Imports System.Drawing
Imports System.Windows.Forms

Namespace WaitDorbeFen

    Module WaitDorbeFen

        Sub Main()
            Dim frmWait As New Form With {.Text = "DorbeFen", .Size = New Size(320, 120), .TopMost = True,
                .StartPosition = FormStartPosition.CenterScreen, .FormBorderStyle = FormBorderStyle.FixedDialog}
            frmWait.Controls.Add(New Label With {.Text = "Please wait...", .Dock = DockStyle.Fill, .TextAlign = ContentAlignment.MiddleCenter})
            Application.Run(frmWait)
        End Sub

    End Module

End Namespace

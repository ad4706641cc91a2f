' Records a series of timing values in a fixed array and plots each one as a vertical bar in a
' bitmap shown by Picture1, while keeping the largest, smallest and latest value in text boxes.
' AggiungiValore takes each new value, stores it at slot nIndex, draws it through DisegnaElemento
' and advances nIndex. When all slots are used, the chart and text boxes are cleared and filling
' restarts at slot 0. Changing the scale option relabels the axis, builds a blank bitmap and
' redraws the stored values. Closing this form closes the other open forms, guarded by the shared
' bUnloading flag.
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic.Compatibility.VB6
Friend Class frmTiming
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Slot count: the array runs from 0 to nMAX_TIM, and a slot's index is also the x pixel of its
	''' bar.
	''' </summary>
	Const nMAX_TIM As Short = 460
	Dim nDatiTim(nMAX_TIM) As Integer
    Dim nIndex As Short

    ''' <summary>
    ''' While True, AggiungiValore drops every incoming value; butStop toggles it.
    ''' </summary>
    Dim bStop As Boolean


    ''' <summary>
    ''' g draws into myBit, which is then set as Picture1.Image; InizializzaGrafica replaces both
    ''' with new objects.
    ''' </summary>
    Dim g As Graphics
    Dim myBit As Bitmap
    Dim myPenReticolo As Pen
    Dim myPenGrafica As Pen

    Private Sub frmTiming1_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        nIndex = 0
        bStop = False

        txtMassimo.Text = 0
        ' Starts at 32768 (&H8000), so any smaller first value becomes the minimum.
        txtMinimo.Text = &H8000
        txtUltimo.Text = 0

        InizializzaGrafica()

    End Sub
    Private Sub frmTiming1_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Activated

        AgganciaForm()

    End Sub

    Public Sub Reticolo()

        g.DrawLine(myPenReticolo, 0, 20, Picture1.Width, 20)
        g.DrawLine(myPenReticolo, 0, 40, Picture1.Width, 40)
        g.DrawLine(myPenReticolo, 0, 60, Picture1.Width, 60)
        g.DrawLine(myPenReticolo, 0, 80, Picture1.Width, 80)

        Picture1.Image = myBit

    End Sub

    ''' <summary>
    ''' Values are ignored while the form is hidden or stopped, so nothing is stored or drawn then.
    ''' </summary>
    Public Sub AggiungiValore(ByRef nTime As Integer)

        If Not Me.Visible Then Exit Sub

        If bStop Then Exit Sub

        ' All slots are used: the Cancella handler clears the chart and text boxes, and storage
        ' restarts at slot 0, overwriting old values.
        If nIndex = nMAX_TIM Then
            butCancella_Click(butCancella, New System.EventArgs())
            nIndex = 0
        End If

        nDatiTim(nIndex) = nTime
        DisegnaElemento(nTime)
        nIndex = nIndex + 1

        Picture1.Refresh()

        ' With Option Strict Off, the text is converted to a number for these comparisons.
        If nTime > txtMassimo.Text Then txtMassimo.Text = nTime
        If nTime < txtMinimo.Text Then txtMinimo.Text = nTime
        txtUltimo.Text = nTime


    End Sub

    Private Sub Picture1_Paint(ByVal sender As Object, ByVal e As PaintEventArgs) Handles MyBase.Paint

    End Sub


    Private Sub OptScala_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OptScala.CheckedChanged
        ' CheckedChanged also fires for the option that loses its check, so only the newly checked
        ' one goes on.
        If eventSender.Checked Then
            Dim Index As Short = OptScala.GetIndex(eventSender)

            ' The timer is paused so no tick adds a value while the axis and chart are rebuilt.
            Timer1.Enabled = False


            Select Case Index
                Case 0 'x 1 visualizza 100mS

                    Label6.Text = "100 ms"
                    Label5.Text = "80 ms"
                    Label4.Text = "60 ms"
                    Label3.Text = "40 ms"
                    Label2.Text = "20 ms"
                    Label1.Text = "0 ms"


                Case 1 'x 5 visualizza 500mS

                    Label6.Text = "500 ms"
                    Label5.Text = "400 ms"
                    Label4.Text = "300 ms"
                    Label3.Text = "200 ms"
                    Label2.Text = "100 ms"
                    Label1.Text = "0 ms"


                Case 2 'x 10 visualizza 1000mS

                    Label6.Text = "1000 ms"
                    Label5.Text = "800 ms"
                    Label4.Text = "600 ms"
                    Label3.Text = "400 ms"
                    Label2.Text = "200 ms"
                    Label1.Text = "0 ms"


            End Select

            ' The new bitmap is blank, so the stored values are replayed at the new scale.
            InizializzaGrafica()
            RidisegnaGrafico()

            Picture1.Refresh()
            Timer1.Enabled = True
        End If

    End Sub

    Private Sub InizializzaGrafica()

        Dim p As Object = Picture1

        myBit = New Bitmap(Picture1.Width, Picture1.Height)
        g = Graphics.FromImage(myBit)
        g.Clear(Color.Black)

        myPenReticolo = New Pen(Color.LightGray, 1)
        myPenGrafica = New Pen(Color.Yellow, 1)

        Reticolo()

        Picture1.Refresh()

    End Sub

    ''' <summary>
    ''' Draws the round-trip time nTime (ms) of slot nIndex as a bar from the bottom of the chart,
    ''' the full height being the chosen scale: 100, 500 or 1000 ms.
    ''' </summary>
    Private Sub DisegnaElemento(ByVal nTime As Integer)
        ' Bars are clipped to the scale. For example, with a height of 100 and scale 500, a value
        ' of 250 draws from y=100 up to y=50, and a value of 700 fills the full height.
        Dim nScala As Integer = 100
        If OptScala(1).Checked Then nScala = 500
        If OptScala(2).Checked Then nScala = 1000
        g.DrawLine(myPenGrafica, nIndex, Picture1.Height, nIndex, Picture1.Height - CInt(Math.Min(nTime, nScala) * Picture1.Height / nScala))
        Picture1.Image = myBit
    End Sub

    Private Sub RidisegnaGrafico()

        Dim nIndiceAttuale As Short

        ' DisegnaElemento uses nIndex as the x position, so the count is saved, swept from 0, then
        ' restored.
        nIndiceAttuale = nIndex

        nIndex = 0
        While nIndex <= nIndiceAttuale
            DisegnaElemento(nDatiTim(nIndex))
            nIndex = nIndex + 1
        End While

        nIndex = nIndiceAttuale

    End Sub

    Private Sub butCancella_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles butCancella.Click


        InizializzaGrafica()

        nIndex = 0

        txtMassimo.Text = 0
        txtMinimo.Text = &H8000
        txtUltimo.Text = 0


    End Sub

    Private Sub butChiudi_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles butChiudi.Click

        frmTrace1.chkTiming.CheckState = CheckState.Unchecked
        Me.Hide()

    End Sub

    Private Sub butStop_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles butStop.Click

        If bStop = False Then
            bStop = True
            butStop.Text = "Restart"
        Else
            bStop = False
            butStop.Text = "Stop"

        End If

    End Sub


    Private Sub frmTiming1_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed


        ' Closing other forms can lead back to this handler, so the flag makes it run only once.
        If bUnloading = True Then
            Exit Sub
        End If

        bUnloading = True

        Dim f As Form

        Dim nIndex As Short

        ' Forms are closed from last to first because each close removes one from OpenForms; the
        ' form at index 0 is left open.
        For nIndex = Application.OpenForms.Count - 1 To 1 Step -1
            f = Application.OpenForms.Item(nIndex)
            f.Close()
        Next nIndex


    End Sub

    Public Sub AgganciaForm()

        If Me.WindowState = System.Windows.Forms.FormWindowState.Normal Then
            ' Puts this form directly under frmTrace1, with its top at frmTrace1.Top + Height,
            ' converted through twips.
            Me.Top = TwipsToPixelsY(PixelsToTwipsY(frmTrace1.Top) + PixelsToTwipsY(frmTrace1.Height))
            Me.Left = frmTrace1.Left
        End If

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Only in debug mode: each tick adds the current slot index as a value until the slots are
        ' full.
        If (bDebug) Then
            If (Not (bStop)) Then
                If (nIndex < nMAX_TIM) Then
                    Me.AggiungiValore(nIndex)
                    nIndex = nIndex + 1
                End If
            End If
        End If
    End Sub
End Class

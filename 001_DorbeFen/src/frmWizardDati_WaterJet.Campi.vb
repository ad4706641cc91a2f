Option Strict Off
Option Explicit On
Imports MSDATASRC
Partial Friend Class frmWizardDati_WaterJet
    Inherits System.Windows.Forms.Form

    '‘--- Quando si abbandona una casella di testo il programma assegna alla variabile il nome della casella in evidenza
    Private Sub txtSostaAltaPressione_LostFocus(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtSostaAltaPressione.LostFocus
        ' This reads the form's ActiveControl at the moment of LostFocus, not eventSender. The
        ' stored control is whatever the form reports as active then, which need not be the box
        ' that just lost focus. Code that needs the leaving box must use eventSender instead.
        ActControl = Me.ActiveControl
    End Sub

    '‘--- Quando si abbandona una casella di testo il programma assegna alla variabile il nome della casella in evidenza
    Private Sub txtSostaBassaPressione_LostFocus(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtSostaBassaPressione.LostFocus
        ' Every handler in this form is identical. A new input box only updates ActControl if it
        ' gets its own LostFocus handler like these or is added to one of these Handles clauses.
        ActControl = Me.ActiveControl
    End Sub

    '‘--- Quando si abbandona una casella di testo il programma assegna alla variabile il nome della casella in evidenza
    Private Sub txtSpazioAccQ1_LostFocus(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtSpazioAccQ1.LostFocus
        ActControl = Me.ActiveControl
    End Sub

    '‘--- Quando si abbandona una casella di testo il programma assegna alla variabile il nome della casella in evidenza
    Private Sub txtSpazioAccQ2_LostFocus(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtSpazioAccQ2.LostFocus
        ActControl = Me.ActiveControl
    End Sub

    '‘--- Quando si abbandona una casella di testo il programma assegna alla variabile il nome della casella in evidenza
    Private Sub txtSpazioAccQ3_LostFocus(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtSpazioAccQ3.LostFocus
        ActControl = Me.ActiveControl
    End Sub

    '‘--- Quando si abbandona una casella di testo il programma assegna alla variabile il nome della casella in evidenza
    Private Sub txtSpazioAccQ4_LostFocus(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtSpazioAccQ4.LostFocus
        ActControl = Me.ActiveControl
    End Sub

    '‘--- Quando si abbandona una casella di testo il programma assegna alla variabile il nome della casella in evidenza
    Private Sub txtSpazioAccQ5_LostFocus(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtSpazioAccQ5.LostFocus
        ActControl = Me.ActiveControl
    End Sub

    '‘--- Quando si abbandona una casella di testo il programma assegna alla variabile il nome della casella in evidenza
    Private Sub txtValoreRaggio_LostFocus(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtValoreRaggio.LostFocus
        ActControl = Me.ActiveControl
    End Sub

    '‘--- Quando si abbandona una casella di testo il programma assegna alla variabile il nome della casella in evidenza
    Private Sub txtValoreVelocita_LostFocus(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtValoreVelocita.LostFocus
        ActControl = Me.ActiveControl
    End Sub

    '‘--- Quando si abbandona una casella di testo il programma assegna alla variabile il nome della casella in evidenza
    Private Sub txtVelocitaInUscita_LostFocus(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtVelocitaInUscita.LostFocus
        ActControl = Me.ActiveControl
    End Sub

    '‘--- Quando si abbandona una casella di testo il programma assegna alla variabile il nome della casella in evidenza
    Private Sub txtVelocitaQ1_LostFocus(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtVelocitaQ1.LostFocus
        ActControl = Me.ActiveControl
    End Sub

    '‘--- Quando si abbandona una casella di testo il programma assegna alla variabile il nome della casella in evidenza
    Private Sub txtVelocitaQ2_LostFocus(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtVelocitaQ2.LostFocus
        ActControl = Me.ActiveControl
    End Sub

    '‘--- Quando si abbandona una casella di testo il programma assegna alla variabile il nome della casella in evidenza
    Private Sub txtVelocitaQ3_LostFocus(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtVelocitaQ3.LostFocus
        ActControl = Me.ActiveControl
    End Sub

    '‘--- Quando si abbandona una casella di testo il programma assegna alla variabile il nome della casella in evidenza
    Private Sub txtVelocitaQ4_LostFocus(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtVelocitaQ4.LostFocus
        ActControl = Me.ActiveControl
    End Sub

    '‘--- Quando si abbandona una casella di testo il programma assegna alla variabile il nome della casella in evidenza
    Private Sub txtVelocitaQ5_LostFocus(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtVelocitaQ5.LostFocus
        ActControl = Me.ActiveControl
    End Sub

    '‘--- Quando si abbandona una casella di testo il programma assegna alla variabile il nome della casella in evidenza
    Private Sub txtVelocitaRaggioQ1_LostFocus(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtVelocitaRaggioQ1.LostFocus
        ActControl = Me.ActiveControl
    End Sub

    '‘--- Quando si abbandona una casella di testo il programma assegna alla variabile il nome della casella in evidenza
    Private Sub txtVelocitaRaggioQ2_LostFocus(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtVelocitaRaggioQ2.LostFocus
        ActControl = Me.ActiveControl
    End Sub

    '‘--- Quando si abbandona una casella di testo il programma assegna alla variabile il nome della casella in evidenza
    Private Sub txtVelocitaRaggioQ3_LostFocus(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtVelocitaRaggioQ3.LostFocus
        ActControl = Me.ActiveControl
    End Sub

    '‘--- Quando si abbandona una casella di testo il programma assegna alla variabile il nome della casella in evidenza
    Private Sub txtVelocitaRaggioQ4_LostFocus(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtVelocitaRaggioQ4.LostFocus
        ActControl = Me.ActiveControl
    End Sub

    '‘--- Quando si abbandona una casella di testo il programma assegna alla variabile il nome della casella in evidenza
    Private Sub txtVelocitaRaggioQ5_LostFocus(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtVelocitaRaggioQ5.LostFocus
        ' Focus can leave this box for a control outside the list, such as a button or another
        ' form. No handler runs for that control, so ActControl keeps the value read here until
        ' another listed box loses focus.
        ActControl = Me.ActiveControl
    End Sub

End Class

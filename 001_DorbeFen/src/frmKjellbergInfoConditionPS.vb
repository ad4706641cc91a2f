''' <summary>
''' A small always-on-top window that explains, in fixed English text, what each Kjellberg power
''' source condition means, one condition per text box. On load it reads the close button's caption
''' from the language file. Each time it is activated it re-asserts its topmost state and rewrites
''' all ten text boxes. The button closes the form.
''' </summary>
Public Class frmKjellbergInfoConditionPS


    Private Sub butChiudi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butChiudi.Click
        Me.Close()
    End Sub

    Private Sub frmKjellbergInfoConditionPS_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' This runs on every activation, so the form goes back above other windows whenever it
        ' regains focus, and not just when it first opens.
        If Me.Handle.ToInt32 <> 0 Then SetTopmostWindow(Me.Handle.ToInt32)

        'Accensione informazioni in tempo reale lavorazione
        ShowInfoConditionPS_Kjellberg()

    End Sub

    Private Sub frmKjellbergInfoConditionPS_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'Lettura dal file della lingua LINGUA_ITALIANO tutte le costanti per questa forma
        LeggiFileInfoConditionPS_Kjellberg()

    End Sub

    '*** Visualizza informazioni in tempo reale sulla lavorazione
    Sub ShowInfoConditionPS_Kjellberg()
        ' These texts are literals rather than language-file entries, and they are rewritten on
        ' each activation, so any edit typed into a box is lost when the form is reactivated.
        txtBox0.Text = "The Power Source is waiting to the start signal for a new cutting process. There are no errors, which prevent a process start"
        txtBox1.Text = "The power source was switched ON. The microcontroller is in its process of initialization and it is checking the equipment components of Power Source."
        txtBox2.Text = "Condition of pre gas flowing from that moment on signal Torch-ON until that moment on High-voltage-ignition-ON. The ignition gas is flowing at the moment."
        txtBox3.Text = "The cutting process was finished and the torch is cooled by the post gas flow."
        txtBox4.Text = "The button Gas-test has been pressed or the Gas Control has been activated a gas test."
        txtBox5.Text = "Automatic gas alternation between different cut-programs"
        txtBox6.Text = "Power source is blocked by an external device (eg automatic torch changer)"
        txtBox7.Text = "It is burning the cutting arc."
        txtBox8.Text = "The Power Source is in the mode Test. The jumper Test on the PCB Microcontroller was inserted to test the Power Source by the service staff."
        txtBox9.Text = "The Power Source has indicated an error. The cutting has been finished. It isn’t possible to restart the process before the error will be eliminated."
    End Sub

    Sub LeggiFileInfoConditionPS_Kjellberg()
        Dim StrLetto As String
        Dim LunStr As Integer
        Dim NomeSezione As String
        Dim NomeChiave As String
        Dim StrDefault As String

        StrDefault = "...."

        NomeSezione = "Kjellberg"
        StrDefault = "F10"
        NomeChiave = "butChiudi"
        StrLetto = Space(256)
        ' The key butChiudi in section Kjellberg supplies the caption, and F10 is used when that
        ' key is absent from the file.
        LunStr = GetPrivateProfileStringW(NomeSezione, NomeChiave, StrDefault, StrLetto, 256, szMsgFilePathDorbeFen)
        ' Trim strips the space padding, and Left drops the one character that ends the value. For
        ' example, with F10 the trimmed buffer is four characters long, so the caption becomes
        ' F10.
        butChiudi.Text = Strings.Left(Trim(StrLetto), Len(Trim(StrLetto)) - 1)

    End Sub
       
End Class

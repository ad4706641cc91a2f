Partial Class frmWaterJet
    Inherits System.Windows.Forms.Form

    Public WithEvents txtVelocitaSuRaggio As TextBox
    Public WithEvents txtAccelerazioneAssi As TextBox
    Public WithEvents txtVelocitaTaglio As TextBox
    Public WithEvents txtVelocitaInUscita As TextBox
    Public WithEvents butParameter As Button
    Public WithEvents txtTipoInizioTaglio As TextBox
    Public WithEvents txtAnticipoRallentamento As TextBox
    Public WithEvents txtQualitaTaglio As TextBox
    Public WithEvents txtPressioneDiTaglio As TextBox
    Public WithEvents txtAnticipoOff As TextBox
    Public WithEvents txtAbrasivo As TextBox
    Public WithEvents txtQuantitaAbrasivoBassa As TextBox
    Public WithEvents txtQuantitaAbrasivoAlta As TextBox
    Public WithEvents txtKerf As TextBox
    Public WithEvents labTipoInizioTaglio As Label
    Public WithEvents labVelocitaInUscita As Label
    Public WithEvents labAnticipoRallentamento As Label
    Public WithEvents labVelocitaSuRaggio As Label
    Public WithEvents Label21 As Label
    Public WithEvents labKerf As Label
    Public WithEvents Label17 As Label
    Public WithEvents labQuantitaAbrasivoAlta As Label
    Public WithEvents Label15 As Label
    Public WithEvents labQuantitaAbrasivoBassa As Label
    Public WithEvents labAbrasivo As Label
    Public WithEvents Label11 As Label
    Public WithEvents labAnticipoOff As Label
    Public WithEvents Label9 As Label
    Public WithEvents labPressioneDiTaglio As Label
    Public WithEvents labQualitaTaglio As Label
    Public WithEvents Label3 As Label
    Public WithEvents labAccelerazioneAssi As Label
    Public WithEvents Label1 As Label
    Public WithEvents labVelocitaTaglio As Label
    Public WithEvents frmDatiGenerali As GroupBox
    Public WithEvents stbWaterJet_Panel1 As ToolStripStatusLabel
    Public WithEvents stbWaterJet_Panel2 As ToolStripStatusLabel
    Public WithEvents stbWaterJet_Panel3 As ToolStripStatusLabel
    Public WithEvents stbWaterJet As StatusStrip
    Public WithEvents butSalva As Button
End Class

Partial Friend Class frmWizardDati_WaterJet
    Inherits System.Windows.Forms.Form
#Region "Codice generato da Progettazione Windows Form "
    Public WithEvents butSpessorePREV As System.Windows.Forms.Button
#End Region
End Class

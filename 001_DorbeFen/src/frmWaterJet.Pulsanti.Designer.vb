Partial Class frmWaterJet
    Inherits System.Windows.Forms.Form

    Public WithEvents butManageDB As System.Windows.Forms.Button
    Public WithEvents butF4 As System.Windows.Forms.Button
    Public WithEvents butFactory As System.Windows.Forms.Button
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents labTitolo As System.Windows.Forms.Label
End Class

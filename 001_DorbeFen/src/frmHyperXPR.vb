' Partial form class that declares the controls of a tabbed window as public WithEvents fields: a
' tab control, numbered sets of caption labels, value labels, combo boxes and text boxes, a serial
' communications control and five buttons. A numeric suffix such as _3 or _4 groups the controls
' of one set. The _3 set declares only labels, while the _4 set adds a text box for each quantity
' it labels and five combo boxes. Because every field is WithEvents, any method that names one in
' a Handles clause is wired to that control's events, and assigning a new instance to the field
' moves that wiring to the new control. Because the fields are Public, any code holding the form
' can read or change these controls directly.
Partial Class frmHyperXPR
#Region "Windows Form Designer generated code "
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Labels here come in pairs per quantity: a _lab field named after the quantity and a _Label
    ''' field with a number. The _3 set declares no text box beside them.
    ''' </summary>
    Public WithEvents _labCorrenteArco_3 As System.Windows.Forms.Label
    Public WithEvents _Label17_3 As System.Windows.Forms.Label
    Public WithEvents _labTensioneArco_3 As System.Windows.Forms.Label
    Public WithEvents _Label15_3 As System.Windows.Forms.Label
    Public WithEvents _labAltezzaSfondamento_3 As System.Windows.Forms.Label
    Public WithEvents _Label13_3 As System.Windows.Forms.Label
    Public WithEvents _labAltezzaTrasferimento_3 As System.Windows.Forms.Label
    Public WithEvents _Label11_3 As System.Windows.Forms.Label
    Public WithEvents _labAltezzaTaglio_3 As System.Windows.Forms.Label
    Public WithEvents _Label9_3 As System.Windows.Forms.Label
    Public WithEvents _labRitardoMovimento_3 As System.Windows.Forms.Label
    Public WithEvents _Label7_3 As System.Windows.Forms.Label
    Public WithEvents _labRitardoInserzione_3 As System.Windows.Forms.Label
    Public WithEvents _Label5_3 As System.Windows.Forms.Label
    Public WithEvents _labTempoSfondamento_3 As System.Windows.Forms.Label
    Public WithEvents _Label3_3 As System.Windows.Forms.Label
    Public WithEvents _labKerf_3 As System.Windows.Forms.Label
    Public WithEvents _Label1_3 As System.Windows.Forms.Label
    Public WithEvents _labVelocita_3 As System.Windows.Forms.Label
    ''' <summary>
    ''' The GroupBox fields share their set's suffix, which is how each can be matched to the labels
    ''' of the same set.
    ''' </summary>
    Public WithEvents _frmDatiGenerali_3 As System.Windows.Forms.GroupBox
    Public WithEvents _tabStripHyper_TabPage2 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' These five combo boxes exist only in the _4 set, and each has a _lab label of the same name
    ''' declared below.
    ''' </summary>
    Public WithEvents _cbTipoTorcia_4 As System.Windows.Forms.ComboBox
    Public WithEvents _cbSpessore_4 As System.Windows.Forms.ComboBox
    Public WithEvents _cbTipoGas_4 As System.Windows.Forms.ComboBox
    Public WithEvents _cbCorrente_4 As System.Windows.Forms.ComboBox
    Public WithEvents _cbMateriale_4 As System.Windows.Forms.ComboBox
    Public WithEvents _Label18_4 As System.Windows.Forms.Label
    Public WithEvents _Label12_4 As System.Windows.Forms.Label
    Public WithEvents _labSpessore_4 As System.Windows.Forms.Label
    Public WithEvents _labTipiDiGas_4 As System.Windows.Forms.Label
    Public WithEvents _labCorrenteNominale_4 As System.Windows.Forms.Label
    Public WithEvents _labMateriale_4 As System.Windows.Forms.Label
    Public WithEvents _labTipoTorcia_4 As System.Windows.Forms.Label
    Public WithEvents _frmProcesso_4 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' There is one text box per quantity of the _4 set, and each shares its quantity name with a
    ''' _lab label. For example, _txtKerf_4 pairs with _labKerf_4.
    ''' </summary>
    Public WithEvents _txtCorrenteArco_4 As System.Windows.Forms.TextBox
    Public WithEvents _txtTensioneArco_4 As System.Windows.Forms.TextBox
    Public WithEvents _txtAltezzaSfondamento_4 As System.Windows.Forms.TextBox
    Public WithEvents _txtAltezzaTrasferimento_4 As System.Windows.Forms.TextBox
    Public WithEvents _txtAltezzaTaglio_4 As System.Windows.Forms.TextBox
    Public WithEvents _txtRitardoMovimento_4 As System.Windows.Forms.TextBox
    Public WithEvents _txtRitardoInserzione_4 As System.Windows.Forms.TextBox
    Public WithEvents _txtTempoSfondamento_4 As System.Windows.Forms.TextBox
    Public WithEvents _txtKerf_4 As System.Windows.Forms.TextBox
    Public WithEvents _txtVelocita_4 As System.Windows.Forms.TextBox
    Public WithEvents _Label19_4 As System.Windows.Forms.Label
    Public WithEvents _labCorrenteArco_4 As System.Windows.Forms.Label
    Public WithEvents _Label17_4 As System.Windows.Forms.Label
    Public WithEvents _labTensioneArco_4 As System.Windows.Forms.Label
    Public WithEvents _Label15_4 As System.Windows.Forms.Label
    Public WithEvents _labAltezzaSfondamento_4 As System.Windows.Forms.Label
    Public WithEvents _Label13_4 As System.Windows.Forms.Label
    Public WithEvents _labAltezzaTrasferimento_4 As System.Windows.Forms.Label
    Public WithEvents _Label11_4 As System.Windows.Forms.Label
    Public WithEvents _labAltezzaTaglio_4 As System.Windows.Forms.Label
    Public WithEvents _Label9_4 As System.Windows.Forms.Label
    Public WithEvents _labRitardoMovimento_4 As System.Windows.Forms.Label
    Public WithEvents _Label7_4 As System.Windows.Forms.Label
    Public WithEvents _labRitardoInserzione_4 As System.Windows.Forms.Label
    Public WithEvents _Label5_4 As System.Windows.Forms.Label
    Public WithEvents _labTempoSfondamento_4 As System.Windows.Forms.Label
    Public WithEvents _Label3_4 As System.Windows.Forms.Label
    Public WithEvents _labKerf_4 As System.Windows.Forms.Label
    Public WithEvents _Label1_4 As System.Windows.Forms.Label
    Public WithEvents _labVelocita_4 As System.Windows.Forms.Label
    Public WithEvents _frmDatiGenerali_4 As System.Windows.Forms.GroupBox
    Public WithEvents _tabStripHyper_TabPage3 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' This is the only TabControl declared. The TabPage fields above carry its name as their
    ''' prefix.
    ''' </summary>
    Public WithEvents tabStripHyper As System.Windows.Forms.TabControl
    ''' <summary>
    ''' AxMSComm is the interop wrapper of the MSComm ActiveX serial port control. As a WithEvents
    ''' field it can deliver its OnComm event to a Handles clause, and the form needs that ActiveX
    ''' control registered on the machine where it runs.
    ''' </summary>
    Public WithEvents MSComm As AxMSCommLib.AxMSComm
    ''' <summary>
    ''' These buttons carry no numeric suffix, so they belong to no numbered set.
    ''' </summary>
    Public WithEvents butFactory As System.Windows.Forms.Button
    Public WithEvents butConsumabili As System.Windows.Forms.Button
    Public WithEvents butF3 As System.Windows.Forms.Button
    Public WithEvents butSalva As System.Windows.Forms.Button
    Public WithEvents butPlasma As System.Windows.Forms.Button
#End Region
End Class

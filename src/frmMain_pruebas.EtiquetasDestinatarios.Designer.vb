Partial Class frmMain_pruebas
    Inherits System.Windows.Forms.Form

    Public WithEvents MEBDescripccionDestinatario11 As System.Windows.Forms.MaskedTextBox
    Public WithEvents MEBNumeroDestinatario12 As System.Windows.Forms.MaskedTextBox
    Public WithEvents MEBNombreDestinatario12 As System.Windows.Forms.MaskedTextBox
    Public WithEvents MEBDescripccionDestinatario12 As System.Windows.Forms.MaskedTextBox
    Public WithEvents _Label_70 As System.Windows.Forms.Label
    Public WithEvents _Label_69 As System.Windows.Forms.Label
    Public WithEvents _Label_31 As System.Windows.Forms.Label
    Public WithEvents _Label_30 As System.Windows.Forms.Label
    Public WithEvents _Label_27 As System.Windows.Forms.Label
    Public WithEvents _Label_35 As System.Windows.Forms.Label
    Public WithEvents _Label_34 As System.Windows.Forms.Label
    Public WithEvents _Label_33 As System.Windows.Forms.Label
    Public WithEvents _Label_32 As System.Windows.Forms.Label
    Public WithEvents _Label_29 As System.Windows.Forms.Label
    Public WithEvents _Label_28 As System.Windows.Forms.Label
    Public WithEvents _Label_26 As System.Windows.Forms.Label
    Public WithEvents _Label_12 As System.Windows.Forms.Label
    Public WithEvents _Label_11 As System.Windows.Forms.Label
    Public WithEvents _Label_2 As System.Windows.Forms.Label
End Class

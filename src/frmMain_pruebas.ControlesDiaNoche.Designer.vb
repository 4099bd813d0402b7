Partial Class frmMain_pruebas
    Inherits System.Windows.Forms.Form

    Public WithEvents _FrameP_4 As System.Windows.Forms.GroupBox
    Public WithEvents CheckDiaNocheCC1 As System.Windows.Forms.CheckBox
    Public WithEvents CheckDiaNocheCC2 As System.Windows.Forms.CheckBox
    Public WithEvents CheckNocheDiaCC1 As System.Windows.Forms.CheckBox
    Public WithEvents CheckNocheDiaCC2 As System.Windows.Forms.CheckBox
End Class

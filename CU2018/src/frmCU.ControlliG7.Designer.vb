Partial Class frmCU
    Inherits System.Windows.Forms.Form

    Friend WithEvents UiGroupBox10 As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents txtDB001566 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label459 As System.Windows.Forms.Label
    Friend WithEvents txtDB001565 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label458 As System.Windows.Forms.Label
    Friend WithEvents txtDB001554 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label495 As System.Windows.Forms.Label
    Friend WithEvents Label496 As System.Windows.Forms.Label
    Friend WithEvents cmbDB001553 As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents txtDB001552 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label497 As System.Windows.Forms.Label
    Friend WithEvents Label498 As System.Windows.Forms.Label
    Friend WithEvents cmbDB001551 As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents txtDB001550 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label494 As System.Windows.Forms.Label
    Friend WithEvents txtDB001549 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label493 As System.Windows.Forms.Label
    Friend WithEvents txtDB001540 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label492 As System.Windows.Forms.Label
    Friend WithEvents Label491 As System.Windows.Forms.Label
    Friend WithEvents cmbDB001537 As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents txtDB001532 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label452 As System.Windows.Forms.Label
    Friend WithEvents txtDB001564 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label453 As System.Windows.Forms.Label
    Friend WithEvents txtDB001563 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label454 As System.Windows.Forms.Label
    Friend WithEvents txtDB001562 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label455 As System.Windows.Forms.Label
    Friend WithEvents txtDB001561 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label456 As System.Windows.Forms.Label
End Class

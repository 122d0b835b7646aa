' Declares, as one part of the form class, the fields that hold a block of Janus numeric and text
' edit boxes, labels, group boxes, a check box and a tab page. None of the fields has an
' initializer, so each stays Nothing until a control instance is assigned to it. Because every
' field is declared WithEvents, methods in any part of frmCU can bind to its events with a Handles
' clause, and assigning a new instance to a field moves those handlers to the new control. Friend
' access lets code anywhere in the same assembly reach these controls directly.
Partial Public Class frmCU
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label573 As System.Windows.Forms.Label
    Friend WithEvents txtDF001865 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txtDF001864 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label574 As System.Windows.Forms.Label
    Friend WithEvents txtDF001863 As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents txtDF001861 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label575 As System.Windows.Forms.Label
    Friend WithEvents Label576 As System.Windows.Forms.Label
    Friend WithEvents txtDF001860 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label577 As System.Windows.Forms.Label
    Friend WithEvents txtDF001B59 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txtDF001A59 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label578 As System.Windows.Forms.Label
    Friend WithEvents Label579 As System.Windows.Forms.Label
    Friend WithEvents Label580 As System.Windows.Forms.Label
    Friend WithEvents txtDF001B58 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txtDF001A58 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label581 As System.Windows.Forms.Label
    Friend WithEvents Label582 As System.Windows.Forms.Label
    Friend WithEvents Label583 As System.Windows.Forms.Label
    Friend WithEvents txtDF001B57 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txtDF001A57 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label584 As System.Windows.Forms.Label
    Friend WithEvents Label585 As System.Windows.Forms.Label
    Friend WithEvents Label586 As System.Windows.Forms.Label
    Friend WithEvents UiTabPageG14 As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents UiGroupBox25 As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents txtDF001882 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label596 As System.Windows.Forms.Label
    Friend WithEvents txtDF001878 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label595 As System.Windows.Forms.Label
    Friend WithEvents Label594 As System.Windows.Forms.Label
    Friend WithEvents Label592 As System.Windows.Forms.Label
    Friend WithEvents txtDF001880 As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label593 As System.Windows.Forms.Label
    Friend WithEvents txtDF001879 As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents txtDF001876 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label590 As System.Windows.Forms.Label
    Friend WithEvents Label591 As System.Windows.Forms.Label
    Friend WithEvents txtDF001877 As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label587 As System.Windows.Forms.Label
    Friend WithEvents txtDF001B75 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txtDF001A75 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label588 As System.Windows.Forms.Label
    Friend WithEvents Label589 As System.Windows.Forms.Label
    Friend WithEvents Label562 As System.Windows.Forms.Label
    Friend WithEvents UiGroupBox50 As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents UiGroupBox28 As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents UiGroupBox27 As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents txtDF001884 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label600 As System.Windows.Forms.Label
    Friend WithEvents Label597 As System.Windows.Forms.Label
    Friend WithEvents txtDF001B83 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txtDF001A83 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label598 As System.Windows.Forms.Label
    Friend WithEvents Label599 As System.Windows.Forms.Label
    Friend WithEvents chkDF001889 As Janus.Windows.EditControls.UICheckBox
    Friend WithEvents txtDF001888 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label604 As System.Windows.Forms.Label
    Friend WithEvents Label603 As System.Windows.Forms.Label
    Friend WithEvents txtDF001887 As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents txtDF001886 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label602 As System.Windows.Forms.Label
    Friend WithEvents Label601 As System.Windows.Forms.Label
    Friend WithEvents txtDF001885 As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents txtDF001890 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label605 As System.Windows.Forms.Label
    Friend WithEvents txtDF001893 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label608 As System.Windows.Forms.Label
    Friend WithEvents txtDF001892 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label607 As System.Windows.Forms.Label
    Friend WithEvents Label606 As System.Windows.Forms.Label
    Friend WithEvents txtDF001891 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents UiGroupBox51 As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents txtDF001911 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label629 As System.Windows.Forms.Label
    Friend WithEvents txtDF001910 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label626 As System.Windows.Forms.Label
    Friend WithEvents txtDF001909 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label627 As System.Windows.Forms.Label
End Class

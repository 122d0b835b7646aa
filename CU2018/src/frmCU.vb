Imports System.Windows.Forms
Imports RegistrazioneCU2018
Imports Chilkat
Imports Janus.Windows.EditControls
Imports ControlliTelematici

Partial Public Class frmCU
    Inherits System.Windows.Forms.Form

#Region " Windows Form generated Code "

    'Required by Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
        Me.Label241 = New System.Windows.Forms.Label
        Me.txtDC001019 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label242 = New System.Windows.Forms.Label
        Me.txtDC001018 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label243 = New System.Windows.Forms.Label
        Me.chkDC001038_12 = New Janus.Windows.EditControls.UICheckBox
        Me.chkDC001036_12 = New Janus.Windows.EditControls.UICheckBox
        Me.chkDC001038_11 = New Janus.Windows.EditControls.UICheckBox
        Me.chkDC001036_11 = New Janus.Windows.EditControls.UICheckBox
        Me.chkDC001038_10 = New Janus.Windows.EditControls.UICheckBox
        Me.chkDC001036_10 = New Janus.Windows.EditControls.UICheckBox
        Me.chkDC001038_9 = New Janus.Windows.EditControls.UICheckBox
        Me.chkDC001036_9 = New Janus.Windows.EditControls.UICheckBox
        Me.chkDC001038_8 = New Janus.Windows.EditControls.UICheckBox
        Me.chkDC001036_8 = New Janus.Windows.EditControls.UICheckBox
        Me.chkDC001038_7 = New Janus.Windows.EditControls.UICheckBox
        Me.chkDC001036_7 = New Janus.Windows.EditControls.UICheckBox
        Me.chkDC001038_6 = New Janus.Windows.EditControls.UICheckBox
        Me.chkDC001036_6 = New Janus.Windows.EditControls.UICheckBox
        Me.chkDC001038_5 = New Janus.Windows.EditControls.UICheckBox
        Me.chkDC001036_5 = New Janus.Windows.EditControls.UICheckBox
        Me.chkDC001038_4 = New Janus.Windows.EditControls.UICheckBox
        Me.chkDC001036_4 = New Janus.Windows.EditControls.UICheckBox
        Me.chkDC001038_3 = New Janus.Windows.EditControls.UICheckBox
        Me.chkDC001036_3 = New Janus.Windows.EditControls.UICheckBox
        Me.chkDC001038_2 = New Janus.Windows.EditControls.UICheckBox
        Me.chkDC001036_2 = New Janus.Windows.EditControls.UICheckBox
        Me.chkDC001038_1 = New Janus.Windows.EditControls.UICheckBox
        Me.chkDC001036_1 = New Janus.Windows.EditControls.UICheckBox
        Me.Label244 = New System.Windows.Forms.Label
        Me.Label672 = New System.Windows.Forms.Label
        Me.Label245 = New System.Windows.Forms.Label
        Me.chkDC001035 = New Janus.Windows.EditControls.UICheckBox
        Me.Label246 = New System.Windows.Forms.Label
        Me.UiGroupBox36 = New Janus.Windows.EditControls.UIGroupBox
        Me.Label662 = New System.Windows.Forms.Label
        Me.txtDC001050 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.Label661 = New System.Windows.Forms.Label
        Me.cmbDC001049 = New Janus.Windows.EditControls.UIComboBox
        Me.txtDC001046 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label239 = New System.Windows.Forms.Label
        Me.txtDC001045 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label230 = New System.Windows.Forms.Label
        Me.txtDC001044 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label234 = New System.Windows.Forms.Label
        Me.txtDC001043 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label238 = New System.Windows.Forms.Label
        Me.chkDC001048_12 = New Janus.Windows.EditControls.UICheckBox
        Me.chkDC001048_11 = New Janus.Windows.EditControls.UICheckBox
        Me.chkDC001048_10 = New Janus.Windows.EditControls.UICheckBox
        Me.chkDC001048_9 = New Janus.Windows.EditControls.UICheckBox
        Me.chkDC001048_8 = New Janus.Windows.EditControls.UICheckBox
        Me.chkDC001048_7 = New Janus.Windows.EditControls.UICheckBox
        Me.chkDC001048_6 = New Janus.Windows.EditControls.UICheckBox
        Me.chkDC001048_5 = New Janus.Windows.EditControls.UICheckBox
        Me.chkDC001048_4 = New Janus.Windows.EditControls.UICheckBox
        Me.chkDC001048_3 = New Janus.Windows.EditControls.UICheckBox
        Me.chkDC001048_2 = New Janus.Windows.EditControls.UICheckBox
        Me.chkDC001048_1 = New Janus.Windows.EditControls.UICheckBox
        Me.Label227 = New System.Windows.Forms.Label
        Me.Label228 = New System.Windows.Forms.Label
        Me.chkDC001047 = New Janus.Windows.EditControls.UICheckBox
        Me.Label229 = New System.Windows.Forms.Label
        Me.UiGroupBox35 = New Janus.Windows.EditControls.UIGroupBox
        Me.chkDC001008_12 = New Janus.Windows.EditControls.UICheckBox
        Me.chkDC001008_11 = New Janus.Windows.EditControls.UICheckBox
        Me.chkDC001008_10 = New Janus.Windows.EditControls.UICheckBox
        Me.chkDC001008_9 = New Janus.Windows.EditControls.UICheckBox
        Me.chkDC001008_8 = New Janus.Windows.EditControls.UICheckBox
        Me.chkDC001008_7 = New Janus.Windows.EditControls.UICheckBox
        Me.chkDC001008_6 = New Janus.Windows.EditControls.UICheckBox
        Me.chkDC001008_5 = New Janus.Windows.EditControls.UICheckBox
        Me.chkDC001008_4 = New Janus.Windows.EditControls.UICheckBox
        Me.chkDC001008_3 = New Janus.Windows.EditControls.UICheckBox
        Me.chkDC001008_2 = New Janus.Windows.EditControls.UICheckBox
        Me.chkDC001008_1 = New Janus.Windows.EditControls.UICheckBox
        Me.Label226 = New System.Windows.Forms.Label
        Me.Label225 = New System.Windows.Forms.Label
        Me.chkDC001007 = New Janus.Windows.EditControls.UICheckBox
        Me.Label224 = New System.Windows.Forms.Label
        Me.UiGroupBox26 = New Janus.Windows.EditControls.UIGroupBox
        Me.txtDC001006 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label223 = New System.Windows.Forms.Label
        Me.txtDC001005 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label222 = New System.Windows.Forms.Label
        Me.txtDC001004 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label221 = New System.Windows.Forms.Label
        Me.chkDC001003 = New Janus.Windows.EditControls.UICheckBox
        Me.chkDC001002 = New Janus.Windows.EditControls.UICheckBox
        Me.txtDC001001 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label220 = New System.Windows.Forms.Label
        Me.UiTabPageG11 = New Janus.Windows.UI.Tab.UITabPage
        Me.UiGroupBox17 = New Janus.Windows.EditControls.UIGroupBox
        Me.Label519 = New System.Windows.Forms.Label
        Me.cmbDC001054 = New Janus.Windows.EditControls.UIComboBox
        Me.Label518 = New System.Windows.Forms.Label
        Me.txtDC001053 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.txtDC001060 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label504 = New System.Windows.Forms.Label
        Me.Label508 = New System.Windows.Forms.Label
        Me.txtDC001052 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.Label509 = New System.Windows.Forms.Label
        Me.txtDC001051 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.txtDC001058 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label510 = New System.Windows.Forms.Label
        Me.txtDC001057 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label511 = New System.Windows.Forms.Label
        Me.txtDC001056 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label512 = New System.Windows.Forms.Label
        Me.txtDC001055 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label513 = New System.Windows.Forms.Label
        Me.chkDC001059 = New Janus.Windows.EditControls.UICheckBox
        Me.UiGroupBox39 = New Janus.Windows.EditControls.UIGroupBox
        Me.txtDC001072 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.chkDC001076 = New Janus.Windows.EditControls.UICheckBox
        Me.Label263 = New System.Windows.Forms.Label
        Me.txtDC001075 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.txtDC001073 = New Janus.Windows.GridEX.EditControls.MaskedEditBox
        Me.Label262 = New System.Windows.Forms.Label
        Me.txtDC001074 = New Janus.Windows.GridEX.EditControls.MaskedEditBox
        Me.Label261 = New System.Windows.Forms.Label
        Me.Label260 = New System.Windows.Forms.Label
        Me.cmbDC001071 = New Janus.Windows.EditControls.UIComboBox
        Me.Label259 = New System.Windows.Forms.Label
        Me.UiTabPageG12 = New Janus.Windows.UI.Tab.UITabPage
        Me.UiGroupBox18 = New Janus.Windows.EditControls.UIGroupBox
        Me.Label534 = New System.Windows.Forms.Label
        Me.txtDF001834 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.Label533 = New System.Windows.Forms.Label
        Me.txtDF001832 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label529 = New System.Windows.Forms.Label
        Me.Label530 = New System.Windows.Forms.Label
        Me.txtDF001833 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.Label531 = New System.Windows.Forms.Label
        Me.txtDF001831 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.txtDF001830 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label532 = New System.Windows.Forms.Label
        Me.txtDF001828 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label528 = New System.Windows.Forms.Label
        Me.Label527 = New System.Windows.Forms.Label
        Me.txtDF001829 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.Label526 = New System.Windows.Forms.Label
        Me.txtDF001827 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtDF001826 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label525 = New System.Windows.Forms.Label
        Me.txtDF001825 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.txtDF001824 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label524 = New System.Windows.Forms.Label
        Me.Label523 = New System.Windows.Forms.Label
        Me.txtDF001823 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label520 = New System.Windows.Forms.Label
        Me.txtDF001B22 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtDF001A22 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label521 = New System.Windows.Forms.Label
        Me.Label522 = New System.Windows.Forms.Label
        Me.Label514 = New System.Windows.Forms.Label
        Me.txtDF001B21 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtDF001A21 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label515 = New System.Windows.Forms.Label
        Me.Label516 = New System.Windows.Forms.Label
        Me.Label505 = New System.Windows.Forms.Label
        Me.txtDF001B20 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtDF001A20 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label506 = New System.Windows.Forms.Label
        Me.Label507 = New System.Windows.Forms.Label
        Me.Label503 = New System.Windows.Forms.Label
        Me.UiGroupBox11 = New Janus.Windows.EditControls.UIGroupBox
        Me.Label502 = New System.Windows.Forms.Label
        Me.txtDF001819 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.chkDF001818 = New Janus.Windows.EditControls.UICheckBox
        Me.txtDF001817 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label501 = New System.Windows.Forms.Label
        Me.txtDF001816 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label500 = New System.Windows.Forms.Label
        Me.Label264 = New System.Windows.Forms.Label
        Me.Label499 = New System.Windows.Forms.Label
        Me.txtDF001815 = New Janus.Windows.GridEX.EditControls.MaskedEditBox
        Me.txtDF001814 = New Janus.Windows.GridEX.EditControls.MaskedEditBox
        Me.UiGroupBox14 = New Janus.Windows.EditControls.UIGroupBox
        Me.txtDF001808 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtDF001813 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label478 = New System.Windows.Forms.Label
        Me.txtDF001812 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label479 = New System.Windows.Forms.Label
        Me.txtDF001811 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label480 = New System.Windows.Forms.Label
        Me.txtDF001810 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label481 = New System.Windows.Forms.Label
        Me.txtDF001809 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label482 = New System.Windows.Forms.Label
        Me.Label483 = New System.Windows.Forms.Label
        Me.txtDF001807 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label484 = New System.Windows.Forms.Label
        Me.txtDF001806 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label485 = New System.Windows.Forms.Label
        Me.txtDF001805 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label486 = New System.Windows.Forms.Label
        Me.txtDF001804 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label487 = New System.Windows.Forms.Label
        Me.txtDF001803 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label488 = New System.Windows.Forms.Label
        Me.txtDF001802 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label489 = New System.Windows.Forms.Label
        Me.txtDF001801 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label490 = New System.Windows.Forms.Label
        Me.UiTabPageG13 = New Janus.Windows.UI.Tab.UITabPage
        Me.UiGroupBox21 = New Janus.Windows.EditControls.UIGroupBox
        Me.txtDF001862 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label561 = New System.Windows.Forms.Label
        Me.txtDF001873 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.chkDF001855 = New Janus.Windows.EditControls.UICheckBox
        Me.chkDF001854 = New Janus.Windows.EditControls.UICheckBox
        Me.txtDF001868 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label563 = New System.Windows.Forms.Label
        Me.Label564 = New System.Windows.Forms.Label
        Me.Label565 = New System.Windows.Forms.Label
        Me.txtDF001856 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.Label566 = New System.Windows.Forms.Label
        Me.txtDF001871 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label567 = New System.Windows.Forms.Label
        Me.Label568 = New System.Windows.Forms.Label
        Me.txtDF001872 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.Label569 = New System.Windows.Forms.Label
        Me.txtDF001870 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.txtDF001869 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label570 = New System.Windows.Forms.Label
        Me.txtDF001866 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label571 = New System.Windows.Forms.Label
        Me.Label572 = New System.Windows.Forms.Label
        Me.txtDF001867 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.Label573 = New System.Windows.Forms.Label
        Me.txtDF001865 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtDF001864 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label574 = New System.Windows.Forms.Label
        Me.txtDF001863 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.txtDF001861 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label575 = New System.Windows.Forms.Label
        Me.Label576 = New System.Windows.Forms.Label
        Me.txtDF001860 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label577 = New System.Windows.Forms.Label
        Me.txtDF001B59 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtDF001A59 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label578 = New System.Windows.Forms.Label
        Me.Label579 = New System.Windows.Forms.Label
        Me.Label580 = New System.Windows.Forms.Label
        Me.txtDF001B58 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtDF001A58 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label581 = New System.Windows.Forms.Label
        Me.Label582 = New System.Windows.Forms.Label
        Me.Label583 = New System.Windows.Forms.Label
        Me.txtDF001B57 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtDF001A57 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label584 = New System.Windows.Forms.Label
        Me.Label585 = New System.Windows.Forms.Label
        Me.Label586 = New System.Windows.Forms.Label
        Me.UiGroupBox19 = New Janus.Windows.EditControls.UIGroupBox
        Me.txtDF001848 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label560 = New System.Windows.Forms.Label
        Me.Label559 = New System.Windows.Forms.Label
        Me.txtDF001847 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtDF001846 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label558 = New System.Windows.Forms.Label
        Me.txtDF001840 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label557 = New System.Windows.Forms.Label
        Me.Label535 = New System.Windows.Forms.Label
        Me.txtDF001853 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.Label536 = New System.Windows.Forms.Label
        Me.txtDF001851 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label537 = New System.Windows.Forms.Label
        Me.Label538 = New System.Windows.Forms.Label
        Me.txtDF001852 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.Label539 = New System.Windows.Forms.Label
        Me.txtDF001850 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.txtDF001849 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label540 = New System.Windows.Forms.Label
        Me.txtDF001844 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label541 = New System.Windows.Forms.Label
        Me.Label542 = New System.Windows.Forms.Label
        Me.txtDF001845 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.Label543 = New System.Windows.Forms.Label
        Me.txtDF001843 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtDF001842 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label544 = New System.Windows.Forms.Label
        Me.txtDF001841 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.txtDF001839 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label545 = New System.Windows.Forms.Label
        Me.Label546 = New System.Windows.Forms.Label
        Me.txtDF001838 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label547 = New System.Windows.Forms.Label
        Me.txtDF001B37 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtDF001A37 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label548 = New System.Windows.Forms.Label
        Me.Label549 = New System.Windows.Forms.Label
        Me.Label550 = New System.Windows.Forms.Label
        Me.txtDF001B36 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtDF001A36 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label551 = New System.Windows.Forms.Label
        Me.Label552 = New System.Windows.Forms.Label
        Me.Label553 = New System.Windows.Forms.Label
        Me.txtDF001B35 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtDF001A35 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label554 = New System.Windows.Forms.Label
        Me.Label555 = New System.Windows.Forms.Label
        Me.Label556 = New System.Windows.Forms.Label
        Me.UiTabPageG14 = New Janus.Windows.UI.Tab.UITabPage
        Me.UiGroupBox53 = New Janus.Windows.EditControls.UIGroupBox
        Me.Label674 = New System.Windows.Forms.Label
        Me.Label632 = New System.Windows.Forms.Label
        Me.txtDF001920 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtDF001916 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label631 = New System.Windows.Forms.Label
        Me.txtDF001915 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.Label630 = New System.Windows.Forms.Label
        Me.txtDF001914 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.UiGroupBox51 = New Janus.Windows.EditControls.UIGroupBox
        Me.txtDF001911 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label629 = New System.Windows.Forms.Label
        Me.txtDF001910 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label626 = New System.Windows.Forms.Label
        Me.txtDF001909 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label627 = New System.Windows.Forms.Label
        Me.Label628 = New System.Windows.Forms.Label
        Me.txtDF001908 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label625 = New System.Windows.Forms.Label
        Me.txtDF001907 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label624 = New System.Windows.Forms.Label
        Me.Label623 = New System.Windows.Forms.Label
        Me.txtDF001906 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label622 = New System.Windows.Forms.Label
        Me.txtDF001905 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label621 = New System.Windows.Forms.Label
        Me.txtDF001904 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label620 = New System.Windows.Forms.Label
        Me.txtDF001903 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label619 = New System.Windows.Forms.Label
        Me.txtDF001902 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label618 = New System.Windows.Forms.Label
        Me.txtDF001901 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label617 = New System.Windows.Forms.Label
        Me.txtDF001900 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label616 = New System.Windows.Forms.Label
        Me.txtDF001899 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label615 = New System.Windows.Forms.Label
        Me.txtDF001898 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label614 = New System.Windows.Forms.Label
        Me.Label612 = New System.Windows.Forms.Label
        Me.txtDF001B97 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.Label613 = New System.Windows.Forms.Label
        Me.txtDF001A97 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label611 = New System.Windows.Forms.Label
        Me.txtDF001B96 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.Label610 = New System.Windows.Forms.Label
        Me.txtDF001A96 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.chkDF001895 = New Janus.Windows.EditControls.UICheckBox
        Me.txtDF001894 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label609 = New System.Windows.Forms.Label
        Me.UiGroupBox50 = New Janus.Windows.EditControls.UIGroupBox
        Me.txtDF001893 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label608 = New System.Windows.Forms.Label
        Me.txtDF001892 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label607 = New System.Windows.Forms.Label
        Me.UiGroupBox28 = New Janus.Windows.EditControls.UIGroupBox
        Me.Label606 = New System.Windows.Forms.Label
        Me.txtDF001891 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtDF001890 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label605 = New System.Windows.Forms.Label
        Me.UiGroupBox27 = New Janus.Windows.EditControls.UIGroupBox
        Me.chkDF001889 = New Janus.Windows.EditControls.UICheckBox
        Me.txtDF001888 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label604 = New System.Windows.Forms.Label
        Me.Label603 = New System.Windows.Forms.Label
        Me.txtDF001887 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.txtDF001886 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label602 = New System.Windows.Forms.Label
        Me.Label601 = New System.Windows.Forms.Label
        Me.txtDF001885 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.txtDF001884 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label600 = New System.Windows.Forms.Label
        Me.Label597 = New System.Windows.Forms.Label
        Me.txtDF001B83 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtDF001A83 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label598 = New System.Windows.Forms.Label
        Me.Label599 = New System.Windows.Forms.Label
        Me.UiGroupBox25 = New Janus.Windows.EditControls.UIGroupBox
        Me.txtDF001881 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtDF001874 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtDF001882 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label596 = New System.Windows.Forms.Label
        Me.txtDF001878 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label595 = New System.Windows.Forms.Label
        Me.Label594 = New System.Windows.Forms.Label
        Me.Label592 = New System.Windows.Forms.Label
        Me.txtDF001880 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.Label593 = New System.Windows.Forms.Label
        Me.txtDF001879 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.txtDF001876 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label590 = New System.Windows.Forms.Label
        Me.Label591 = New System.Windows.Forms.Label
        Me.txtDF001877 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.Label587 = New System.Windows.Forms.Label
        Me.txtDF001B75 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtDF001A75 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label588 = New System.Windows.Forms.Label
        Me.Label589 = New System.Windows.Forms.Label
        Me.Label562 = New System.Windows.Forms.Label
        Me.UiTabPageG15 = New Janus.Windows.UI.Tab.UITabPage
        Me.UiGroupBox24 = New Janus.Windows.EditControls.UIGroupBox
        Me.Label700 = New System.Windows.Forms.Label
        Me.txtDN001048 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.Label678 = New System.Windows.Forms.Label
        Me.txtDN001047 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.Label677 = New System.Windows.Forms.Label
        Me.txtDN001046 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.Label676 = New System.Windows.Forms.Label
        Me.txtDN001045 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.Label675 = New System.Windows.Forms.Label
        Me.txtDN001044 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.Label637 = New System.Windows.Forms.Label
        Me.cmdHelpAnnotazioni = New Janus.Windows.EditControls.UIButton
        Me.UiGroupBox31 = New Janus.Windows.EditControls.UIGroupBox
        Me.txtANNOTAZIONI = New Janus.Windows.GridEX.EditControls.EditBox
        Me.Label634 = New System.Windows.Forms.Label
        Me.txtDN001043 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.Label635 = New System.Windows.Forms.Label
        Me.txtDN001042 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.Label636 = New System.Windows.Forms.Label
        Me.txtDN001041 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.Label191 = New System.Windows.Forms.Label
        Me.txtDN001040 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.Label192 = New System.Windows.Forms.Label
        Me.txtDN001039 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.Label193 = New System.Windows.Forms.Label
        Me.txtDN001038 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.Label194 = New System.Windows.Forms.Label
        Me.txtDN001037 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.Label195 = New System.Windows.Forms.Label
        Me.txtDN001036 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.Label196 = New System.Windows.Forms.Label
        Me.txtDN001035 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.Label197 = New System.Windows.Forms.Label
        Me.txtDN001034 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.Label198 = New System.Windows.Forms.Label
        Me.txtDN001033 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.Label199 = New System.Windows.Forms.Label
        Me.txtDN001032 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.Label200 = New System.Windows.Forms.Label
        Me.txtDN001031 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.Label201 = New System.Windows.Forms.Label
        Me.txtDN001030 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.Label202 = New System.Windows.Forms.Label
        Me.txtDN001029 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.Label203 = New System.Windows.Forms.Label
        Me.txtDN001028 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.Label204 = New System.Windows.Forms.Label
        Me.txtDN001027 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.Label205 = New System.Windows.Forms.Label
        Me.txtDN001026 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.Label206 = New System.Windows.Forms.Label
        Me.txtDN001025 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.Label207 = New System.Windows.Forms.Label
        Me.txtDN001024 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.Label208 = New System.Windows.Forms.Label
        Me.txtDN001023 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.Label451 = New System.Windows.Forms.Label
        Me.txtDN001022 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.Label633 = New System.Windows.Forms.Label
        Me.txtDN001021 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.Label190 = New System.Windows.Forms.Label
        Me.txtDN001020 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.Label189 = New System.Windows.Forms.Label
        Me.txtDN001019 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.Label183 = New System.Windows.Forms.Label
        Me.txtDN001018 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.Label184 = New System.Windows.Forms.Label
        Me.txtDN001017 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.Label185 = New System.Windows.Forms.Label
        Me.txtDN001016 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.Label186 = New System.Windows.Forms.Label
        Me.txtDN001015 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.Label187 = New System.Windows.Forms.Label
        Me.txtDN001014 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.Label188 = New System.Windows.Forms.Label
        Me.txtDN001013 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.Label177 = New System.Windows.Forms.Label
        Me.txtDN001012 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.Label178 = New System.Windows.Forms.Label
        Me.txtDN001011 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.Label179 = New System.Windows.Forms.Label
        Me.txtDN001010 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.Label180 = New System.Windows.Forms.Label
        Me.txtDN001009 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.Label181 = New System.Windows.Forms.Label
        Me.txtDN001008 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.Label182 = New System.Windows.Forms.Label
        Me.txtDN001007 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.Label174 = New System.Windows.Forms.Label
        Me.txtDN001006 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.Label175 = New System.Windows.Forms.Label
        Me.txtDN001005 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.Label176 = New System.Windows.Forms.Label
        Me.txtDN001004 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.Label173 = New System.Windows.Forms.Label
        Me.txtDN001003 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.Label172 = New System.Windows.Forms.Label
        Me.txtDN001002 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.Label171 = New System.Windows.Forms.Label
        Me.txtDN001001 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.tabH = New Janus.Windows.UI.Tab.UITabPage
        Me.UiTabPageH = New Janus.Windows.UI.Tab.UITab
        Me.UiTabPageH1 = New Janus.Windows.UI.Tab.UITabPage
        Me.UiGroupBox42 = New Janus.Windows.EditControls.UIGroupBox
        Me.Label68 = New System.Windows.Forms.Label
        Me.cmbAU001001 = New Janus.Windows.EditControls.UIComboBox
        Me.UiGroupBox40 = New Janus.Windows.EditControls.UIGroupBox
        Me.cmdEliminaModuloH = New Janus.Windows.EditControls.UIButton
        Me.cmdNuovoModuloH = New Janus.Windows.EditControls.UIButton
        Me.udNModuliH = New Janus.Windows.GridEX.EditControls.IntegerUpDown
        Me.UiGroupBox12 = New Janus.Windows.EditControls.UIGroupBox
        Me.cmbAU001006 = New Janus.Windows.EditControls.UIComboBox
        Me.Label87 = New System.Windows.Forms.Label
        Me.Label88 = New System.Windows.Forms.Label
        Me.txtAU001021 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtAU001020 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtAU001019 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label86 = New System.Windows.Forms.Label
        Me.txtAU001018 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label83 = New System.Windows.Forms.Label
        Me.txtAU001017 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label82 = New System.Windows.Forms.Label
        Me.txtAU001016 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label81 = New System.Windows.Forms.Label
        Me.txtAU001015 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label80 = New System.Windows.Forms.Label
        Me.txtAU001014 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label79 = New System.Windows.Forms.Label
        Me.txtAU001013 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label78 = New System.Windows.Forms.Label
        Me.txtAU001012 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label77 = New System.Windows.Forms.Label
        Me.txtAU001011 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label76 = New System.Windows.Forms.Label
        Me.txtAU001010 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label75 = New System.Windows.Forms.Label
        Me.txtAU001009 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label72 = New System.Windows.Forms.Label
        Me.txtAU001008 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label71 = New System.Windows.Forms.Label
        Me.txtAU001004 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label70 = New System.Windows.Forms.Label
        Me.Label64 = New System.Windows.Forms.Label
        Me.txtAU001005 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label69 = New System.Windows.Forms.Label
        Me.txtAU001002 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.Label67 = New System.Windows.Forms.Label
        Me.chkAU001003 = New Janus.Windows.EditControls.UICheckBox
        Me.txtAU001007 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label66 = New System.Windows.Forms.Label
        Me.UiTabPageH2 = New Janus.Windows.UI.Tab.UITabPage
        Me.UiGroupBox45 = New Janus.Windows.EditControls.UIGroupBox
        Me.txtAU001062 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label288 = New System.Windows.Forms.Label
        Me.txtAU001061 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label287 = New System.Windows.Forms.Label
        Me.txtAU001060 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label286 = New System.Windows.Forms.Label
        Me.txtAU001056 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label285 = New System.Windows.Forms.Label
        Me.txtAU001059 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label284 = New System.Windows.Forms.Label
        Me.txtAU001058 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label283 = New System.Windows.Forms.Label
        Me.txtAU001057 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label282 = New System.Windows.Forms.Label
        Me.txtAU001055 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label281 = New System.Windows.Forms.Label
        Me.txtAU001054 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label280 = New System.Windows.Forms.Label
        Me.txtAU001053 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label279 = New System.Windows.Forms.Label
        Me.Label278 = New System.Windows.Forms.Label
        Me.txtAU001052 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.UiGroupBox44 = New Janus.Windows.EditControls.UIGroupBox
        Me.txtAU001042 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtAU001041 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label276 = New System.Windows.Forms.Label
        Me.Label277 = New System.Windows.Forms.Label
        Me.UiGroupBox43 = New Janus.Windows.EditControls.UIGroupBox
        Me.chkAU001036 = New Janus.Windows.EditControls.UICheckBox
        Me.txtAU001039 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtAU001038 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label275 = New System.Windows.Forms.Label
        Me.txtAU001035 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label274 = New System.Windows.Forms.Label
        Me.Label272 = New System.Windows.Forms.Label
        Me.txtAU001037 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtAU001034 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label273 = New System.Windows.Forms.Label
        Me.Label271 = New System.Windows.Forms.Label
        Me.cmbAU001033 = New Janus.Windows.EditControls.UIComboBox
        Me.Label270 = New System.Windows.Forms.Label
        Me.Label269 = New System.Windows.Forms.Label
        Me.txtAU001032 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.Label85 = New System.Windows.Forms.Label
        Me.txtAU001030 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.txtAU001029 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.Label268 = New System.Windows.Forms.Label
        Me.UiTabPageH3 = New Janus.Windows.UI.Tab.UITabPage
        Me.UiGroupBox48 = New Janus.Windows.EditControls.UIGroupBox
        Me.Label314 = New System.Windows.Forms.Label
        Me.txtAU001138 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label312 = New System.Windows.Forms.Label
        Me.txtAU001137 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label313 = New System.Windows.Forms.Label
        Me.txtAU001136 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label310 = New System.Windows.Forms.Label
        Me.txtAU001135 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label311 = New System.Windows.Forms.Label
        Me.txtAU001134 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label308 = New System.Windows.Forms.Label
        Me.txtAU001133 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label309 = New System.Windows.Forms.Label
        Me.txtAU001132 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label307 = New System.Windows.Forms.Label
        Me.txtAU001131 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label306 = New System.Windows.Forms.Label
        Me.Label304 = New System.Windows.Forms.Label
        Me.Label305 = New System.Windows.Forms.Label
        Me.Label302 = New System.Windows.Forms.Label
        Me.Label303 = New System.Windows.Forms.Label
        Me.Label300 = New System.Windows.Forms.Label
        Me.Label301 = New System.Windows.Forms.Label
        Me.Label299 = New System.Windows.Forms.Label
        Me.Label298 = New System.Windows.Forms.Label
        Me.UiGroupBox47 = New Janus.Windows.EditControls.UIGroupBox
        Me.UiGroupBox49 = New Janus.Windows.EditControls.UIGroupBox
        Me.txtAU001107 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtAU001108 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label517 = New System.Windows.Forms.Label
        Me.Label295 = New System.Windows.Forms.Label
        Me.txtAU001106 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label296 = New System.Windows.Forms.Label
        Me.Label297 = New System.Windows.Forms.Label
        Me.txtAU001105 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.txtAU001104 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label84 = New System.Windows.Forms.Label
        Me.txtAU001103 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label294 = New System.Windows.Forms.Label
        Me.txtAU001102 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label293 = New System.Windows.Forms.Label
        Me.Label292 = New System.Windows.Forms.Label
        Me.txtAU001101 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.UiGroupBox46 = New Janus.Windows.EditControls.UIGroupBox
        Me.Label291 = New System.Windows.Forms.Label
        Me.txtAU001073 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.Label290 = New System.Windows.Forms.Label
        Me.txtAU001072 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.Label289 = New System.Windows.Forms.Label
        Me.txtAU001071 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.tabL = New Janus.Windows.UI.Tab.UITabPage
        Me.UiTabPageL = New Janus.Windows.UI.Tab.UITab
        Me.UiTabPageL1 = New Janus.Windows.UI.Tab.UITabPage
        Me.UiGroupBox59 = New Janus.Windows.EditControls.UIGroupBox
        Me.chkLB001316 = New Janus.Windows.EditControls.UICheckBox
        Me.txtLB001315 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label739 = New System.Windows.Forms.Label
        Me.txtLB001314 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label740 = New System.Windows.Forms.Label
        Me.Label741 = New System.Windows.Forms.Label
        Me.txtLB001313 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.Label742 = New System.Windows.Forms.Label
        Me.txtLB001312 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.Label743 = New System.Windows.Forms.Label
        Me.txtLB001311 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.Label744 = New System.Windows.Forms.Label
        Me.txtLB001310 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.Label745 = New System.Windows.Forms.Label
        Me.txtLB001309 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.Label746 = New System.Windows.Forms.Label
        Me.txtLB001308 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.Label747 = New System.Windows.Forms.Label
        Me.Label748 = New System.Windows.Forms.Label
        Me.txtLB001307 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.txtLB001306 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.txtLB001305 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label749 = New System.Windows.Forms.Label
        Me.chkLB001304 = New Janus.Windows.EditControls.UICheckBox
        Me.chkLB001303 = New Janus.Windows.EditControls.UICheckBox
        Me.chkLB001302 = New Janus.Windows.EditControls.UICheckBox
        Me.txtLB001301 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label750 = New System.Windows.Forms.Label
        Me.UiGroupBox58 = New Janus.Windows.EditControls.UIGroupBox
        Me.chkLB001216 = New Janus.Windows.EditControls.UICheckBox
        Me.txtLB001215 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label727 = New System.Windows.Forms.Label
        Me.txtLB001214 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label728 = New System.Windows.Forms.Label
        Me.Label729 = New System.Windows.Forms.Label
        Me.txtLB001213 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.Label730 = New System.Windows.Forms.Label
        Me.txtLB001212 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.Label731 = New System.Windows.Forms.Label
        Me.txtLB001211 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.Label732 = New System.Windows.Forms.Label
        Me.txtLB001210 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.Label733 = New System.Windows.Forms.Label
        Me.txtLB001209 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.Label734 = New System.Windows.Forms.Label
        Me.txtLB001208 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.Label735 = New System.Windows.Forms.Label
        Me.Label736 = New System.Windows.Forms.Label
        Me.txtLB001207 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.txtLB001206 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.txtLB001205 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label737 = New System.Windows.Forms.Label
        Me.chkLB001204 = New Janus.Windows.EditControls.UICheckBox
        Me.chkLB001203 = New Janus.Windows.EditControls.UICheckBox
        Me.chkLB001202 = New Janus.Windows.EditControls.UICheckBox
        Me.txtLB001201 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label738 = New System.Windows.Forms.Label
        Me.UiGroupBox57 = New Janus.Windows.EditControls.UIGroupBox
        Me.chkLB001116 = New Janus.Windows.EditControls.UICheckBox
        Me.txtLB001115 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label715 = New System.Windows.Forms.Label
        Me.txtLB001114 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label716 = New System.Windows.Forms.Label
        Me.Label717 = New System.Windows.Forms.Label
        Me.txtLB001113 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.Label718 = New System.Windows.Forms.Label
        Me.txtLB001112 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.Label719 = New System.Windows.Forms.Label
        Me.txtLB001111 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.Label720 = New System.Windows.Forms.Label
        Me.txtLB001110 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.Label721 = New System.Windows.Forms.Label
        Me.txtLB001109 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.Label722 = New System.Windows.Forms.Label
        Me.txtLB001108 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.Label723 = New System.Windows.Forms.Label
        Me.Label724 = New System.Windows.Forms.Label
        Me.txtLB001107 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.txtLB001106 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.txtLB001105 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label725 = New System.Windows.Forms.Label
        Me.chkLB001104 = New Janus.Windows.EditControls.UICheckBox
        Me.chkLB001103 = New Janus.Windows.EditControls.UICheckBox
        Me.chkLB001102 = New Janus.Windows.EditControls.UICheckBox
        Me.txtLB001101 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label726 = New System.Windows.Forms.Label
        Me.UiGroupBox56 = New Janus.Windows.EditControls.UIGroupBox
        Me.txtLB001005 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.chkLB001016 = New Janus.Windows.EditControls.UICheckBox
        Me.txtLB001015 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label714 = New System.Windows.Forms.Label
        Me.txtLB001014 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label713 = New System.Windows.Forms.Label
        Me.Label712 = New System.Windows.Forms.Label
        Me.txtLB001013 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.Label711 = New System.Windows.Forms.Label
        Me.txtLB001012 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.Label710 = New System.Windows.Forms.Label
        Me.txtLB001011 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.Label709 = New System.Windows.Forms.Label
        Me.txtLB001010 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.Label708 = New System.Windows.Forms.Label
        Me.txtLB001009 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.Label707 = New System.Windows.Forms.Label
        Me.txtLB001008 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.Label706 = New System.Windows.Forms.Label
        Me.Label705 = New System.Windows.Forms.Label
        Me.txtLB001007 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.txtLB001006 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.Label704 = New System.Windows.Forms.Label
        Me.chkLB001004 = New Janus.Windows.EditControls.UICheckBox
        Me.chkLB001003 = New Janus.Windows.EditControls.UICheckBox
        Me.chkLB001002 = New Janus.Windows.EditControls.UICheckBox
        Me.txtLB001001 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label703 = New System.Windows.Forms.Label
        Me.UiGroupBox55 = New Janus.Windows.EditControls.UIGroupBox
        Me.cmdEliminaModuloL = New Janus.Windows.EditControls.UIButton
        Me.cmdNuovoModuloL = New Janus.Windows.EditControls.UIButton
        Me.udNModuliL = New Janus.Windows.GridEX.EditControls.IntegerUpDown
        Me.UiTabPage1 = New Janus.Windows.UI.Tab.UITabPage
        Me.UiGroupBox60 = New Janus.Windows.EditControls.UIGroupBox
        Me.chkLB001416 = New Janus.Windows.EditControls.UICheckBox
        Me.txtLB001415 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label751 = New System.Windows.Forms.Label
        Me.txtLB001414 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label752 = New System.Windows.Forms.Label
        Me.Label753 = New System.Windows.Forms.Label
        Me.txtLB001413 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.Label754 = New System.Windows.Forms.Label
        Me.txtLB001412 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.Label755 = New System.Windows.Forms.Label
        Me.txtLB001411 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.Label756 = New System.Windows.Forms.Label
        Me.txtLB001410 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.Label757 = New System.Windows.Forms.Label
        Me.txtLB001409 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.Label758 = New System.Windows.Forms.Label
        Me.txtLB001408 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.Label759 = New System.Windows.Forms.Label
        Me.Label760 = New System.Windows.Forms.Label
        Me.txtLB001407 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.txtLB001406 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.txtLB001405 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label761 = New System.Windows.Forms.Label
        Me.chkLB001404 = New Janus.Windows.EditControls.UICheckBox
        Me.chkLB001403 = New Janus.Windows.EditControls.UICheckBox
        Me.chkLB001402 = New Janus.Windows.EditControls.UICheckBox
        Me.txtLB001401 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label762 = New System.Windows.Forms.Label
        Me.cmdCancel = New Janus.Windows.EditControls.UIButton
        Me.cmdOK = New Janus.Windows.EditControls.UIButton
        Me.JanusSuperTip1 = New Janus.Windows.Common.JanusSuperTip(Me.components)
        CType(Me.tabCertificazione, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabCertificazione.SuspendLayout()
        Me.tabPercipiente.SuspendLayout()
        CType(Me.grpTIPOINVIO, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpTIPOINVIO.SuspendLayout()
        CType(Me.UiGroupBox38, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox38.SuspendLayout()
        CType(Me.UiGroupBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox5.SuspendLayout()
        CType(Me.UiGroupBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox4.SuspendLayout()
        CType(Me.UiGroupBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox3.SuspendLayout()
        CType(Me.UiGroupBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox2.SuspendLayout()
        CType(Me.UiGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox1.SuspendLayout()
        Me.tabG.SuspendLayout()
        CType(Me.UiTabPageG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiTabPageG.SuspendLayout()
        Me.UiTabPageG1.SuspendLayout()
        CType(Me.UiGroupBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox9.SuspendLayout()
        CType(Me.UiGroupBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox7.SuspendLayout()
        CType(Me.UiGroupBox41, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox41.SuspendLayout()
        Me.UiTabPageG2.SuspendLayout()
        CType(Me.UiGroupBox52, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox52.SuspendLayout()
        Me.UiTabPageG3.SuspendLayout()
        CType(Me.UiGroupBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox6.SuspendLayout()
        CType(Me.UiGroupBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox13.SuspendLayout()
        Me.UiTabPageG4.SuspendLayout()
        CType(Me.UiGroupBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox8.SuspendLayout()
        CType(Me.UiGroupBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox20.SuspendLayout()
        Me.UiTabPageG5.SuspendLayout()
        CType(Me.UiGroupBox22, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox22.SuspendLayout()
        CType(Me.UiGroupBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox16.SuspendLayout()
        Me.UiTabPageG6.SuspendLayout()
        CType(Me.UiGroupBox23, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox23.SuspendLayout()
        CType(Me.UiGroupBox29, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox29.SuspendLayout()
        Me.UiTabPageG7.SuspendLayout()
        CType(Me.UiGroupBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox10.SuspendLayout()
        CType(Me.UiGroupBox30, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox30.SuspendLayout()
        Me.UiTabPageG8.SuspendLayout()
        CType(Me.UiGroupBox32, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox32.SuspendLayout()
        Me.UiTabPageG9.SuspendLayout()
        CType(Me.UiGroupBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox15.SuspendLayout()
        CType(Me.UiGroupBox54, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox54.SuspendLayout()
        CType(Me.UiGroupBox33, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox33.SuspendLayout()
        Me.UiTabPageG10.SuspendLayout()
        CType(Me.UiGroupBox34, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox34.SuspendLayout()
        CType(Me.UiGroupBox37, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox37.SuspendLayout()
        CType(Me.UiGroupBox36, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox36.SuspendLayout()
        CType(Me.UiGroupBox35, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox35.SuspendLayout()
        CType(Me.UiGroupBox26, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox26.SuspendLayout()
        Me.UiTabPageG11.SuspendLayout()
        CType(Me.UiGroupBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox17.SuspendLayout()
        CType(Me.UiGroupBox39, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox39.SuspendLayout()
        Me.UiTabPageG12.SuspendLayout()
    End Sub

#End Region

End Class

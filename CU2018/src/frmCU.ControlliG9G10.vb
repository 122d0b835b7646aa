' Declares, as one part of the frmCU form class, the fields for a block of its controls: Janus
' text and numeric edit boxes, Janus check boxes and group boxes, and standard labels. Every field
' is Friend WithEvents, so any method of the class that names one of them in a Handles clause is
' attached to that control's events, and the attachment follows whatever control is later assigned
' to the field. The fields are only declared here and hold Nothing until a control instance is
' assigned, so no code may read them before then.
Partial Public Class frmCU
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Plain EditBox fields for free text whose names differ only in the three digits after DB, 601
    ''' to 608, each ending in 004. They differ from the NumericEditBox fields further down, which
    ''' take numbers.
    ''' </summary>
    Friend WithEvents txtDB608004 As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents txtDB607004 As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents txtDB606004 As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents txtDB605004 As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents txtDB604004 As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents txtDB603004 As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents txtDB602004 As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label232 As System.Windows.Forms.Label
    Friend WithEvents txtDB601004 As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label231 As System.Windows.Forms.Label
    ''' <summary>
    ''' The single check box among the DB fields. It shares the 601 prefix with an edit box but ends
    ''' in 001 where the edit boxes end in 004.
    ''' </summary>
    Friend WithEvents chkDB601001 As Janus.Windows.EditControls.UICheckBox
    Friend WithEvents Label219 As System.Windows.Forms.Label
    Friend WithEvents Label218 As System.Windows.Forms.Label
    Friend WithEvents Label217 As System.Windows.Forms.Label
    Friend WithEvents Label216 As System.Windows.Forms.Label
    Friend WithEvents Label215 As System.Windows.Forms.Label
    Friend WithEvents Label214 As System.Windows.Forms.Label
    Friend WithEvents Label213 As System.Windows.Forms.Label
    Friend WithEvents Label212 As System.Windows.Forms.Label
    Friend WithEvents Label211 As System.Windows.Forms.Label
    Friend WithEvents Label210 As System.Windows.Forms.Label
    Friend WithEvents Label209 As System.Windows.Forms.Label
    ''' <summary>
    ''' Janus group boxes are containers, so the controls placed in each one move, show and enable
    ''' together with it.
    ''' </summary>
    Friend WithEvents UiGroupBox34 As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents UiGroupBox37 As Janus.Windows.EditControls.UIGroupBox
    ''' <summary>
    ''' First set of four NumericEditBox fields, DC001018 to DC001021, each declared next to a
    ''' label.
    ''' </summary>
    Friend WithEvents txtDC001021 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label240 As System.Windows.Forms.Label
    Friend WithEvents txtDC001020 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label241 As System.Windows.Forms.Label
    Friend WithEvents txtDC001019 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label242 As System.Windows.Forms.Label
    Friend WithEvents txtDC001018 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label243 As System.Windows.Forms.Label
    ''' <summary>
    ''' Twelve check boxes share the base name chkDC001036 and differ only by the suffix _1 to _12.
    ''' They are separate fields rather than an array, so code that treats them as a set must name
    ''' each one or gather them into a collection itself.
    ''' </summary>
    Friend WithEvents chkDC001036_12 As Janus.Windows.EditControls.UICheckBox
    Friend WithEvents chkDC001036_11 As Janus.Windows.EditControls.UICheckBox
    Friend WithEvents chkDC001036_10 As Janus.Windows.EditControls.UICheckBox
    Friend WithEvents chkDC001036_9 As Janus.Windows.EditControls.UICheckBox
    Friend WithEvents chkDC001036_8 As Janus.Windows.EditControls.UICheckBox
    Friend WithEvents chkDC001036_7 As Janus.Windows.EditControls.UICheckBox
    Friend WithEvents chkDC001036_6 As Janus.Windows.EditControls.UICheckBox
    Friend WithEvents chkDC001036_5 As Janus.Windows.EditControls.UICheckBox
    Friend WithEvents chkDC001036_4 As Janus.Windows.EditControls.UICheckBox
    Friend WithEvents chkDC001036_3 As Janus.Windows.EditControls.UICheckBox
    Friend WithEvents chkDC001036_2 As Janus.Windows.EditControls.UICheckBox
    Friend WithEvents chkDC001036_1 As Janus.Windows.EditControls.UICheckBox
    Friend WithEvents Label244 As System.Windows.Forms.Label
    Friend WithEvents Label245 As System.Windows.Forms.Label
    ''' <summary>
    ''' A stand-alone check box with the number just below that of the twelve-box run above.
    ''' </summary>
    Friend WithEvents chkDC001035 As Janus.Windows.EditControls.UICheckBox
    Friend WithEvents Label246 As System.Windows.Forms.Label
    Friend WithEvents UiGroupBox36 As Janus.Windows.EditControls.UIGroupBox
    ''' <summary>
    ''' Second set of four NumericEditBox fields, DC001043 to DC001046, with the same shape as the
    ''' DC001018 to DC001021 set.
    ''' </summary>
    Friend WithEvents txtDC001046 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label239 As System.Windows.Forms.Label
    Friend WithEvents txtDC001045 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label230 As System.Windows.Forms.Label
    Friend WithEvents txtDC001044 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label234 As System.Windows.Forms.Label
    Friend WithEvents txtDC001043 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label238 As System.Windows.Forms.Label
    ''' <summary>
    ''' Second run of twelve indexed check boxes, base chkDC001048, paired with the stand-alone
    ''' chkDC001047 declared after it.
    ''' </summary>
    Friend WithEvents chkDC001048_12 As Janus.Windows.EditControls.UICheckBox
    Friend WithEvents chkDC001048_11 As Janus.Windows.EditControls.UICheckBox
    Friend WithEvents chkDC001048_10 As Janus.Windows.EditControls.UICheckBox
    Friend WithEvents chkDC001048_9 As Janus.Windows.EditControls.UICheckBox
    Friend WithEvents chkDC001048_8 As Janus.Windows.EditControls.UICheckBox
    Friend WithEvents chkDC001048_7 As Janus.Windows.EditControls.UICheckBox
    Friend WithEvents chkDC001048_6 As Janus.Windows.EditControls.UICheckBox
    Friend WithEvents chkDC001048_5 As Janus.Windows.EditControls.UICheckBox
    Friend WithEvents chkDC001048_4 As Janus.Windows.EditControls.UICheckBox
    Friend WithEvents chkDC001048_3 As Janus.Windows.EditControls.UICheckBox
    Friend WithEvents chkDC001048_2 As Janus.Windows.EditControls.UICheckBox
    Friend WithEvents chkDC001048_1 As Janus.Windows.EditControls.UICheckBox
    Friend WithEvents Label227 As System.Windows.Forms.Label
    Friend WithEvents Label228 As System.Windows.Forms.Label
    Friend WithEvents chkDC001047 As Janus.Windows.EditControls.UICheckBox
    Friend WithEvents Label229 As System.Windows.Forms.Label
    Friend WithEvents UiGroupBox35 As Janus.Windows.EditControls.UIGroupBox
    ''' <summary>
    ''' Third run of indexed check boxes, base chkDC001008, declared from the highest suffix
    ''' downward like the other runs.
    ''' </summary>
    Friend WithEvents chkDC001008_12 As Janus.Windows.EditControls.UICheckBox
    Friend WithEvents chkDC001008_11 As Janus.Windows.EditControls.UICheckBox
    Friend WithEvents chkDC001008_10 As Janus.Windows.EditControls.UICheckBox
End Class

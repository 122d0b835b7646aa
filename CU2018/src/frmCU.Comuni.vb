' Keeps the province and municipality-code fields next to each municipality name box in step with
' that name. Typing in a name box clears its derived fields. When a name box loses focus, any
' derived field that is still blank is filled by looking it up from the name with
' ProvinciaDaComune and CodiceComuneDaComune. Fields that already hold a value are left as they
' are. Any runtime error goes to GestioneERRORE, which decides whether the handler carries on or
' stops.
Imports Janus.Windows.GridEX
Imports Janus.Windows.UI.CommandBars
Imports CU2018.CUCommon
Imports Microsoft.VisualBasic.FileIO
Imports Janus.Data
Imports ADODB

Partial Public Class frmCU
    Inherits System.Windows.Forms.Form

    Private Sub txtComune_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCOMUNE2017.KeyPress, _
                                                                                                                      txtCOMUNE2018.KeyPress, _
                                                                                                                      txtCOMUNENASCITA.KeyPress
        On Error GoTo ErrCond

        Dim myTextBox As Janus.Windows.GridEX.EditControls.EditBox = sender

        ' Dispatch is by the control's Name string, so each Case must match the designer name
        ' exactly. Other names fall through and change nothing.
        Select Case sender.Name
            ' Clearing the field here is what makes the lost-focus handler look it up again. For
            ' example, if the user retypes the birth municipality, the province empties at the
            ' first keystroke and is filled for the new name on leaving the box.
            Case "txtCOMUNENASCITA" : txtPRNASCITA.Text = ""
            ' Both the province and the code are cleared, because both are derived from the name.
            Case "txtCOMUNE2017" : txtPR2017.Text = "" : txtCODICECOMUNE2017.Text = ""
            Case "txtCOMUNE2018" : txtPR2018.Text = "" : txtCODICECOMUNE2018.Text = ""
            Case Else
        End Select

        Exit Sub

' The cursor is reset in case a wait cursor was showing. Unless GestioneERRORE returns "N", Resume
' Next continues after the failing statement; otherwise the sub ends.
ErrCond:
        Cursor.Current = Cursors.Default
        If GestioneERRORE(Err.Number, Err.Description, "txtComune_KeyPress", False) <> "N" Then Resume Next
    End Sub

    ''' <summary>
    ''' Runs after the KeyPress handler has cleared the derived fields, and fills only the ones left
    ''' blank, so values the user entered by hand survive.
    ''' </summary>
    Private Sub txtComune_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCOMUNE2017.LostFocus, _
                                                                                                 txtCOMUNE2018.LostFocus, _
                                                                                                 txtCOMUNENASCITA.LostFocus, _
                                                                                                 txtLB001006.LostFocus, _
                                                                                                 txtLB001106.LostFocus, _
                                                                                                 txtLB001206.LostFocus, _
                                                                                                 txtLB001306.LostFocus, _
                                                                                                 txtLB001406.LostFocus
        On Error GoTo ErrCond

        Dim myTextBox As Janus.Windows.GridEX.EditControls.EditBox = sender

        Select Case sender.Name
            ' The birth municipality derives only a province; it has no code field.
            Case "txtCOMUNENASCITA"
                'se la provincia di nascita non c'è lo cerco con una select
                If Trim(txtPRNASCITA.Text) = "" Then
                    ' myTextBox is the sender itself, so this reads the same text as
                    ' txtCOMUNENASCITA.
                    txtPRNASCITA.Text = ProvinciaDaComune(myTextBox.Text)
                End If
            Case "txtCOMUNE2017"
                'se la provincia del comune non c'è lo cerco con una select
                If Trim(txtPR2017.Text) = "" Then
                    txtPR2017.Text = ProvinciaDaComune(txtCOMUNE2017.Text)
                End If
                ' The code is checked separately from the province, so only whichever of the two
                ' is blank gets looked up.
                If Trim(txtCODICECOMUNE2017.Text) = "" Then
                    txtCODICECOMUNE2017.Text = CodiceComuneDaComune(txtCOMUNE2017.Text)
                End If
            Case "txtCOMUNE2018"
                If Trim(txtPR2018.Text) = "" Then
                    txtPR2018.Text = ProvinciaDaComune(txtCOMUNE2018.Text)
                End If
                If Trim(txtCODICECOMUNE2018.Text) = "" Then
                    txtCODICECOMUNE2018.Text = CodiceComuneDaComune(txtCOMUNE2018.Text)
                End If

            ' For each txtLB boxes group, the 07 field gets the province and the 08 field gets the
            ' code of the name in the 06 box. The KeyPress handler above does not clear these, so
            ' they are only looked up while still blank.
            Case "txtLB001006"
                'se la provincia del comune non c'è lo cerco con una select
                If Trim(txtLB001007.Text) = "" Then
                    txtLB001007.Text = ProvinciaDaComune(txtLB001006.Text)
                End If
                If Trim(txtLB001008.Text) = "" Then
                    txtLB001008.Text = CodiceComuneDaComune(txtLB001006.Text)
                End If
            Case "txtLB001106"
                'se la provincia del comune non c'è lo cerco con una select
                If Trim(txtLB001107.Text) = "" Then
                    txtLB001107.Text = ProvinciaDaComune(txtLB001106.Text)
                End If
                If Trim(txtLB001108.Text) = "" Then
                    txtLB001108.Text = CodiceComuneDaComune(txtLB001106.Text)
                End If
            Case "txtLB001206"
                'se la provincia del comune non c'è lo cerco con una select
                If Trim(txtLB001207.Text) = "" Then
                    txtLB001207.Text = ProvinciaDaComune(txtLB001206.Text)
                End If
                If Trim(txtLB001208.Text) = "" Then
                    txtLB001208.Text = CodiceComuneDaComune(txtLB001206.Text)
                End If
            Case "txtLB001306"
                'se la provincia del comune non c'è lo cerco con una select
                If Trim(txtLB001307.Text) = "" Then
                    txtLB001307.Text = ProvinciaDaComune(txtLB001306.Text)
                End If
                If Trim(txtLB001308.Text) = "" Then
                    txtLB001308.Text = CodiceComuneDaComune(txtLB001306.Text)
                End If
            Case "txtLB001406"
                'se la provincia del comune non c'è lo cerco con una select
                If Trim(txtLB001407.Text) = "" Then
                    txtLB001407.Text = ProvinciaDaComune(txtLB001406.Text)
                End If
                If Trim(txtLB001408.Text) = "" Then
                    txtLB001408.Text = CodiceComuneDaComune(txtLB001406.Text)
                End If
        End Select

        Exit Sub

' Same recovery as in the KeyPress handler. Because of Resume Next, a failed lookup can leave one
' derived field filled and the other blank.
ErrCond:
        Cursor.Current = Cursors.Default
        If GestioneERRORE(Err.Number, Err.Description, "txtComune_LostFocus", False) <> "N" Then Resume Next
    End Sub

End Class

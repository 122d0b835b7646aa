Imports CU2018.RegistrazioneCU2018
Imports Janus.Windows.UI.Dock
Imports Janus.Windows.GridEX
Imports ChilkatP7MMod
Imports CU2018.basFunzioni
Imports System.Security.Cryptography
Imports System.Security.Permissions
Imports ZallaFen.ProtocolloTelematico
Imports DllModelloStampa
Imports CU2018.modStampaModello
Imports ZallaFen.GestioneErrore
Imports CU2018.basControlliCommercialista
Imports CU2018.basControlliCF
Imports ChilkatDotNet48
Imports SKeyLicenzaCU2018
Imports Janus.Windows.GridEX.EditControls
Imports System.Net.Security
Imports System.Net.Mail

Partial Public Class frmCU
    Inherits System.Windows.Forms.Form

	''' <summary>
	''' Checks the whole certificate before saving and returns True only if saving may go ahead.
	''' Most checks are warnings with Yes/No. Yes carries on and sets DatoAnomaloDettagli so the
	''' caller knows the user accepted a wrong value. No selects the tab holding the field, focuses
	''' it and returns False. The empty recipient code and the quadro L checks are hard stops with
	''' no choice. Checks run in order and the first refusal ends the function, so later fields are
	''' not looked at until earlier ones pass or are accepted.
	''' </summary>
	Private Function ControllaDati() As Boolean
		' Used only as the row counter of the dependant loop near the end of the employee section,
		' where it runs from 2 to 9 and Select Case picks that row's controls on each pass.
		Dim i As Integer
		' Reset on every call, so an anomaly accepted on a previous save does not carry over into
		' this one.
		DatoAnomaloDettagli = False
		' The handler is set after the flag reset and before the result is set. An error while
		' reading a control is therefore handled below instead of reaching the caller.
		On Error GoTo Exit_ControllaDati
		' Starts as True. Each check can only turn it False and leave, so falling through to the
		' end means every check passed or was accepted.
		ControllaDati = True
		' Trim makes a code of only spaces count as empty. Because Exit Function follows the
		' refusal, nothing later runs until this field has text, so the format tests just below
		' never see an empty field 1.
		If Trim(txtCF.Text) = "" Then
			' The tab is selected before Focus because a control on a hidden tab page cannot take
			' the focus. The same pairing repeats at every refusal below.
			tabCertificazione.TabPages("tabPercipiente").Selected = True
			MsgBox("Campo 1 - Codice Fiscale obbligatorio.", MsgBoxStyle.Exclamation, "Controllo")
			txtCF.Focus()
			' Setting False and then leaving at once is the ending of every refusal in this
			' function. The False result tells the caller not to save, and leaving immediately
			' keeps the cursor on the field just named instead of stacking further messages on top
			' of it.
			ControllaDati = False
			Exit Function
		Else
			' A purely numeric code is checked with CheckPartitaIVA for Italy. Any other text goes
			' to CheckCodFiscale, so a code with letters is never checked as a VAT number.
			If IsNumeric(txtCF.Text) = False Then
				' CheckCodFiscale receives the text as typed, while the emptiness test above
				' trimmed it, so a code with leading or trailing spaces reaches the format check
				' with those spaces still in it.
				If CheckCodFiscale(txtCF.Text) = False Then
					' DefaultButton2 makes No the default answer. Pressing Enter on a warning goes
					' back to the field instead of accepting the anomaly.
					If MsgBox("Campo 1 - Codice fiscale formalmente errato. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
						tabCertificazione.TabPages("tabPercipiente").Selected = True
						txtCF.Focus()
						ControllaDati = False
						Exit Function
					Else
						' The flag is set back to False only at the top of the function, so one
						' accepted warning anywhere keeps it True for the rest of this call, even
						' if every later check passes.
						DatoAnomaloDettagli = True
					End If
				End If
			Else
				' The country argument is fixed to "IT", so every numeric code in field 1 is
				' judged by CheckPartitaIVA under the Italian rules, whatever the recipient's
				' country.
				If CheckPartitaIVA(txtCF.Text, "IT") = False Then
					' The wording is the same as in the personal-code branch, so the message does
					' not tell the user which of the two validators rejected the code.
					If MsgBox("Campo 1 - Codice fiscale formalmente errato. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
						tabCertificazione.TabPages("tabPercipiente").Selected = True
						txtCF.Focus()
						ControllaDati = False
						Exit Function
					Else
						DatoAnomaloDettagli = True
					End If
				End If
			End If
		End If
		' Field 2 is checked for every recipient, whether the code in field 1 is personal or
		' numeric. Unlike an empty field 1, an empty field 2 is only a warning that can be
		' accepted.
		If Trim(txtCOGNOME.Text) = "" Then
			If MsgBox("Campo 2 - Cognome o Denominazione obbligatorio. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
				tabCertificazione.TabPages("tabPercipiente").Selected = True
				txtCOGNOME.Focus()
				ControllaDati = False
				Exit Function
			Else
				' Accepting an empty surname still lets the personal-data group below run, because
				' that group depends only on the length of the field 1 code and not on field 2.
				DatoAnomaloDettagli = True
			End If
		End If
		' Only a 16-character code requires the personal data in fields 3 to 7. Codes of any other
		' length, such as numeric ones, skip name, sex and birth details.
		If Len(txtCF.Text) = 16 Then
			' Len in the test above counts the untrimmed text, so spaces around the code change
			' whether this group runs. For example, a 15-character code with one trailing space
			' has length 16 and gets the checks on fields 3 to 7.
			If Trim(txtNOME.Text) = "" Then
				If MsgBox("Campo 3 - Nome obbligatorio. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
					tabCertificazione.TabPages("tabPercipiente").Selected = True
					txtNOME.Focus()
					ControllaDati = False
					Exit Function
				Else
					DatoAnomaloDettagli = True
				End If
			End If
			' SelectedValue is an Object compared late-bound with Nothing. A missing selection, an
			' empty string or zero all count as no value here.
			If cmbSESSO.SelectedValue = Nothing Then
				If MsgBox("Campo 4 - Sesso obbligatorio. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
					tabCertificazione.TabPages("tabPercipiente").Selected = True
					cmbSESSO.Focus()
					ControllaDati = False
					Exit Function
				Else
					DatoAnomaloDettagli = True
				End If
			End If
			' Only emptiness is tested for the birth date. Its format is not parsed here, unlike
			' field 415 further down, which goes through IsDate.
			If Trim(txtDATANASCITA.Text) = "" Then
				If MsgBox("Campo 5 - Data nascita obbligatorio. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
					tabCertificazione.TabPages("tabPercipiente").Selected = True
					txtDATANASCITA.Focus()
					ControllaDati = False
					Exit Function
				Else
					DatoAnomaloDettagli = True
				End If
			End If
			' Municipality and province of birth are tested for text only. Nothing here looks them
			' up against a list, so any non-blank value passes.
			If Trim(txtCOMUNENASCITA.Text) = "" Then
				If MsgBox("Campo 6 - Comune nascita obbligatorio. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
					tabCertificazione.TabPages("tabPercipiente").Selected = True
					txtCOMUNENASCITA.Focus()
					ControllaDati = False
					Exit Function
				Else
					DatoAnomaloDettagli = True
				End If
			End If
			If Trim(txtPRNASCITA.Text) = "" Then
				If MsgBox("Campo 7 - Provincia di nascita obbligatorio. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
					tabCertificazione.TabPages("tabPercipiente").Selected = True
					txtPRNASCITA.Focus()
					ControllaDati = False
					Exit Function
				Else
					DatoAnomaloDettagli = True
				End If
			End If
		End If
		' The municipality fields 20 to 22 are required only when employee field 21 is non-zero
		' and the special category is neither "Z" nor "Z1". The two nested Ifs together exclude
		' both codes.
		If txtDB001021.Value <> 0 Then
			' Field 21 is read even when the employee section checkbox is clear, so a value left
			' in it still makes fields 20 to 22 required. An empty category combo compares unequal
			' to both "Z" and "Z1", so with nothing selected the address checks below do run.
			If Not cmbCATECORIEPARTICOLARI.SelectedValue = "Z" Then
				If Not cmbCATECORIEPARTICOLARI.SelectedValue = "Z1" Then
					' Fields 20 to 22 are tested one after the other. Each can be accepted
					' separately, so a user who leaves all three empty may answer up to three
					' warnings in this block alone.
					If Trim(txtCOMUNE2017.Text) = "" Then
						If MsgBox("Campo 20 - Comune obbligatorio. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
							tabCertificazione.TabPages("tabPercipiente").Selected = True
							txtCOMUNE2017.Focus()
							ControllaDati = False
							Exit Function
						Else
							DatoAnomaloDettagli = True
						End If
					End If
					If Trim(txtPR2017.Text) = "" Then
						If MsgBox("Campo 21 - Provincia obbligatorio. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
							tabCertificazione.TabPages("tabPercipiente").Selected = True
							txtPR2017.Focus()
							ControllaDati = False
							Exit Function
						Else
							DatoAnomaloDettagli = True
						End If
					End If
					If Trim(txtCODICECOMUNE2017.Text) = "" Then
						If MsgBox("Campo 22 - Codice Comune obbligatorio. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
							tabCertificazione.TabPages("tabPercipiente").Selected = True
							txtCODICECOMUNE2017.Focus()
							ControllaDati = False
							Exit Function
						Else
							DatoAnomaloDettagli = True
						End If
					End If
				End If
			End If
		End If
		' With the self-employed section on and causale "N", both address groups (fields 20 to 22
		' and 23 to 25) are required. Fields 20 to 22 may therefore be warned about twice if the
		' earlier block already flagged them.
		If chkQuadroH.Checked = True Then
			' The comparison uses the causale combo of the self-employed section. With no causale
			' selected, the value is not "N" and this whole group is skipped, even though the
			' section is switched on.
			If cmbAU001001.SelectedValue = "N" Then
				If Trim(txtCOMUNE2017.Text) = "" Then
					If MsgBox("Campo 20 - Comune obbligatorio. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
						tabCertificazione.TabPages("tabPercipiente").Selected = True
						txtCOMUNE2017.Focus()
						ControllaDati = False
						Exit Function
					Else
						DatoAnomaloDettagli = True
					End If
				End If
				If Trim(txtPR2017.Text) = "" Then
					If MsgBox("Campo 21 - Provincia obbligatorio. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
						tabCertificazione.TabPages("tabPercipiente").Selected = True
						txtPR2017.Focus()
						ControllaDati = False
						Exit Function
					Else
						DatoAnomaloDettagli = True
					End If
				End If
				If Trim(txtCODICECOMUNE2017.Text) = "" Then
					If MsgBox("Campo 22 - Codice Comune obbligatorio. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
						tabCertificazione.TabPages("tabPercipiente").Selected = True
						txtCODICECOMUNE2017.Focus()
						ControllaDati = False
						Exit Function
					Else
						DatoAnomaloDettagli = True
					End If
				End If
				' Fields 23 to 25 are checked only in this block. They are therefore required for
				' causale "N" alone and never because of field 21 of the employee section.
				If Trim(txtCOMUNE2018.Text) = "" Then
					If MsgBox("Campo 23 - Comune obbligatorio. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
						tabCertificazione.TabPages("tabPercipiente").Selected = True
						txtCOMUNE2018.Focus()
						ControllaDati = False
						Exit Function
					Else
						DatoAnomaloDettagli = True
					End If
				End If
				If Trim(txtPR2018.Text) = "" Then
					If MsgBox("Campo 24 - Provincia obbligatorio. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
						tabCertificazione.TabPages("tabPercipiente").Selected = True
						txtPR2018.Focus()
						ControllaDati = False
						Exit Function
					Else
						DatoAnomaloDettagli = True
					End If
				End If
				If Trim(txtCODICECOMUNE2018.Text) = "" Then
					If MsgBox("Campo 25 - Codice Comune obbligatorio. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
						tabCertificazione.TabPages("tabPercipiente").Selected = True
						txtCODICECOMUNE2018.Focus()
						ControllaDati = False
						Exit Function
					Else
						DatoAnomaloDettagli = True
					End If
				End If
			End If
		End If
		' A second code in field 30 is optional, but when given it is checked the same way as
		' field 1: numeric as a VAT number, otherwise as a personal code.
		If Trim(txtRCF.Text) <> "" Then
			' Unlike field 1, an empty field 30 raises nothing, and only a non-blank value is
			' validated. The emptiness test trims the text, while the validators below receive it
			' as typed.
			If IsNumeric(txtRCF.Text) = False Then
				If CheckCodFiscale(txtRCF.Text) = False Then
					If MsgBox("Campo 30 - Codice fiscale formalmente errato. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
						tabCertificazione.TabPages("tabPercipiente").Selected = True
						txtRCF.Focus()
						ControllaDati = False
						Exit Function
					Else
						DatoAnomaloDettagli = True
					End If
				End If
			Else
				' As for field 1, the numeric branch is tied to country "IT", so the VAT-number
				' rules of CheckPartitaIVA decide for every numeric code in field 30.
				If CheckPartitaIVA(txtRCF.Text, "IT") = False Then
					If MsgBox("Campo 30 - Codice fiscale formalmente errato. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
						tabCertificazione.TabPages("tabPercipiente").Selected = True
						txtRCF.Focus()
						ControllaDati = False
						Exit Function
					Else
						DatoAnomaloDettagli = True
					End If
				End If
			End If
		End If
		' A foreign code in the recipient section makes the foreign country code in field 43
		' required.
		If Trim(txtECF.Text) <> "" Then
			' The requirement depends only on txtECF. When the foreign code is blank the state
			' combo is not required, and a state chosen without a foreign code is not reported
			' either.
			If cmbECODICESTATO.SelectedValue = Nothing Then
				If MsgBox("Campo 43 - Codice stato estero obbligatorio. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
					tabCertificazione.TabPages("tabPercipiente").Selected = True
					cmbECODICESTATO.Focus()
					ControllaDati = False
					Exit Function
				Else
					DatoAnomaloDettagli = True
				End If
			End If
		End If
		' Any TipoModello other than "0" requires both protocol fields. With "0" they are not
		' checked at all.
		If TipoModello <> "0" Then
			' A String compared with a number is converted to a number. A protocol typed as all
			' zeros is caught here even though its length may be right. For example, seventeen
			' zeros pass the length check below but equal 0.
			If Val(txtPROTOCOLLO_SOST_ANN.Text) = 0 Then
				' Val reads digits from the start of the text and stops at the first character it
				' cannot use. So "12AB" gives 12 and passes this test, while an empty field gives
				' 0 and warns here, then warns again at the length test below if accepted.
				If MsgBox("Campo protocollo telematico non corretto. Previsti 17 numeri. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
					tabCertificazione.TabPages("tabPercipiente").Selected = True
					txtPROTOCOLLO_SOST_ANN.Focus()
					ControllaDati = False
					Exit Function
				Else
					' Accepting here does not skip the length test that follows, so a protocol
					' that is both zero-valued and of the wrong length can produce two warnings in
					' a row for the same field.
					DatoAnomaloDettagli = True
				End If

			End If
			' The replacement or cancellation protocol must be exactly 17 characters. The message
			' asks for digits, but only the length is checked here.
			If Len(txtPROTOCOLLO_SOST_ANN.Text) <> 17 Then
				' For example, a 16-digit protocol has a non-zero Val and passes the first test,
				' then warns here because 16 is not 17. An 18-digit one warns the same way.
				If MsgBox("Campo protocollo telematico non corretto. Previsti 17 numeri. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
					tabCertificazione.TabPages("tabPercipiente").Selected = True
					txtPROTOCOLLO_SOST_ANN.Focus()
					ControllaDati = False
					Exit Function
				Else
					DatoAnomaloDettagli = True
				End If
			End If
			' The second protocol goes through the same pair of tests with 6 in place of 17. For
			' example, "00123" passes the zero test with value 123 and then warns on length
			' because it has only 5 characters.
			If Val(txtPROTOCOLLO.Text) = 0 Then
				If MsgBox("Campo protocollo non corretto. Previsti 6 numeri. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
					tabCertificazione.TabPages("tabPercipiente").Selected = True
					txtPROTOCOLLO.Focus()
					ControllaDati = False
					Exit Function
				Else
					DatoAnomaloDettagli = True
				End If
			End If
			' The second protocol field must be exactly 6 characters. As above, zeros are caught
			' by the numeric test before this length test.
			If Len(txtPROTOCOLLO.Text) <> 6 Then
				If MsgBox("Campo protocollo non corretto. Previsti 6 numeri. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
					tabCertificazione.TabPages("tabPercipiente").Selected = True
					txtPROTOCOLLO.Focus()
					ControllaDati = False
					Exit Function
				Else
					DatoAnomaloDettagli = True
				End If
			End If
		End If
		' Everything up to the matching End If belongs to the employee section and is skipped
		' entirely when its checkbox is clear. That includes the dependant rows and the company
		' number at the end.
		If chkQuadroG.Checked = True Then
			' The sum of fields 6 and 7 may be at most 365. For example, 200 + 165 = 365 passes
			' and 200 + 166 = 366 warns.
			If txtDB001006.Value + txtDB001007.Value >= 366 Then
				' The refusal selects inner page G1, the same page used by every refusal up to
				' field 35, before the focus moves to field 6.
				If MsgBox("La somma dei campi 6 e 7  non può superare 365. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
					' The employee section has its own inner tab control, so both the outer and
					' the inner page are selected before focusing.
					tabCertificazione.TabPages("tabG").Selected = True
					UiTabPageG.TabPages("UiTabPageG1").Selected = True
					txtDB001006.Focus()
					ControllaDati = False
					Exit Function
				Else
					DatoAnomaloDettagli = True
				End If
			End If
			' The start date in field 8 becomes required as soon as any of fields 1, 2 or 3 is
			' non-zero. Field 4 is checked on its own just below with a separate message.
			If txtDB001008.Text = "" Then
				' Only the sum is tested, so any one of fields 1, 2 or 3 being non-zero is enough.
				' The date itself is compared without Trim, so only a truly empty string counts as
				' missing and any typed character satisfies it.
				If txtDB001001.Value + txtDB001002.Value + txtDB001003.Value <> 0 Then
					If MsgBox("Campo 8 Data inizio obbligatorio se compilato il Campo 1, 2 o 3. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
						tabCertificazione.TabPages("tabG").Selected = True
						UiTabPageG.TabPages("UiTabPageG1").Selected = True
						txtDB001008.Focus()
						ControllaDati = False
						Exit Function
					Else
						DatoAnomaloDettagli = True
					End If
				End If
			End If
			If txtDB001008.Text = "" Then
				' This is tested apart from fields 1 to 3 so the message can name field 4. When
				' both conditions hold, the first message is shown and, if accepted, this one
				' follows for the same empty date.
				If txtDB001004.Value <> 0 Then
					If MsgBox("Campo 8 Data inizio obbligatorio se compilato il Campo 4 Altri redditi assimilati. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
						tabCertificazione.TabPages("tabG").Selected = True
						UiTabPageG.TabPages("UiTabPageG1").Selected = True
						txtDB001008.Focus()
						ControllaDati = False
						Exit Function
					Else
						DatoAnomaloDettagli = True
					End If
				End If
			End If
			' Fields 21, 22 and 29 are capped by the total of fields 1 to 5. The cap applies only
			' when box 476 is ticked and field 361 is positive; otherwise these three checks are
			' skipped.
			If chkDB001476.Checked = True And txtDB001361.Value > 0 Then
				' The cap is the same five-field total that is used again for fields 22 and 29 and
				' for the 43% threshold of field 361. For example, with fields 1 to 5 totalling
				' 20,000, a field 21 of 20,000 passes and 20,000.01 warns.
				If txtDB001021.Value > (txtDB001001.Value + txtDB001002.Value + txtDB001003.Value + txtDB001004.Value + txtDB001005.Value) Then
					If MsgBox("Il campo 21 non può essere superiore alla somma del campo 1 + campo 2 + campo 3 + campo 4 + campo 5 se è barrata la casella 476 e il campo 361 è maggiore di 0. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
						tabCertificazione.TabPages("tabG").Selected = True
						UiTabPageG.TabPages("UiTabPageG1").Selected = True
						txtDB001021.Focus()
						ControllaDati = False
						Exit Function
					Else
						DatoAnomaloDettagli = True
					End If
				End If
			End If
			' The box-476 and field-361 condition is tested again before each of the three capped
			' fields. And evaluates both operands every time, so both controls are read on each
			' test.
			If chkDB001476.Checked = True And txtDB001361.Value > 0 Then
				If txtDB001022.Value > (txtDB001001.Value + txtDB001002.Value + txtDB001003.Value + txtDB001004.Value + txtDB001005.Value) Then
					If MsgBox("Il campo 22 non può essere superiore alla somma del campo 1 + campo 2 + campo 3 + campo 4 + campo 5 se è barrata la casella 476 e il campo 361 è maggiore di 0. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
						tabCertificazione.TabPages("tabG").Selected = True
						UiTabPageG.TabPages("UiTabPageG1").Selected = True
						txtDB001022.Focus()
						ControllaDati = False
						Exit Function
					Else
						DatoAnomaloDettagli = True
					End If
				End If
			End If
			If chkDB001476.Checked = True And txtDB001361.Value > 0 Then
				' Field 29 is held to the same total of fields 1 to 5 as fields 21 and 22, under
				' the same box-476 and field-361 condition.
				If txtDB001029.Value > (txtDB001001.Value + txtDB001002.Value + txtDB001003.Value + txtDB001004.Value + txtDB001005.Value) Then
					If MsgBox("Il campo 29 non può essere superiore alla somma del campo 1 + campo 3 + campo 4 + campo 5 se è barrata la casella 476 e il campo 361 è maggiore di 0. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
						tabCertificazione.TabPages("tabG").Selected = True
						UiTabPageG.TabPages("UiTabPageG1").Selected = True
						txtDB001029.Focus()
						ControllaDati = False
						Exit Function
					Else
						DatoAnomaloDettagli = True
					End If
				End If
			End If
			' Fields 30 and 31 may not exceed field 21, independent of box 476.
			If txtDB001030.Value > txtDB001021.Value Then
				' Field 21 is the same value that made the address fields 20 to 22 required
				' earlier, and here it acts as an upper limit. For example, with 21 = 5,000, a
				' field 30 of 5,000 passes and 5,000.50 warns.
				If MsgBox("Il campo 30 non può essere superiore al campo 21. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
					tabCertificazione.TabPages("tabG").Selected = True
					UiTabPageG.TabPages("UiTabPageG1").Selected = True
					txtDB001030.Focus()
					ControllaDati = False
					Exit Function
				Else
					DatoAnomaloDettagli = True
				End If
			End If
			' Field 31 has the same cap as field 30 and is tested separately, so both can warn one
			' after the other.
			If txtDB001031.Value > txtDB001021.Value Then
				If MsgBox("Il campo 31 non può essere superiore al campo 21. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
					tabCertificazione.TabPages("tabG").Selected = True
					UiTabPageG.TabPages("UiTabPageG1").Selected = True
					txtDB001031.Focus()
					ControllaDati = False
					Exit Function
				Else
					DatoAnomaloDettagli = True
				End If
			End If
			' Field 32 is capped by a two-field sum, fields 33 and 34 by one field each, and field
			' 35 by another two-field sum. Every comparison is strict, so a value equal to its cap
			' passes.
			If txtDB001032.Value > txtDB001023.Value + txtDB001024.Value Then
				If MsgBox("Il campo 32 non può essere superiore alla samma del campo 23 e 24. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
					tabCertificazione.TabPages("tabG").Selected = True
					UiTabPageG.TabPages("UiTabPageG1").Selected = True
					txtDB001032.Focus()
					ControllaDati = False
					Exit Function
				Else
					DatoAnomaloDettagli = True
				End If
			End If
			If txtDB001033.Value > txtDB001026.Value Then
				If MsgBox("Il campo 33 non può essere superiore al campo 26. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
					tabCertificazione.TabPages("tabG").Selected = True
					UiTabPageG.TabPages("UiTabPageG1").Selected = True
					txtDB001033.Focus()
					ControllaDati = False
					Exit Function
				Else
					DatoAnomaloDettagli = True
				End If
			End If
			If txtDB001034.Value > txtDB001027.Value Then
				If MsgBox("Il campo 34 non può essere superiore al campo 27. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
					tabCertificazione.TabPages("tabG").Selected = True
					UiTabPageG.TabPages("UiTabPageG1").Selected = True
					txtDB001034.Focus()
					ControllaDati = False
					Exit Function
				Else
					DatoAnomaloDettagli = True
				End If
			End If
			' For example, with 25 = 300 and 28 = 200, field 35 may be anything up to 500, and
			' 500.01 warns.
			If txtDB001035.Value > txtDB001025.Value + txtDB001028.Value Then
				If MsgBox("Il campo 35 non può essere superiore alla samma del campo 25 e 28. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
					tabCertificazione.TabPages("tabG").Selected = True
					UiTabPageG.TabPages("UiTabPageG1").Selected = True
					txtDB001035.Focus()
					ControllaDati = False
					Exit Function
				Else
					DatoAnomaloDettagli = True
				End If
			End If
			' Field 75 is numeric and counts as missing at zero. Fields 85, 125, 285, 325, 399 and
			' 595 are checked as empty text instead.
			If txtDB001075.Value = 0 Then
				' From here the refusals select inner page G2, which every check from field 75 to
				' field 153 uses. Fields 71 and 74 are summed, so either one alone makes 75
				' required.
				If txtDB001071.Value + txtDB001074.Value <> 0 Then
					If MsgBox("Il campo 75 è obbligatorio se valorizzato il compo 71 o il campo 74. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
						tabCertificazione.TabPages("tabG").Selected = True
						UiTabPageG.TabPages("UiTabPageG2").Selected = True
						txtDB001075.Focus()
						ControllaDati = False
						Exit Function
					Else
						DatoAnomaloDettagli = True
					End If
				End If
			End If
			If txtDB001085.Text = "" Then
				' Field 85 is tested as text, so any typed content satisfies it. Fields 81 and 84
				' are summed, so either one alone makes 85 required.
				If txtDB001081.Value + txtDB001084.Value <> 0 Then
					If MsgBox("Il campo 85 è obbligatorio se valorizzato il compo 81 o il campo 84. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
						tabCertificazione.TabPages("tabG").Selected = True
						UiTabPageG.TabPages("UiTabPageG2").Selected = True
						txtDB001085.Focus()
						ControllaDati = False
						Exit Function
					Else
						DatoAnomaloDettagli = True
					End If
				End If
			End If
			If txtDB001125.Text = "" Then
				' Field 125 depends on field 124 alone, and like field 85 it counts as missing
				' only when its text is empty.
				If txtDB001124.Value <> 0 Then
					If MsgBox("Il campo 125 è obbligatorio se valorizzato il compo 124. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
						tabCertificazione.TabPages("tabG").Selected = True
						UiTabPageG.TabPages("UiTabPageG2").Selected = True
						txtDB001125.Focus()
						ControllaDati = False
						Exit Function
					Else
						DatoAnomaloDettagli = True
					End If
				End If
			End If
			' Field 131 must not exceed 121 + 122. For example, 121 = 400 and 122 = 100 allow up
			' to 500. The same shape repeats for 133 against 126 + 127, while 132 is capped by the
			' single field 124.
			If txtDB001131.Value > txtDB001121.Value + txtDB001122.Value Then
				If MsgBox("Il campo 131 non può essere superiore alla samma del campo 121 e 122. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
					tabCertificazione.TabPages("tabG").Selected = True
					UiTabPageG.TabPages("UiTabPageG2").Selected = True
					txtDB001131.Focus()
					ControllaDati = False
					Exit Function
				Else
					DatoAnomaloDettagli = True
				End If
			End If
			If txtDB001132.Value > txtDB001124.Value Then
				If MsgBox("Il campo 132 non può essere superiore al campo 124. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
					tabCertificazione.TabPages("tabG").Selected = True
					UiTabPageG.TabPages("UiTabPageG2").Selected = True
					txtDB001132.Focus()
					ControllaDati = False
					Exit Function
				Else
					DatoAnomaloDettagli = True
				End If
			End If
			If txtDB001133.Value > txtDB001126.Value + txtDB001127.Value Then
				If MsgBox("Il campo 133 non può essere superiore alla samma del campo 126 e 127. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
					tabCertificazione.TabPages("tabG").Selected = True
					UiTabPageG.TabPages("UiTabPageG2").Selected = True
					txtDB001133.Focus()
					ControllaDati = False
					Exit Function
				Else
					DatoAnomaloDettagli = True
				End If
			End If
			' The 141 and 151 tests warn when the field has a value but all fourteen of its source
			' fields are zero. A single non-zero source is enough to pass.
			If txtDB001141.Value <> 0 Then
				' Fields 141 and 151 share the same list of source fields. A change to this list
				' has to be made in both places.
				If txtDB001061.Value + txtDB001091.Value + txtDB001101.Value + txtDB001106.Value + txtDB001111.Value + txtDB001121.Value + txtDB001126.Value + txtDB001261.Value + txtDB001291.Value + txtDB001301.Value + txtDB001306.Value + txtDB001311.Value + txtDB001321.Value + txtDB001326.Value = 0 Then
					If MsgBox("Il campo 141 può essere valorizzato solo se presente almeno uno dei campi 61, 91, 101, 106, 111, 121, 126, 261, 291, 301, 306, 311, 321, 326. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
						tabCertificazione.TabPages("tabG").Selected = True
						UiTabPageG.TabPages("UiTabPageG2").Selected = True
						txtDB001141.Focus()
						ControllaDati = False
						Exit Function
					Else
						DatoAnomaloDettagli = True
					End If
				End If
			End If
			If txtDB001142.Value <> 0 Then
				' Fields 142 and 152 share the source fields 71 and 271. Fields 143 and 153 share
				' 81, 124, 281 and 324.
				If txtDB001071.Value + txtDB001271.Value = 0 Then
					If MsgBox("Il campo 142 può essere valorizzato solo se presente almeno uno dei campi 71, 271. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
						tabCertificazione.TabPages("tabG").Selected = True
						UiTabPageG.TabPages("UiTabPageG2").Selected = True
						txtDB001142.Focus()
						ControllaDati = False
						Exit Function
					Else
						DatoAnomaloDettagli = True
					End If
				End If
			End If
			If txtDB001143.Value <> 0 Then
				If txtDB001081.Value + txtDB001124.Value + txtDB001281.Value + txtDB001324.Value = 0 Then
					If MsgBox("Il campo 143 può essere valorizzato solo se presente almeno uno dei campi 81, 124, 281, 324. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
						tabCertificazione.TabPages("tabG").Selected = True
						UiTabPageG.TabPages("UiTabPageG2").Selected = True
						txtDB001143.Focus()
						ControllaDati = False
						Exit Function
					Else
						DatoAnomaloDettagli = True
					End If
				End If
			End If
			' Field 151 is tested against the same fourteen-field sum as 141, but the two checks
			' are independent, so a user may see both messages one after the other.
			If txtDB001151.Value <> 0 Then
				If txtDB001061.Value + txtDB001091.Value + txtDB001101.Value + txtDB001106.Value + txtDB001111.Value + txtDB001121.Value + txtDB001126.Value + txtDB001261.Value + txtDB001291.Value + txtDB001301.Value + txtDB001306.Value + txtDB001311.Value + txtDB001321.Value + txtDB001326.Value = 0 Then
					If MsgBox("Il campo 151 può essere valorizzato solo se presente almeno uno dei campi 61, 91, 101, 106, 111, 121, 126, 261, 291, 301, 306, 311, 321, 326. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
						tabCertificazione.TabPages("tabG").Selected = True
						UiTabPageG.TabPages("UiTabPageG2").Selected = True
						txtDB001151.Focus()
						ControllaDati = False
						Exit Function
					Else
						DatoAnomaloDettagli = True
					End If
				End If
			End If
			If txtDB001152.Value <> 0 Then
				If txtDB001071.Value + txtDB001271.Value = 0 Then
					If MsgBox("Il campo 152 può essere valorizzato solo se presente almeno uno dei campi 71, 271. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
						tabCertificazione.TabPages("tabG").Selected = True
						UiTabPageG.TabPages("UiTabPageG2").Selected = True
						txtDB001152.Focus()
						ControllaDati = False
						Exit Function
					Else
						DatoAnomaloDettagli = True
					End If
				End If
			End If
			If txtDB001153.Value <> 0 Then
				If txtDB001081.Value + txtDB001124.Value + txtDB001281.Value + txtDB001324.Value = 0 Then
					If MsgBox("Il campo 153 può essere valorizzato solo se presente almeno uno dei campi 81, 124, 281, 324. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
						tabCertificazione.TabPages("tabG").Selected = True
						UiTabPageG.TabPages("UiTabPageG2").Selected = True
						txtDB001153.Focus()
						ControllaDati = False
						Exit Function
					Else
						DatoAnomaloDettagli = True
					End If
				End If
			End If
			' Any non-zero value in fields 161 to 167 requires at least one of fields 61, 153, 261
			' or 333. The focus goes to 161 whichever of the seven is filled.
			If txtDB001161.Value + txtDB001162.Value + txtDB001163.Value + txtDB001164.Value + txtDB001165.Value + txtDB001166.Value + txtDB001167.Value <> 0 Then
				' Field 153 is a capped field above and also one of the four enabling fields here.
				' The refusal selects inner page G3, which the checks from 161 to 333 use.
				If txtDB001061.Value + txtDB001153.Value + txtDB001261.Value + txtDB001333.Value = 0 Then
					If MsgBox("I campi dal 161 al 167  possono essere valorizzati solo se presente almeno uno dei campi 61, 153, 261, 333. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
						tabCertificazione.TabPages("tabG").Selected = True
						UiTabPageG.TabPages("UiTabPageG3").Selected = True
						txtDB001161.Focus()
						ControllaDati = False
						Exit Function
					Else
						DatoAnomaloDettagli = True
					End If
				End If
			End If
			' Field 275 is numeric and counts as missing at zero, like field 75. Fields 285 and
			' 325 below are text and count as missing only when empty.
			If txtDB001275.Value = 0 Then
				If txtDB001271.Value + txtDB001274.Value <> 0 Then
					If MsgBox("Il campo 275 è obbligatorio se valorizzato il compo 271 o 274. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
						tabCertificazione.TabPages("tabG").Selected = True
						UiTabPageG.TabPages("UiTabPageG3").Selected = True
						txtDB001275.Focus()
						ControllaDati = False
						Exit Function
					Else
						DatoAnomaloDettagli = True
					End If
				End If
			End If
			If txtDB001285.Text = "" Then
				If txtDB001281.Value + txtDB001284.Value <> 0 Then
					If MsgBox("Il campo 285 è obbligatorio se valorizzato il compo 281 o 284. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
						tabCertificazione.TabPages("tabG").Selected = True
						UiTabPageG.TabPages("UiTabPageG3").Selected = True
						txtDB001285.Focus()
						ControllaDati = False
						Exit Function
					Else
						DatoAnomaloDettagli = True
					End If
				End If
			End If
			If txtDB001325.Text = "" Then
				If txtDB001324.Value <> 0 Then
					If MsgBox("Il campo 325 è obbligatorio se valorizzato il compo 324. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
						tabCertificazione.TabPages("tabG").Selected = True
						UiTabPageG.TabPages("UiTabPageG3").Selected = True
						txtDB001325.Focus()
						ControllaDati = False
						Exit Function
					Else
						DatoAnomaloDettagli = True
					End If
				End If
			End If
			' Fields 331 to 333 follow the 131 to 133 pattern on the 321 to 327 range. 331 is
			' capped by 321 + 322, 332 by 324 alone, and 333 by 326 + 327.
			If txtDB001331.Value > txtDB001321.Value + txtDB001322.Value Then
				If MsgBox("Il campo 331 non può essere superiore al campo 321 + 322. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
					tabCertificazione.TabPages("tabG").Selected = True
					UiTabPageG.TabPages("UiTabPageG3").Selected = True
					txtDB001331.Focus()
					ControllaDati = False
					Exit Function
				Else
					DatoAnomaloDettagli = True
				End If
			End If
			If txtDB001332.Value > txtDB001324.Value Then
				If MsgBox("Il campo 332 non può essere superiore al campo 324. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
					tabCertificazione.TabPages("tabG").Selected = True
					UiTabPageG.TabPages("UiTabPageG3").Selected = True
					txtDB001332.Focus()
					ControllaDati = False
					Exit Function
				Else
					DatoAnomaloDettagli = True
				End If
			End If
			If txtDB001333.Value > txtDB001326.Value + txtDB001327.Value Then
				If MsgBox("Il campo 333 non può essere superiore al campo 326 + 327. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
					tabCertificazione.TabPages("tabG").Selected = True
					UiTabPageG.TabPages("UiTabPageG3").Selected = True
					txtDB001333.Focus()
					ControllaDati = False
					Exit Function
				Else
					DatoAnomaloDettagli = True
				End If
			End If
			' Everything up to the matching End If runs only for a non-zero field 361. The
			' refusals from here select inner page G4, which every check through field 399 uses.
			If txtDB001361.Value <> 0 Then
				' The cap for field 361 is 43% of the total of fields 1 to 5. For example, a total
				' of 10,000 gives 4,300, so 4,300.01 warns. With a zero total the cap stays 0, and
				' any non-zero 361 warns.
				Dim impSoglia361992 As Decimal = txtDB001001.Value + txtDB001002.Value + txtDB001003.Value + txtDB001004.Value + txtDB001005.Value
				' Both totals are declared inside the If, so they exist only while 361 is
				' non-zero. The arithmetic is done in Decimal without rounding. For example, a
				' total of 1,234.56 gives a cap of 530.8608.
				Dim imp43 As Decimal = 0
				If impSoglia361992 <> 0 Then
					imp43 = (impSoglia361992 * 43) / 100
				End If
				' The comparison is strict, so a 361 exactly equal to 43% of the total passes and
				' only a larger value warns.
				If txtDB001361.Value > imp43 Then
					If MsgBox("Il campo 361 non può essere superiore del 43% della somma die campi 1, 2, 3, 4 e 5. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
						tabCertificazione.TabPages("tabG").Selected = True
						UiTabPageG.TabPages("UiTabPageG4").Selected = True
						txtDB001361.Focus()
						ControllaDati = False
						Exit Function
					Else
						DatoAnomaloDettagli = True
					End If
				End If
				' This check is nested inside the "361 non-zero" block. The "Z" and "Z1"
				' categories warn only when field 361 holds a value, and the focus goes to 361.
				If cmbCATECORIEPARTICOLARI.SelectedValue = "Z" Or cmbCATECORIEPARTICOLARI.SelectedValue = "Z1" Then
					If MsgBox("In presenza del caso particolare 'Z' o 'Z1' il campo 101 non deve essere compilato. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
						tabCertificazione.TabPages("tabG").Selected = True
						UiTabPageG.TabPages("UiTabPageG4").Selected = True
						txtDB001361.Focus()
						ControllaDati = False
						Exit Function
					Else
						DatoAnomaloDettagli = True
					End If
				End If
			End If
			' Field 366 may not exceed 1,200 and field 367 may not exceed 1,880. The limits are
			' fixed constants.
			If txtDB001366.Value > 1200 Then
				' Both limits are inclusive. For example, 1,200 and 1,880 pass, while 1,200.01 and
				' 1,880.01 warn.
				If MsgBox("Il campo 366 non può essere superiore a 1.200. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
					tabCertificazione.TabPages("tabG").Selected = True
					UiTabPageG.TabPages("UiTabPageG4").Selected = True
					txtDB001366.Focus()
					ControllaDati = False
					Exit Function
				Else
					DatoAnomaloDettagli = True
				End If
			End If
			If txtDB001367.Value > 1880 Then
				If MsgBox("Il campo 367 non può essere superiore a 1.880. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
					tabCertificazione.TabPages("tabG").Selected = True
					UiTabPageG.TabPages("UiTabPageG4").Selected = True
					txtDB001367.Focus()
					ControllaDati = False
					Exit Function
				Else
					DatoAnomaloDettagli = True
				End If
			End If
			' The total of fields 362, 363, 367, 368 and 369 is compared with 361. Only when the
			' total is not above 361 must field 373 equal either the total or 361. For example,
			' with 362 = 100, 363 = 50, others 0 and 361 = 200, field 373 must be 150 or 200. A
			' total above 361 skips the check.
			Dim ammSpetRiden369 As Decimal = 0
			' Field 367 is part of this total and is the same field just capped at 1,880. Field
			' 366 is not included.
			ammSpetRiden369 = txtDB001362.Value + txtDB001363.Value + txtDB001367.Value + txtDB001368.Value + txtDB001369.Value
			If ammSpetRiden369 <= txtDB001361.Value Then
				If ammSpetRiden369 <> txtDB001373.Value Then
					If txtDB001373.Value <> txtDB001361.Value Then
						If MsgBox("Il campo 373 deve essere uguale alla somma dei campi 362 363 367 365 369 o deve essere uguale al campo 361. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
							tabCertificazione.TabPages("tabG").Selected = True
							UiTabPageG.TabPages("UiTabPageG4").Selected = True
							txtDB001373.Focus()
							ControllaDati = False
							Exit Function
						Else
							DatoAnomaloDettagli = True
						End If
					End If
				End If
			End If
			' Field 375 and fields 376 to 378 go together. Without 375, any of the others filled
			' warns. With 375 chosen, each of 376, 377 and 378 must be filled.
			If cmbDB001375.SelectedValue = Nothing Then
				' Field 376 is text and tested for emptiness, while 377 and 378 are numeric and
				' tested against zero. All three refusals on this side focus field 375, since that
				' is the value missing.
				If txtDB001376.Text <> "" Then
					If MsgBox("Il campo 375 è obbligatorio se compilato il campo 376. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
						tabCertificazione.TabPages("tabG").Selected = True
						UiTabPageG.TabPages("UiTabPageG4").Selected = True
						cmbDB001375.Focus()
						ControllaDati = False
						Exit Function
					Else
						DatoAnomaloDettagli = True
					End If
				End If
				If txtDB001377.Value <> 0 Then
					If MsgBox("Il campo 375 è obbligatorio se compilato il campo 377. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
						tabCertificazione.TabPages("tabG").Selected = True
						UiTabPageG.TabPages("UiTabPageG4").Selected = True
						cmbDB001375.Focus()
						ControllaDati = False
						Exit Function
					Else
						DatoAnomaloDettagli = True
					End If
				End If
				If txtDB001378.Value <> 0 Then
					If MsgBox("Il campo 375 è obbligatorio se compilato il campo 378. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
						tabCertificazione.TabPages("tabG").Selected = True
						UiTabPageG.TabPages("UiTabPageG4").Selected = True
						cmbDB001375.Focus()
						ControllaDati = False
						Exit Function
					Else
						DatoAnomaloDettagli = True
					End If
				End If
			Else
				' In this branch each missing companion field gets its own focus, unlike the
				' branch above, where the focus always goes back to field 375.
				If txtDB001376.Text = "" Then
					If MsgBox("Il campo 376 è obbligatorio se compilato il campo 375. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
						tabCertificazione.TabPages("tabG").Selected = True
						UiTabPageG.TabPages("UiTabPageG4").Selected = True
						txtDB001376.Focus()
						ControllaDati = False
						Exit Function
					Else
						DatoAnomaloDettagli = True
					End If
				End If
				If txtDB001377.Value = 0 Then
					If MsgBox("Il campo 377 è obbligatorio se compilato il campo 375. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
						tabCertificazione.TabPages("tabG").Selected = True
						UiTabPageG.TabPages("UiTabPageG4").Selected = True
						txtDB001377.Focus()
						ControllaDati = False
						Exit Function
					Else
						DatoAnomaloDettagli = True
					End If
				End If
				If txtDB001378.Value = 0 Then
					If MsgBox("Il campo 378 è obbligatorio se compilato il campo 375. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
						tabCertificazione.TabPages("tabG").Selected = True
						UiTabPageG.TabPages("UiTabPageG4").Selected = True
						txtDB001378.Focus()
						ControllaDati = False
						Exit Function
					Else
						DatoAnomaloDettagli = True
					End If
				End If
			End If
			' The group 391 to 393 is checked only when field 1 is non-zero.
			If txtDB001001.Value <> 0 Then
				' A missing 391 can raise two messages: this one and, after acceptance, the zero
				' test below. A late-bound Nothing compared with 0 is treated as 0, so it counts
				' as equal there too.
				If cmbDB001391.SelectedValue = Nothing Then
					If MsgBox("Il campo 391 è obbligatorio. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
						tabCertificazione.TabPages("tabG").Selected = True
						UiTabPageG.TabPages("UiTabPageG4").Selected = True
						cmbDB001391.Focus()
						ControllaDati = False
						Exit Function
					Else
						DatoAnomaloDettagli = True
					End If
				End If
				If cmbDB001391.SelectedValue = 0 Then
					If MsgBox("Il campo 391 è obbligatorio. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
						tabCertificazione.TabPages("tabG").Selected = True
						UiTabPageG.TabPages("UiTabPageG4").Selected = True
						cmbDB001391.Focus()
						ControllaDati = False
						Exit Function
					Else
						DatoAnomaloDettagli = True
					End If
				End If
				' Value 1 in field 391 requires field 392. Every other value, including an empty
				' 391 that the user just accepted, goes to the Else branch. There, 392 must be
				' zero and 393 must be filled.
				If cmbDB001391.SelectedValue = 1 Then
					If txtDB001392.Value = 0 Then
						If MsgBox("Il campo 392 è obbligatorio se il campo 391 è uguale a 1. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
							tabCertificazione.TabPages("tabG").Selected = True
							UiTabPageG.TabPages("UiTabPageG4").Selected = True
							txtDB001392.Focus()
							ControllaDati = False
							Exit Function
						Else
							DatoAnomaloDettagli = True
						End If
					End If
				Else
					' For example, 391 = 2 with 392 = 50 warns here. If that is accepted, a zero
					' 393 warns next, each with its own focus.
					If txtDB001392.Value <> 0 Then
						If MsgBox("Il campo 392 deve essere 0 se il campo 391 è uguale a 2. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
							tabCertificazione.TabPages("tabG").Selected = True
							UiTabPageG.TabPages("UiTabPageG4").Selected = True
							txtDB001392.Focus()
							ControllaDati = False
							Exit Function
						Else
							DatoAnomaloDettagli = True
						End If
					End If
					If txtDB001393.Value = 0 Then
						If MsgBox("Il campo 393 è obbligatorio se il campo 391 è uguale a 2. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
							tabCertificazione.TabPages("tabG").Selected = True
							UiTabPageG.TabPages("UiTabPageG4").Selected = True
							txtDB001393.Focus()
							ControllaDati = False
							Exit Function
						Else
							DatoAnomaloDettagli = True
						End If
					End If
				End If
			End If
			' Field 399 is text and becomes required when 396 is non-zero. It is the last check on
			' page G4; the checks that follow move to G5.
			If txtDB001399.Text = "" Then
				If txtDB001396.Value <> 0 Then
					If MsgBox("Il campo 399 è obbligatorio se valorizzato il compo 396. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
						tabCertificazione.TabPages("tabG").Selected = True
						UiTabPageG.TabPages("UiTabPageG4").Selected = True
						txtDB001399.Focus()
						ControllaDati = False
						Exit Function
					Else
						DatoAnomaloDettagli = True
					End If
				End If
			End If
			' Without field 411, any non-zero amount in fields 412 to 423 other than 415 warns.
			' Field 415 is text and is tested on its own below.
			If cmbDB001411.SelectedValue = Nothing Then
				' Eleven amounts are summed: fields 412 to 423 without 415. Any one of them
				' non-zero while 411 is empty warns, and the focus goes to 411 whichever amount
				' caused it.
				If txtDB001412.Value + txtDB001413.Value + txtDB001414.Value + txtDB001416.Value + txtDB001417.Value + txtDB001418.Value + txtDB001419.Value + txtDB001420.Value + txtDB001421.Value + txtDB001422.Value + txtDB001423.Value <> 0 Then
					If MsgBox("Il campo 411 è obbligatorio se è presente almeno un campo da 412 a 423. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
						tabCertificazione.TabPages("tabG").Selected = True
						UiTabPageG.TabPages("UiTabPageG5").Selected = True
						cmbDB001411.Focus()
						ControllaDati = False
						Exit Function
					Else
						DatoAnomaloDettagli = True
					End If
				End If
				' In this branch a date in 415 without a value in 411 is reported too, with the
				' focus on 411. The date's own format is checked later, whether or not 411 is set.
				If txtDB001415.Text <> "" Then
					If MsgBox("Il campo 415 è obbligatorio se è presente almeno un campo da 411. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
						tabCertificazione.TabPages("tabG").Selected = True
						UiTabPageG.TabPages("UiTabPageG5").Selected = True
						cmbDB001411.Focus()
						ControllaDati = False
						Exit Function
					Else
						DatoAnomaloDettagli = True
					End If
				End If
			Else
				' Value 4 in field 411 with a non-zero 414 is exempt from needing 412 or 413.
				' Every other case with 411 set needs one of them.
				If cmbDB001411.SelectedValue = 4 And txtDB001414.Value <> 0 Then

				Else
					' The If branch above is empty, so only this Else does anything. For example,
					' 411 = 4 with 414 = 300 skips the test, while 411 = 4 with 414 = 0 still
					' needs 412 or 413.
					If txtDB001412.Value + txtDB001413.Value = 0 Then
						If MsgBox("Se campo 411 è compilato deve essere presente un valore nel campo 412 o 413. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
							tabCertificazione.TabPages("tabG").Selected = True
							UiTabPageG.TabPages("UiTabPageG5").Selected = True
							txtDB001412.Focus()
							ControllaDati = False
							Exit Function
						Else
							DatoAnomaloDettagli = True
						End If
					End If
				End If
				' Field 417 is allowed only with 411 = 3 and may not exceed 2,583. Both checks run
				' only when 417 is non-zero.
				If txtDB001417.Value <> 0 Then
					' This is reached only with 411 set. Any value of 411 other than 3 warns when
					' 417 is non-zero, and the focus goes to 417.
					If cmbDB001411.SelectedValue <> 3 Then
						If MsgBox("Il campo 417 può essere valorizzato solo se il campo 411 assume il valore 3. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
							tabCertificazione.TabPages("tabG").Selected = True
							UiTabPageG.TabPages("UiTabPageG5").Selected = True
							txtDB001417.Focus()
							ControllaDati = False
							Exit Function
						Else
							DatoAnomaloDettagli = True
						End If
					End If
					' The cap is inclusive. For example, 2,583 passes and 2,583.01 warns.
					If txtDB001417.Value > 2583 Then
						If MsgBox("Il campo 147 può essere maggiore di 2.583,00. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
							tabCertificazione.TabPages("tabG").Selected = True
							UiTabPageG.TabPages("UiTabPageG5").Selected = True
							txtDB001417.Focus()
							ControllaDati = False
							Exit Function
						Else
							DatoAnomaloDettagli = True
						End If
					End If
				End If
			End If
			' This runs whether or not 411 is set, so a badly formed date in 415 is still reported
			' after the 411 warnings were accepted.
			If txtDB001415.Text <> "" Then
				' IsDate parses with the current culture, so which dates are accepted depends on
				' the machine's regional settings.
				If IsDate(txtDB001415.Text) = False Then
					If MsgBox("Il campo 415 non è una data valida. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
						tabCertificazione.TabPages("tabG").Selected = True
						UiTabPageG.TabPages("UiTabPageG5").Selected = True
						txtDB001415.Focus()
						ControllaDati = False
						Exit Function
					Else
						DatoAnomaloDettagli = True
					End If
				End If
			End If
			' Field 420 may be at most 19.
			If txtDB001420.Value > 19 Then
				' The limit is inclusive. For example, 19 passes, while 19.5 and 20 warn.
				If MsgBox("Il campo 420 non può essere maggiore di 19. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
					tabCertificazione.TabPages("tabG").Selected = True
					UiTabPageG.TabPages("UiTabPageG5").Selected = True
					txtDB001420.Focus()
					ControllaDati = False
					Exit Function
				Else
					DatoAnomaloDettagli = True
				End If
			End If
			' Fields 422 and 423 are each capped by the field ten numbers below, 412 and 413. For
			' example, 412 = 800 allows 422 up to 800, and a zero 412 makes any positive 422 warn.
			If txtDB001422.Value > txtDB001412.Value Then
				If MsgBox("Il campo 422 non può essere maggiore del campo 412. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
					tabCertificazione.TabPages("tabG").Selected = True
					UiTabPageG.TabPages("UiTabPageG5").Selected = True
					txtDB001422.Focus()
					ControllaDati = False
					Exit Function
				Else
					DatoAnomaloDettagli = True
				End If
			End If

			If txtDB001423.Value > txtDB001413.Value Then
				If MsgBox("Il campo 423 non può essere maggiore del campo 413. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
					tabCertificazione.TabPages("tabG").Selected = True
					UiTabPageG.TabPages("UiTabPageG5").Selected = True
					txtDB001423.Focus()
					ControllaDati = False
					Exit Function
				Else
					DatoAnomaloDettagli = True
				End If
			End If
			' The cap here is the sum of fields 438 and 439. As with the other caps, equality
			' passes.
			If txtDB001440.Value > txtDB001438.Value + txtDB001439.Value Then
				If MsgBox("Il campo 440 non può essere maggiore alla somma dei camp1 441 e 442. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
					tabCertificazione.TabPages("tabG").Selected = True
					UiTabPageG.TabPages("UiTabPageG5").Selected = True
					txtDB001440.Focus()
					ControllaDati = False
					Exit Function
				Else
					DatoAnomaloDettagli = True
				End If
			End If
			' From here the refusals select inner page G6. Field 464 may not exceed 463.
			If txtDB001464.Value > txtDB001463.Value Then
				If MsgBox("Il campo 462 non può essere maggiore del campo 461. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
					tabCertificazione.TabPages("tabG").Selected = True
					UiTabPageG.TabPages("UiTabPageG6").Selected = True
					txtDB001464.Focus()
					ControllaDati = False
					Exit Function
				Else
					DatoAnomaloDettagli = True
				End If
			End If
			' Fields 472 and 474 use field 21 as their cap, as fields 30 and 31 did earlier. A
			' zero field 21 therefore makes any positive 472 or 474 warn.
			If txtDB001472.Value > txtDB001021.Value Then
				If MsgBox("Il campo 472 non può essere maggiore del campo 21. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
					tabCertificazione.TabPages("tabG").Selected = True
					UiTabPageG.TabPages("UiTabPageG6").Selected = True
					txtDB001472.Focus()
					ControllaDati = False
					Exit Function
				Else
					DatoAnomaloDettagli = True
				End If
			End If
			If txtDB001474.Value > txtDB001021.Value Then
				If MsgBox("Il campo 474 non può essere maggiore del campo 21. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
					tabCertificazione.TabPages("tabG").Selected = True
					UiTabPageG.TabPages("UiTabPageG6").Selected = True
					txtDB001474.Focus()
					ControllaDati = False
					Exit Function
				Else
					DatoAnomaloDettagli = True
				End If
			End If
			If txtDB001483.Value > txtDB001482.Value Then
				If MsgBox("Il campo 483 non può essere maggiore del campo 482. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
					tabCertificazione.TabPages("tabG").Selected = True
					UiTabPageG.TabPages("UiTabPageG6").Selected = True
					txtDB001483.Focus()
					ControllaDati = False
					Exit Function
				Else
					DatoAnomaloDettagli = True
				End If
			End If
			If txtDB001488.Value > txtDB001487.Value Then
				If MsgBox("Il campo 488 non può essere maggiore del campo 487. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
					tabCertificazione.TabPages("tabG").Selected = True
					UiTabPageG.TabPages("UiTabPageG6").Selected = True
					txtDB001488.Focus()
					ControllaDati = False
					Exit Function
				Else
					DatoAnomaloDettagli = True
				End If
			End If
			' Fields 498 and 499 are tested separately against the same sum of 496 and 497, so
			' both can warn one after the other.
			If txtDB001498.Value <> 0 Then
				If txtDB001496.Value + txtDB001497.Value = 0 Then
					If MsgBox("Il campo 498 può essere presente solo se compilato del campo 496 o 497. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
						tabCertificazione.TabPages("tabG").Selected = True
						UiTabPageG.TabPages("UiTabPageG6").Selected = True
						txtDB001498.Focus()
						ControllaDati = False
						Exit Function
					Else
						DatoAnomaloDettagli = True
					End If
				End If
			End If
			If txtDB001499.Value <> 0 Then
				If txtDB001496.Value + txtDB001497.Value = 0 Then
					If MsgBox("Il campo 499 può essere presente solo se compilato del campo 496 o 497. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
						tabCertificazione.TabPages("tabG").Selected = True
						UiTabPageG.TabPages("UiTabPageG6").Selected = True
						txtDB001499.Focus()
						ControllaDati = False
						Exit Function
					Else
						DatoAnomaloDettagli = True
					End If
				End If
			End If
			' Field 500 may not exceed 498 and field 501 may not exceed 499. Fields 498 and 499
			' themselves need 496 or 497 to be non-zero.
			If txtDB001500.Value > txtDB001498.Value Then
				If MsgBox("Il campo 500 non può essere maggiore del campo 498. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
					tabCertificazione.TabPages("tabG").Selected = True
					UiTabPageG.TabPages("UiTabPageG6").Selected = True
					txtDB001500.Focus()
					ControllaDati = False
					Exit Function
				Else
					DatoAnomaloDettagli = True
				End If
			End If
			If txtDB001501.Value > txtDB001499.Value Then
				If MsgBox("Il campo 501 non può essere maggiore del campo 499. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
					tabCertificazione.TabPages("tabG").Selected = True
					UiTabPageG.TabPages("UiTabPageG6").Selected = True
					txtDB001501.Focus()
					ControllaDati = False
					Exit Function
				Else
					DatoAnomaloDettagli = True
				End If
			End If
			' Field 515 is the first check on page G7, and the refusals stay on that page through
			' field 535.
			If IsNumeric(txtDB001515.Text) Then
				' Not binds more loosely than <, so this reads as "not (year < 2018)". 2017 passes
				' and 2018 or later warns. The IsNumeric test above keeps CInt from failing on
				' blank or non-numeric text, which is simply skipped.
				If Not CInt(txtDB001515.Text) < 2018 Then
					If MsgBox("Il campo 515 deve essere minore del 2018. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
						tabCertificazione.TabPages("tabG").Selected = True
						UiTabPageG.TabPages("UiTabPageG7").Selected = True
						txtDB001515.Focus()
						ControllaDati = False
						Exit Function
					Else
						DatoAnomaloDettagli = True
					End If
				End If
			End If
			' Field 519 may not exceed 518, and equal values pass.
			If txtDB001519.Value > txtDB001518.Value Then
				If MsgBox("Il campo 519 non può essere maggiore del campo 518. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
					tabCertificazione.TabPages("tabG").Selected = True
					UiTabPageG.TabPages("UiTabPageG7").Selected = True
					txtDB001519.Focus()
					ControllaDati = False
					Exit Function
				Else
					DatoAnomaloDettagli = True
				End If
			End If
			If IsNumeric(txtDB001521.Text) Then
				' Same pattern with a lower limit: 2016 passes, 2017 or later warns.
				If Not CInt(txtDB001521.Text) < 2017 Then
					If MsgBox("Il campo 521 deve essere minore del 2017. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
						tabCertificazione.TabPages("tabG").Selected = True
						UiTabPageG.TabPages("UiTabPageG7").Selected = True
						txtDB001521.Focus()
						ControllaDati = False
						Exit Function
					Else
						DatoAnomaloDettagli = True
					End If
				End If
			End If
			' An empty 521 is skipped by the year test above and caught here only when 520 holds
			' an amount. A year typed while 520 is zero is still range-checked above.
			If txtDB001521.Text = "" Then
				If txtDB001520.Value <> 0 Then
					If MsgBox("Il campo 521 è obbligatorio se valorizzato il campo 520. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
						tabCertificazione.TabPages("tabG").Selected = True
						UiTabPageG.TabPages("UiTabPageG7").Selected = True
						txtDB001521.Focus()
						ControllaDati = False
						Exit Function
					Else
						DatoAnomaloDettagli = True
					End If
				End If
			End If

			' Fields 531 to 535 each may not exceed fields 1 to 5 respectively, one pair at a
			' time.
			If txtDB001531.Value > txtDB001001.Value Then
				' For example, field 1 = 30,000 lets 531 go up to 30,000. With field 1 at zero,
				' any positive 531 warns. Each of the five pairs is tested and accepted on its
				' own.
				If MsgBox("Il campo 531 non può essere maggiore del campo 1. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
					tabCertificazione.TabPages("tabG").Selected = True
					UiTabPageG.TabPages("UiTabPageG7").Selected = True
					txtDB001531.Focus()
					ControllaDati = False
					Exit Function
				Else
					DatoAnomaloDettagli = True
				End If
			End If
			If txtDB001532.Value > txtDB001002.Value Then
				If MsgBox("Il campo 532 non può essere maggiore del campo 2. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
					tabCertificazione.TabPages("tabG").Selected = True
					UiTabPageG.TabPages("UiTabPageG7").Selected = True
					txtDB001532.Focus()
					ControllaDati = False
					Exit Function
				Else
					DatoAnomaloDettagli = True
				End If
			End If
			If txtDB001533.Value > txtDB001003.Value Then
				If MsgBox("Il campo 533 non può essere maggiore del campo 3. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
					tabCertificazione.TabPages("tabG").Selected = True
					UiTabPageG.TabPages("UiTabPageG7").Selected = True
					txtDB001533.Focus()
					ControllaDati = False
					Exit Function
				Else
					DatoAnomaloDettagli = True
				End If
			End If
			If txtDB001534.Value > txtDB001004.Value Then
				If MsgBox("Il campo 534 non può essere maggiore del campo 4. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
					tabCertificazione.TabPages("tabG").Selected = True
					UiTabPageG.TabPages("UiTabPageG7").Selected = True
					txtDB001534.Focus()
					ControllaDati = False
					Exit Function
				Else
					DatoAnomaloDettagli = True
				End If
			End If
			If txtDB001535.Value > txtDB001005.Value Then
				If MsgBox("Il campo 535 non può essere maggiore del campo 5. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
					tabCertificazione.TabPages("tabG").Selected = True
					UiTabPageG.TabPages("UiTabPageG7").Selected = True
					txtDB001535.Focus()
					ControllaDati = False
					Exit Function
				Else
					DatoAnomaloDettagli = True
				End If
			End If
			' Or evaluates both sides. A combo counts as empty if it has no selected value or its
			' displayed text is blank.
			If cmbDB001571.SelectedValue = Nothing Or cmbDB001571.Text = "" Then
				' Eight amounts, fields 572 to 579, are summed. From here the refusals select
				' inner page G8.
				If txtDB001572.Value + txtDB001573.Value + txtDB001574.Value + txtDB001575.Value + txtDB001576.Value + txtDB001577.Value + txtDB001578.Value + txtDB001579.Value <> 0 Then
					If MsgBox("Il campo 571 è obbligatorio se presente une dei campi 572, 573, 574, 575, 576, 577, 578 o 579. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
						tabCertificazione.TabPages("tabG").Selected = True
						UiTabPageG.TabPages("UiTabPageG8").Selected = True
						cmbDB001571.Focus()
						ControllaDati = False
						Exit Function
					Else
						DatoAnomaloDettagli = True
					End If
				End If
			End If
			' The 581 group repeats the 571 test on fields 582 to 589, including the Or that also
			' treats a blank displayed text as empty.
			If cmbDB001581.SelectedValue = Nothing Or cmbDB001581.Text = "" Then
				If txtDB001582.Value + txtDB001583.Value + txtDB001584.Value + txtDB001585.Value + txtDB001586.Value + txtDB001587.Value + txtDB001588.Value + txtDB001589.Value <> 0 Then
					If MsgBox("Il campo 581 è obbligatorio se presente une dei campi 582, 583, 584, 585, 586, 587, 588, o 589. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
						tabCertificazione.TabPages("tabG").Selected = True
						UiTabPageG.TabPages("UiTabPageG8").Selected = True
						cmbDB001581.Focus()
						ControllaDati = False
						Exit Function
					Else
						DatoAnomaloDettagli = True
					End If
				End If
			End If
			' The two selections are first copied into strings so that a missing value becomes "".
			' The equality test runs only when 571 is set, so two empty combos are never reported
			' as equal.
			Dim valoreComboRiga571 As String = ""
			Dim valoreComboRiga581 As String = ""
			' A late-bound <> Nothing is False for an empty string as well. A combo whose value is
			' "" therefore leaves the variable at its initial "" and counts as unset.
			If cmbDB001571.SelectedValue <> Nothing Then
				' With late binding in use, the Object is converted to String on assignment, so
				' the test below compares the two selections as text.
				valoreComboRiga571 = cmbDB001571.SelectedValue
			End If
			If cmbDB001581.SelectedValue <> Nothing Then
				valoreComboRiga581 = cmbDB001581.SelectedValue
			End If
			' For example, 571 = "A" with 581 = "A" warns. 571 = "A" with 581 empty passes, and an
			' empty 571 skips the test even when 581 is set.
			If valoreComboRiga571 <> "" Then
				If valoreComboRiga571 = valoreComboRiga581 Then
					If MsgBox("Il campo 571 non può essere uguale al campo 581. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
						tabCertificazione.TabPages("tabG").Selected = True
						UiTabPageG.TabPages("UiTabPageG8").Selected = True
						cmbDB001571.Focus()
						ControllaDati = False
						Exit Function
					Else
						DatoAnomaloDettagli = True
					End If
				End If
			End If
			' Field 595 is text and becomes required when 591 or 592 holds an amount. It is the
			' last check on page G8.
			If txtDB001595.Text = "" Then
				If txtDB001591.Value + txtDB001592.Value <> 0 Then
					If MsgBox("Il campo 595 è obbligatorio se presente une dei campi 591 0 592. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
						tabCertificazione.TabPages("tabG").Selected = True
						UiTabPageG.TabPages("UiTabPageG8").Selected = True
						txtDB001595.Focus()
						ControllaDati = False
						Exit Function
					Else
						DatoAnomaloDettagli = True
					End If
				End If
			End If
			' The spouse checks run only when the spouse box is ticked. An empty or malformed code
			' can then be accepted separately from the months check.
			If chkDB601001.Checked = True Then
				' From here to the company number, the refusals select page G9. If an empty spouse
				' code is accepted, the format test below is skipped because it needs non-blank
				' text, but the months test still runs.
				If Trim(txtDB601004.Text) = "" Then
					If MsgBox("Il campo Codice fiscale coniuge obbligatorio.. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
						tabCertificazione.TabPages("tabG").Selected = True
						UiTabPageG.TabPages("UiTabPageG9").Selected = True
						txtDB601004.Focus()
						ControllaDati = False
						Exit Function
					Else
						DatoAnomaloDettagli = True
					End If
				End If
				If Trim(txtDB601004.Text) <> "" Then
					' The spouse code always goes to CheckCodFiscale. Unlike fields 1 and 30,
					' there is no numeric branch that sends it to CheckPartitaIVA.
					If CheckCodFiscale(txtDB601004.Text) = False Then
						If MsgBox("Il campo Codice fiscale coniuge formalmente errato. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
							tabCertificazione.TabPages("tabG").Selected = True
							UiTabPageG.TabPages("UiTabPageG9").Selected = True
							txtDB601004.Focus()
							ControllaDati = False
							Exit Function
						Else
							DatoAnomaloDettagli = True
						End If
					End If
				End If
				' Months must be from 1 to 12. Zero or 13 and above warn.
				If udDB601005.Value <= 0 Or udDB601005.Value >= 13 Then
					' The months are read only while the spouse box is ticked. With the box clear,
					' any value left in them is not looked at.
					If MsgBox("Il campo mesi a carico coniuge deve essere compreso tra 1 e 12. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
						tabCertificazione.TabPages("tabG").Selected = True
						UiTabPageG.TabPages("UiTabPageG9").Selected = True
						udDB601005.Focus()
						ControllaDati = False
						Exit Function
					Else
						DatoAnomaloDettagli = True
					End If
				End If
			End If
			' This is the reverse rule: a spouse code with the box cleared warns and focuses the
			' box. Together with the block above, code and box must be both present or both absent
			' unless a warning is accepted.
			If Trim(txtDB601004.Text) <> "" Then
				If chkDB601001.Checked = False Then
					If MsgBox("In presenza del Codice fiscale del coniuge è obbligatorio spuntare il campo coniuge. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
						tabCertificazione.TabPages("tabG").Selected = True
						UiTabPageG.TabPages("UiTabPageG9").Selected = True
						chkDB601001.Focus()
						ControllaDati = False
						Exit Function
					Else
						DatoAnomaloDettagli = True
					End If
				End If
			End If
			' These variables are primed with the row 2 controls so they are never Nothing before
			' the loop assigns them.
			Dim ctrlTesto As Janus.Windows.GridEX.EditControls.EditBox = txtDB602004
			Dim cmbCondizioneNoDed As Janus.Windows.EditControls.UIComboBox = cmbDB602001
			Dim udCondizioneMesiC As Janus.Windows.GridEX.EditControls.IntegerUpDown = udDB602005
			Dim udCondizioneMesiC3 As Janus.Windows.GridEX.EditControls.IntegerUpDown = udDB602006
			Dim udDetrazione As Janus.Windows.GridEX.EditControls.NumericEditBox = txtDB602A07
			' Rows 2 to 9 are the dependant rows 602 to 609. Each Case swaps in that row's code,
			' type, months, months under three and percentage controls. A new row needs a new Case
			' and a larger upper bound.
			For i = 2 To 9
				' Only references to the row's controls are swapped. Focus on these variables
				' below therefore moves the cursor to the real control of the row being checked.
				Select Case i
					Case 2
						ctrlTesto = txtDB602004
						cmbCondizioneNoDed = cmbDB602001
						udCondizioneMesiC = udDB602005
						udCondizioneMesiC3 = udDB602006
						udDetrazione = txtDB602A07
					Case 3
						ctrlTesto = txtDB603004
						cmbCondizioneNoDed = cmbDB603001
						udCondizioneMesiC = udDB603005
						udCondizioneMesiC3 = udDB603006
						udDetrazione = txtDB603A07
					Case 4
						ctrlTesto = txtDB604004
						cmbCondizioneNoDed = cmbDB604001
						udCondizioneMesiC = udDB604005
						udCondizioneMesiC3 = udDB604006
						udDetrazione = txtDB604A07
					Case 5
						ctrlTesto = txtDB605004
						cmbCondizioneNoDed = cmbDB605001
						udCondizioneMesiC = udDB605005
						udCondizioneMesiC3 = udDB605006
						udDetrazione = txtDB605A07
					Case 6
						ctrlTesto = txtDB606004
						cmbCondizioneNoDed = cmbDB606001
						udCondizioneMesiC = udDB606005
						udCondizioneMesiC3 = udDB606006
						udDetrazione = txtDB606A07
					Case 7
						ctrlTesto = txtDB607004
						cmbCondizioneNoDed = cmbDB607001
						udCondizioneMesiC = udDB607005
						udCondizioneMesiC3 = udDB607006
						udDetrazione = txtDB607A07
					Case 8
						ctrlTesto = txtDB608004
						cmbCondizioneNoDed = cmbDB608001
						udCondizioneMesiC = udDB608005
						udCondizioneMesiC3 = udDB608006
						udDetrazione = txtDB608A07
					Case 9
						ctrlTesto = txtDB609004
						cmbCondizioneNoDed = cmbDB609001
						udCondizioneMesiC = udDB609005
						udCondizioneMesiC3 = udDB609006
						udDetrazione = txtDB609A07
				End Select
				' An empty code skips the format, months and percentage checks for that row. Only
				' the type-without-code check below still applies.
				If Trim(ctrlTesto.Text) <> "" Then
					' As for the spouse, a dependant code goes to CheckCodFiscale only, with no
					' numeric branch.
					If CheckCodFiscale(ctrlTesto.Text) = False Then
						If MsgBox("Il campo Codice fiscale del figlio formalmente errato. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
							tabCertificazione.TabPages("tabG").Selected = True
							UiTabPageG.TabPages("UiTabPageG9").Selected = True
							ctrlTesto.Focus()
							ControllaDati = False
							Exit Function
						Else
							DatoAnomaloDettagli = True
						End If
					End If
				End If
				' A code needs a type and a type needs a code. The two tests are mirror images,
				' and And evaluates both sides.
				If Trim(ctrlTesto.Text) <> "" And cmbCondizioneNoDed.SelectedValue = Nothing Then
					' For example, a row with a code and no type warns here and focuses the type.
					' A row with a type and no code warns at the next test and focuses the code.
					If MsgBox("In presenza del Codice fiscale del figlio a carico è obbligatorio indicare il tipo. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
						tabCertificazione.TabPages("tabG").Selected = True
						UiTabPageG.TabPages("UiTabPageG9").Selected = True
						cmbCondizioneNoDed.Focus()
						ControllaDati = False
						Exit Function
					Else
						DatoAnomaloDettagli = True
					End If
				End If
				If Trim(ctrlTesto.Text) = "" And cmbCondizioneNoDed.SelectedValue <> Nothing Then
					If MsgBox("In presenza del tipo famigliare a carico è obbligatorio indicare il codice fiscale. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
						tabCertificazione.TabPages("tabG").Selected = True
						UiTabPageG.TabPages("UiTabPageG9").Selected = True
						ctrlTesto.Focus()
						ControllaDati = False
						Exit Function
					Else
						DatoAnomaloDettagli = True
					End If
				End If
				If Trim(ctrlTesto.Text) <> "" Then
					If udCondizioneMesiC.Value <= 0 Or udCondizioneMesiC.Value >= 13 Then
						If MsgBox("Il campo mesi a carico deve essere compreso tra 1 e 12. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
							tabCertificazione.TabPages("tabG").Selected = True
							UiTabPageG.TabPages("UiTabPageG9").Selected = True
							udCondizioneMesiC.Focus()
							ControllaDati = False
							Exit Function
						Else
							DatoAnomaloDettagli = True
						End If
					End If
					' The row's months plus its months under three years must total 1 to 12. For
					' example, 8 + 5 = 13 warns and 8 + 4 = 12 passes. The focus goes to the
					' months field either way.
					If udCondizioneMesiC3.Value + udCondizioneMesiC.Value <= 0 Or udCondizioneMesiC3.Value + udCondizioneMesiC.Value >= 13 Then
						' Both month tests run for each row. A row with both month fields at 0
						' warns once for the months and, if accepted, again for their sum.
						If MsgBox("La somma dei mesi a carico e minore di 3 anni deve essere compreso tra 1 e 12. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
							tabCertificazione.TabPages("tabG").Selected = True
							UiTabPageG.TabPages("UiTabPageG9").Selected = True
							udCondizioneMesiC.Focus()
							ControllaDati = False
							Exit Function
						Else
							DatoAnomaloDettagli = True
						End If
					End If
					' The percentage is capped at 100 with no lower limit. The same cap is applied
					' to field 610001 after the loop.
					If udDetrazione.Value > 100 Then
						' For example, 100 passes and 100.01 warns. The loop then moves to the
						' next row, so one warning per row can appear in turn.
						If MsgBox("La percentuale di detrazione non può essere maggiore di 100. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
							tabCertificazione.TabPages("tabG").Selected = True
							UiTabPageG.TabPages("UiTabPageG9").Selected = True
							udDetrazione.Focus()
							ControllaDati = False
							Exit Function
						Else
							DatoAnomaloDettagli = True
						End If
					End If
				End If
			Next
			' Unlike the row percentages, this one is checked whether or not any dependant code is
			' filled.
			If txtDB610001.Value > 100 Then
				If MsgBox("La percentuale di detrazione non può essere maggiore di 100. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
					tabCertificazione.TabPages("tabG").Selected = True
					UiTabPageG.TabPages("UiTabPageG9").Selected = True
					txtDB610001.Focus()
					ControllaDati = False
					Exit Function
				Else
					DatoAnomaloDettagli = True
				End If
			End If
			' The company number must be exactly 10 characters whenever the employee section is
			' on. An empty field has length 0 and warns too.
			If Len(txtDC001001.Text) <> 10 Then
				' Len counts the untrimmed text, so spaces count toward the 10 characters. This is
				' the only check on page G10 and the last one of the employee section.
				If MsgBox("La matricola azienda deve essere di 10 caratteri. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
					tabCertificazione.TabPages("tabG").Selected = True
					UiTabPageG.TabPages("UiTabPageG10").Selected = True
					txtDC001001.Focus()
					ControllaDati = False
					Exit Function
				Else
					DatoAnomaloDettagli = True
				End If
			End If
		End If
		' This second test of chkQuadroH opens the checks of the self-employed section itself,
		' since the earlier one only covered the recipient's address fields. Refusals from here
		' select tabH and inner page H1.
		If chkQuadroH.Checked = True Then
			' Field 1 of the self-employed section is only required while txtAU001101 is also
			' empty.
			If cmbAU001001.SelectedValue = Nothing Then
				' txtAU001101 is tested as raw text here and again in the field 4 check below. Any
				' value in it removes both requirements.
				If txtAU001101.Text = "" Then
					If MsgBox("Il campo 1 del quadro lavoratore autonomo è obbligatorio. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
						tabCertificazione.TabPages("tabH").Selected = True
						UiTabPageH.TabPages("UiTabPageH1").Selected = True
						cmbAU001001.Focus()
						ControllaDati = False
						Exit Function
					Else
						DatoAnomaloDettagli = True
					End If
				End If
			End If
			If Trim(txtAU001002.Text) = "" Then
				If cmbAU001001.SelectedValue = "G" Or cmbAU001001.SelectedValue = "H" Or cmbAU001001.SelectedValue = "I" Or chkAU001003.Checked = True Then
					If MsgBox("Il campo 2 anno del quadro lavoratore autonomo è obbligatorio. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
						tabCertificazione.TabPages("tabH").Selected = True
						UiTabPageH.TabPages("UiTabPageH1").Selected = True
						txtAU001002.Focus()
						ControllaDati = False
						Exit Function
					Else
						DatoAnomaloDettagli = True
					End If
				End If
			End If
			' Field 4 is required only when causale is neither "X" nor "Y", box 3 is unticked and
			' txtAU001101 is empty. All four conditions must hold for the warning.
			If cmbAU001001.SelectedValue <> "X" Then
				If cmbAU001001.SelectedValue <> "Y" Then
					If chkAU001003.Checked = False Then
						' Any non-zero amount in field 4 satisfies this rule, whatever its size.
						If txtAU001004.Value = 0 Then
							If txtAU001101.Text = "" Then
								If MsgBox("Il campo 4 ammontare lordo corrisposto del quadro lavoratore autonomo è obbligatorio.. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
									tabCertificazione.TabPages("tabH").Selected = True
									UiTabPageH.TabPages("UiTabPageH1").Selected = True
									txtAU001004.Focus()
									ControllaDati = False
									Exit Function
								Else
									DatoAnomaloDettagli = True
								End If
							End If
						End If
					End If
				End If
			End If
			' Fields 5 and 7 together may not exceed field 4. The focus goes to field 4 because
			' that is the value the others are measured against.
			If txtAU001005.Value + txtAU001007.Value > txtAU001004.Value Then
				' For example, 4 = 1,000 with 5 = 600 and 7 = 500 gives 1,100 and warns. A sum
				' exactly equal to field 4 passes.
				If MsgBox("La somma dei campi 5 e 7 non può essere maggiore al valore del campo 4 nel quadro lavoratore autonomo.. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
					tabCertificazione.TabPages("tabH").Selected = True
					UiTabPageH.TabPages("UiTabPageH1").Selected = True
					txtAU001004.Focus()
					ControllaDati = False
					Exit Function
				Else
					DatoAnomaloDettagli = True
				End If
			End If
			If txtAU001007.Value <> 0 Then
				' Field 6 is a combo and counts as missing when it has no selected value. Only a
				' non-zero field 7 makes it required.
				If cmbAU001006.SelectedValue = Nothing Then
					If MsgBox("Campo 6 obbligatorio nel quadro lavoratore autonomo. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
						tabCertificazione.TabPages("tabH").Selected = True
						UiTabPageH.TabPages("UiTabPageH1").Selected = True
						cmbAU001006.Focus()
						ControllaDati = False
						Exit Function
					Else
						DatoAnomaloDettagli = True
					End If
				End If
			End If
			' Field 8 must equal field 4 minus fields 5 and 7, compared exactly as Decimal. For
			' example, 1,000 − 200 − 100 requires exactly 700, and 700.01 warns.
			If CDec(txtAU001008.Value) <> CDec(txtAU001004.Value) - CDec(txtAU001005.Value) - CDec(txtAU001007.Value) Then
				If MsgBox("Campo 8 non è uguale alla somma del campo 4 meno il campo 5 meno campo 7 del quadro lavoratore autonomo.. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
					tabCertificazione.TabPages("tabH").Selected = True
					UiTabPageH.TabPages("UiTabPageH1").Selected = True
					txtAU001008.Focus()
					ControllaDati = False
					Exit Function
				Else
					DatoAnomaloDettagli = True
				End If
			End If
			' Fields 9 and 10 together may not exceed field 8, again compared as Decimal.
			If CDec(txtAU001009.Value) + CDec(txtAU001010.Value) > CDec(txtAU001008.Value) Then
				' For example, with 8 = 700, fields 9 = 500 and 10 = 250 total 750 and warn. The
				' focus goes to field 8, the bound.
				If MsgBox("La somma del campo 9 più il campo 10 non può essere maggiore del campo 8 del quadro lavoratore autonomo.. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
					tabCertificazione.TabPages("tabH").Selected = True
					UiTabPageH.TabPages("UiTabPageH1").Selected = True
					txtAU001008.Focus()
					ControllaDati = False
					Exit Function
				Else
					DatoAnomaloDettagli = True
				End If
			End If
			' Any causale other than "N", including none at all, requires fields 12, 13, 15 and 16
			' to be zero.
			If cmbAU001001.SelectedValue <> "N" Then
				' Each of the four fields is tested on its own, so up to four messages can follow
				' one another when several are filled and each is accepted.
				If txtAU001012.Value <> 0 Then
					If MsgBox("Se il campo 1 assume il valore diverso da 'N' il campo 12 deve essere 0 del quadro lavoratore autonomo.. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
						tabCertificazione.TabPages("tabH").Selected = True
						UiTabPageH.TabPages("UiTabPageH1").Selected = True
						txtAU001012.Focus()
						ControllaDati = False
						Exit Function
					Else
						DatoAnomaloDettagli = True
					End If
				End If
				If txtAU001013.Value <> 0 Then
					If MsgBox("Se il campo 1 assume il valore diverso da 'N' il campo 13 deve essere 0 del quadro lavoratore autonomo.. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
						tabCertificazione.TabPages("tabH").Selected = True
						UiTabPageH.TabPages("UiTabPageH1").Selected = True
						txtAU001013.Focus()
						ControllaDati = False
						Exit Function
					Else
						DatoAnomaloDettagli = True
					End If
				End If
				If txtAU001015.Value <> 0 Then
					If MsgBox("Se il campo 1 assume il valore diverso da 'N' il campo 15 deve essere 0 del quadro lavoratore autonomo.. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
						tabCertificazione.TabPages("tabH").Selected = True
						UiTabPageH.TabPages("UiTabPageH1").Selected = True
						txtAU001015.Focus()
						ControllaDati = False
						Exit Function
					Else
						DatoAnomaloDettagli = True
					End If
				End If
				If txtAU001016.Value <> 0 Then
					If MsgBox("Se il campo 1 assume il valore diverso da 'N' il campo 16 deve essere 0 del quadro lavoratore autonomo.. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
						tabCertificazione.TabPages("tabH").Selected = True
						UiTabPageH.TabPages("UiTabPageH1").Selected = True
						txtAU001016.Focus()
						ControllaDati = False
						Exit Function
					Else
						DatoAnomaloDettagli = True
					End If
				End If
			End If
			' Field 14 is capped by fields 12 plus 13, and field 17 by 15 plus 16.
			If txtAU001014.Value > txtAU001012.Value + txtAU001013.Value Then
				' For example, 12 = 300 and 13 = 200 allow 14 up to 500. With a causale other than
				' "N", 12 and 13 are expected to be zero, so a positive 14 then warns here as
				' well.
				If MsgBox("Il campo 14 non puù essere superiore alla somma del campo 12 più il campo 13 del quadro lavoratore autonomo. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
					tabCertificazione.TabPages("tabH").Selected = True
					UiTabPageH.TabPages("UiTabPageH1").Selected = True
					txtAU001014.Focus()
					ControllaDati = False
					Exit Function
				Else
					DatoAnomaloDettagli = True
				End If
			End If
			If txtAU001017.Value > txtAU001015.Value + txtAU001016.Value Then
				If MsgBox("Il campo 17 non puù essere superiore alla somma del campo 15 più il campo 16 del quadro lavoratore autonomo. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
					tabCertificazione.TabPages("tabH").Selected = True
					UiTabPageH.TabPages("UiTabPageH1").Selected = True
					txtAU001017.Focus()
					ControllaDati = False
					Exit Function
				Else
					DatoAnomaloDettagli = True
				End If
			End If
			' Field 19 may not exceed 18, and equal values pass. This is the last check of the
			' self-employed section.
			If txtAU001019.Value > txtAU001018.Value Then
				If MsgBox("Campo 19 non può essere superiore al campo 18 del quadro lavoratore autonomo.. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
					tabCertificazione.TabPages("tabH").Selected = True
					UiTabPageH.TabPages("UiTabPageH1").Selected = True
					txtAU001019.Focus()
					ControllaDati = False
					Exit Function
				Else
					DatoAnomaloDettagli = True
				End If
			End If
		End If
		' The rental section uses hard stops: a plain message, then False. There is no way to
		' continue, and DatoAnomaloDettagli is not changed. The same eight checks repeat for the
		' blocks starting at fields 1, 101, 201, 301 and 401. Each block is checked only when its
		' first field is non-zero.
		If chkQuadroL.Checked = True Then
			' Refusals in the first three contract blocks select inner page L1. With field 1 at
			' zero, none of this block's fields are checked, even if they hold values.
			If txtLB001001.Value <> 0 Then
				' Exactly one of "whole unit" and "partial unit" must be ticked. Neither is
				' refused here and both is refused just below.
				If chkLB001002.Checked = False And chkLB001003.Checked = False Then
					MsgBox("Indicare almeno uno tra i campi 2 Unità immobiliare intera e 3 Unità immobiliare parziale.", MsgBoxStyle.Exclamation, "Controllo")
					tabCertificazione.TabPages("tabL").Selected = True
					UiTabPageL.TabPages("UiTabPageL1").Selected = True
					chkLB001002.Focus()
					ControllaDati = False
					Exit Function
				End If
				' This runs after the neither case, so reaching it means at least one of the two
				' boxes is ticked.
				If chkLB001002.Checked = True And chkLB001003.Checked = True Then
					MsgBox("Campo 2 Unità immobiliare intera e 3 Unità immobiliare parziale sono alternativi.", MsgBoxStyle.Exclamation, "Controllo")
					tabCertificazione.TabPages("tabL").Selected = True
					UiTabPageL.TabPages("UiTabPageL1").Selected = True
					chkLB001002.Focus()
					ControllaDati = False
					Exit Function
				End If
				' Box 4 and box 16 may not both be ticked.
				If chkLB001004.Checked = True And chkLB001016.Checked = True Then
					MsgBox("Campo 4 - 2018 non deve essere barrata se barrata la casella 16 - Locatore non proprietario", MsgBoxStyle.Exclamation, "Controllo")
					tabCertificazione.TabPages("tabL").Selected = True
					UiTabPageL.TabPages("UiTabPageL1").Selected = True
					chkLB001004.Focus()
					ControllaDati = False
					Exit Function
				End If
				' The contract length must be from 1 to 365 days. Zero is refused here and
				' anything above 365 just below.
				If txtLB001005.Value = 0 Then
					MsgBox("Campo 5 - Durata del contratto obbligatorio", MsgBoxStyle.Exclamation, "Controllo")
					tabCertificazione.TabPages("tabL").Selected = True
					UiTabPageL.TabPages("UiTabPageL1").Selected = True
					txtLB001005.Focus()
					ControllaDati = False
					Exit Function
				End If
				' For example, 365 passes and 366 is refused. The zero test just above has already
				' handled 0.
				If txtLB001005.Value > 365 Then
					MsgBox("Campo 5 - Durata del contratto non può essere superiore a 365 gg", MsgBoxStyle.Exclamation, "Controllo")
					tabCertificazione.TabPages("tabL").Selected = True
					UiTabPageL.TabPages("UiTabPageL1").Selected = True
					txtLB001005.Focus()
					ControllaDati = False
					Exit Function
				End If
				' Trim makes a municipality code or address of only spaces count as empty here.
				If Trim(txtLB001008.Text) = "" Then
					MsgBox("Campo 8 - Codice comune obbligatorio", MsgBoxStyle.Exclamation, "Controllo")
					tabCertificazione.TabPages("tabL").Selected = True
					UiTabPageL.TabPages("UiTabPageL1").Selected = True
					txtLB001008.Focus()
					ControllaDati = False
					Exit Function
				End If
				If Trim(txtLB001010.Text) = "" Then
					MsgBox("Campo 10 - Indirizzo obbligatorio", MsgBoxStyle.Exclamation, "Controllo")
					tabCertificazione.TabPages("tabL").Selected = True
					UiTabPageL.TabPages("UiTabPageL1").Selected = True
					txtLB001010.Focus()
					ControllaDati = False
					Exit Function
				End If
				' Both the amount in field 14 and the withholding in field 15 must be non-zero. A
				' zero withholding is refused even when an amount is given.
				If txtLB001014.Value = 0 Then
					MsgBox("Campo 14 - Importo corrispettivo obbligatorio", MsgBoxStyle.Exclamation, "Controllo")
					tabCertificazione.TabPages("tabL").Selected = True
					UiTabPageL.TabPages("UiTabPageL1").Selected = True
					txtLB001014.Focus()
					ControllaDati = False
					Exit Function
				End If
				If txtLB001015.Value = 0 Then
					MsgBox("Campo 15 - Ritenuta operata obbligatorio", MsgBoxStyle.Exclamation, "Controllo")
					tabCertificazione.TabPages("tabL").Selected = True
					UiTabPageL.TabPages("UiTabPageL1").Selected = True
					txtLB001015.Focus()
					ControllaDati = False
					Exit Function
				End If
			End If
			' The second block repeats the first with every field number raised by 100, including
			' the numbers shown in the messages.
			If txtLB001101.Value <> 0 Then
				If chkLB001102.Checked = False And chkLB001103.Checked = False Then
					MsgBox("Indicare almeno uno tra i campi 102 Unità immobiliare intera e 103 Unità immobiliare parziale.", MsgBoxStyle.Exclamation, "Controllo")
					tabCertificazione.TabPages("tabL").Selected = True
					UiTabPageL.TabPages("UiTabPageL1").Selected = True
					chkLB001102.Focus()
					ControllaDati = False
					Exit Function
				End If
				If chkLB001102.Checked = True And chkLB001103.Checked = True Then
					MsgBox("Campo 102 Unità immobiliare intera e 103 Unità immobiliare parziale sono alternativi.", MsgBoxStyle.Exclamation, "Controllo")
					tabCertificazione.TabPages("tabL").Selected = True
					UiTabPageL.TabPages("UiTabPageL1").Selected = True
					chkLB001102.Focus()
					ControllaDati = False
					Exit Function
				End If
				If chkLB001104.Checked = True And chkLB001116.Checked = True Then
					MsgBox("Campo 104 - 2018 non deve essere barrata se barrata la casella 116 - Locatore non proprietario", MsgBoxStyle.Exclamation, "Controllo")
					tabCertificazione.TabPages("tabL").Selected = True
					UiTabPageL.TabPages("UiTabPageL1").Selected = True
					chkLB001104.Focus()
					ControllaDati = False
					Exit Function
				End If
				If txtLB001105.Value = 0 Then
					MsgBox("Campo 105 - Durata del contratto obbligatorio", MsgBoxStyle.Exclamation, "Controllo")
					tabCertificazione.TabPages("tabL").Selected = True
					UiTabPageL.TabPages("UiTabPageL1").Selected = True
					txtLB001105.Focus()
					ControllaDati = False
					Exit Function
				End If
				If txtLB001105.Value > 365 Then
					MsgBox("Campo 105 - Durata del contratto non può essere superiore a 365 gg", MsgBoxStyle.Exclamation, "Controllo")
					tabCertificazione.TabPages("tabL").Selected = True
					UiTabPageL.TabPages("UiTabPageL1").Selected = True
					txtLB001105.Focus()
					ControllaDati = False
					Exit Function
				End If
				If Trim(txtLB001108.Text) = "" Then
					MsgBox("Campo 108 - Codice comune obbligatorio", MsgBoxStyle.Exclamation, "Controllo")
					tabCertificazione.TabPages("tabL").Selected = True
					UiTabPageL.TabPages("UiTabPageL1").Selected = True
					txtLB001108.Focus()
					ControllaDati = False
					Exit Function
				End If
				If Trim(txtLB001110.Text) = "" Then
					MsgBox("Campo 110 - Indirizzo obbligatorio", MsgBoxStyle.Exclamation, "Controllo")
					tabCertificazione.TabPages("tabL").Selected = True
					UiTabPageL.TabPages("UiTabPageL1").Selected = True
					txtLB001110.Focus()
					ControllaDati = False
					Exit Function
				End If
				If txtLB001114.Value = 0 Then
					MsgBox("Campo 114 - Importo corrispettivo obbligatorio", MsgBoxStyle.Exclamation, "Controllo")
					tabCertificazione.TabPages("tabL").Selected = True
					UiTabPageL.TabPages("UiTabPageL1").Selected = True
					txtLB001114.Focus()
					ControllaDati = False
					Exit Function
				End If
				If txtLB001115.Value = 0 Then
					MsgBox("Campo 115 - Ritenuta operata obbligatorio", MsgBoxStyle.Exclamation, "Controllo")
					tabCertificazione.TabPages("tabL").Selected = True
					UiTabPageL.TabPages("UiTabPageL1").Selected = True
					txtLB001115.Focus()
					ControllaDati = False
					Exit Function
				End If
			End If
			' The third block covers fields 201 to 216 with the same eight checks, still on page
			' L1.
			If txtLB001201.Value <> 0 Then
				If chkLB001202.Checked = False And chkLB001203.Checked = False Then
					MsgBox("Indicare almeno uno tra i campi 202 Unità immobiliare intera e 203 Unità immobiliare parziale.", MsgBoxStyle.Exclamation, "Controllo")
					tabCertificazione.TabPages("tabL").Selected = True
					UiTabPageL.TabPages("UiTabPageL1").Selected = True
					chkLB001202.Focus()
					ControllaDati = False
					Exit Function
				End If
				If chkLB001202.Checked = True And chkLB001203.Checked = True Then
					MsgBox("Campo 202 Unità immobiliare intera e 203 Unità immobiliare parziale sono alternativi.", MsgBoxStyle.Exclamation, "Controllo")
					tabCertificazione.TabPages("tabL").Selected = True
					UiTabPageL.TabPages("UiTabPageL1").Selected = True
					chkLB001202.Focus()
					ControllaDati = False
					Exit Function
				End If
				If chkLB001204.Checked = True And chkLB001216.Checked = True Then
					MsgBox("Campo 204 - 2018 non deve essere barrata se barrata la casella 216 - Locatore non proprietario", MsgBoxStyle.Exclamation, "Controllo")
					tabCertificazione.TabPages("tabL").Selected = True
					UiTabPageL.TabPages("UiTabPageL1").Selected = True
					chkLB001204.Focus()
					ControllaDati = False
					Exit Function
				End If
				If txtLB001205.Value = 0 Then
					MsgBox("Campo 205 - Durata del contratto obbligatorio", MsgBoxStyle.Exclamation, "Controllo")
					tabCertificazione.TabPages("tabL").Selected = True
					UiTabPageL.TabPages("UiTabPageL1").Selected = True
					txtLB001205.Focus()
					ControllaDati = False
					Exit Function
				End If
				If txtLB001205.Value > 365 Then
					MsgBox("Campo 205 - Durata del contratto non può essere superiore a 365 gg", MsgBoxStyle.Exclamation, "Controllo")
					tabCertificazione.TabPages("tabL").Selected = True
					UiTabPageL.TabPages("UiTabPageL1").Selected = True
					txtLB001205.Focus()
					ControllaDati = False
					Exit Function
				End If
				If Trim(txtLB001208.Text) = "" Then
					MsgBox("Campo 208 - Codice comune obbligatorio", MsgBoxStyle.Exclamation, "Controllo")
					tabCertificazione.TabPages("tabL").Selected = True
					UiTabPageL.TabPages("UiTabPageL1").Selected = True
					txtLB001208.Focus()
					ControllaDati = False
					Exit Function
				End If
				If Trim(txtLB001210.Text) = "" Then
					MsgBox("Campo 210 - Indirizzo obbligatorio", MsgBoxStyle.Exclamation, "Controllo")
					tabCertificazione.TabPages("tabL").Selected = True
					UiTabPageL.TabPages("UiTabPageL1").Selected = True
					txtLB001210.Focus()
					ControllaDati = False
					Exit Function
				End If
				If txtLB001214.Value = 0 Then
					MsgBox("Campo 214 - Importo corrispettivo obbligatorio", MsgBoxStyle.Exclamation, "Controllo")
					tabCertificazione.TabPages("tabL").Selected = True
					UiTabPageL.TabPages("UiTabPageL1").Selected = True
					txtLB001214.Focus()
					ControllaDati = False
					Exit Function
				End If
				If txtLB001215.Value = 0 Then
					MsgBox("Campo 215 - Ritenuta operata obbligatorio", MsgBoxStyle.Exclamation, "Controllo")
					tabCertificazione.TabPages("tabL").Selected = True
					UiTabPageL.TabPages("UiTabPageL1").Selected = True
					txtLB001215.Focus()
					ControllaDati = False
					Exit Function
				End If
			End If
			' The fourth block covers fields 301 to 316. It is the last block whose refusals stay
			' on page L1.
			If txtLB001301.Value <> 0 Then
				If chkLB001302.Checked = False And chkLB001303.Checked = False Then
					MsgBox("Indicare almeno uno tra i campi 302 Unità immobiliare intera e 303 Unità immobiliare parziale.", MsgBoxStyle.Exclamation, "Controllo")
					tabCertificazione.TabPages("tabL").Selected = True
					UiTabPageL.TabPages("UiTabPageL1").Selected = True
					chkLB001302.Focus()
					ControllaDati = False
					Exit Function
				End If
				If chkLB001302.Checked = True And chkLB001303.Checked = True Then
					MsgBox("Campo 302 Unità immobiliare intera e 303 Unità immobiliare parziale sono alternativi.", MsgBoxStyle.Exclamation, "Controllo")
					tabCertificazione.TabPages("tabL").Selected = True
					UiTabPageL.TabPages("UiTabPageL1").Selected = True
					chkLB001302.Focus()
					ControllaDati = False
					Exit Function
				End If
				If chkLB001304.Checked = True And chkLB001316.Checked = True Then
					MsgBox("Campo 304 - 2018 non deve essere barrata se barrata la casella 316 - Locatore non proprietario", MsgBoxStyle.Exclamation, "Controllo")
					tabCertificazione.TabPages("tabL").Selected = True
					UiTabPageL.TabPages("UiTabPageL1").Selected = True
					chkLB001304.Focus()
					ControllaDati = False
					Exit Function
				End If
				If txtLB001305.Value = 0 Then
					MsgBox("Campo 305 - Durata del contratto obbligatorio", MsgBoxStyle.Exclamation, "Controllo")
					tabCertificazione.TabPages("tabL").Selected = True
					UiTabPageL.TabPages("UiTabPageL1").Selected = True
					txtLB001305.Focus()
					ControllaDati = False
					Exit Function
				End If
				If txtLB001305.Value > 365 Then
					MsgBox("Campo 305 - Durata del contratto non può essere superiore a 365 gg", MsgBoxStyle.Exclamation, "Controllo")
					tabCertificazione.TabPages("tabL").Selected = True
					UiTabPageL.TabPages("UiTabPageL1").Selected = True
					txtLB001305.Focus()
					ControllaDati = False
					Exit Function
				End If
				If Trim(txtLB001308.Text) = "" Then
					MsgBox("Campo 308 - Codice comune obbligatorio", MsgBoxStyle.Exclamation, "Controllo")
					tabCertificazione.TabPages("tabL").Selected = True
					UiTabPageL.TabPages("UiTabPageL1").Selected = True
					txtLB001308.Focus()
					ControllaDati = False
					Exit Function
				End If
				If Trim(txtLB001310.Text) = "" Then
					MsgBox("Campo 310 - Indirizzo obbligatorio", MsgBoxStyle.Exclamation, "Controllo")
					tabCertificazione.TabPages("tabL").Selected = True
					UiTabPageL.TabPages("UiTabPageL1").Selected = True
					txtLB001310.Focus()
					ControllaDati = False
					Exit Function
				End If
				If txtLB001314.Value = 0 Then
					MsgBox("Campo 314 - Importo corrispettivo obbligatorio", MsgBoxStyle.Exclamation, "Controllo")
					tabCertificazione.TabPages("tabL").Selected = True
					UiTabPageL.TabPages("UiTabPageL1").Selected = True
					txtLB001314.Focus()
					ControllaDati = False
					Exit Function
				End If
				If txtLB001315.Value = 0 Then
					MsgBox("Campo 315 - Ritenuta operata obbligatorio", MsgBoxStyle.Exclamation, "Controllo")
					tabCertificazione.TabPages("tabL").Selected = True
					UiTabPageL.TabPages("UiTabPageL1").Selected = True
					txtLB001315.Focus()
					ControllaDati = False
					Exit Function
				End If
			End If
			' The block starting at field 401 lives on the second rental page, so the refusals
			' here select UiTabPageL2 instead of L1.
			If txtLB001401.Value <> 0 Then
				If chkLB001402.Checked = False And chkLB001403.Checked = False Then
					MsgBox("Indicare almeno uno tra i campi 402 Unità immobiliare intera e 403 Unità immobiliare parziale.", MsgBoxStyle.Exclamation, "Controllo")
					tabCertificazione.TabPages("tabL").Selected = True
					UiTabPageL.TabPages("UiTabPageL2").Selected = True
					chkLB001402.Focus()
					ControllaDati = False
					Exit Function
				End If
				If chkLB001402.Checked = True And chkLB001403.Checked = True Then
					MsgBox("Campo 402 Unità immobiliare intera e 403 Unità immobiliare parziale sono alternativi.", MsgBoxStyle.Exclamation, "Controllo")
					tabCertificazione.TabPages("tabL").Selected = True
					UiTabPageL.TabPages("UiTabPageL2").Selected = True
					chkLB001402.Focus()
					ControllaDati = False
					Exit Function
				End If
				If chkLB001404.Checked = True And chkLB001416.Checked = True Then
					MsgBox("Campo 404 - 2018 non deve essere barrata se barrata la casella 416 - Locatore non proprietario", MsgBoxStyle.Exclamation, "Controllo")
					tabCertificazione.TabPages("tabL").Selected = True
					UiTabPageL.TabPages("UiTabPageL2").Selected = True
					chkLB001404.Focus()
					ControllaDati = False
					Exit Function
				End If
				If txtLB001405.Value = 0 Then
					MsgBox("Campo 405 - Durata del contratto obbligatorio", MsgBoxStyle.Exclamation, "Controllo")
					tabCertificazione.TabPages("tabL").Selected = True
					UiTabPageL.TabPages("UiTabPageL2").Selected = True
					txtLB001405.Focus()
					ControllaDati = False
					Exit Function
				End If
				If txtLB001405.Value > 365 Then
					MsgBox("Campo 405 - Durata del contratto non può essere superiore a 365 gg", MsgBoxStyle.Exclamation, "Controllo")
					tabCertificazione.TabPages("tabL").Selected = True
					UiTabPageL.TabPages("UiTabPageL2").Selected = True
					txtLB001405.Focus()
					ControllaDati = False
					Exit Function
				End If
				If Trim(txtLB001408.Text) = "" Then
					MsgBox("Campo 408 - Codice comune obbligatorio", MsgBoxStyle.Exclamation, "Controllo")
					tabCertificazione.TabPages("tabL").Selected = True
					UiTabPageL.TabPages("UiTabPageL2").Selected = True
					txtLB001408.Focus()
					ControllaDati = False
					Exit Function
				End If
				If Trim(txtLB001410.Text) = "" Then
					MsgBox("Campo 410 - Indirizzo obbligatorio", MsgBoxStyle.Exclamation, "Controllo")
					tabCertificazione.TabPages("tabL").Selected = True
					UiTabPageL.TabPages("UiTabPageL2").Selected = True
					txtLB001410.Focus()
					ControllaDati = False
					Exit Function
				End If
				If txtLB001414.Value = 0 Then
					MsgBox("Campo 414 - Importo corrispettivo obbligatorio", MsgBoxStyle.Exclamation, "Controllo")
					tabCertificazione.TabPages("tabL").Selected = True
					UiTabPageL.TabPages("UiTabPageL2").Selected = True
					txtLB001414.Focus()
					ControllaDati = False
					Exit Function
				End If
				' This is the last rental check. If it passes, the function falls through to Exit
				' Function with ControllaDati still True.
				If txtLB001415.Value = 0 Then
					MsgBox("Campo 415 - Ritenuta operata obbligatorio", MsgBoxStyle.Exclamation, "Controllo")
					tabCertificazione.TabPages("tabL").Selected = True
					UiTabPageL.TabPages("UiTabPageL2").Selected = True
					txtLB001415.Focus()
					ControllaDati = False
					Exit Function
				End If
			End If
		End If
		' Keeps the normal path out of the error handler below.
		Exit Function
' Any runtime error in the checks lands here. The cursor and form state are restored first,
' because an error can arrive while a caller has the form disabled or a wait cursor showing. If
' GestioneERRORE answers anything but "N", Resume Next continues after the statement that failed,
' so the remaining checks still run and the result keeps whatever value it had. Otherwise End
' stops the whole application, not just this form.
Exit_ControllaDati:
		Cursor.Current = Cursors.Default
		Me.Enabled = True
		' The location passed to GestioneERRORE is the form's caption followed by the function
		' name, so the reported text follows whatever caption the form is showing.
		If GestioneERRORE(Err.Number, Err.Description, Me.Text & " ControllaDati", False) <> "N" Then
			Resume Next
		End If
		End
	End Function
End Class

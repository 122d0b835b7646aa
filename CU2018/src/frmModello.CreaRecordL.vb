' CreaRecordL appends one new row to table "L" of the dsL dataset and fills it from the form and
' from module-level values in basModulo. The row key combines the numeric ID shown in lblID with
' the progressive and module numbers passed in by the caller. Eighty LB001xxx columns are copied
' one-for-one from basModulo fields of the same name, so those fields must already hold the values
' to be saved. After the row is filled, the form's lblNL counter is incremented, and any runtime
' error is routed to a shared error handler that either resumes or ends the program.
Partial Public Class frmModello
    Inherits System.Windows.Forms.Form


    Public Sub CreaRecordL(ByVal crhProgressivo As Long, ByVal crhModulo As Long)
        On Error GoTo errori

        ' The row is added to the table right after creation, before any column is set, so if a
        ' later assignment fails and execution resumes, the row stays in the table with only the
        ' columns set up to that point.
        Dim NuovoRec As DataRow = dsL.Tables("L").NewRow
        dsL.Tables("L").Rows.Add(NuovoRec)

        ' BeginEdit holds back column-change validation and events until EndEdit, so the
        ' assignments below are applied to the row as one edit.
        NuovoRec.BeginEdit()
        ' lblID.Text must hold numeric text; otherwise CType raises a conversion error, which
        ' jumps to errori.
        NuovoRec.Item("ID") = CType(lblID.Text, Long)
        NuovoRec.Item("PROGRESSIVO") = crhProgressivo
        NuovoRec.Item("CodiceAz") = basModulo.CodAnaAzienda
        ' The CF column takes element 1 of the basModulo.Dato array.
        NuovoRec.Item("CF") = basModulo.Dato(1)
        NuovoRec.Item("MODULO") = crhModulo
        ' These 80 assignments cover five blocks (LB00100x, LB00110x, LB00120x, LB00130x,
        ' LB00140x), with suffixes 01 through 16 in each, all taken from basModulo fields with the
        ' same names.
        NuovoRec.Item("LB001001") = basModulo.LB001001
        NuovoRec.Item("LB001002") = basModulo.LB001002
        NuovoRec.Item("LB001003") = basModulo.LB001003
        NuovoRec.Item("LB001004") = basModulo.LB001004
        NuovoRec.Item("LB001005") = basModulo.LB001005
        NuovoRec.Item("LB001006") = basModulo.LB001006
        NuovoRec.Item("LB001007") = basModulo.LB001007
        NuovoRec.Item("LB001008") = basModulo.LB001008
        NuovoRec.Item("LB001009") = basModulo.LB001009
        NuovoRec.Item("LB001010") = basModulo.LB001010
        NuovoRec.Item("LB001011") = basModulo.LB001011
        NuovoRec.Item("LB001012") = basModulo.LB001012
        NuovoRec.Item("LB001013") = basModulo.LB001013
        NuovoRec.Item("LB001014") = basModulo.LB001014
        NuovoRec.Item("LB001015") = basModulo.LB001015
        NuovoRec.Item("LB001016") = basModulo.LB001016
        NuovoRec.Item("LB001101") = basModulo.LB001101
        NuovoRec.Item("LB001102") = basModulo.LB001102
        NuovoRec.Item("LB001103") = basModulo.LB001103
        NuovoRec.Item("LB001104") = basModulo.LB001104
        NuovoRec.Item("LB001105") = basModulo.LB001105
        NuovoRec.Item("LB001106") = basModulo.LB001106
        NuovoRec.Item("LB001107") = basModulo.LB001107
        NuovoRec.Item("LB001108") = basModulo.LB001108
        NuovoRec.Item("LB001109") = basModulo.LB001109
        NuovoRec.Item("LB001110") = basModulo.LB001110
        NuovoRec.Item("LB001111") = basModulo.LB001111
        NuovoRec.Item("LB001112") = basModulo.LB001112
        NuovoRec.Item("LB001113") = basModulo.LB001113
        NuovoRec.Item("LB001114") = basModulo.LB001114
        NuovoRec.Item("LB001115") = basModulo.LB001115
        NuovoRec.Item("LB001116") = basModulo.LB001116
        NuovoRec.Item("LB001201") = basModulo.LB001201
        NuovoRec.Item("LB001202") = basModulo.LB001202
        NuovoRec.Item("LB001203") = basModulo.LB001203
        NuovoRec.Item("LB001204") = basModulo.LB001204
        NuovoRec.Item("LB001205") = basModulo.LB001205
        NuovoRec.Item("LB001206") = basModulo.LB001206
        NuovoRec.Item("LB001207") = basModulo.LB001207
        NuovoRec.Item("LB001208") = basModulo.LB001208
        NuovoRec.Item("LB001209") = basModulo.LB001209
        NuovoRec.Item("LB001210") = basModulo.LB001210
        NuovoRec.Item("LB001211") = basModulo.LB001211
        NuovoRec.Item("LB001212") = basModulo.LB001212
        NuovoRec.Item("LB001213") = basModulo.LB001213
        NuovoRec.Item("LB001214") = basModulo.LB001214
        NuovoRec.Item("LB001215") = basModulo.LB001215
        NuovoRec.Item("LB001216") = basModulo.LB001216
        NuovoRec.Item("LB001301") = basModulo.LB001301
        NuovoRec.Item("LB001302") = basModulo.LB001302
        NuovoRec.Item("LB001303") = basModulo.LB001303
        NuovoRec.Item("LB001304") = basModulo.LB001304
        NuovoRec.Item("LB001305") = basModulo.LB001305
        NuovoRec.Item("LB001306") = basModulo.LB001306
        NuovoRec.Item("LB001307") = basModulo.LB001307
        NuovoRec.Item("LB001308") = basModulo.LB001308
        NuovoRec.Item("LB001309") = basModulo.LB001309
        NuovoRec.Item("LB001310") = basModulo.LB001310
        NuovoRec.Item("LB001311") = basModulo.LB001311
        NuovoRec.Item("LB001312") = basModulo.LB001312
        NuovoRec.Item("LB001313") = basModulo.LB001313
        NuovoRec.Item("LB001314") = basModulo.LB001314
        NuovoRec.Item("LB001315") = basModulo.LB001315
        NuovoRec.Item("LB001316") = basModulo.LB001316
        NuovoRec.Item("LB001401") = basModulo.LB001401
        NuovoRec.Item("LB001402") = basModulo.LB001402
        NuovoRec.Item("LB001403") = basModulo.LB001403
        NuovoRec.Item("LB001404") = basModulo.LB001404
        NuovoRec.Item("LB001405") = basModulo.LB001405
        NuovoRec.Item("LB001406") = basModulo.LB001406
        NuovoRec.Item("LB001407") = basModulo.LB001407
        NuovoRec.Item("LB001408") = basModulo.LB001408
        NuovoRec.Item("LB001409") = basModulo.LB001409
        NuovoRec.Item("LB001410") = basModulo.LB001410
        NuovoRec.Item("LB001411") = basModulo.LB001411
        NuovoRec.Item("LB001412") = basModulo.LB001412
        NuovoRec.Item("LB001413") = basModulo.LB001413
        NuovoRec.Item("LB001414") = basModulo.LB001414
        NuovoRec.Item("LB001415") = basModulo.LB001415
        NuovoRec.Item("LB001416") = basModulo.LB001416

        NuovoRec.EndEdit()

        ' The label text is read as an Integer, incremented, and written back as text, so "3"
        ' becomes "4". This runs only after the row has been filled.
        lblNL.Text = CType(lblNL.Text, Integer) + 1

        Exit Sub

errori:
        ' The error is reported together with the form caption and " - CreaRecordL". Any result
        ' other than "N" resumes at the statement after the failing one. "N" executes End, which
        ' terminates the whole application.
        If basGestioneErrore.GestioneERRORE(Err.Number, Err.Description, Me.Text & " - CreaRecordL") <> "N" Then
            Resume Next
        Else
            End
        End If

    End Sub
End Class

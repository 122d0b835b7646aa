' Builds and removes detail rows in the form's in-memory DataSets, keyed by a PROGRESSIVO and
' MODULO pair. CreaRecordG3 appends one row to table G3, stamping it with the ID shown in lblID
' and copying each DF, DN and ANNOTAZIONI value from the same-named form members, so those members
' must be filled before it is called. The EliminaRecord methods each filter one table (H, L, G1 or
' G2) through a throwaway BindingSource, delete the first live match and, for H, L and G1, lower
' the row count shown in a label. Each method hands errors to GestioneERRORE, whose answer decides
' between resuming at the next statement and ending the application.
Partial Public Class frmModello
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Appends exactly one new G3 row per call; nothing here checks whether a row with the same
    ''' PROGRESSIVO and MODULO already exists, so calling it twice for the same pair yields two
    ''' rows.
    ''' </summary>
    Public Sub CreaRecordG3(ByVal crg3Progressivo As Long, ByVal crg3Modulo As Long)
        On Error GoTo errori
        Dim rigaG3 As DataRow
        rigaG3 = dsG3.Tables("G3").NewRow
        ' The row joins the table before any column is set, so from this point on it is part of
        ' the table in the Added state even if a later assignment fails and is skipped.
        dsG3.Tables("G3").Rows.Add(rigaG3)
        ' BeginEdit buffers the assignments below and defers constraint checks and row-change
        ' events until EndEdit, so the row is validated once with all values in place.
        rigaG3.BeginEdit()
        ' CLng raises an error if the label text is not numeric; if the handler chooses to resume,
        ' execution continues at the next line and ID stays unset.
        rigaG3("ID") = CLng(Me.lblID.Text)
        rigaG3("PROGRESSIVO") = crg3Progressivo
        rigaG3("CodiceAz") = CodAnaAzienda
        rigaG3("CF") = Dato(1)
        rigaG3("MODULO") = crg3Modulo
        ' Each column name must match a G3 column exactly; an unknown name raises an error, and a
        ' resumed error skips only that one assignment. A new G3 column needs its own line in this
        ' list.
        rigaG3("DF001801") = DF001801
        rigaG3("DF001802") = DF001802
        rigaG3("DF001803") = DF001803
        rigaG3("DF001804") = DF001804
        rigaG3("DF001805") = DF001805
        rigaG3("DF001806") = DF001806
        rigaG3("DF001807") = DF001807
        rigaG3("DF001808") = DF001808
        rigaG3("DF001809") = DF001809
        rigaG3("DF001810") = DF001810
        rigaG3("DF001811") = DF001811
        rigaG3("DF001812") = DF001812
        rigaG3("DF001813") = DF001813
        rigaG3("DF001814") = DF001814
        rigaG3("DF001815") = DF001815
        rigaG3("DF001816") = DF001816
        rigaG3("DF001817") = DF001817
        rigaG3("DF001818") = DF001818
        rigaG3("DF001819") = DF001819
        rigaG3("DF001A20") = DF001A20
        rigaG3("DF001B20") = DF001B20
        rigaG3("DF001A21") = DF001A21
        rigaG3("DF001B21") = DF001B21
        rigaG3("DF001A22") = DF001A22
        rigaG3("DF001B22") = DF001B22
        rigaG3("DF001823") = DF001823
        rigaG3("DF001824") = DF001824
        rigaG3("DF001825") = DF001825
        rigaG3("DF001826") = DF001826
        rigaG3("DF001827") = DF001827
        rigaG3("DF001828") = DF001828
        rigaG3("DF001829") = DF001829
        rigaG3("DF001830") = DF001830
        rigaG3("DF001831") = DF001831
        rigaG3("DF001832") = DF001832
        rigaG3("DF001833") = DF001833
        rigaG3("DF001834") = DF001834
        rigaG3("DF001A35") = DF001A35
        rigaG3("DF001B35") = DF001B35
        rigaG3("DF001A36") = DF001A36
        rigaG3("DF001B36") = DF001B36
        rigaG3("DF001A37") = DF001A37
        rigaG3("DF001B37") = DF001B37
        rigaG3("DF001838") = DF001838
        rigaG3("DF001839") = DF001839
        rigaG3("DF001840") = DF001840
        rigaG3("DF001841") = DF001841
        rigaG3("DF001842") = DF001842
        rigaG3("DF001843") = DF001843
        rigaG3("DF001844") = DF001844
        rigaG3("DF001845") = DF001845
        rigaG3("DF001846") = DF001846
        rigaG3("DF001847") = DF001847
        rigaG3("DF001848") = DF001848
        rigaG3("DF001849") = DF001849
        rigaG3("DF001850") = DF001850
        rigaG3("DF001851") = DF001851
        rigaG3("DF001852") = DF001852
        rigaG3("DF001853") = DF001853
        rigaG3("DF001854") = DF001854
        rigaG3("DF001855") = DF001855
        rigaG3("DF001856") = DF001856
        rigaG3("DF001A57") = DF001A57
        rigaG3("DF001B57") = DF001B57
        rigaG3("DF001A58") = DF001A58
        rigaG3("DF001B58") = DF001B58
        rigaG3("DF001A59") = DF001A59
        rigaG3("DF001B59") = DF001B59
        rigaG3("DF001860") = DF001860
        rigaG3("DF001861") = DF001861
        rigaG3("DF001862") = DF001862
        rigaG3("DF001863") = DF001863
        rigaG3("DF001864") = DF001864
        rigaG3("DF001865") = DF001865
        rigaG3("DF001866") = DF001866
        rigaG3("DF001867") = DF001867
        rigaG3("DF001868") = DF001868
        rigaG3("DF001869") = DF001869
        rigaG3("DF001870") = DF001870
        rigaG3("DF001871") = DF001871
        rigaG3("DF001872") = DF001872
        rigaG3("DF001873") = DF001873
        rigaG3("DF001874") = DF001874
        rigaG3("DF001A75") = DF001A75
        rigaG3("DF001B75") = DF001B75
        rigaG3("DF001876") = DF001876
        rigaG3("DF001877") = DF001877
        rigaG3("DF001878") = DF001878
        rigaG3("DF001879") = DF001879
        rigaG3("DF001880") = DF001880
        rigaG3("DF001881") = DF001881
        rigaG3("DF001882") = DF001882
        rigaG3("DF001A83") = DF001A83
        rigaG3("DF001B83") = DF001B83
        rigaG3("DF001884") = DF001884
        rigaG3("DF001885") = DF001885
        rigaG3("DF001886") = DF001886
        rigaG3("DF001887") = DF001887
        rigaG3("DF001888") = DF001888
        rigaG3("DF001889") = DF001889
        rigaG3("DF001890") = DF001890
        rigaG3("DF001891") = DF001891
        rigaG3("DF001892") = DF001892
        rigaG3("DF001893") = DF001893
        rigaG3("DF001894") = DF001894
        rigaG3("DF001895") = DF001895
        rigaG3("DF001A96") = DF001A96
        rigaG3("DF001B96") = DF001B96
        rigaG3("DF001A97") = DF001A97
        rigaG3("DF001B97") = DF001B97
        rigaG3("DF001898") = DF001898
        rigaG3("DF001899") = DF001899
        rigaG3("DF001900") = DF001900
        rigaG3("DF001901") = DF001901
        rigaG3("DF001902") = DF001902
        rigaG3("DF001903") = DF001903
        rigaG3("DF001904") = DF001904
        rigaG3("DF001905") = DF001905
        rigaG3("DF001906") = DF001906
        rigaG3("DF001907") = DF001907
        rigaG3("DF001908") = DF001908
        rigaG3("DF001909") = DF001909
        rigaG3("DF001910") = DF001910
        rigaG3("DF001911") = DF001911
        rigaG3("DF001914") = DF001914
        rigaG3("DF001915") = DF001915
        rigaG3("DF001916") = DF001916
        rigaG3("DF001920") = DF001920
        ' The DN columns follow the same one-to-one copy from form members as the DF block above.
        rigaG3("DN001001") = DN001001
        rigaG3("DN001002") = DN001002
        rigaG3("DN001003") = DN001003
        rigaG3("DN001004") = DN001004
        rigaG3("DN001005") = DN001005
        rigaG3("DN001006") = DN001006
        rigaG3("DN001007") = DN001007
        rigaG3("DN001008") = DN001008
        rigaG3("DN001009") = DN001009
        rigaG3("DN001010") = DN001010
        rigaG3("DN001011") = DN001011
        rigaG3("DN001012") = DN001012
        rigaG3("DN001013") = DN001013
        rigaG3("DN001014") = DN001014
        rigaG3("DN001015") = DN001015
        rigaG3("DN001016") = DN001016
        rigaG3("DN001017") = DN001017
        rigaG3("DN001018") = DN001018
        rigaG3("DN001019") = DN001019
        rigaG3("DN001020") = DN001020
        rigaG3("DN001021") = DN001021
        rigaG3("DN001022") = DN001022
        rigaG3("DN001023") = DN001023
        rigaG3("DN001024") = DN001024
        rigaG3("DN001025") = DN001025
        rigaG3("DN001026") = DN001026
        rigaG3("DN001027") = DN001027
        rigaG3("DN001028") = DN001028
        rigaG3("DN001029") = DN001029
        rigaG3("DN001030") = DN001030
        rigaG3("DN001031") = DN001031
        rigaG3("DN001032") = DN001032
        rigaG3("DN001033") = DN001033
        rigaG3("DN001034") = DN001034
        rigaG3("DN001035") = DN001035
        rigaG3("DN001036") = DN001036
        rigaG3("DN001037") = DN001037
        rigaG3("DN001038") = DN001038
        rigaG3("DN001039") = DN001039
        rigaG3("DN001040") = DN001040
        rigaG3("DN001041") = DN001041
        rigaG3("DN001042") = DN001042
        rigaG3("DN001043") = DN001043
        rigaG3("DN001044") = DN001044
        rigaG3("DN001045") = DN001045
        rigaG3("DN001046") = DN001046
        rigaG3("DN001047") = DN001047
        rigaG3("DN001048") = DN001048
        rigaG3("ANNOTAZIONI") = ANNOTAZIONI

        ' EndEdit commits the buffered values and runs the deferred checks; a failure here is also
        ' routed to the handler below.
        rigaG3.EndEdit()
        ' Exit Sub keeps the normal path from falling through into the error handler.
        Exit Sub
errori:
        ' A reply other than "N" resumes at the statement after the one that failed; "N" reaches
        ' End, which stops the whole application at once.
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " - CreaRecordG3") <> "N" Then Resume Next
        End
    End Sub
    ''' <summary>
    ''' Deletes at most one H row matching the pair and keeps the lblNH count in step with it.
    ''' </summary>
    Public Sub EliminaRecordH(ByVal erhProgressivo As Long, ByVal erhModulo As Long)
        On Error GoTo errori

        Dim bs As BindingSource
        ' A fresh BindingSource gives a filtered view of the table without disturbing any binding
        ' that the form already uses.
        bs = New BindingSource
        Dim i As Integer
        Dim row As DataRowView
        bs.DataSource = dsH
        bs.DataMember = "H"
        ' For PROGRESSIVO 5 and MODULO 2 the filter reads "PROGRESSIVO =5 AND MODULO=2"; the
        ' trailing empty string adds nothing.
        bs.Filter = "PROGRESSIVO =" & erhProgressivo & " AND MODULO=" & erhModulo & ""
        ' With no match, bs.Count is 0, so the loop runs from 0 to -1 and does nothing: no row is
        ' removed and the counter is left alone.
        For i = 0 To bs.Count - 1
            row = bs.Item(i)
            ' Only a row not already marked Deleted is taken, so the counter drops only for a row
            ' actually removed by this call.
            If row.Row.RowState <> DataRowState.Deleted Then
                ' Deleting a row that is still in the Added state removes it from the table
                ' outright; any other row is marked Deleted and stays until changes are accepted.
                row.Delete()
                ' The label text serves as a running count; non-numeric text raises an error that
                ' goes to the handler.
                lblNH.Text = CInt(lblNH.Text) - 1
                ' Exit For stops after the first deletion, so one call removes one row even if
                ' several share the same pair.
                Exit For
            End If
        Next i
        Exit Sub
errori:
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " - EliminaRecordH") <> "N" Then Resume Next
        End
    End Sub
    ''' <summary>
    ''' Same single-row delete as EliminaRecordH, applied to table L with lblNL as its counter.
    ''' </summary>
    Public Sub EliminaRecordL(ByVal erhProgressivo As Long, ByVal erhModulo As Long)
        On Error GoTo errori

        Dim bs As BindingSource
        bs = New BindingSource
        Dim i As Integer
        Dim row As DataRowView
        bs.DataSource = dsL
        bs.DataMember = "L"
        bs.Filter = "PROGRESSIVO =" & erhProgressivo & " AND MODULO=" & erhModulo & ""
        For i = 0 To bs.Count - 1
            row = bs.Item(i)
            If row.Row.RowState <> DataRowState.Deleted Then
                row.Delete()
                lblNL.Text = CInt(lblNL.Text) - 1
                Exit For
            End If
        Next i
        Exit Sub
errori:
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " - EliminaRecordL") <> "N" Then Resume Next
        End
    End Sub
    ''' <summary>
    ''' Same single-row delete applied to table G1, with lblNG as its counter.
    ''' </summary>
    Public Sub EliminaRecordG1(ByVal erg1Progressivo As Long, ByVal erg1Modulo As Long)
        On Error GoTo errori

        Dim bs As BindingSource
        bs = New BindingSource
        Dim i As Integer
        Dim row As DataRowView
        bs.DataSource = dsG1
        bs.DataMember = "G1"
        bs.Filter = "PROGRESSIVO =" & erg1Progressivo & " AND MODULO=" & erg1Modulo & ""
        For i = 0 To bs.Count - 1
            row = bs.Item(i)
            If row.Row.RowState <> DataRowState.Deleted Then
                row.Delete()
                lblNG.Text = CInt(lblNG.Text) - 1
                Exit For
            End If
        Next i
        Exit Sub
errori:
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " - EliminaRecordG1") <> "N" Then Resume Next
        End
    End Sub
    ''' <summary>
    ''' Same single-row delete applied to table G2; unlike the other three, it updates no counter
    ''' label.
    ''' </summary>
    Public Sub EliminaRecordG2(ByVal erg2Progressivo As Long, ByVal erg2Modulo As Long)
        On Error GoTo errori

        Dim bs As BindingSource
        bs = New BindingSource
        Dim i As Integer
        Dim row As DataRowView
        bs.DataSource = dsG2
        bs.DataMember = "G2"
        bs.Filter = "PROGRESSIVO =" & erg2Progressivo & " AND MODULO=" & erg2Modulo & ""
        For i = 0 To bs.Count - 1
            row = bs.Item(i)
            If row.Row.RowState <> DataRowState.Deleted Then
                row.Delete()
                ' Without a label decrement here, the caller is left to keep any G2 count in step.
                Exit For
            End If
        Next i
        Exit Sub
errori:
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " - EliminaRecordG2") <> "N" Then Resume Next
        End
    End Sub

End Class

Partial Public Class RPS
    ''' <summary>
    ''' TipRel selects the report: 1 is one receipt with its items, 8 is receipts with no row in
    ''' tbretrps, 2 is receipts issued in a period, 5 is transmitted receipts in a period, and 6 is
    ''' pending verification codes. Any other value returns an empty table with no columns. Each
    ''' branch reads only the arguments it needs, and NumNot is never read.
    ''' </summary>
    Public Function Emitir(ByVal TipRel As Integer, ByVal CodCadBic As String, ByVal NumDocTmd As String, ByVal NumRps As Integer, ByVal DatEmsRpsIni As Date, ByVal DatEmsRpsFin As Date, ByVal NumNot As Integer) As DataTable
        ' DT is the adapter that runs cm and copies its result set into dta. Every branch opens cn
        ' itself before calling Fill. An adapter that finds its connection already open leaves it
        ' open afterwards, so the explicit cn.Close after each Fill is what closes the connection
        ' again.
        Dim DT As New FirebirdSql.Data.FirebirdClient.FbDataAdapter
        ' One command is built per call and filled in by whichever branch runs. Because it is new
        ' on every call and only one branch runs, no parameter name is ever added to it twice. A
        ' branch that names a parameter in its SQL has to add it to this command before Fill.
        Dim cm As New FirebirdSql.Data.FirebirdClient.FbCommand
        ' Declared before the Try so that the normal Return and the one in the Catch hand back the
        ' same object. It is never replaced, so the caller always receives this instance, filled
        ' or not.
        Dim dta As New DataTable
        ' cn is not declared in this method, so it lives beyond a single call. Each branch opens
        ' it, fills, and then closes it, in that order. The Catch closes it if an error left it
        ' open, so a later call finds it closed.
        Try
            ' One receipt for printing, matched on CodCadBic, NumDocTmd and NumRps together. The
            ' period dates are not used here.
            If TipRel = 1 Then
                ' Items 1 to 20 are spread into fixed columns so the report binds to a single row.
                ' An item whose NumIte is outside 1..20 never shows, and a missing item comes back
                ' as '' and 0. Each correlated subselect, including the CodVer one, must return at
                ' most one row, so two items with the same NumIte on one receipt make the query
                ' fail. FormaTributacao reads TipRec when it is set and not 255, otherwise IssRet,
                ' and codes outside 0..12 print blank. The TipRec output is 0 unless A.TipRec is
                ' set; then IssRet 5, 1 and 13 become 2, 1 and 3, and anything else becomes 0.
                ' CodVer falls back to ten spaces when TbRpsArz has no row. TBCRB and TBATI are
                ' inner joins, so a receipt whose CodCadBic or CodAti has no match returns no row
                ' at all.
                cm.CommandText = "SELECT A.CodCadBic, " & _
                        "B.IncEstCrb, " & _
                        "B.RzaSocialCrb, " & _
                        "B.TipDocCrb, " & _
                        "B.NumDocCrb, " & _
                        "B.NomCidCrb, " & _
                        "B.CodEstCrb, " & _
                        "B.NomEndCrb, " & _
                        "B.NomBaiCrb, " & _
                        "B.CepCrb, " & _
                        "B.EmlCrb, " & _
                        "A.NumDocTmd, " & _
                        "A.NomTmd, " & _
                        "A.CepTmd, " & _
                        "A.TlfTmd, " & _
                        "A.EmlTmd, " & _
                        "A.NomBaiTmd, " & _
                        "A.CodEstTmd, " & _
                        "A.TipDocTmd, " & _
                        "A.NomCidTmd, " & _
                        "A.DesEndTmd, " & _
                        "A.NumNotRps, " & _
                        "A.DatEmsRps, " & _
                        "A.CodAti, " & _
                        "coalesce((Select DesSvc From TbMovRpsIte Where CodCadBic = A.CodCadBic AND NumNotRps = A.NumNotRps and NumIte = 1),'')   AS DesSvc01, " & _
                        "coalesce((Select QdeSvc From TbMovRpsIte Where CodCadBic = A.CodCadBic AND NumNotRps = A.NumNotRps and NumIte = 1),0)    AS QdeSvc01, " & _
                        "coalesce((Select VlrUnt From TbMovRpsIte Where CodCadBic = A.CodCadBic AND NumNotRps = A.NumNotRps and NumIte = 1),0)    AS VlrUnt01, " & _
                        "coalesce((Select DesSvc From TbMovRpsIte Where CodCadBic = A.CodCadBic AND NumNotRps = A.NumNotRps and NumIte = 2),'')   AS DesSvc02, " & _
                        "coalesce((Select QdeSvc From TbMovRpsIte Where CodCadBic = A.CodCadBic AND NumNotRps = A.NumNotRps and NumIte = 2),0)    AS QdeSvc02, " & _
                        "coalesce((Select VlrUnt From TbMovRpsIte Where CodCadBic = A.CodCadBic AND NumNotRps = A.NumNotRps and NumIte = 2),0)    AS VlrUnt02, " & _
                        "coalesce((Select DesSvc From TbMovRpsIte Where CodCadBic = A.CodCadBic AND NumNotRps = A.NumNotRps and NumIte = 3),'')   AS DesSvc03, " & _
                        "coalesce((Select QdeSvc From TbMovRpsIte Where CodCadBic = A.CodCadBic AND NumNotRps = A.NumNotRps and NumIte = 3),0)    AS QdeSvc03, " & _
                        "coalesce((Select VlrUnt From TbMovRpsIte Where CodCadBic = A.CodCadBic AND NumNotRps = A.NumNotRps and NumIte = 3),0)    AS VlrUnt03, " & _
                        "coalesce((Select DesSvc From TbMovRpsIte Where CodCadBic = A.CodCadBic AND NumNotRps = A.NumNotRps and NumIte = 4),'')   AS DesSvc04, " & _
                        "coalesce((Select QdeSvc From TbMovRpsIte Where CodCadBic = A.CodCadBic AND NumNotRps = A.NumNotRps and NumIte = 4),0)    AS QdeSvc04, " & _
                        "coalesce((Select VlrUnt From TbMovRpsIte Where CodCadBic = A.CodCadBic AND NumNotRps = A.NumNotRps and NumIte = 4),0)    AS VlrUnt04, " & _
                        "coalesce((Select DesSvc From TbMovRpsIte Where CodCadBic = A.CodCadBic AND NumNotRps = A.NumNotRps and NumIte = 5),'')   AS DesSvc05, " & _
                        "coalesce((Select QdeSvc From TbMovRpsIte Where CodCadBic = A.CodCadBic AND NumNotRps = A.NumNotRps and NumIte = 5),0)    AS QdeSvc05, " & _
                        "coalesce((Select VlrUnt From TbMovRpsIte Where CodCadBic = A.CodCadBic AND NumNotRps = A.NumNotRps and NumIte = 5),0)    AS VlrUnt05, " & _
                        "coalesce((Select DesSvc From TbMovRpsIte Where CodCadBic = A.CodCadBic AND NumNotRps = A.NumNotRps and NumIte = 6),'')   AS DesSvc06, " & _
                        "coalesce((Select QdeSvc From TbMovRpsIte Where CodCadBic = A.CodCadBic AND NumNotRps = A.NumNotRps and NumIte = 6),0)    AS QdeSvc06, " & _
                        "coalesce((Select VlrUnt From TbMovRpsIte Where CodCadBic = A.CodCadBic AND NumNotRps = A.NumNotRps and NumIte = 6),0)    AS VlrUnt06, " & _
                        "coalesce((Select DesSvc From TbMovRpsIte Where CodCadBic = A.CodCadBic AND NumNotRps = A.NumNotRps and NumIte = 7),'')   AS DesSvc07, " & _
                        "coalesce((Select QdeSvc From TbMovRpsIte Where CodCadBic = A.CodCadBic AND NumNotRps = A.NumNotRps and NumIte = 7),0)    AS QdeSvc07, " & _
                        "coalesce((Select VlrUnt From TbMovRpsIte Where CodCadBic = A.CodCadBic AND NumNotRps = A.NumNotRps and NumIte = 7),0)    AS VlrUnt07, " & _
                        "coalesce((Select DesSvc From TbMovRpsIte Where CodCadBic = A.CodCadBic AND NumNotRps = A.NumNotRps and NumIte = 8),'')   AS DesSvc08, " & _
                        "coalesce((Select QdeSvc From TbMovRpsIte Where CodCadBic = A.CodCadBic AND NumNotRps = A.NumNotRps and NumIte = 8),0)    AS QdeSvc08, " & _
                        "coalesce((Select VlrUnt From TbMovRpsIte Where CodCadBic = A.CodCadBic AND NumNotRps = A.NumNotRps and NumIte = 8),0)    AS VlrUnt08, " & _
                        "coalesce((Select DesSvc From TbMovRpsIte Where CodCadBic = A.CodCadBic AND NumNotRps = A.NumNotRps and NumIte = 9),'')   AS DesSvc09, " & _
                        "coalesce((Select QdeSvc From TbMovRpsIte Where CodCadBic = A.CodCadBic AND NumNotRps = A.NumNotRps and NumIte = 9),0)    AS QdeSvc09, " & _
                        "coalesce((Select VlrUnt From TbMovRpsIte Where CodCadBic = A.CodCadBic AND NumNotRps = A.NumNotRps and NumIte = 9),0)    AS VlrUnt09, " & _
                        "coalesce((Select DesSvc From TbMovRpsIte Where CodCadBic = A.CodCadBic AND NumNotRps = A.NumNotRps and NumIte = 10),'')  AS DesSvc10, " & _
                        "coalesce((Select QdeSvc From TbMovRpsIte Where CodCadBic = A.CodCadBic AND NumNotRps = A.NumNotRps and NumIte = 10),0)   AS QdeSvc10, " & _
                        "coalesce((Select VlrUnt From TbMovRpsIte Where CodCadBic = A.CodCadBic AND NumNotRps = A.NumNotRps and NumIte = 10),0)   AS VlrUnt10, " & _
                        "coalesce((Select DesSvc From TbMovRpsIte Where CodCadBic = A.CodCadBic AND NumNotRps = A.NumNotRps and NumIte = 11),'')  AS DesSvc11, " & _
                        "coalesce((Select QdeSvc From TbMovRpsIte Where CodCadBic = A.CodCadBic AND NumNotRps = A.NumNotRps and NumIte = 11),0)   AS QdeSvc11, " & _
                        "coalesce((Select VlrUnt From TbMovRpsIte Where CodCadBic = A.CodCadBic AND NumNotRps = A.NumNotRps and NumIte = 11),0)   AS VlrUnt11, " & _
                        "coalesce((Select DesSvc From TbMovRpsIte Where CodCadBic = A.CodCadBic AND NumNotRps = A.NumNotRps and NumIte = 12),'')  AS DesSvc12, " & _
                        "coalesce((Select QdeSvc From TbMovRpsIte Where CodCadBic = A.CodCadBic AND NumNotRps = A.NumNotRps and NumIte = 12),0)   AS QdeSvc12, " & _
                        "coalesce((Select VlrUnt From TbMovRpsIte Where CodCadBic = A.CodCadBic AND NumNotRps = A.NumNotRps and NumIte = 12),0)   AS VlrUnt12, " & _
                        "coalesce((Select DesSvc From TbMovRpsIte Where CodCadBic = A.CodCadBic AND NumNotRps = A.NumNotRps and NumIte = 13),'')  AS DesSvc13, " & _
                        "coalesce((Select QdeSvc From TbMovRpsIte Where CodCadBic = A.CodCadBic AND NumNotRps = A.NumNotRps and NumIte = 13),0)   AS QdeSvc13, " & _
                        "coalesce((Select VlrUnt From TbMovRpsIte Where CodCadBic = A.CodCadBic AND NumNotRps = A.NumNotRps and NumIte = 13),0)   AS VlrUnt13, " & _
                        "coalesce((Select DesSvc From TbMovRpsIte Where CodCadBic = A.CodCadBic AND NumNotRps = A.NumNotRps and NumIte = 14),'')  AS DesSvc14, " & _
                        "coalesce((Select QdeSvc From TbMovRpsIte Where CodCadBic = A.CodCadBic AND NumNotRps = A.NumNotRps and NumIte = 14),0)   AS QdeSvc14, " & _
                        "coalesce((Select VlrUnt From TbMovRpsIte Where CodCadBic = A.CodCadBic AND NumNotRps = A.NumNotRps and NumIte = 14),0)   AS VlrUnt14, " & _
                        "coalesce((Select DesSvc From TbMovRpsIte Where CodCadBic = A.CodCadBic AND NumNotRps = A.NumNotRps and NumIte = 15),'')  AS DesSvc15, " & _
                        "coalesce((Select QdeSvc From TbMovRpsIte Where CodCadBic = A.CodCadBic AND NumNotRps = A.NumNotRps and NumIte = 15),0)   AS QdeSvc15, " & _
                        "coalesce((Select VlrUnt From TbMovRpsIte Where CodCadBic = A.CodCadBic AND NumNotRps = A.NumNotRps and NumIte = 15),0)   AS VlrUnt15, " & _
                        "coalesce((Select DesSvc From TbMovRpsIte Where CodCadBic = A.CodCadBic AND NumNotRps = A.NumNotRps and NumIte = 16),'')  AS DesSvc16, " & _
                        "coalesce((Select QdeSvc From TbMovRpsIte Where CodCadBic = A.CodCadBic AND NumNotRps = A.NumNotRps and NumIte = 16),0)   AS QdeSvc16, " & _
                        "coalesce((Select VlrUnt From TbMovRpsIte Where CodCadBic = A.CodCadBic AND NumNotRps = A.NumNotRps and NumIte = 16),0)   AS VlrUnt16, " & _
                        "coalesce((Select DesSvc From TbMovRpsIte Where CodCadBic = A.CodCadBic AND NumNotRps = A.NumNotRps and NumIte = 17),'')  AS DesSvc17, " & _
                        "coalesce((Select QdeSvc From TbMovRpsIte Where CodCadBic = A.CodCadBic AND NumNotRps = A.NumNotRps and NumIte = 17),0)   AS QdeSvc17, " & _
                        "coalesce((Select VlrUnt From TbMovRpsIte Where CodCadBic = A.CodCadBic AND NumNotRps = A.NumNotRps and NumIte = 17),0)   AS VlrUnt17, " & _
                        "coalesce((Select DesSvc From TbMovRpsIte Where CodCadBic = A.CodCadBic AND NumNotRps = A.NumNotRps and NumIte = 18),'')  AS DesSvc18, " & _
                        "coalesce((Select QdeSvc From TbMovRpsIte Where CodCadBic = A.CodCadBic AND NumNotRps = A.NumNotRps and NumIte = 18),0)   AS QdeSvc18, " & _
                        "coalesce((Select VlrUnt From TbMovRpsIte Where CodCadBic = A.CodCadBic AND NumNotRps = A.NumNotRps and NumIte = 18),0)   AS VlrUnt18, " & _
                        "coalesce((Select DesSvc From TbMovRpsIte Where CodCadBic = A.CodCadBic AND NumNotRps = A.NumNotRps and NumIte = 19),'')  AS DesSvc19, " & _
                        "coalesce((Select QdeSvc From TbMovRpsIte Where CodCadBic = A.CodCadBic AND NumNotRps = A.NumNotRps and NumIte = 19),0)   AS QdeSvc19, " & _
                        "coalesce((Select VlrUnt From TbMovRpsIte Where CodCadBic = A.CodCadBic AND NumNotRps = A.NumNotRps and NumIte = 19),0)   AS VlrUnt19, " & _
                        "coalesce((Select DesSvc From TbMovRpsIte Where CodCadBic = A.CodCadBic AND NumNotRps = A.NumNotRps and NumIte = 20),'')  AS DesSvc20, " & _
                        "coalesce((Select QdeSvc From TbMovRpsIte Where CodCadBic = A.CodCadBic AND NumNotRps = A.NumNotRps and NumIte = 20),0)   AS QdeSvc20, " & _
                        "coalesce((Select VlrUnt From TbMovRpsIte Where CodCadBic = A.CodCadBic AND NumNotRps = A.NumNotRps and NumIte = 20),0)   AS VlrUnt20, " & _
                        "A.VlrDed, " & _
                        "A.IssRet," & _
                        "Case Case When coalesce(A.TipRec, 255) <> 255        Then A.TipRec      Else A.ISSRet  End                                        When 0  Then 'NORMAL'                                   When 1  Then 'RETIDO NA FONTE'                          When 2  Then 'CANCELADO'                                When 3  Then 'ISENTO'                                   When 4  Then 'IMUNE'                                    When 5  Then 'OUTRO MUNICIPIO'                          When 6  Then 'EXTRAVIADO'                               When 7  Then 'NAO INCIDENCIA'                           When 8  Then 'ESTIMADO'                                 When 9  Then 'AUTONOMO(FIXO)'                           When 10 Then 'EXCLUSAO LOGICA'                          When 11 Then 'SIMPLES NACIONAL'                         When 12 Then 'M.E.I.'                         Else ''                                              End as FormaTributacao,           " & _
                          "D.AlqAti, " & _
                          "A.PerAlq, " & _
                          "D.DesAti, " & _
                          "coalesce(a.vrs,'1') as Vrs, " & _
                          "B.Imagem," & _
                          "A.VlrDsc, " & _
                          "A.Obs," & _
                          "coalesce((Select CodVer from TbRpsArz  where " & _
                          "     (CodCadBic = A.CodCadBic)  AND (NumRps = A.NumNotRps)),'          ')  AS CodVer," & _
                          "A.VlrPIS, " & _
                          "A.VlrCOFINS, " & _
                          "A.VlrINSS, " & _
                          "A.VlrIR, " & _
                          "A.VlrCSLL, " & _
                          "A.VlrOtrRtn, " & _
                          "A.DesOtrRtn, " & _
                           "Case When coalesce(A.TipRec, 255) <> 255 " & _
                           "       Then Case A.IssRet " & _
                           "           When 5  then 2" & _
                           "           When 1  then 1" & _
                           "           When 13 then 3" & _
                           "           Else 0 " & _
                           "             End " & _
                           "          Else 0 " & _
                           "        End    As TipRec" & _
                         " FROM TBMOVRPS A, " & _
                              "TBCRB    B, " & _
                              "TBATI    D " & _
                       "WHERE A.CodCadBic = @CodCadBic" & _
                         " AND A.NumDocTmd = @NumDocTmd" & _
                         " AND A.NumNotRps = @NumRps" & _
                         " AND A.CodCadBic = B.CodCadBic" & _
                         " AND A.CodAti    = D.CodAti"
                ' The three lookup values are bound as parameters rather than pasted into the
                ' text, so a quote inside NumDocTmd is compared as data. Each one is an exact
                ' equality test with no partial or wildcard matching, and all three must hold on
                ' the same TBMOVRPS row.
                cm.Parameters.Add("@CodCadBic", CodCadBic)
                ' NumDocTmd is part of the match here. A right CodCadBic and NumRps paired with a
                ' different document number give a table that has all the columns but no row.
                cm.Parameters.Add("@NumDocTmd", NumDocTmd)
                ' NumRps is bound as an Integer and compared only with A.NumNotRps in the outer
                ' filter. The item and CodVer subselects take A.NumNotRps from the matched row, so
                ' they always read the items of the receipt that was found.
                cm.Parameters.Add("@NumRps", NumRps)
                ' Fill runs cm through this connection, so the connection has to be attached
                ' before the adapter executes.
                cm.Connection = cn
                ' An exception from Open goes straight to the Catch. At that point dta still has
                ' no columns, so the caller cannot tell a connection failure from an unknown
                ' TipRel by the table alone.
                cn.Open()
                ' Only SelectCommand is set. DT can therefore fill dta but has no commands for
                ' writing changes back.
                DT.SelectCommand = cm
                ' Fill creates dta's columns from the select aliases, so renaming an alias renames
                ' the column the caller sees. Take a receipt that has only items 1 and 3. Its row
                ' holds item 1 in the 01 columns and '' with 0 and 0 in the 02 columns. Item 3
                ' fills the 03 columns, and 04 through 20 get the same blanks as 02.
                DT.Fill(dta)
                ' This line runs only when Fill succeeded. If Fill throws, control skips it and
                ' the Catch closes the connection instead.
                cn.Close()
            ElseIf TipRel = 8 Then
                ' Lists receipts of CodCadBic that have no row in tbretrps, whatever their issue
                ' date. The period arguments only appear as the DatIni and DatFin label text.
                ' FormaTributacao here comes from IssRet alone, unlike the other listings. TotSvc
                ' rounds each item to two decimals before summing. For example, 3 × 0.333 gives
                ' 0.999, which rounds to 1.00; with a second item of 10.00, TotSvc is 11.00, not
                ' 10.999. A receipt with no items shows 0. TotRtc is null if any one of the six
                ' withholding columns is null, because SQL addition with a null yields null.
                cm.CommandText = _
                    "SELECT A.NumDocTmd, " & _
                           "A.NomTmd, " & _
                           "A.NumNotRps, " & _
                           "A.DatEmsRps, " & _
                           "A.CodAti, " & _
                           "C.DesAti, " & _
                           "coalesce((Select sum(Round(QdeSvc * VlrUnt,2)) From TbMovRpsIte Where CodCadBic = A.CodCadBic AND NumNotRps = A.NumNotRps ),0)   as TotSvc, " & _
                           "A.VlrDed, " & _
                           "C.AlqAti, " & _
                           "A.PerAlq, " & _
                           "A.IssRet," & _
                "Case A.IssRet                          When 0  Then 'NORMAL'                                   When 1  Then 'RETIDO NA FONTE'                          When 2  Then 'CANCELADO'                                When 3  Then 'ISENTO'                                   When 4  Then 'IMUNE'                                    When 5  Then 'OUTRO MUNICIPIO'                          When 6  Then 'EXTRAVIADO'                               When 7  Then 'NAO INCIDENCIA'                           When 8  Then 'ESTIMADO'                                 When 9  Then 'AUTONOMO(FIXO)'                           When 10 Then 'EXCLUSAO LOGICA'                          When 11 Then 'SIMPLES NACIONAL'                         When 12 Then 'M.E.I.'                         Else ''                                              End as FormaTributacao,           " & _
                          "D.RzaSocialCrb, " & _
                          "D.NumDocCrb, " & _
                        "'" & Format(DatEmsRpsIni, "dd/MM/yyyy") & "' as DatIni, " & _
                        "'" & Format(DatEmsRpsFin, "dd/MM/yyyy") & "' as DatFin, " & _
                        "A.FlgCan," & _
                        "A.DesMotCan," & _
                        "A.DatCan," & _
                        "A.CodUsrIsr," & _
                        "A.CodUsrAlt," & _
                        "A.VlrDsc," & _
                        "A.DatLan," & _
                        "(A.VlrPIS + A.VlrCOFINS + A.VlrINSS + A.VlrIR + A.VlrCSLL + A.VlrOtrRtn) As TotRtc," & _
                        "Case When coalesce(A.TipRec, 255) <> 255 " & _
                        "       Then Case A.IssRet " & _
                        "           When 5  then 2" & _
                        "           When 1  then 1" & _
                        "           When 13 then 3" & _
                        "           Else 0 " & _
                        "             End " & _
                        "          Else 0 " & _
                        "        End    As TipRec" & _
                    " FROM TBMOVRPS A, " & _
                         "TBATI    C, " & _
                         "TBCRB    D " & _
                    "WHERE A.CodCadBic = @CodCadBic" & _
                    " AND A.CodAti = C.CodAti" & _
                         " AND A.CodCadBic = D.CodCadBic AND A.NumNotRps not in (Select NumRps from tbretrps b " & _
                         "where b.CodCadBic = @CodCadBic and b.NumRps = A.NumNotRps) Order by A.NumNotRps"
                ' The single @CodCadBic binding is used twice in the text, once in the outer
                ' filter and once inside the NOT IN subselect, so both sides refer to the same
                ' issuer. For example, receipt 15 of this issuer is still listed when tbretrps
                ' holds a row numbered 15 for a different CodCadBic, because the subselect looks
                ' only at this issuer's rows.
                cm.Parameters.Add("@CodCadBic", CodCadBic)
                ' FlgCan is returned as a column but does not filter anything, so receipts with
                ' every FlgCan value appear. Only CodCadBic, the CodAti and TBCRB joins and the
                ' tbretrps lookup limit the rows.
                cm.Connection = cn
                cn.Open()
                DT.SelectCommand = cm
                ' The columns match the TipRel 2 branch name for name and in the same order, so
                ' both tables have one shape. They differ in which rows are kept and in how
                ' FormaTributacao is chosen. For example, a receipt with TipRec 3 and IssRet 0
                ' prints 'NORMAL' here but 'ISENTO' in the period listing.
                DT.Fill(dta)
                cn.Close()
            ElseIf TipRel = 2 Then
                ' Receipts issued between the two dates, with both ends included, ordered by
                ' number. DatIni and DatFin are pasted into the SQL as literal text for the report
                ' header. Format replaces "/" with the current culture's date separator, so the
                ' header text can differ between machines.
                cm.CommandText = _
                     "SELECT A.NumDocTmd, " & _
                            "A.NomTmd, " & _
                            "A.NumNotRps, " & _
                            "A.DatEmsRps, " & _
                            "A.CodAti, " & _
                            "C.DesAti, " & _
                            "coalesce((Select sum(Round(QdeSvc * VlrUnt,2)) From TbMovRpsIte Where CodCadBic = A.CodCadBic AND NumNotRps = A.NumNotRps ),0)   as TotSvc, " & _
                            "A.VlrDed, " & _
                            "C.AlqAti, " & _
                            "A.PerAlq, " & _
                            "A.IssRet," & _
                            "Case Case When coalesce(A.TipRec, 255) <> 255        Then A.TipRec      Else A.ISSRet  End                                        When 0  Then 'NORMAL'                                   When 1  Then 'RETIDO NA FONTE'                          When 2  Then 'CANCELADO'                                When 3  Then 'ISENTO'                                   When 4  Then 'IMUNE'                                    When 5  Then 'OUTRO MUNICIPIO'                          When 6  Then 'EXTRAVIADO'                               When 7  Then 'NAO INCIDENCIA'                           When 8  Then 'ESTIMADO'                                 When 9  Then 'AUTONOMO(FIXO)'                           When 10 Then 'EXCLUSAO LOGICA'                          When 11 Then 'SIMPLES NACIONAL'                         When 12 Then 'M.E.I.'                         Else ''                                              End as FormaTributacao,           " & _
                            "D.RzaSocialCrb, " & _
                            "D.NumDocCrb, " & _
                            "'" & Format(DatEmsRpsIni, "dd/MM/yyyy") & "' as DatIni, " & _
                            "'" & Format(DatEmsRpsFin, "dd/MM/yyyy") & "' as DatFin, " & _
                            "A.FlgCan," & _
                        "A.DesMotCan," & _
                        "A.DatCan," & _
                        "A.CodUsrIsr," & _
                        "A.CodUsrAlt," & _
                        "A.VlrDsc," & _
                        "A.DatLan," & _
                        "(A.VlrPIS + A.VlrCOFINS + A.VlrINSS + A.VlrIR + A.VlrCSLL + A.VlrOtrRtn) As TotRtc," & _
                        "Case When coalesce(A.TipRec, 255) <> 255 " & _
                        "       Then Case A.IssRet " & _
                        "           When 5  then 2" & _
                        "           When 1  then 1" & _
                        "           When 13 then 3" & _
                        "           Else 0 " & _
                        "             End " & _
                        "          Else 0 " & _
                        "        End    As TipRec" & _
                         " FROM TBMOVRPS A, " & _
                              "TBATI    C, " & _
                              "TBCRB    D " & _
                       "WHERE A.CodCadBic = @CodCadBic" & _
                         " AND A.DatEmsRps BETWEEN @DatEmsRpsIni AND @DatEmsRpsFin" & _
                         " AND A.CodAti = C.CodAti" & _
                         " AND A.CodCadBic = D.CodCadBic Order by A.NumNotRps"
                ' The filter dates are bound as typed values, so the filter itself does not depend
                ' on how the header dates are formatted.
                cm.Parameters.Add("@CodCadBic", CodCadBic)
                ' Both ends are bound as Date values. If DatEmsRpsIni falls after DatEmsRpsFin,
                ' say the 10th and the 5th of one month, BETWEEN matches nothing and the caller
                ' gets all the columns with zero rows. Since DatIni and DatFin travel on each row,
                ' an empty result also carries no header dates.
                cm.Parameters.Add("@DatEmsRpsIni", DatEmsRpsIni)
                ' DatEmsRpsFin is bound with whatever time of day the Date carries. If DatEmsRps
                ' stores a time as well, a receipt issued later on the last day than that time
                ' falls outside the range. If it stores only dates, the whole last day is
                ' included.
                cm.Parameters.Add("@DatEmsRpsFin", DatEmsRpsFin)
                cm.Connection = cn
                ' Unlike the TipRel 8 listing, rows here are limited by issue date but not by
                ' tbretrps, so receipts with and without a tbretrps row both appear.
                cn.Open()
                DT.SelectCommand = cm
                ' FormaTributacao here prefers TipRec over IssRet. For example, TipRec 3 with
                ' IssRet 1 prints 'ISENTO'. The same receipt with TipRec null or 255 falls back to
                ' IssRet 1 and prints 'RETIDO NA FONTE', because 255 is treated exactly like an
                ' unset value.
                DT.Fill(dta)
                cn.Close()
            ElseIf TipRel = 5 Then
                ' Transmitted receipts in the period, joined to TbRetRps on CodCadBic and NumRps.
                ' Only rows whose DatTrs is after 1900-01-01 are kept, and a null DatTrs is
                ' dropped too, since that comparison is not true. A receipt with several TbRetRps
                ' rows appears once per row. NumNot and CodVer come from TbRetRps. There is no
                ' join to TbAti here, so an unmatched CodAti does not hide a receipt.
                cm.CommandText = "Select " & _
                                 " D.RzaSocialCrb " & _
                                 "      ,A.NumDocTmd " & _
                                 "      ,A.NumNotRps " & _
                                 "      ,B.DatTrs " & _
                                 "      ,coalesce((Select sum(Round(QdeSvc * VlrUnt,2)) From TbMovRpsIte Where CodCadBic = A.CodCadBic AND NumNotRps = A.NumNotRps ),0)   as TotalServico " & _
                                 "      ,A.VlrDsc " & _
                                 "      ,A.VlrDed," & _
                                "Case Case When coalesce(A.TipRec, 255) <> 255        Then A.TipRec      Else A.ISSRet  End                              When 0  Then 'NORMAL'                         When 1  Then 'RETIDO NA FONTE'                          When 2  Then 'CANCELADO'                                When 3  Then 'ISENTO'                                   When 4  Then 'IMUNE'                                    When 5  Then 'OUTRO MUNICIPIO'                          When 6  Then 'EXTRAVIADO'                               When 7  Then 'NAO INCIDENCIA'                           When 8  Then 'ESTIMADO'                                 When 9  Then 'AUTONOMO(FIXO)'                           When 10 Then 'EXCLUSAO LOGICA'                          When 11 Then 'SIMPLES NACIONAL'                         When 12 Then 'M.E.I.'                         Else ''                                              End as FormaTributacao                  " & _
                                 ",A.DatEmsRps " & _
                                 "      ,B.NumNot " & _
                                 "      ,B.CodVer, " & _
                        "'" & Format(DatEmsRpsIni, "dd/MM/yyyy") & "' as DatIni, " & _
                        "'" & Format(DatEmsRpsFin, "dd/MM/yyyy") & "' as DatFin, " & _
                                   "(A.VlrPIS + A.VlrCOFINS + A.VlrINSS + A.VlrIR + A.VlrCSLL + A.VlrOtrRtn) As TotRtc, " & _
                                   "A.PerAlq, " & _
                                   "Case When coalesce(A.TipRec, 255) <> 255 " & _
                                     "       Then Case A.IssRet " & _
                                     "           When 5  then 2" & _
                                     "           When 1  then 1" & _
                                     "           When 13 then 3" & _
                                     "           Else 0 " & _
                                     "             End " & _
                                     "          Else 0 " & _
                                     "        End    As TipRec " & _
                                 " From  TbMovRps A " & _
                                 "      ,TbCrb    D " & _
                                 "      ,TbRetRps B" & _
                                 " Where A.CodCadBic = @CodCadBic" & _
                                 "   And A.DatEmsRps BETWEEN @DatEmsRpsIni AND @DatEmsRpsFin" & _
                                 "   And A.CodCadBic = D.CodCadBic" & _
                                 "   And A.CodCadBic = B.CodCadBic" & _
                                 "   And A.NumNotRps = B.NumRps" & _
                                 "   And B.DatTrs > '1900-01-01' Order by A.NumNotRps"
                ' These are the same bindings as TipRel 2, and the range is tested on DatEmsRps,
                ' the issue date, not on DatTrs. A receipt issued inside the period but
                ' transmitted after it is listed with that later DatTrs. One issued before the
                ' period and transmitted within it is left out.
                cm.Parameters.Add("@CodCadBic", CodCadBic)
                cm.Parameters.Add("@DatEmsRpsIni", DatEmsRpsIni)
                cm.Parameters.Add("@DatEmsRpsFin", DatEmsRpsFin)
                ' TbCrb is joined through the WHERE clause as an inner join, so an issuer with no
                ' TbCrb row gets no rows at all, even when it has transmitted receipts.
                cm.Connection = cn
                cn.Open()
                DT.SelectCommand = cm
                ' The service total is named TotalServico in this branch, not TotSvc as in the
                ' other listings, so code reading the column by name has to use the name of the
                ' branch it asked for. The TipRec output and FormaTributacao can disagree. With
                ' TipRec 0 and IssRet 13, TipRec comes out as 3, while FormaTributacao reads
                ' TipRec 0 and prints 'NORMAL'.
                DT.Fill(dta)
                cn.Close()

            ElseIf TipRel = 6 Then
                ' Verification codes in TbRpsArz with FlgSit = 0 for this CodCadBic, with no date
                ' filter, ordered by receipt number.
                cm.CommandText = "Select " & _
                                 " D.RzaSocialCrb " & _
                                 "      ,A.NumRps " & _
                                 "      ,A.CodVer " & _
                                 " From  TbRpsArz A " & _
                                 "      ,TbCrb    D " & _
                                 " Where A.CodCadBic = @CodCadBic" & _
                                 "   And A.CodCadBic = D.CodCadBic" & _
                                 "   And A.FlgSit = 0 Order by A.NumRps"
                ' Only @CodCadBic is bound, and NumDocTmd, NumRps and the period are ignored.
                ' Every call for one issuer therefore returns the same list as long as TbRpsArz
                ' does not change.
                cm.Parameters.Add("@CodCadBic", CodCadBic)
                cm.Connection = cn
                ' As in every other branch, the TbCrb join means codes of an issuer that has no
                ' TbCrb row never appear.
                cn.Open()
                DT.SelectCommand = cm
                ' The table has exactly three columns, RzaSocialCrb, NumRps and CodVer, with the
                ' issuer name repeated on every row. It shares no column layout with the receipt
                ' listings.
                DT.Fill(dta)
                cn.Close()
            End If
            ' The table comes back even when it has no rows. An unknown TipRel is told apart only
            ' by the missing columns, not by the row count.
            Return dta
        Catch ex As Exception
            ' Errors are shown to the user and swallowed. The caller gets whatever dta holds at
            ' that point, with no exception, so a failure looks like an empty report. MsgBox ties
            ' this path to an interactive Windows Forms session.
            MsgBox(ex.Message)
            ' Closes the connection only when the failure came after Open, so the next call can
            ' open it again.
            If cn.State = ConnectionState.Open Then cn.Close()
            ' When the failure came before any Fill, dta still has no columns, which is the same
            ' result as an unknown TipRel. If only the Close after a successful Fill failed, dta
            ' already holds the full result. It is then returned as if nothing went wrong, apart
            ' from the message box.
            Return dta
        End Try

    End Function
End Class

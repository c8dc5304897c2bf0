Imports FirebirdSql.Data.FirebirdClient
Partial Public Class RPS

    ''' <summary>
    ''' Writes the receipts of CodCadBic issued between DatIni and DatFim, excluding those already
    ''' returned, to fixed-width files under Caminho. Each file gets one RPS1 header, then per
    ''' receipt one RPS2 line, up to 20 RPS3 item lines and an optional RPS4 cancel line, and
    ''' finally one RPS9 trailer.
    ''' </summary>
    Public Function Exportar(ByVal CodCadBic As String, ByVal DatIni As Date, ByVal DatFim As Date, ByVal Caminho As String, ByVal NomeArquivo As String) As DataTable

        Dim cmd As FbCommand
        ' Every exit returns dt: the exported rows on success, an empty table when nothing
        ' matched, and after an error whatever Fill had loaded before the failure.
        Dim da As New FbDataAdapter, dt As New DataTable
        ' pArq is the writer for the file currently being built. It stays Nothing until the first
        ' receipt, and after a rollover it still refers to the closed writer until the next
        ' CreateText replaces it.
        Dim pArq As IO.StreamWriter
        Dim Linha As String, Cont As Integer, LinhaAux As Integer
        ' Continua is True exactly while a file is open and has its header. It decides whether the
        ' next receipt opens a new file, whether a trailer is still owed after the loop, and
        ' whether the Catch has a .RPST to remove.
        Dim RegVlr As DataRow, Continua As Boolean
        ' ContArq numbers the files from 1 and is also used to rebuild each file's name when it is
        ' closed, compressed and deleted. It must not change between CreateText and the matching
        ' CompressFile.
        Dim ContArq As Integer, LimiteRegs As Integer, ContIni As Integer

        ' In the query below, when TipRec is set and not 255, the IssRet column takes TipRec's
        ' value, and the TipRec column is mapped from the stored IssRet: 5 gives 2, 1 gives 1, 13
        ' gives 3, anything else 0. When TipRec is null or 255, IssRet passes through unchanged
        ' and TipRec is 0. CodVer falls back to ten spaces and Vrs to '1', so both always give
        ' RPS2 a value.
        cmd = New FbCommand
        ' Each receipt's first 20 items are flattened into columns DesSvcNN, QdeSvcNN and
        ' VlrUntNN, and a missing item reads as '' or 0. Items numbered above 20 are never
        ' exported. Receipts found in tbretrps for the same CodCadBic are skipped. Rows are
        ' ordered by NumNotRps, which sets the order of the files.
        cmd.CommandText = " SELECT a.CodCadBic, a.NomTmd, a.NumDocTmd, a.DesEndTmd, a.NomBaiTmd," & _
                "        a.NomCidTmd, a.CodEstTmd, a.EmlTmd, a.TlfTmd, a.CodAti," & _
                "        coalesce((Select DesSvc From TbMovRpsIte Where CodCadBic = A.CodCadBic AND NumNotRps = A.NumNotRps and NumIte = 1),'')   AS DesSvc01, " & _
                "        coalesce((Select QdeSvc From TbMovRpsIte Where CodCadBic = A.CodCadBic AND NumNotRps = A.NumNotRps and NumIte = 1),0)    AS QdeSvc01, " & _
                "        coalesce((Select VlrUnt From TbMovRpsIte Where CodCadBic = A.CodCadBic AND NumNotRps = A.NumNotRps and NumIte = 1),0)    AS VlrUnt01, " & _
                "        coalesce((Select DesSvc From TbMovRpsIte Where CodCadBic = A.CodCadBic AND NumNotRps = A.NumNotRps and NumIte = 2),'')   AS DesSvc02, " & _
                "        coalesce((Select QdeSvc From TbMovRpsIte Where CodCadBic = A.CodCadBic AND NumNotRps = A.NumNotRps and NumIte = 2),0)    AS QdeSvc02, " & _
                "        coalesce((Select VlrUnt From TbMovRpsIte Where CodCadBic = A.CodCadBic AND NumNotRps = A.NumNotRps and NumIte = 2),0)    AS VlrUnt02, " & _
                "        coalesce((Select DesSvc From TbMovRpsIte Where CodCadBic = A.CodCadBic AND NumNotRps = A.NumNotRps and NumIte = 3),'')   AS DesSvc03, " & _
                "        coalesce((Select QdeSvc From TbMovRpsIte Where CodCadBic = A.CodCadBic AND NumNotRps = A.NumNotRps and NumIte = 3),0)    AS QdeSvc03, " & _
                "        coalesce((Select VlrUnt From TbMovRpsIte Where CodCadBic = A.CodCadBic AND NumNotRps = A.NumNotRps and NumIte = 3),0)    AS VlrUnt03, " & _
                "        coalesce((Select DesSvc From TbMovRpsIte Where CodCadBic = A.CodCadBic AND NumNotRps = A.NumNotRps and NumIte = 4),'')   AS DesSvc04, " & _
                "        coalesce((Select QdeSvc From TbMovRpsIte Where CodCadBic = A.CodCadBic AND NumNotRps = A.NumNotRps and NumIte = 4),0)    AS QdeSvc04, " & _
                "        coalesce((Select VlrUnt From TbMovRpsIte Where CodCadBic = A.CodCadBic AND NumNotRps = A.NumNotRps and NumIte = 4),0)    AS VlrUnt04, " & _
                "        coalesce((Select DesSvc From TbMovRpsIte Where CodCadBic = A.CodCadBic AND NumNotRps = A.NumNotRps and NumIte = 5),'')   AS DesSvc05, " & _
                "        coalesce((Select QdeSvc From TbMovRpsIte Where CodCadBic = A.CodCadBic AND NumNotRps = A.NumNotRps and NumIte = 5),0)    AS QdeSvc05, " & _
                "        coalesce((Select VlrUnt From TbMovRpsIte Where CodCadBic = A.CodCadBic AND NumNotRps = A.NumNotRps and NumIte = 5),0)    AS VlrUnt05, " & _
                "        coalesce((Select DesSvc From TbMovRpsIte Where CodCadBic = A.CodCadBic AND NumNotRps = A.NumNotRps and NumIte = 6),'')   AS DesSvc06, " & _
                "        coalesce((Select QdeSvc From TbMovRpsIte Where CodCadBic = A.CodCadBic AND NumNotRps = A.NumNotRps and NumIte = 6),0)    AS QdeSvc06, " & _
                "        coalesce((Select VlrUnt From TbMovRpsIte Where CodCadBic = A.CodCadBic AND NumNotRps = A.NumNotRps and NumIte = 6),0)    AS VlrUnt06, " & _
                "        coalesce((Select DesSvc From TbMovRpsIte Where CodCadBic = A.CodCadBic AND NumNotRps = A.NumNotRps and NumIte = 7),'')   AS DesSvc07, " & _
                "        coalesce((Select QdeSvc From TbMovRpsIte Where CodCadBic = A.CodCadBic AND NumNotRps = A.NumNotRps and NumIte = 7),0)    AS QdeSvc07, " & _
                "        coalesce((Select VlrUnt From TbMovRpsIte Where CodCadBic = A.CodCadBic AND NumNotRps = A.NumNotRps and NumIte = 7),0)    AS VlrUnt07, " & _
                "        coalesce((Select DesSvc From TbMovRpsIte Where CodCadBic = A.CodCadBic AND NumNotRps = A.NumNotRps and NumIte = 8),'')   AS DesSvc08, " & _
                "        coalesce((Select QdeSvc From TbMovRpsIte Where CodCadBic = A.CodCadBic AND NumNotRps = A.NumNotRps and NumIte = 8),0)    AS QdeSvc08, " & _
                "        coalesce((Select VlrUnt From TbMovRpsIte Where CodCadBic = A.CodCadBic AND NumNotRps = A.NumNotRps and NumIte = 8),0)    AS VlrUnt08, " & _
                "        coalesce((Select DesSvc From TbMovRpsIte Where CodCadBic = A.CodCadBic AND NumNotRps = A.NumNotRps and NumIte = 9),'')   AS DesSvc09, " & _
                "        coalesce((Select QdeSvc From TbMovRpsIte Where CodCadBic = A.CodCadBic AND NumNotRps = A.NumNotRps and NumIte = 9),0)    AS QdeSvc09, " & _
                "        coalesce((Select VlrUnt From TbMovRpsIte Where CodCadBic = A.CodCadBic AND NumNotRps = A.NumNotRps and NumIte = 9),0)    AS VlrUnt09, " & _
                "        coalesce((Select DesSvc From TbMovRpsIte Where CodCadBic = A.CodCadBic AND NumNotRps = A.NumNotRps and NumIte = 10),'')  AS DesSvc10, " & _
                "        coalesce((Select QdeSvc From TbMovRpsIte Where CodCadBic = A.CodCadBic AND NumNotRps = A.NumNotRps and NumIte = 10),0)   AS QdeSvc10, " & _
                "        coalesce((Select VlrUnt From TbMovRpsIte Where CodCadBic = A.CodCadBic AND NumNotRps = A.NumNotRps and NumIte = 10),0)   AS VlrUnt10, " & _
                "        coalesce((Select DesSvc From TbMovRpsIte Where CodCadBic = A.CodCadBic AND NumNotRps = A.NumNotRps and NumIte = 11),'')  AS DesSvc11, " & _
                "        coalesce((Select QdeSvc From TbMovRpsIte Where CodCadBic = A.CodCadBic AND NumNotRps = A.NumNotRps and NumIte = 11),0)   AS QdeSvc11, " & _
                "        coalesce((Select VlrUnt From TbMovRpsIte Where CodCadBic = A.CodCadBic AND NumNotRps = A.NumNotRps and NumIte = 11),0)   AS VlrUnt11, " & _
                "        coalesce((Select DesSvc From TbMovRpsIte Where CodCadBic = A.CodCadBic AND NumNotRps = A.NumNotRps and NumIte = 12),'')  AS DesSvc12, " & _
                "        coalesce((Select QdeSvc From TbMovRpsIte Where CodCadBic = A.CodCadBic AND NumNotRps = A.NumNotRps and NumIte = 12),0)   AS QdeSvc12, " & _
                "        coalesce((Select VlrUnt From TbMovRpsIte Where CodCadBic = A.CodCadBic AND NumNotRps = A.NumNotRps and NumIte = 12),0)   AS VlrUnt12, " & _
                "        coalesce((Select DesSvc From TbMovRpsIte Where CodCadBic = A.CodCadBic AND NumNotRps = A.NumNotRps and NumIte = 13),'')  AS DesSvc13, " & _
                "        coalesce((Select QdeSvc From TbMovRpsIte Where CodCadBic = A.CodCadBic AND NumNotRps = A.NumNotRps and NumIte = 13),0)   AS QdeSvc13, " & _
                "        coalesce((Select VlrUnt From TbMovRpsIte Where CodCadBic = A.CodCadBic AND NumNotRps = A.NumNotRps and NumIte = 13),0)   AS VlrUnt13, " & _
                "        coalesce((Select DesSvc From TbMovRpsIte Where CodCadBic = A.CodCadBic AND NumNotRps = A.NumNotRps and NumIte = 14),'')  AS DesSvc14, " & _
                "        coalesce((Select QdeSvc From TbMovRpsIte Where CodCadBic = A.CodCadBic AND NumNotRps = A.NumNotRps and NumIte = 14),0)   AS QdeSvc14, " & _
                "        coalesce((Select VlrUnt From TbMovRpsIte Where CodCadBic = A.CodCadBic AND NumNotRps = A.NumNotRps and NumIte = 14),0)   AS VlrUnt14, " & _
                "        coalesce((Select DesSvc From TbMovRpsIte Where CodCadBic = A.CodCadBic AND NumNotRps = A.NumNotRps and NumIte = 15),'')  AS DesSvc15, " & _
                "        coalesce((Select QdeSvc From TbMovRpsIte Where CodCadBic = A.CodCadBic AND NumNotRps = A.NumNotRps and NumIte = 15),0)   AS QdeSvc15, " & _
                "        coalesce((Select VlrUnt From TbMovRpsIte Where CodCadBic = A.CodCadBic AND NumNotRps = A.NumNotRps and NumIte = 15),0)   AS VlrUnt15, " & _
                "        coalesce((Select DesSvc From TbMovRpsIte Where CodCadBic = A.CodCadBic AND NumNotRps = A.NumNotRps and NumIte = 16),'')  AS DesSvc16, " & _
                "        coalesce((Select QdeSvc From TbMovRpsIte Where CodCadBic = A.CodCadBic AND NumNotRps = A.NumNotRps and NumIte = 16),0)   AS QdeSvc16, " & _
                "        coalesce((Select VlrUnt From TbMovRpsIte Where CodCadBic = A.CodCadBic AND NumNotRps = A.NumNotRps and NumIte = 16),0)   AS VlrUnt16, " & _
                "        coalesce((Select DesSvc From TbMovRpsIte Where CodCadBic = A.CodCadBic AND NumNotRps = A.NumNotRps and NumIte = 17),'')  AS DesSvc17, " & _
                "        coalesce((Select QdeSvc From TbMovRpsIte Where CodCadBic = A.CodCadBic AND NumNotRps = A.NumNotRps and NumIte = 17),0)   AS QdeSvc17, " & _
                "        coalesce((Select VlrUnt From TbMovRpsIte Where CodCadBic = A.CodCadBic AND NumNotRps = A.NumNotRps and NumIte = 17),0)   AS VlrUnt17, " & _
                "        coalesce((Select DesSvc From TbMovRpsIte Where CodCadBic = A.CodCadBic AND NumNotRps = A.NumNotRps and NumIte = 18),'')  AS DesSvc18, " & _
                "        coalesce((Select QdeSvc From TbMovRpsIte Where CodCadBic = A.CodCadBic AND NumNotRps = A.NumNotRps and NumIte = 18),0)   AS QdeSvc18, " & _
                "        coalesce((Select VlrUnt From TbMovRpsIte Where CodCadBic = A.CodCadBic AND NumNotRps = A.NumNotRps and NumIte = 18),0)   AS VlrUnt18, " & _
                "        coalesce((Select DesSvc From TbMovRpsIte Where CodCadBic = A.CodCadBic AND NumNotRps = A.NumNotRps and NumIte = 19),'')  AS DesSvc19, " & _
                "        coalesce((Select QdeSvc From TbMovRpsIte Where CodCadBic = A.CodCadBic AND NumNotRps = A.NumNotRps and NumIte = 19),0)   AS QdeSvc19, " & _
                "        coalesce((Select VlrUnt From TbMovRpsIte Where CodCadBic = A.CodCadBic AND NumNotRps = A.NumNotRps and NumIte = 19),0)   AS VlrUnt19, " & _
                "        coalesce((Select DesSvc From TbMovRpsIte Where CodCadBic = A.CodCadBic AND NumNotRps = A.NumNotRps and NumIte = 20),'')  AS DesSvc20, " & _
                "        coalesce((Select QdeSvc From TbMovRpsIte Where CodCadBic = A.CodCadBic AND NumNotRps = A.NumNotRps and NumIte = 20),0)   AS QdeSvc20, " & _
                "        coalesce((Select VlrUnt From TbMovRpsIte Where CodCadBic = A.CodCadBic AND NumNotRps = A.NumNotRps and NumIte = 20),0)   AS VlrUnt20, " & _
                "        a.VlrDed       ,Case When coalesce(A.TipRec, 255) <> 255 " & _
                "        Then A.TipRec " & _
                "        Else A.ISSRet " & _
                "        End as IssRet" & _
                "        , a .NumNotRps, a.DatEmsRps, a.InsMunTmd," & _
                "        a.InsEstTmd, a.CepTmd, a.TlfTmd,a.VlrDsc, a.DatCan, a.DesMotCan, a.PerAlq" & _
                "        , coalesce((Select CodVer from TbRpsArz " & _
                "                   where      (CodCadBic = A.CodCadBic) " & _
                " AND (NumRps = A.NumNotRps)),'          ')  AS CodVer" & _
                "        , coalesce(A.Vrs,'1') As Vrs" & _
                "        , coalesce(A.Obs,'') As Obs" & _
                "        ,a.VlrPIS" & _
                "        ,a.VlrCOFINS" & _
                "        ,a.VlrINSS" & _
                "        ,a.VlrIR" & _
                "        ,a.VlrCSLL" & _
                "        ,coalesce(a.VlrOtrRtn,0) As VlrOtrRtn" & _
                "        ,coalesce(A.DesOtrRtn,'') As DesOtrRtn" & _
                "        ,Case When coalesce(A.TipRec, 255) <> 255 " & _
                "              Then Case A.IssRet " & _
                "                   When 5 " & _
                " then 2 " & _
                "                   When 1  then 1 " & _
                "                   When 13 then 3 " & _
                "                   Else 0 " & _
                "                       End " & _
                "                          Else 0 " & _
                "                   End    As TipRec " & _
                "     FROM TBMOVRPS a " & _
                " WHERE a.CodCadBic = @CodCadBic AND a.DatEmsRps BETWEEN @DatIni AND @DatFim AND A.NumNotRps not in (Select NumRps from tbretrps b where b.CodCadBic = @CodCadBic and b.NumRps = A.NumNotRps) Order by a.NumNotRps"


        ' The same @CodCadBic is used by the outer filter and by the tbretrps subquery. BETWEEN
        ' includes both DatIni and DatFim.
        cmd.Parameters.Add("@CodCadBic", CodCadBic)
        ' If DatIni is later than DatFim, BETWEEN matches nothing and the empty-result branch
        ' runs, writing no file.
        cmd.Parameters.Add("@DatIni", DatIni)
        cmd.Parameters.Add("@DatFim", DatFim)
        ' The command runs on the class's shared connection cn, the same one GravaRpsArz opens
        ' explicitly.
        cmd.Connection = cn

        ' The Try covers the query, every file write and the compression. The Catch only undoes
        ' the file that is open at the time of the failure.
        Try
            da.SelectCommand = cmd
            ' Fill opens cn if it is closed and closes it again afterwards, so this method needs
            ' no explicit Open, unlike GravaRpsArz.
            da.Fill(dt)
            ' An empty result writes no file and only shows a message. The empty table is still
            ' returned.
            If dt.Rows.Count > 0 Then
                ' No file is open at the start, so the first iteration sees False and creates file
                ' _01.
                Continua = False
                ' ContArq is incremented before each CreateText, so the first file gets number 1.
                ContArq = 0
                ' This is the receipt limit per file; it counts RPS2 records, not lines.
                LimiteRegs = 500
                ' The maximum is Count - 1, and the bar moves one step per receipt, capped at the
                ' maximum. It is forced to full after the last file. With one row the maximum is 0
                ' and the bar does not move until then.
                FrmGeraArqRps.ProgressBar1.Maximum = dt.Rows.Count - 1
                ' Rows arrive in NumNotRps order. Each iteration writes one receipt's whole block
                ' (RPS2, its items and an optional RPS4) before the rollover check, so a receipt
                ' is never split across two files.
                For Cont = 0 To dt.Rows.Count - 1
                    ' Every field below is read from this row by column name, so the aliases in
                    ' the SELECT must match these names exactly, including the two-digit item
                    ' suffixes 01 to 20.
                    RegVlr = dt.Rows(Cont)

                    ' The cap keeps Value from exceeding Maximum. Assigning a value past Maximum
                    ' would raise an exception.
                    If FrmGeraArqRps.ProgressBar1.Value + 1 <= FrmGeraArqRps.ProgressBar1.Maximum Then
                        ' For example, with 3 rows Maximum is 2. The first two receipts move Value
                        ' to 1 and 2, and the third leaves it at 2.
                        FrmGeraArqRps.ProgressBar1.Value = FrmGeraArqRps.ProgressBar1.Value + 1
                    End If
                    ' Refresh repaints the bar at once, because the loop runs on the calling
                    ' thread without returning to the message loop.
                    FrmGeraArqRps.ProgressBar1.Refresh()
                    ' A file is opened on the first receipt and again after each rollover at
                    ' LimiteRegs.
                    If Continua = False Then
                        ' For example, the first receipt makes ContArq 1, the 501st makes it 2 and
                        ' the 1001st makes it 3.
                        ContArq = ContArq + 1

                        ' The file name is NomeArquivo plus DatFim's year and month plus a
                        ' two-digit counter (_01, _02; past 99 it becomes three digits), with a
                        ' .RPST extension. The month always comes from DatFim, even when the range
                        ' spans several months. CreateText replaces an existing .RPST of the same
                        ' name.
                        pArq = IO.File.CreateText(Caminho + "\" + NomeArquivo + Format(DatFim, "yyyyMM") + Format(ContArq, "_00") + ".RPST")
                        ' The file is marked open right after it is created, so if any later step
                        ' fails the Catch closes the writer and deletes this .RPST.
                        Continua = True
                        ' LinhaAux is the line sequence within the current file. It restarts at 1
                        ' on each header and is incremented before every line, so the trailer
                        ' carries the file's total line count.
                        LinhaAux = 1
                        ' The header holds the sequence, the raw CodCadBic of the first receipt in
                        ' this file and a fixed "1". Every row carries the same CodCadBic because
                        ' of the WHERE clause.
                        Linha = "RPS1" & Format(LinhaAux, "000000") & RegVlr("CodCadBic") & "1"
                        ' Example header: with CodCadBic "123" the line is "RPS1000001" followed
                        ' by "123" and "1". No padding is applied, so the header length changes
                        ' with the length of CodCadBic.
                        pArq.WriteLine(Linha)
                        ' The receipt counter is reset only when a file starts, so it counts from
                        ' 0 in each file and the increment below makes the first receipt 1.
                        ContIni = 0
                    End If
                    ' ContIni counts the RPS2 receipts in the current file only. It drives the 500
                    ' limit and goes into the trailer.
                    ContIni = ContIni + 1
                    ' The first receipt of a file gets sequence 000002, because the header took 1.
                    ' In the record built next, PerAlq 5 becomes "5.00", then "500", then "00500"
                    ' in its 5-digit slot. IssRet 2, formatted with no decimals, becomes "02", and
                    ' CepTmd 1234567 formats to "01234567".
                    LinhaAux = LinhaAux + 1
                    ' A value is turned into fixed-width digits by formatting it with two
                    ' decimals, removing both "." and ",", and left-padding with zeros. For
                    ' example, 1234.5 formats as "1,234.50" or "1.234,50" depending on the
                    ' culture, strips to "123450" and pads to "0000000000123450" in a 16-digit
                    ' field. Stripping both separators is what makes the result the same under
                    ' either culture.
                    Linha = "RPS2" & Format(LinhaAux, "000000") & Format(RegVlr("NumNotRps"), "0000000000") &
                    RegVlr("Vrs") & Replace(Trim(RegVlr("NomTmd")), vbNewLine, "") & Space(100 - Len(Replace(Trim(RegVlr("NomTmd")), vbNewLine, ""))) &
                    Replace(Trim(RegVlr("NumDocTmd")), vbNewLine, "") & Space(20 - Len(Replace(Trim(RegVlr("NumDocTmd")), vbNewLine, ""))) & Replace(Trim(RegVlr("DesEndTmd")), vbNewLine, "") & Space(100 - Len(Replace(Trim(RegVlr("DesEndTmd")), vbNewLine, ""))) &
                    Replace(Trim(RegVlr("NomBaiTmd")), vbNewLine, "") & Space(60 - Len(Replace(Trim(RegVlr("NomBaiTmd")), vbNewLine, ""))) &
                    Format(RegVlr("CepTmd"), "00000000") &
                    Replace(Trim(RegVlr("NomCidTmd")), vbNewLine, "") & Space(60 - Len(Replace(Trim(RegVlr("NomCidTmd")), vbNewLine, ""))) &
                    Replace(Trim(RegVlr("CodEstTmd")), vbNewLine, "") & Space(5 - Len(Replace(Trim(RegVlr("CodEstTmd")), vbNewLine, ""))) &
                    Replace(Trim(RegVlr("EmlTmd")), vbNewLine, "") & Space(150 - Len(Replace(Trim(RegVlr("EmlTmd")), vbNewLine, ""))) &
                    RegVlr("TlfTmd") &
                    Replace(Trim(RegVlr("InsEstTmd")), vbNewLine, "") & Space(20 - Len(Replace(Trim(RegVlr("InsEstTmd")), vbNewLine, ""))) &
                    Replace(Trim(RegVlr("InsMunTmd")), vbNewLine, "") & Space(20 - Len(Replace(Trim(RegVlr("InsMunTmd")), vbNewLine, ""))) &
                    Trim(RegVlr("CodAti")) & Space(10 - Len(Trim(RegVlr("CodAti")))) &
                    Mid("0000000000000000", 1, 16 - Len(Replace(Replace(FormatNumber(RegVlr("VlrDed"), 2), ".", ""), ",", ""))) & Replace(Replace(FormatNumber(RegVlr("VlrDed"), 2), ".", ""), ",", "") &
                    Mid("0000000000000000", 1, 16 - Len(Replace(Replace(FormatNumber(RegVlr("VlrDsc"), 2), ".", ""), ",", ""))) & Replace(Replace(FormatNumber(RegVlr("VlrDsc"), 2), ".", ""), ",", "") &
                    Mid("00", 1, 2 - Len(Replace(Replace(FormatNumber(RegVlr("IssRet"), 0), ".", ""), ",", ""))) & Replace(Replace(FormatNumber(RegVlr("IssRet"), 0), ".", ""), ",", "") &
                    Format(RegVlr("DatEmsRps"), "yyyyMMdd") &
                    Mid("00000", 1, 5 - Len(Replace(Replace(FormatNumber(RegVlr("PerAlq"), 2), ".", ""), ",", ""))) & Replace(Replace(FormatNumber(RegVlr("PerAlq"), 2), ".", ""), ",", "") &
                    RegVlr("CodVer") &
                    Replace(Trim(RegVlr("Obs")), vbNewLine, "") & Space(500 - Len(Replace(Trim(RegVlr("Obs")), vbNewLine, ""))) &
                    Mid("0000000000000000", 1, 16 - Len(Replace(Replace(FormatNumber(RegVlr("VlrPIS"), 2), ".", ""), ",", ""))) & Replace(Replace(FormatNumber(RegVlr("VlrPIS"), 2), ".", ""), ",", "") &
                    Mid("0000000000000000", 1, 16 - Len(Replace(Replace(FormatNumber(RegVlr("VlrCOFINS"), 2), ".", ""), ",", ""))) & Replace(Replace(FormatNumber(RegVlr("VlrCOFINS"), 2), ".", ""), ",", "") &
                    Mid("0000000000000000", 1, 16 - Len(Replace(Replace(FormatNumber(RegVlr("VlrINSS"), 2), ".", ""), ",", ""))) & Replace(Replace(FormatNumber(RegVlr("VlrINSS"), 2), ".", ""), ",", "") &
                    Mid("0000000000000000", 1, 16 - Len(Replace(Replace(FormatNumber(RegVlr("VlrIR"), 2), ".", ""), ",", ""))) & Replace(Replace(FormatNumber(RegVlr("VlrIR"), 2), ".", ""), ",", "") &
                    Mid("0000000000000000", 1, 16 - Len(Replace(Replace(FormatNumber(RegVlr("VlrCSLL"), 2), ".", ""), ",", ""))) & Replace(Replace(FormatNumber(RegVlr("VlrCSLL"), 2), ".", ""), ",", "") &
                    Mid("0000000000000000", 1, 16 - Len(Replace(Replace(FormatNumber(RegVlr("VlrOtrRtn"), 2), ".", ""), ",", ""))) & Replace(Replace(FormatNumber(RegVlr("VlrOtrRtn"), 2), ".", ""), ",", "") &
                    Replace(Trim(RegVlr("DesOtrRtn")), vbNewLine, "") & Space(50 - Len(Replace(Trim(RegVlr("DesOtrRtn")), vbNewLine, ""))) &
                    RegVlr("TipRec")


                    ' The RPS2 line is laid out in this order: type, 6-digit sequence, NumNotRps
                    ' in 10 digits, Vrs as is, NomTmd 100, NumDocTmd 20, DesEndTmd 100, NomBaiTmd
                    ' 60, CepTmd 8, NomCidTmd 60, CodEstTmd 5, EmlTmd 150, TlfTmd as is, InsEstTmd
                    ' 20, InsMunTmd 20, CodAti 10, VlrDed and VlrDsc at 16 each, IssRet 2,
                    ' DatEmsRps as yyyyMMdd, PerAlq 5, CodVer as is, Obs 500, six 16-digit
                    ' retention values, DesOtrRtn 50, and TipRec as is at the end.
                    pArq.WriteLine(Linha)
                    ' An item line is written only when the unit value is above zero or the
                    ' description is not blank. Because the item number in the line is the fixed
                    ' slot number, a skipped slot leaves a gap such as 01, 03 rather than
                    ' renumbering.
                    If FormatNumber(RegVlr("VlrUnt01"), 2) > 0 Or Replace(Trim(RegVlr("DesSvc01")), vbNewLine, "") > "" Then
                        ' Each item line takes the next sequence number, so LinhaAux runs without
                        ' gaps across the RPS2, RPS3 and RPS4 lines even when item slots are
                        ' skipped.
                        LinhaAux = LinhaAux + 1
                        ' Item layout: the slot number in 2 digits, the description padded to 100,
                        ' the quantity in 9 digits with two implied decimals (2 becomes
                        ' "000000200"), and the unit value in 16 digits encoded the same way as
                        ' the money fields.
                        Linha = "RPS3" + Format(LinhaAux, "000000") + "01" +
                        Replace(Trim(RegVlr("DesSvc01")), vbNewLine, "") +
                        Space(100 - Len(Replace(Trim(RegVlr("DesSvc01")), vbNewLine, ""))) +
                        Mid("000000000", 1, 9 - Len(Replace(Replace(FormatNumber(RegVlr("QdeSvc01"), 2), ".", ""), ",", ""))) + Replace(Replace(FormatNumber(RegVlr("QdeSvc01"), 2), ".", ""), ",", "") +
                        Mid("0000000000000000", 1, 16 - Len(Replace(Replace(FormatNumber(RegVlr("VlrUnt01"), 2), ".", ""), ",", ""))) + Replace(Replace(FormatNumber(RegVlr("VlrUnt01"), 2), ".", ""), ",", "")
                        ' Example: QdeSvc 1.5 formats as "1.50", strips to "150" and pads to
                        ' "000000150". VlrUnt 10 strips to "1000" and pads to "0000000000001000".
                        pArq.WriteLine(Linha)
                    End If
                    ' FormatNumber returns text, and comparing it with 0 converts it back to a
                    ' number. A slot the SQL filled with its defaults, an empty description and a
                    ' zero value, therefore produces no line.
                    If FormatNumber(RegVlr("VlrUnt02"), 2) > 0 Or Replace(Trim(RegVlr("DesSvc02")), vbNewLine, "") > "" Then
                        LinhaAux = LinhaAux + 1
                        Linha = "RPS3" + Format(LinhaAux, "000000") + "02" +
                        Replace(Trim(RegVlr("DesSvc02")), vbNewLine, "") +
                        Space(100 - Len(Replace(Trim(RegVlr("DesSvc02")), vbNewLine, ""))) +
                        Mid("000000000", 1, 9 - Len(Replace(Replace(FormatNumber(RegVlr("QdeSvc02"), 2), ".", ""), ",", ""))) + Replace(Replace(FormatNumber(RegVlr("QdeSvc02"), 2), ".", ""), ",", "") +
                        Mid("0000000000000000", 1, 16 - Len(Replace(Replace(FormatNumber(RegVlr("VlrUnt02"), 2), ".", ""), ",", ""))) + Replace(Replace(FormatNumber(RegVlr("VlrUnt02"), 2), ".", ""), ",", "")
                        pArq.WriteLine(Linha)
                    End If
                    ' Slot 03 repeats the slot 01 pattern. Only the column suffix and the
                    ' two-digit slot text differ, and the two must always be changed together.
                    If FormatNumber(RegVlr("VlrUnt03"), 2) > 0 Or Replace(Trim(RegVlr("DesSvc03")), vbNewLine, "") > "" Then
                        LinhaAux = LinhaAux + 1
                        Linha = "RPS3" + Format(LinhaAux, "000000") + "03" +
                        Replace(Trim(RegVlr("DesSvc03")), vbNewLine, "") +
                        Space(100 - Len(Replace(Trim(RegVlr("DesSvc03")), vbNewLine, ""))) +
                        Mid("000000000", 1, 9 - Len(Replace(Replace(FormatNumber(RegVlr("QdeSvc03"), 2), ".", ""), ",", ""))) + Replace(Replace(FormatNumber(RegVlr("QdeSvc03"), 2), ".", ""), ",", "") +
                        Mid("0000000000000000", 1, 16 - Len(Replace(Replace(FormatNumber(RegVlr("VlrUnt03"), 2), ".", ""), ",", ""))) + Replace(Replace(FormatNumber(RegVlr("VlrUnt03"), 2), ".", ""), ",", "")
                        pArq.WriteLine(Linha)
                    End If
                    ' A slot with a negative unit value and a blank description fails both tests
                    ' and is skipped.
                    If FormatNumber(RegVlr("VlrUnt04"), 2) > 0 Or Replace(Trim(RegVlr("DesSvc04")), vbNewLine, "") > "" Then
                        LinhaAux = LinhaAux + 1
                        Linha = "RPS3" + Format(LinhaAux, "000000") + "04" +
                        Replace(Trim(RegVlr("DesSvc04")), vbNewLine, "") +
                        Space(100 - Len(Replace(Trim(RegVlr("DesSvc04")), vbNewLine, ""))) +
                        Mid("000000000", 1, 9 - Len(Replace(Replace(FormatNumber(RegVlr("QdeSvc04"), 2), ".", ""), ",", ""))) + Replace(Replace(FormatNumber(RegVlr("QdeSvc04"), 2), ".", ""), ",", "") +
                        Mid("0000000000000000", 1, 16 - Len(Replace(Replace(FormatNumber(RegVlr("VlrUnt04"), 2), ".", ""), ",", ""))) + Replace(Replace(FormatNumber(RegVlr("VlrUnt04"), 2), ".", ""), ",", "")
                        pArq.WriteLine(Linha)
                    End If
                    ' A description made only of spaces, or only of a CR+LF pair, counts as blank
                    ' once Trim and Replace have run.
                    If FormatNumber(RegVlr("VlrUnt05"), 2) > 0 Or Replace(Trim(RegVlr("DesSvc05")), vbNewLine, "") > "" Then
                        LinhaAux = LinhaAux + 1
                        Linha = "RPS3" + Format(LinhaAux, "000000") + "05" +
                        Replace(Trim(RegVlr("DesSvc05")), vbNewLine, "") +
                        Space(100 - Len(Replace(Trim(RegVlr("DesSvc05")), vbNewLine, ""))) +
                        Mid("000000000", 1, 9 - Len(Replace(Replace(FormatNumber(RegVlr("QdeSvc05"), 2), ".", ""), ",", ""))) + Replace(Replace(FormatNumber(RegVlr("QdeSvc05"), 2), ".", ""), ",", "") +
                        Mid("0000000000000000", 1, 16 - Len(Replace(Replace(FormatNumber(RegVlr("VlrUnt05"), 2), ".", ""), ",", ""))) + Replace(Replace(FormatNumber(RegVlr("VlrUnt05"), 2), ".", ""), ",", "")
                        pArq.WriteLine(Linha)
                    End If
                    ' A slot with a description but a zero unit value is still written, with zeros
                    ' in the value field.
                    If FormatNumber(RegVlr("VlrUnt06"), 2) > 0 Or Replace(Trim(RegVlr("DesSvc06")), vbNewLine, "") > "" Then
                        LinhaAux = LinhaAux + 1
                        Linha = "RPS3" + Format(LinhaAux, "000000") + "06" +
                        Replace(Trim(RegVlr("DesSvc06")), vbNewLine, "") +
                        Space(100 - Len(Replace(Trim(RegVlr("DesSvc06")), vbNewLine, ""))) +
                        Mid("000000000", 1, 9 - Len(Replace(Replace(FormatNumber(RegVlr("QdeSvc06"), 2), ".", ""), ",", ""))) + Replace(Replace(FormatNumber(RegVlr("QdeSvc06"), 2), ".", ""), ",", "") +
                        Mid("0000000000000000", 1, 16 - Len(Replace(Replace(FormatNumber(RegVlr("VlrUnt06"), 2), ".", ""), ",", ""))) + Replace(Replace(FormatNumber(RegVlr("VlrUnt06"), 2), ".", ""), ",", "")
                        pArq.WriteLine(Linha)
                    End If
                    ' The description is trimmed before padding, so any leading spaces in the
                    ' stored text do not appear in the file.
                    If FormatNumber(RegVlr("VlrUnt07"), 2) > 0 Or Replace(Trim(RegVlr("DesSvc07")), vbNewLine, "") > "" Then
                        LinhaAux = LinhaAux + 1
                        Linha = "RPS3" + Format(LinhaAux, "000000") + "07" +
                        Replace(Trim(RegVlr("DesSvc07")), vbNewLine, "") +
                        Space(100 - Len(Replace(Trim(RegVlr("DesSvc07")), vbNewLine, ""))) +
                        Mid("000000000", 1, 9 - Len(Replace(Replace(FormatNumber(RegVlr("QdeSvc07"), 2), ".", ""), ",", ""))) + Replace(Replace(FormatNumber(RegVlr("QdeSvc07"), 2), ".", ""), ",", "") +
                        Mid("0000000000000000", 1, 16 - Len(Replace(Replace(FormatNumber(RegVlr("VlrUnt07"), 2), ".", ""), ",", ""))) + Replace(Replace(FormatNumber(RegVlr("VlrUnt07"), 2), ".", ""), ",", "")
                        pArq.WriteLine(Linha)
                    End If
                    If FormatNumber(RegVlr("VlrUnt08"), 2) > 0 Or Replace(Trim(RegVlr("DesSvc08")), vbNewLine, "") > "" Then
                        LinhaAux = LinhaAux + 1
                        Linha = "RPS3" + Format(LinhaAux, "000000") + "08" +
                        Replace(Trim(RegVlr("DesSvc08")), vbNewLine, "") +
                        Space(100 - Len(Replace(Trim(RegVlr("DesSvc08")), vbNewLine, ""))) +
                        Mid("000000000", 1, 9 - Len(Replace(Replace(FormatNumber(RegVlr("QdeSvc08"), 2), ".", ""), ",", ""))) + Replace(Replace(FormatNumber(RegVlr("QdeSvc08"), 2), ".", ""), ",", "") +
                        Mid("0000000000000000", 1, 16 - Len(Replace(Replace(FormatNumber(RegVlr("VlrUnt08"), 2), ".", ""), ",", ""))) + Replace(Replace(FormatNumber(RegVlr("VlrUnt08"), 2), ".", ""), ",", "")
                        pArq.WriteLine(Linha)
                    End If
                    ' Items are always written in slot order from 01 to 20, whatever the order of
                    ' the values in the table.
                    If FormatNumber(RegVlr("VlrUnt09"), 2) > 0 Or Replace(Trim(RegVlr("DesSvc09")), vbNewLine, "") > "" Then
                        LinhaAux = LinhaAux + 1
                        Linha = "RPS3" + Format(LinhaAux, "000000") + "09" +
                        Replace(Trim(RegVlr("DesSvc09")), vbNewLine, "") +
                        Space(100 - Len(Replace(Trim(RegVlr("DesSvc09")), vbNewLine, ""))) +
                        Mid("000000000", 1, 9 - Len(Replace(Replace(FormatNumber(RegVlr("QdeSvc09"), 2), ".", ""), ",", ""))) + Replace(Replace(FormatNumber(RegVlr("QdeSvc09"), 2), ".", ""), ",", "") +
                        Mid("0000000000000000", 1, 16 - Len(Replace(Replace(FormatNumber(RegVlr("VlrUnt09"), 2), ".", ""), ",", ""))) + Replace(Replace(FormatNumber(RegVlr("VlrUnt09"), 2), ".", ""), ",", "")
                        pArq.WriteLine(Linha)
                    End If
                    If FormatNumber(RegVlr("VlrUnt10"), 2) > 0 Or Replace(Trim(RegVlr("DesSvc10")), vbNewLine, "") > "" Then
                        LinhaAux = LinhaAux + 1
                        Linha = "RPS3" + Format(LinhaAux, "000000") + "10" +
                        Replace(Trim(RegVlr("DesSvc10")), vbNewLine, "") +
                        Space(100 - Len(Replace(Trim(RegVlr("DesSvc10")), vbNewLine, ""))) +
                        Mid("000000000", 1, 9 - Len(Replace(Replace(FormatNumber(RegVlr("QdeSvc10"), 2), ".", ""), ",", ""))) + Replace(Replace(FormatNumber(RegVlr("QdeSvc10"), 2), ".", ""), ",", "") +
                        Mid("0000000000000000", 1, 16 - Len(Replace(Replace(FormatNumber(RegVlr("VlrUnt10"), 2), ".", ""), ",", ""))) + Replace(Replace(FormatNumber(RegVlr("VlrUnt10"), 2), ".", ""), ",", "")
                        pArq.WriteLine(Linha)
                    End If
                    ' A receipt whose 20 slots are all blank gets no RPS3 lines, so its RPS2 is
                    ' followed directly by its RPS4 or by the next receipt's RPS2.
                    If FormatNumber(RegVlr("VlrUnt11"), 2) > 0 Or Replace(Trim(RegVlr("DesSvc11")), vbNewLine, "") > "" Then
                        LinhaAux = LinhaAux + 1
                        Linha = "RPS3" + Format(LinhaAux, "000000") + "11" +
                        Replace(Trim(RegVlr("DesSvc11")), vbNewLine, "") +
                        Space(100 - Len(Replace(Trim(RegVlr("DesSvc11")), vbNewLine, ""))) +
                        Mid("000000000", 1, 9 - Len(Replace(Replace(FormatNumber(RegVlr("QdeSvc11"), 2), ".", ""), ",", ""))) + Replace(Replace(FormatNumber(RegVlr("QdeSvc11"), 2), ".", ""), ",", "") +
                        Mid("0000000000000000", 1, 16 - Len(Replace(Replace(FormatNumber(RegVlr("VlrUnt11"), 2), ".", ""), ",", ""))) + Replace(Replace(FormatNumber(RegVlr("VlrUnt11"), 2), ".", ""), ",", "")
                        pArq.WriteLine(Linha)
                    End If
                    ' Each receipt takes from 1 line (RPS2 only) to 22 lines (RPS2, 20 RPS3 and
                    ' RPS4). A file of 500 receipts therefore has between 502 and 11002 lines with
                    ' header and trailer, which fits the 6-digit sequence.
                    If FormatNumber(RegVlr("VlrUnt12"), 2) > 0 Or Replace(Trim(RegVlr("DesSvc12")), vbNewLine, "") > "" Then
                        LinhaAux = LinhaAux + 1
                        Linha = "RPS3" + Format(LinhaAux, "000000") + "12" +
                        Replace(Trim(RegVlr("DesSvc12")), vbNewLine, "") +
                        Space(100 - Len(Replace(Trim(RegVlr("DesSvc12")), vbNewLine, ""))) +
                        Mid("000000000", 1, 9 - Len(Replace(Replace(FormatNumber(RegVlr("QdeSvc12"), 2), ".", ""), ",", ""))) + Replace(Replace(FormatNumber(RegVlr("QdeSvc12"), 2), ".", ""), ",", "") +
                        Mid("0000000000000000", 1, 16 - Len(Replace(Replace(FormatNumber(RegVlr("VlrUnt12"), 2), ".", ""), ",", ""))) + Replace(Replace(FormatNumber(RegVlr("VlrUnt12"), 2), ".", ""), ",", "")
                        pArq.WriteLine(Linha)
                    End If
                    ' Worked sequence: for the first receipt of a file with items in slots 01 and
                    ' 03, the lines are RPS2 at 000002, RPS3 slot 01 at 000003 and RPS3 slot 03 at
                    ' 000004.
                    If FormatNumber(RegVlr("VlrUnt13"), 2) > 0 Or Replace(Trim(RegVlr("DesSvc13")), vbNewLine, "") > "" Then
                        LinhaAux = LinhaAux + 1
                        Linha = "RPS3" + Format(LinhaAux, "000000") + "13" +
                        Replace(Trim(RegVlr("DesSvc13")), vbNewLine, "") +
                         Space(100 - Len(Replace(Trim(RegVlr("DesSvc13")), vbNewLine, ""))) +
                        Mid("000000000", 1, 9 - Len(Replace(Replace(FormatNumber(RegVlr("QdeSvc13"), 2), ".", ""), ",", ""))) + Replace(Replace(FormatNumber(RegVlr("QdeSvc13"), 2), ".", ""), ",", "") +
                        Mid("0000000000000000", 1, 16 - Len(Replace(Replace(FormatNumber(RegVlr("VlrUnt13"), 2), ".", ""), ",", ""))) + Replace(Replace(FormatNumber(RegVlr("VlrUnt13"), 2), ".", ""), ",", "")
                        pArq.WriteLine(Linha)
                    End If
                    If FormatNumber(RegVlr("VlrUnt14"), 2) > 0 Or Replace(Trim(RegVlr("DesSvc14")), vbNewLine, "") > "" Then
                        LinhaAux = LinhaAux + 1
                        Linha = "RPS3" + Format(LinhaAux, "000000") + "14" +
                        Replace(Trim(RegVlr("DesSvc14")), vbNewLine, "") +
                         Space(100 - Len(Replace(Trim(RegVlr("DesSvc14")), vbNewLine, ""))) +
                        Mid("000000000", 1, 9 - Len(Replace(Replace(FormatNumber(RegVlr("QdeSvc14"), 2), ".", ""), ",", ""))) + Replace(Replace(FormatNumber(RegVlr("QdeSvc14"), 2), ".", ""), ",", "") +
                        Mid("0000000000000000", 1, 16 - Len(Replace(Replace(FormatNumber(RegVlr("VlrUnt14"), 2), ".", ""), ",", ""))) + Replace(Replace(FormatNumber(RegVlr("VlrUnt14"), 2), ".", ""), ",", "")
                        pArq.WriteLine(Linha)
                    End If
                    If FormatNumber(RegVlr("VlrUnt15"), 2) > 0 Or Replace(Trim(RegVlr("DesSvc15")), vbNewLine, "") > "" Then
                        LinhaAux = LinhaAux + 1
                        Linha = "RPS3" + Format(LinhaAux, "000000") + "15" +
                        Replace(Trim(RegVlr("DesSvc15")), vbNewLine, "") +
                         Space(100 - Len(Replace(Trim(RegVlr("DesSvc15")), vbNewLine, ""))) +
                        Mid("000000000", 1, 9 - Len(Replace(Replace(FormatNumber(RegVlr("QdeSvc15"), 2), ".", ""), ",", ""))) + Replace(Replace(FormatNumber(RegVlr("QdeSvc15"), 2), ".", ""), ",", "") +
                        Mid("0000000000000000", 1, 16 - Len(Replace(Replace(FormatNumber(RegVlr("VlrUnt15"), 2), ".", ""), ",", ""))) + Replace(Replace(FormatNumber(RegVlr("VlrUnt15"), 2), ".", ""), ",", "")
                        pArq.WriteLine(Linha)
                    End If
                    If FormatNumber(RegVlr("VlrUnt16"), 2) > 0 Or Replace(Trim(RegVlr("DesSvc16")), vbNewLine, "") > "" Then
                        LinhaAux = LinhaAux + 1
                        Linha = "RPS3" + Format(LinhaAux, "000000") + "16" +
                        Replace(Trim(RegVlr("DesSvc16")), vbNewLine, "") +
                         Space(100 - Len(Replace(Trim(RegVlr("DesSvc16")), vbNewLine, ""))) +
                        Mid("000000000", 1, 9 - Len(Replace(Replace(FormatNumber(RegVlr("QdeSvc16"), 2), ".", ""), ",", ""))) + Replace(Replace(FormatNumber(RegVlr("QdeSvc16"), 2), ".", ""), ",", "") +
                        Mid("0000000000000000", 1, 16 - Len(Replace(Replace(FormatNumber(RegVlr("VlrUnt16"), 2), ".", ""), ",", ""))) + Replace(Replace(FormatNumber(RegVlr("VlrUnt16"), 2), ".", ""), ",", "")
                        pArq.WriteLine(Linha)
                    End If
                    ' The quantity and unit value of each slot are encoded independently; the file
                    ' holds no line total.
                    If FormatNumber(RegVlr("VlrUnt17"), 2) > 0 Or Replace(Trim(RegVlr("DesSvc17")), vbNewLine, "") > "" Then
                        LinhaAux = LinhaAux + 1
                        Linha = "RPS3" + Format(LinhaAux, "000000") + "17" +
                        Replace(Trim(RegVlr("DesSvc17")), vbNewLine, "") +
                        Space(100 - Len(Replace(Trim(RegVlr("DesSvc17")), vbNewLine, ""))) +
                        Mid("000000000", 1, 9 - Len(Replace(Replace(FormatNumber(RegVlr("QdeSvc17"), 2), ".", ""), ",", ""))) + Replace(Replace(FormatNumber(RegVlr("QdeSvc17"), 2), ".", ""), ",", "") +
                        Mid("0000000000000000", 1, 16 - Len(Replace(Replace(FormatNumber(RegVlr("VlrUnt17"), 2), ".", ""), ",", ""))) + Replace(Replace(FormatNumber(RegVlr("VlrUnt17"), 2), ".", ""), ",", "")
                        pArq.WriteLine(Linha)
                    End If
                    If FormatNumber(RegVlr("VlrUnt18"), 2) > 0 Or Replace(Trim(RegVlr("DesSvc18")), vbNewLine, "") > "" Then
                        LinhaAux = LinhaAux + 1
                        Linha = "RPS3" + Format(LinhaAux, "000000") + "18" +
                        Replace(Trim(RegVlr("DesSvc18")), vbNewLine, "") +
                        Space(100 - Len(Replace(Trim(RegVlr("DesSvc18")), vbNewLine, ""))) + Mid("000000000", 1, 9 - Len(Replace(Replace(FormatNumber(RegVlr("QdeSvc18"), 2), ".", ""), ",", ""))) + Replace(Replace(FormatNumber(RegVlr("QdeSvc18"), 2), ".", ""), ",", "") +
                        Mid("0000000000000000", 1, 16 - Len(Replace(Replace(FormatNumber(RegVlr("VlrUnt18"), 2), ".", ""), ",", ""))) + Replace(Replace(FormatNumber(RegVlr("VlrUnt18"), 2), ".", ""), ",", "")
                        pArq.WriteLine(Linha)
                    End If
                    If FormatNumber(RegVlr("VlrUnt19"), 2) > 0 Or Replace(Trim(RegVlr("DesSvc19")), vbNewLine, "") > "" Then
                        LinhaAux = LinhaAux + 1
                        Linha = "RPS3" + Format(LinhaAux, "000000") + "19" +
                        Replace(Trim(RegVlr("DesSvc19")), vbNewLine, "") +
                         Space(100 - Len(Replace(Trim(RegVlr("DesSvc19")), vbNewLine, ""))) +
                        Mid("000000000", 1, 9 - Len(Replace(Replace(FormatNumber(RegVlr("QdeSvc19"), 2), ".", ""), ",", ""))) + Replace(Replace(FormatNumber(RegVlr("QdeSvc19"), 2), ".", ""), ",", "") +
                        Mid("0000000000000000", 1, 16 - Len(Replace(Replace(FormatNumber(RegVlr("VlrUnt19"), 2), ".", ""), ",", ""))) + Replace(Replace(FormatNumber(RegVlr("VlrUnt19"), 2), ".", ""), ",", "")
                        pArq.WriteLine(Linha)
                    End If
                    ' Slot 20 is the last item slot written, so the item lines of a receipt always
                    ' end here, before the cancel check.
                    If FormatNumber(RegVlr("VlrUnt20"), 2) > 0 Or Replace(Trim(RegVlr("DesSvc20")), vbNewLine, "") > "" Then
                        LinhaAux = LinhaAux + 1
                        Linha = "RPS3" + Format(LinhaAux, "000000") + "20" +
                        Replace(Trim(RegVlr("DesSvc20")), vbNewLine, "") +
                        Space(100 - Len(Replace(Trim(RegVlr("DesSvc20")), vbNewLine, ""))) +
                        Mid("000000000", 1, 9 - Len(Replace(Replace(FormatNumber(RegVlr("QdeSvc20"), 2), ".", ""), ",", ""))) + Replace(Replace(FormatNumber(RegVlr("QdeSvc20"), 2), ".", ""), ",", "") +
                        Mid("0000000000000000", 1, 16 - Len(Replace(Replace(FormatNumber(RegVlr("VlrUnt20"), 2), ".", ""), ",", ""))) + Replace(Replace(FormatNumber(RegVlr("VlrUnt20"), 2), ".", ""), ",", "")
                        pArq.WriteLine(Linha)
                    End If
                    ' Only cancelled receipts get this line: the cancel date as yyyyMMdd and the
                    ' reason padded to 250.
                    If Not IsDBNull(RegVlr("DatCan")) Then
                        ' RPS4 comes after all the items of the same receipt and takes the next
                        ' sequence number in the file.
                        LinhaAux = LinhaAux + 1
                        Linha = "RPS4" + Format(LinhaAux, "000000") + Format(RegVlr("DatCan"), "yyyyMMdd") + Replace(Trim(RegVlr("DesMotCan")), vbNewLine, "") +
                        Space(250 - Len(Replace(Trim(RegVlr("DesMotCan")), vbNewLine, "")))
                        ' For example, a cancelled receipt with no items gives RPS2 followed
                        ' directly by RPS4, with consecutive sequence numbers.
                        pArq.WriteLine(Linha)
                    End If
                    ' Once a file holds LimiteRegs receipts, it gets its trailer and is closed and
                    ' compressed here. The next receipt then opens file ContArq + 1. For example,
                    ' 1200 receipts give _01 with 500, _02 with 500 and _03 with 200.
                    If ContIni = LimiteRegs Then
                        LinhaAux = LinhaAux + 1
                        ' Trailer: its own sequence number in 6 digits, followed by the receipt
                        ' count of this file in 6 digits.
                        Linha = "RPS9" + Format(LinhaAux, "000000") + Format(ContIni, "000000")
                        ' RPS9 is the last line of each file, and nothing more is written to this
                        ' writer after it.
                        pArq.WriteLine(Linha)
                        ' The compression and deletion below run only while a writer is open, as
                        ' tracked by Continua and pArq.
                        If Continua = True Then
                            If Not pArq Is Nothing Then
                                ' Closing flushes the buffered writer, so the file's content is
                                ' complete only after this call.
                                pArq.Close()

                                ' The .RPS is built from the closed .RPST, so Close must come
                                ' first. The plain-text .RPST is then deleted, leaving only the
                                ' .RPS for each file.
                                m_zipUtil.CompressFile(Caminho + "\" + NomeArquivo + Format(DatFim, "yyyyMM") + Format(ContArq, "_00") + ".RPST", Caminho + "\" + NomeArquivo + Format(DatFim, "yyyyMM") + Format(ContArq, "_00") + ".RPS")
                                ' The delete builds the same name from ContArq, so it removes
                                ' exactly the file that was just compressed.
                                IO.File.Delete(Caminho + "\" + NomeArquivo + Format(DatFim, "yyyyMM") + Format(ContArq, "_00") + ".RPST")
                                ' Setting this to False makes the next iteration open a new file
                                ' and write a new header.
                                Continua = False
                            End If
                        End If
                    End If
                Next

                ' A file is still open only if the last file received fewer than LimiteRegs
                ' receipts. When the count is an exact multiple of 500, the last file was already
                ' closed inside the loop, so no empty file is created.
                If Continua = True Then
                    ' The final trailer's sequence follows on from the last receipt block in this
                    ' file. ContIni here is the count in the last file, for example 200 for 1200
                    ' receipts.
                    LinhaAux = LinhaAux + 1
                    Linha = "RPS9" + Format(LinhaAux, "000000") + Format(ContIni, "000000")
                    pArq.WriteLine(Linha)
                    If Not pArq Is Nothing Then
                        pArq.Close()
                    End If

                    ' The name is built the same way as at rollover, so for 1200 receipts the last
                    ' file is NomeArquivo plus DatFim's yyyyMM plus "_03.RPS".
                    m_zipUtil.CompressFile(Caminho + "\" + NomeArquivo + Format(DatFim, "yyyyMM") + Format(ContArq, "_00") + ".RPST", Caminho + "\" + NomeArquivo + Format(DatFim, "yyyyMM") + Format(ContArq, "_00") + ".RPS")
                    ' After this delete, the files this run leaves in Caminho are its .RPS files.
                    IO.File.Delete(Caminho + "\" + NomeArquivo + Format(DatFim, "yyyyMM") + Format(ContArq, "_00") + ".RPST")
                    ' This sets the bar to full even when the capped increments stopped short.
                    FrmGeraArqRps.ProgressBar1.Value = FrmGeraArqRps.ProgressBar1.Maximum
                End If

            Else
                ' In this branch no file is created and the progress bar is left as it was.
                MsgBox("Não existe movimento no período informado!", _
                      MsgBoxStyle.Information, "RPS Eletrônico")
            End If
            ' The table returned holds every receipt that was exported, across all the files
            ' written.
            Return dt
        Catch ex As Exception
            ' Any failure, from the query, a field wider than its width, file access or
            ' compression, ends up here. The message is shown and the progress bar is reset to 0.
            MsgBox(ex.Message)
            ' Only the file currently open is removed. Files already closed and compressed earlier
            ' in the run stay on disk, so a failure in the third file leaves _01.RPS and _02.RPS.
            ' If the failure came from CompressFile or Delete after a rollover's Close, Continua
            ' is still True, so the closed writer is closed again and its .RPST is deleted.
            If Continua = True AndAlso Not pArq Is Nothing Then
                pArq.Close()
                IO.File.Delete(Caminho + "\" + NomeArquivo + Format(DatFim, "yyyyMM") + Format(ContArq, "_00") + ".RPST")
            End If
            ' Only Value is reset. Maximum keeps the number set for this run until the next export
            ' changes it.
            FrmGeraArqRps.ProgressBar1.Value = 0
            Return dt
        End Try

    End Function

End Class

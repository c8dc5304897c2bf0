' Maintains taxpayer records in the TBCRB table of a Firebird database, keyed by CodCadBic. It
' provides an insert-or-update of the registration and address fields, a single-record read, a
' list of all records, and storage of a logo file as bytes in IMAGEM. All methods share the
' connection built in New, opening it for each statement and closing it after, so they can be
' called in any order. Alterar and the two readers show database errors in message boxes and
' return a flag or a possibly empty DataTable, while IncluirLogomarca lets its exceptions reach
' the caller.
Imports FirebirdSql.Data.FirebirdClient
Imports System.IO

Public Class Contribuinte
    ''' <summary>
    ''' Single connection used by every method; with pooling off, each Open and Close is a real
    ''' connect and disconnect.
    ''' </summary>
    Private cn As FbConnection

    ''' <summary>
    ''' Inserts or updates the TBCRB row for CodCadBic, chosen by a lookup first; the InsEstCrb
    ''' argument is written to the IncEstCrb column. Returns 1 after any successful write and 0
    ''' after a Firebird error, which is shown to the user; other exception types propagate.
    ''' </summary>
    Public Function Alterar(ByVal CodCadbic As String, ByVal InsEstCrb As String, ByVal RzaSocialCrb As String, ByVal NumDocCrb As String, ByVal NomCidCrb As String, ByVal CodEstCrb As String, ByVal NomEndCrb As String, ByVal NomBaiCrb As String, ByVal CepCrb As Integer, _
    ByVal EmlCrb As String, ByVal PswCrb As String, ByVal CodAtiPrc As String) As Integer
        Dim da As New FbDataAdapter
        Dim cmd As New FbCommand

        'checar se existe estabelecimento
        cmd.CommandText = "SELECT IncEstCrb FROM TBCRB WHERE CodCadBic = @CodCadBic"
        cmd.Parameters.Add("@CodCadBic", CodCadbic)
        cmd.Connection = cn

        Try
            cn.Open()
            da.UpdateCommand = cmd
            ' A matched row makes ExecuteScalar return its IncEstCrb value; no match returns
            ' Nothing and leads to the INSERT below. A matched row whose IncEstCrb is null comes
            ' back as DBNull, which is not Nothing, so it still takes the update path.
            Dim vAux As Object = da.UpdateCommand.ExecuteScalar
            If Not IsNothing(vAux) Then
                cn.Close()
                ' An empty password means keep the stored one: this UPDATE leaves PswCrb out
                ' entirely. A Nothing password also compares equal to "" in VB, so it takes this
                ' branch too. For example, editing only the address with a blank password keeps
                ' the old PswCrb.
                If PswCrb = "" Then
                    cmd.CommandText = "UPDATE TBCRB SET " & _
                    "IncEstCrb    = @IncEstCrb," & _
                    "RzaSocialCrb = @RzaSocialCrb," & _
                    "NumDocCrb    = @NumDocCrb," & _
                    "NomCidCrb    = @NomCidCrb," & _
                    "CodEstCrb    = @CodEstCrb," & _
                    "NomEndCrb    = @NomEndCrb," & _
                    "NomBaiCrb    = @NomBaiCrb," & _
                    "CepCrb       = @CepCrb," & _
                    "EmlCrb       = @EmlCrb," & _
                    "CodAtiPrc    = @CodAtiPrc " & _
                    "WHERE CodCadBic    = @CodCadBic "
                    ' The command object is reused, so the lookup's parameter is cleared;
                    ' @CodCadBic is then added again along with the ten field parameters.
                    cmd.Parameters.Clear()

                    cmd.Parameters.Add("@CodCadBic", CodCadbic)
                    cmd.Parameters.Add("@IncEstCrb", InsEstCrb)
                    cmd.Parameters.Add("@RzaSocialCrb", RzaSocialCrb)
                    cmd.Parameters.Add("@NumDocCrb", NumDocCrb)
                    cmd.Parameters.Add("@NomCidCrb", NomCidCrb)
                    cmd.Parameters.Add("@CodEstCrb", CodEstCrb)
                    cmd.Parameters.Add("@NomEndCrb", NomEndCrb)
                    cmd.Parameters.Add("@NomBaiCrb", NomBaiCrb)
                    cmd.Parameters.Add("@CepCrb", CepCrb)
                    cmd.Parameters.Add("@EmlCrb", EmlCrb)
                    cmd.Parameters.Add("@CodAtiPrc", CodAtiPrc)

                    cn.Open()
                    da.UpdateCommand = cmd
                    da.UpdateCommand.ExecuteNonQuery()
                    MsgBox("Registro alterado com sucesso!", vbInformation, "RPS Eletrônico")
                    cn.Close()

                    ' Returns straight from the branch, so the Return 1 after End If serves only
                    ' the insert path.
                    Return 1
                Else
                    ' Same update with PswCrb included, so any non-empty value replaces the stored
                    ' password exactly as given.
                    cmd.CommandText = "UPDATE TBCRB SET " & _
                    "IncEstCrb    = @IncEstCrb," & _
                    "RzaSocialCrb = @RzaSocialCrb," & _
                    "NumDocCrb    = @NumDocCrb," & _
                    "NomCidCrb    = @NomCidCrb," & _
                    "CodEstCrb    = @CodEstCrb," & _
                    "NomEndCrb    = @NomEndCrb," & _
                    "NomBaiCrb    = @NomBaiCrb," & _
                    "CepCrb       = @CepCrb," & _
                    "EmlCrb       = @EmlCrb," & _
                    "PswCrb       = @PswCrb," & _
                    "CodAtiPrc    = @CodAtiPrc " & _
                    "WHERE CodCadBic    = @CodCadBic "
                    cmd.Parameters.Clear()

                    cmd.Parameters.Add("@CodCadBic", CodCadbic)
                    cmd.Parameters.Add("@IncEstCrb", InsEstCrb)
                    cmd.Parameters.Add("@RzaSocialCrb", RzaSocialCrb)
                    cmd.Parameters.Add("@NumDocCrb", NumDocCrb)
                    cmd.Parameters.Add("@NomCidCrb", NomCidCrb)
                    cmd.Parameters.Add("@CodEstCrb", CodEstCrb)
                    cmd.Parameters.Add("@NomEndCrb", NomEndCrb)
                    cmd.Parameters.Add("@NomBaiCrb", NomBaiCrb)
                    cmd.Parameters.Add("@CepCrb", CepCrb)
                    cmd.Parameters.Add("@EmlCrb", EmlCrb)
                    cmd.Parameters.Add("@PswCrb", PswCrb)
                    cmd.Parameters.Add("@CodAtiPrc", CodAtiPrc)

                    cn.Open()
                    da.UpdateCommand = cmd
                    da.UpdateCommand.ExecuteNonQuery()
                    MsgBox("Registro alterado com sucesso!", vbInformation, "RPS Eletrônico")
                    cn.Close()

                    Return 1
                End If

            Else
                '-- Deve inserir um Novo 
                cn.Close()
                ' A new row always gets PswCrb, even when it is empty, unlike the blank-password
                ' update, which skips that column.
                cmd.CommandText = "INSERT INTO TBCRB " & _
                "(CodCadBic   ," & _
                "IncEstCrb    ," & _
                "RzaSocialCrb ," & _
                "NumDocCrb    ," & _
                "NomCidCrb    ," & _
                "CodEstCrb    ," & _
                "NomEndCrb    ," & _
                "NomBaiCrb    ," & _
                "CepCrb       ," & _
                "EmlCrb       ," & _
                "PswCrb       ," & _
                "CodAtiPrc    )" & _
                "VALUES " & _
                "(@CodCadBic   ," & _
                "@IncEstCrb   ," & _
                "@RzaSocialCrb," & _
                "@NumDocCrb   ," & _
                "@NomCidCrb   ," & _
                "@CodEstCrb   ," & _
                "@NomEndCrb   ," & _
                "@NomBaiCrb   ," & _
                "@CepCrb      ," & _
                "@EmlCrb      ," & _
                "@PswCrb      ," & _
                "@CodAtiPrc   )"
                cmd.Parameters.Clear()

                cmd.Parameters.Add("@CodCadBic", CodCadbic)
                cmd.Parameters.Add("@IncEstCrb", InsEstCrb)
                cmd.Parameters.Add("@RzaSocialCrb", RzaSocialCrb)
                cmd.Parameters.Add("@NumDocCrb", NumDocCrb)
                cmd.Parameters.Add("@NomCidCrb", NomCidCrb)
                cmd.Parameters.Add("@CodEstCrb", CodEstCrb)
                cmd.Parameters.Add("@NomEndCrb", NomEndCrb)
                cmd.Parameters.Add("@NomBaiCrb", NomBaiCrb)
                cmd.Parameters.Add("@CepCrb", CepCrb)
                cmd.Parameters.Add("@EmlCrb", EmlCrb)
                cmd.Parameters.Add("@PswCrb", PswCrb)
                cmd.Parameters.Add("@CodAtiPrc", CodAtiPrc)


                cn.Open()
                da.UpdateCommand = cmd
                da.UpdateCommand.ExecuteNonQuery()
                MsgBox("Registro salvo com sucesso!", vbInformation, "RPS Eletrônico")
                cn.Close()
            End If
            ' Reached only by the insert path; both update branches have already returned.
            Return 1
        Catch ex As FbException
            MsgBox(ex.Message)
            ' The failure may happen before or after Open succeeded; this check leaves the
            ' connection closed in both cases.
            If cn.State = ConnectionState.Open Then
                cn.Close()
            End If
            Return 0
        End Try
    End Function

    ''' <summary>
    ''' Returns every column of the TBCRB rows matching CodCadBic, IMAGEM bytes included. No match
    ''' gives an empty table; any exception is shown, and the table is returned as it stands.
    ''' </summary>
    Public Function Buscar(ByVal CodCadBic As String) As DataTable
        Dim da As New FbDataAdapter
        Dim cmd As New FbCommand
        Dim dt As DataTable = New DataTable
        cmd.CommandText = "SELECT * FROM TBCRB WHERE CodCadBic = @CodCadBic"
        cmd.Parameters.Add("@CodCadBic", CodCadBic)
        cmd.Connection = cn

        Try
            cn.Open()
            da.SelectCommand = cmd
            da.Fill(dt)
            cn.Close()
            'carregar o dataset com dados do registro corrente
            Return dt
        Catch ex As Exception
            MsgBox(ex.Message)
            If cn.State = ConnectionState.Open Then
                cn.Close()
            End If
            Return dt
        End Try
    End Function

    ''' <summary>
    ''' Loads NumDocCrb, CodCadBic and RzaSocialCrb for every TBCRB row with no ORDER BY, so the
    ''' order is the server's. CodCadBic is selected twice, and Fill gives the second copy a
    ''' suffixed name such as CodCadBic1.
    ''' </summary>
    Public Function CarregarLista() As DataTable
        Dim da As New FbDataAdapter
        Dim cmd As New FbCommand
        Dim dt As DataTable = New DataTable
        cmd.CommandText = "SELECT NumDocCrb, CodCadBic, RzaSocialCrb, CodCadBic FROM TBCRB"
        cmd.Connection = cn

        Try
            cn.Open()
            da.SelectCommand = cmd
            da.Fill(dt)
            cn.Close()
            'carregar o dataset com dados do registro corrente
            Return dt
        Catch ex As FbException
            MsgBox(ex.Message)
            If cn.State = ConnectionState.Open Then
                cn.Close()
            End If
            Return dt
        End Try
    End Function

    ''' <summary>
    ''' Stores the file at Caminho as the IMAGEM bytes of the CodCadBic row and always returns an
    ''' empty string. The whole file is read before the connection opens, so a missing file throws
    ''' before any database work. With no Catch, database errors reach the caller; the Finally only
    ''' ensures the connection is closed. An unknown CodCadBic updates no row and raises no error.
    ''' </summary>
    Public Function IncluirLogomarca(ByVal CodCadBic As String, ByVal Caminho As String) As String
        Dim fs As New FileStream(Caminho, FileMode.Open, FileAccess.Read)
        Dim br As New BinaryReader(fs)
        ' ReadBytes is given the stream's full length, so one call reads the whole file: a 40 KB
        ' logo becomes a 40,960-byte array.
        Dim array() As Byte = br.ReadBytes(fs.Length)
        fs.Close()
        br.Close()

        Dim da As New FbDataAdapter
        Dim cmd As New FbCommand
        cmd.CommandText = "UPDATE TBCRB SET IMAGEM = @IMAGEM WHERE CodCadBic = @CodCadBic"

        cmd.Parameters.Clear()
        cmd.Parameters.Add("@IMAGEM", array)
        cmd.Parameters.Add("@CodCadBic", CodCadBic)

        cmd.Connection = cn
        Try
            cn.Open()
            da.UpdateCommand = cmd
            da.UpdateCommand.ExecuteNonQuery()
        Finally
            If cn.State = ConnectionState.Open Then
                cn.Close()
            End If
        End Try
        Return ""
    End Function

    ''' <summary>
    ''' Builds the connection the same way Configuracao does: credentials from the
    ''' FirebirdConnection setting and DBRPS.FDB on localhost, two folders above the executable. For
    ''' example, running from D:\Rps\bin\Release opens D:\Rps\DBRPS.FDB.
    ''' </summary>
    Public Sub New()
        Dim fd As New Firebirdsql.Data.FirebirdClient.FbConnectionStringBuilder
        fd.Pooling = False

        Dim cnChat() As String = My.Settings.FirebirdConnection.Split(";")
        Dim database As String = System.IO.Directory.GetParent(My.Application.Info.DirectoryPath).ToString
        database = System.IO.Directory.GetParent(database).ToString & "\DBRPS.FDB"
        ' Only the text between the first and second '=' is kept, so 'Password=a=b' yields 'a'. A
        ' setting with fewer than two entries, or an entry without '=', throws here.
        fd.UserID = cnChat(0).Split("=")(1)
        fd.Password = cnChat(1).Split("=")(1)
        fd.Database = database
        fd.DataSource = "localhost"
        cn = New FbConnection(fd.ToString)
    End Sub
End Class

' Stand-in for the restaurant server (the real server can't be had): the operations of
' /work/shared/server-ops.md, one public method each, named and with parameters named as the
' brivinia proxy sends them. Program dispatches to them by reflection, each call in one
' transaction. Every answer is computed from the SQLite database; the "XML" answers are DataSets
' written with their inline schema and typed columns.
Imports System.Globalization
Imports System.IO
Imports System.Reflection
Imports System.Xml
Imports Mono.Data.Sqlite

Public Class Operations
    Private ReadOnly db As SqliteConnection
    Private tx As SqliteTransaction
    Private Shared ReadOnly Inv As CultureInfo = CultureInfo.InvariantCulture
    ' The open lines of a table: zone, table and waiter, not yet on a bill.
    Private Const OpenLines As String = "zona_cod = @z AND masa_cod = @m AND ch_cod = @c AND np_cod IS NULL"

    Friend Sub New(connection As SqliteConnection)
        db = connection
    End Sub

    Friend Function Run(method As MethodInfo, args() As Object) As Object
        tx = db.BeginTransaction()
        Try
            Dim result = method.Invoke(Me, args)
            tx.Commit()
            Return result
        Catch
            tx.Rollback()
            Throw
        Finally
            tx.Dispose()
            tx = Nothing
        End Try
    End Function

#Region "Units, waiters, zones, tables, menu"
    Public Function GetUhr_Cod(ByVal cUhr_Id As String) As Integer
        Return CInt(If(Scalar("SELECT uhr_cod FROM unitati WHERE uhr_id = @id COLLATE NOCASE", "@id", cUhr_Id.Trim()), -1))
    End Function

    Public Function GETRESTAURANTCONFIG(ByVal NUHR_COD As Integer) As String
        Return Xml(Table("config", "uhr_cod:int,uhr_id:str,uhr_name:str,wzona_cod:int,clie_cod:int",
            "SELECT uhr_cod, uhr_id, uhr_name, wzona_cod, clie_cod FROM unitati WHERE uhr_cod = @u", "@u", NUHR_COD))
    End Function

    Public Function GETCHELNERASXML() As String
        Return Xml(Table("chelneri", "CH_COD:int,CH_ID:str,CH_NAME:str,CH_PIN:str,CH_SUPER:bool,UHR_COD:int",
            "SELECT ch_cod, ch_id, ch_name, ch_pin, ch_super, uhr_cod FROM chelneri ORDER BY ch_cod"))
    End Function

    Public Function GETZONAASXML() As String
        Return Xml(Table("zone", "zona_cod:int,zona_name:str,uhr_cod:int", "SELECT zona_cod, zona_name, uhr_cod FROM zone ORDER BY zona_cod"))
    End Function

    Public Function GETMASAASXML() As String
        Return Xml(Table("mese", "masa_cod:int,masa_name:str,zona_cod:int", "SELECT masa_cod, masa_name, zona_cod FROM mese ORDER BY zona_cod, masa_cod"))
    End Function

    ''' <summary>The menu tree: row 0 the root (parent_cod 0), then each level in its order.</summary>
    Public Function GetMstocatAsXML(ByVal CTREE_ID As String) As String
        Return Xml(Table("mstocat", "cod:int,parent_cod:int,child:int,value:str,pret_a:dbl,msto_cod:int",
            "SELECT m.cod, m.parent_cod, (SELECT COUNT(*) FROM mstocat c WHERE c.parent_cod = m.cod), " &
            "COALESCE(m.value, p.descriere, ''), COALESCE(p.pret_a, 0), m.msto_cod " &
            "FROM mstocat m LEFT JOIN produse p ON p.msto_cod = m.msto_cod WHERE m.tree_id = @t " &
            "ORDER BY m.parent_cod <> 0, m.parent_cod, m.ord, m.cod", "@t", CTREE_ID.Trim()))
    End Function
#End Region

#Region "Order lines and their recipes"
    Public Function GETCOMANDAMASA(ByVal LZONA_COD As Integer, ByVal LMASA_COD As Integer, ByVal lch_cod As Integer) As String
        Dim t = NewTable("comanda", "nr_client:int,msto_cod:int,descriere:str,cantitate:dbl,pret_v:dbl,procesat:bool,acome_cod:int")
        t.Rows.Add(0, 0, "", 0.0, 0.0, False, 0)
        Return Xml(Fill(t, "SELECT nr_client, msto_cod, descriere, cantitate, pret_v, procesat, acome_cod FROM acomenzi WHERE " &
            OpenLines & " ORDER BY acome_cod", "@z", LZONA_COD, "@m", LMASA_COD, "@c", lch_cod))
    End Function

    Public Function GETCOMANDAMASAGRUPATA(ByVal LZONA_COD As Integer, ByVal LMASA_COD As Integer, ByVal lch_cod As Integer) As String
        Dim t = NewTable("comandagrupata", "nr_client:int,descriere:str,cantitate:dbl,pret_v:dbl,msto_cod:int")
        t.Rows.Add(0, "", 0.0, 0.0, 0)
        Return Xml(Fill(t, "SELECT nr_client, MIN(descriere), SUM(cantitate), ROUND(SUM(cantitate * pret_v), 4), msto_cod FROM acomenzi WHERE " &
            OpenLines & " GROUP BY nr_client, msto_cod ORDER BY nr_client, msto_cod", "@z", LZONA_COD, "@m", LMASA_COD, "@c", lch_cod))
    End Function

    Public Function GETMASA_AACOMENZI(ByVal LZONA_COD As Integer, ByVal LMASA_COD As Integer, ByVal lch_cod As Integer) As String
        Return Xml(Table("aacomenzi", "acome_cod:int,apro_cod:int,msto_cod:int,descriere:str,masu_id:str,cantitate:dbl,cantret:dbl,cantitc:dbl",
            "SELECT r.acome_cod, r.apro_cod, r.msto_cod, r.descriere, r.masu_id, r.cantitate, r.cantret, r.cantitc FROM aacomenzi r " &
            "WHERE r.acome_cod IN (SELECT acome_cod FROM acomenzi WHERE " & OpenLines & ") ORDER BY r.acome_cod, r.aacome_cod",
            "@z", LZONA_COD, "@m", LMASA_COD, "@c", lch_cod))
    End Function

    ''' <summary>Stores the records of CPARAM (ten fields each: -1, the client's negative acome_cod,
    ''' zone, table, waiter, guest, msto_cod, quantity, price, message) as new lines and the rows of
    ''' CAACOMENZIXML as their recipe lines. Answers the new codes, "101, 102".</summary>
    Public Function TRIMITECOMENZINEPROCESATE(ByVal CPARAM As String, ByVal CAACOMENZIXML As String) As String
        Dim newCodes As New Dictionary(Of Integer, Integer)
        Dim answer As New List(Of String)
        For Each rec In SplitRecords(CPARAM)
            Dim zona = Int(rec(2)), masa = Int(rec(3)), ch = Int(rec(4)), msto = Int(rec(6))
            If CLng(Scalar("SELECT COUNT(*) FROM mese WHERE masa_cod = @m AND zona_cod = @z", "@m", masa, "@z", zona)) = 0 Then
                Throw New ArgumentException("masa " & masa & " nu exista in zona " & zona)
            End If
            If Scalar("SELECT ch_cod FROM chelneri WHERE ch_cod = @c", "@c", ch) Is Nothing Then Throw New ArgumentException("chelnerul " & ch & " nu exista")
            Dim product = Table("p", "descriere:str,pret_a:dbl", "SELECT descriere, pret_a FROM produse WHERE msto_cod = @p", "@p", msto)
            If product.Rows.Count = 0 Then Throw New ArgumentException("produsul " & msto & " nu exista")
            Dim qty As Double, price As Double, message As String = Nothing
            SplitQuantityPrice(rec.GetRange(7, rec.Count - 7), CDbl(product.Rows(0)("pret_a")), qty, price, message)
            Exec("INSERT INTO acomenzi (zona_cod, masa_cod, ch_cod, nr_client, msto_cod, descriere, cantitate, pret_v, mesaj, dt) " &
                 "VALUES (@z, @m, @c, @n, @p, @d, @q, @v, @msg, @dt)", "@z", zona, "@m", masa, "@c", ch, "@n", Int(rec(5)),
                 "@p", msto, "@d", product.Rows(0)("descriere"), "@q", qty, "@v", price, "@msg", message, "@dt", NowText())
            Dim code = CInt(Scalar("SELECT last_insert_rowid()"))
            newCodes(Int(rec(1))) = code
            answer.Add(code.ToString(Inv))
        Next
        Dim recipe = ReadDataTable(CAACOMENZIXML)
        If recipe IsNot Nothing Then
            For Each row As DataRow In recipe.Rows
                Dim clientCode = CInt(Field(row, "acome_cod", 0))
                If newCodes.ContainsKey(clientCode) Then InsertRecipeLine(newCodes(clientCode), row)
            Next
        End If
        Return String.Join(", ", answer)
    End Function

    ''' <summary>Deletes the open lines listed ("101, 102") and their recipe lines; False, deleting
    ''' nothing, when one of them is already on a bill.</summary>
    Public Function STERGEACOMENZI(ByVal CUID As String) As Boolean
        Dim codes As New List(Of Integer)
        For Each part In CUID.Split(","c)
            If part.Trim() <> "" Then codes.Add(Int(part))
        Next
        For Each code In codes
            Dim np = Scalar("SELECT np_cod FROM acomenzi WHERE acome_cod = @a", "@a", code)
            If np IsNot Nothing AndAlso Not IsDBNull(np) Then Return False
        Next
        For Each code In codes
            Exec("DELETE FROM aacomenzi WHERE acome_cod = @a", "@a", code)
            Exec("DELETE FROM acomenzi WHERE acome_cod = @a", "@a", code)
        Next
        Return True
    End Function

    Public Function getvaloareZona(ByVal lnCh_cod As Integer, ByVal lnZona_cod As Integer) As Double
        Return CDbl(Scalar("SELECT ROUND(COALESCE(SUM(cantitate * pret_v), 0), 2) FROM acomenzi WHERE ch_cod = @c AND zona_cod = @z AND np_cod IS NULL",
            "@c", lnCh_cod, "@z", lnZona_cod))
    End Function

    Public Function WAKEUP() As Boolean
        Return True
    End Function

    ''' <summary>The recipe of a product; acome_cod (0) is there for the client to fill in.</summary>
    Public Function GETAM_PRODASXML(ByVal CMSTOCOD As String) As String
        Return Xml(Table("am_prod", "apro_cod:int,descriere:str,masu_id:str,cantret:dbl,cantitate:dbl,cantitc:dbl,msto_cod:int,acome_cod:int",
            "SELECT r.apro_cod, a.descriere, a.masu_id, r.cantret, r.cantitate, r.cantitc, r.msto_cod, 0 FROM am_prod r " &
            "JOIN articole a ON a.apro_cod = r.apro_cod WHERE r.msto_cod = @p ORDER BY r.ord", "@p", Int(CMSTOCOD)))
    End Function

    ''' <summary>For each acome_cod in the rows, its recipe lines become those rows.</summary>
    Public Function MODIFY_MASA_AACOMENZI(ByVal LCAACOMENZIMASAXML As String) As Boolean
        Dim rows = ReadDataTable(LCAACOMENZIMASAXML)
        If rows Is Nothing Then Throw New ArgumentException("LCAACOMENZIMASAXML nu contine un tabel")
        Dim replaced As New HashSet(Of Integer)
        For Each row As DataRow In rows.Rows
            Dim code = CInt(Field(row, "acome_cod", 0))
            If replaced.Add(code) Then
                If Scalar("SELECT acome_cod FROM acomenzi WHERE acome_cod = @a", "@a", code) Is Nothing Then Throw New ArgumentException("linia de comanda " & code & " nu exista")
                Exec("DELETE FROM aacomenzi WHERE acome_cod = @a", "@a", code)
            End If
            InsertRecipeLine(code, row)
        Next
        Return True
    End Function

    Public Function GETCOMENZINELIVRATE(ByVal LNUHRCOD As Integer) As String
        Return Xml(Table("nelivrate", "acome_cod:int,descriere:str,cantitate:dbl,masa_name:str,ch_name:str",
            "SELECT a.acome_cod, a.descriere, a.cantitate, m.masa_name, c.ch_name FROM acomenzi a " &
            "JOIN mese m ON m.masa_cod = a.masa_cod JOIN zone z ON z.zona_cod = a.zona_cod JOIN chelneri c ON c.ch_cod = a.ch_cod " &
            "WHERE z.uhr_cod = @u AND a.livrat = 0 ORDER BY a.acome_cod", "@u", LNUHRCOD))
    End Function

    Public Function SETLIVRATFLAG(ByVal LNACOMECOD As Integer) As Integer
        Return If(Exec("UPDATE acomenzi SET dt_livrat = CASE WHEN livrat = 0 THEN @dt ELSE dt_livrat END, livrat = 1 WHERE acome_cod = @a",
            "@dt", NowText(), "@a", LNACOMECOD) > 0, 1, 0)
    End Function
#End Region

#Region "Bills"
    ''' <summary>Bills the open lines of the table: a new bill (cash, not sent) for the unit's
    ''' customer with the next evidence number. 0 when there is nothing to bill.</summary>
    Public Function NEWNP(ByVal LNMASA_COD As Integer, ByVal lnZona_cod As Integer, ByVal lnCh_cod As Integer) As Integer
        Dim args() As Object = {"@z", lnZona_cod, "@m", LNMASA_COD, "@c", lnCh_cod}
        If CLng(Scalar("SELECT COUNT(*) FROM acomenzi WHERE " & OpenLines, args)) = 0 Then Return 0
        Dim unit = Table("u", "uhr_cod:int,clie_cod:int", "SELECT z.uhr_cod, u.clie_cod FROM zone z JOIN unitati u ON u.uhr_cod = z.uhr_cod WHERE z.zona_cod = @z", "@z", lnZona_cod)
        If unit.Rows.Count = 0 Then Throw New ArgumentException("zona " & lnZona_cod & " nu exista")
        Exec("UPDATE secvente SET valoare = valoare + 1 WHERE nume = 'NR_EVID'")
        Exec("INSERT INTO _15notadeplata (nr_evid, dt, uhr_cod, zona_cod, masa_cod, ch_cod, clie_cod, total) " &
             "VALUES ((SELECT valoare FROM secvente WHERE nume = 'NR_EVID'), @dt, @u, @z, @m, @c, @k, " &
             "(SELECT ROUND(SUM(cantitate * pret_v), 2) FROM acomenzi WHERE " & OpenLines & "))",
             "@dt", NowText(), "@u", unit.Rows(0)(0), "@k", unit.Rows(0)(1), "@z", lnZona_cod, "@m", LNMASA_COD, "@c", lnCh_cod)
        Dim np = CInt(Scalar("SELECT last_insert_rowid()"))
        Exec("UPDATE acomenzi SET np_cod = @np WHERE " & OpenLines, "@np", np, "@z", lnZona_cod, "@m", LNMASA_COD, "@c", lnCh_cod)
        Return np
    End Function

    Public Function GetVoucher_Cod(ByVal cVou_Id As String) As Integer
        Return CInt(If(Scalar("SELECT vou_cod FROM vouchere WHERE vou_id = @id", "@id", cVou_Id.Trim()), -1))
    End Function

    Public Function DECONTARE_CU_VOUCHER(ByVal NNP_COD As Integer, ByVal NVOU_COD As Integer) As Boolean
        If Scalar("SELECT vou_cod FROM vouchere WHERE vou_cod = @v", "@v", NVOU_COD) Is Nothing Then Return False
        Return Exec("UPDATE _15notadeplata SET np_type = 1, vou_cod = @v WHERE np_cod = @np", "@v", NVOU_COD, "@np", NNP_COD) > 0
    End Function

    Public Function GETNP_NEPLECAT(ByVal LZONA_COD As Integer, ByVal lch_cod As Integer) As String
        Return Xml(Table("neplecate", "np_cod:int,Nr_evid:int,dt:date", "SELECT np_cod, nr_evid, dt FROM _15notadeplata " &
            "WHERE zona_cod = @z AND ch_cod = @c AND plecat = 0 ORDER BY np_cod", "@z", LZONA_COD, "@c", lch_cod))
    End Function

    Public Function GETNP_NESOSIT(ByVal LZONA_COD As Integer, ByVal lch_cod As Integer) As String
        Return Xml(Table("nesosite", "np_cod:int,Nr_evid:int,dt_p:date", "SELECT np_cod, nr_evid, dt_p FROM _15notadeplata " &
            "WHERE zona_cod = @z AND ch_cod = @c AND plecat = 1 AND sosit = 0 ORDER BY np_cod", "@z", LZONA_COD, "@c", lch_cod))
    End Function

    Public Function MARC_PLECAT(ByVal NPCOD As Integer) As Integer
        Return If(Exec("UPDATE _15notadeplata SET dt_p = CASE WHEN plecat = 0 THEN @dt ELSE dt_p END, plecat = 1 WHERE np_cod = @np",
            "@dt", NowText(), "@np", NPCOD) > 0, 1, 0)
    End Function

    ''' <summary>Marks the bill arrived (and sent, if it wasn't).</summary>
    Public Function MARC_SOSIT(ByVal NPCOD As Integer) As Integer
        Return If(Exec("UPDATE _15notadeplata SET dt_p = COALESCE(dt_p, @dt), plecat = 1, " &
            "dt_s = CASE WHEN sosit = 0 THEN @dt ELSE dt_s END, sosit = 1 WHERE np_cod = @np", "@dt", NowText(), "@np", NPCOD) > 0, 1, 0)
    End Function

    ''' <summary>The bill's lines for the fiscal receipt; "" when it has none.</summary>
    Public Function IMPRIMABF_TOATE_NP_COD(ByVal LNP_COD As Integer, ByVal LBLOCAL As Boolean) As String
        Dim t = Table("bonfiscal", "np_cod:int,descriere:str,cantitate:dbl,pret_a:dbl,ptva:str,masu_id:str,grps_id:str",
            "SELECT a.np_cod, a.descriere, a.cantitate, a.pret_v, p.ptva, p.masu_id, p.grps_id " &
            "FROM acomenzi a JOIN produse p ON p.msto_cod = a.msto_cod WHERE a.np_cod = @np ORDER BY a.acome_cod", "@np", LNP_COD)
        Return If(t.Rows.Count = 0, "", Xml(t))
    End Function

    Public Function GETNPTYPE(ByVal NNP_COD As Integer) As Integer
        Dim type = Scalar("SELECT np_type FROM _15notadeplata WHERE np_cod = @np", "@np", NNP_COD)
        If type Is Nothing Then Throw New ArgumentException("nota de plata " & NNP_COD & " nu exista")
        Return CInt(type)
    End Function

    ''' <summary>Stores the bill's total, the sum of its lines rounded to NDECPOSNUMROUND decimals.</summary>
    Public Function FIX_NP_TOT(ByVal I_NP_COD As Integer, ByVal NDECPOSNUMDISP As Integer, ByVal NDECPOSNUMROUND As Integer, ByVal NDECROTCANT As Integer,
                               ByVal NDECROT05 As Integer, ByVal NDECROTTAX As Integer, ByVal NDECROTTOT As Integer, ByVal MAXTAX As Integer) As Boolean
        Dim sum = CDbl(Scalar("SELECT COALESCE(SUM(cantitate * pret_v), 0) FROM acomenzi WHERE np_cod = @np", "@np", I_NP_COD))
        Dim total = Math.Round(sum, Math.Max(0, Math.Min(15, NDECPOSNUMROUND)), MidpointRounding.AwayFromZero)
        Return Exec("UPDATE _15notadeplata SET total = @t WHERE np_cod = @np", "@t", total, "@np", I_NP_COD) > 0
    End Function

    Public Function END_OF_SALE_LOCAL(ByVal LNP_COD As Integer) As Boolean
        Return Exec("UPDATE _15notadeplata SET bf_imprimat = 1, dt_bf = @dt WHERE np_cod = @np", "@dt", NowText(), "@np", LNP_COD) > 0
    End Function

    ''' <summary>Runs one SELECT as sent (read-only) and answers its rows; column types follow the
    ''' values.</summary>
    Public Function EXECSQL(ByVal CSQL As String) As String
        Dim sql = CSQL.Trim().TrimEnd(";"c).Trim()
        If Not sql.StartsWith("select", StringComparison.OrdinalIgnoreCase) OrElse sql.Contains(";") Then
            Throw New ArgumentException("EXECSQL primeste o singura instructiune SELECT")
        End If
        Dim names As New List(Of String), rows As New List(Of Object())
        Exec("PRAGMA query_only = 1")
        Try
            Using cmd = Command(sql), rd = cmd.ExecuteReader()
                For i = 0 To rd.FieldCount - 1
                    Dim name = rd.GetName(i), n = 1
                    While names.Contains(name)
                        name = rd.GetName(i) & n : n += 1
                    End While
                    names.Add(name)
                Next
                While rd.Read()
                    Dim values(rd.FieldCount - 1) As Object
                    rd.GetValues(values)
                    rows.Add(values)
                End While
            End Using
        Finally
            Exec("PRAGMA query_only = 0")
        End Try
        Dim t As New DataTable("rezultat")
        For i = 0 To names.Count - 1
            Dim type As Type = Nothing
            For Each r In rows
                If IsDBNull(r(i)) Then Continue For
                If type Is Nothing Then type = r(i).GetType() Else If type IsNot r(i).GetType() Then type = GetType(String)
            Next
            If type Is Nothing Then type = GetType(String)
            Dim col = i
            If type Is GetType(Long) AndAlso rows.TrueForAll(Function(r) IsDBNull(r(col)) OrElse (CLng(r(col)) >= Integer.MinValue AndAlso CLng(r(col)) <= Integer.MaxValue)) Then type = GetType(Integer)
            t.Columns.Add(names(i), type)
        Next
        For Each r In rows
            Dim row = t.NewRow()
            For i = 0 To names.Count - 1
                row(i) = If(IsDBNull(r(i)), DBNull.Value, Convert.ChangeType(r(i), t.Columns(i).DataType, Inv))
            Next
            t.Rows.Add(row)
        Next
        Return Xml(t)
    End Function
#End Region

#Region "Helpers"
    ''' <summary>Splits CPARAM into records of at least ten fields. A record starts with "-1" and a
    ''' negative code; more than ten fields come from commas inside a value (a decimal comma, a
    ''' comma in the message) or from the trailing comma.</summary>
    Private Shared Function SplitRecords(cparam As String) As List(Of List(Of String))
        Dim records As New List(Of List(Of String))
        If cparam.Trim() = "" Then Return records
        Dim tok = cparam.Split(","c)
        Dim starts As New List(Of Integer)
        For i = 0 To tok.Length - 2
            Dim code As Integer
            If tok(i).Trim() = "-1" AndAlso Integer.TryParse(tok(i + 1).Trim(), NumberStyles.AllowLeadingSign, Inv, code) AndAlso code < 0 AndAlso
               (If(starts.Count = 0, i = 0, i >= starts(starts.Count - 1) + 10)) Then starts.Add(i)
        Next
        If starts.Count = 0 OrElse starts(0) <> 0 Then Throw New FormatException("CPARAM: o inregistrare incepe cu -1 si codul negativ al liniei")
        For s = 0 To starts.Count - 1
            Dim last = If(s + 1 < starts.Count, starts(s + 1), tok.Length) - 1
            Dim rec = New List(Of String)(tok.Skip(starts(s)).Take(last - starts(s) + 1))
            If s = starts.Count - 1 AndAlso rec.Count > 10 AndAlso rec(rec.Count - 1).Trim() = "" Then rec.RemoveAt(rec.Count - 1)
            If rec.Count < 10 Then Throw New FormatException("CPARAM: inregistrare incompleta '" & String.Join(",", rec) & "'")
            records.Add(rec)
        Next
        Return records
    End Function

    ''' <summary>Quantity, price and message from the fields after msto_cod. A number written with a
    ''' decimal comma spans two fields; of the possible readings the one whose price is the
    ''' product's price wins, else the plain one (one field each).</summary>
    Private Shared Sub SplitQuantityPrice(rest As List(Of String), productPrice As Double, ByRef qty As Double, ByRef price As Double, ByRef message As String)
        Dim chosen As Integer() = Nothing
        For Each way In {New Integer() {1, 1}, New Integer() {2, 1}, New Integer() {1, 2}, New Integer() {2, 2}}
            If way(0) + way(1) >= rest.Count Then Continue For
            Dim q = Number(rest, 0, way(0)), p = Number(rest, way(0), way(1))
            If q Is Nothing OrElse p Is Nothing Then Continue For
            If chosen Is Nothing Then chosen = way
            If Math.Abs(p.Value - productPrice) < 0.00001 Then chosen = way : Exit For
        Next
        If chosen Is Nothing Then Throw New FormatException("CPARAM: cantitate sau pret invalid in '" & String.Join(",", rest) & "'")
        qty = Number(rest, 0, chosen(0)).Value
        price = Number(rest, chosen(0), chosen(1)).Value
        message = String.Join(",", rest.Skip(chosen(0) + chosen(1))).Trim()
    End Sub

    Private Shared Function Number(fields As List(Of String), start As Integer, count As Integer) As Double?
        Dim text = fields(start).Trim()
        If count = 2 Then
            Dim frac = fields(start + 1).Trim()
            If frac = "" OrElse Not frac.All(AddressOf Char.IsDigit) OrElse text = "" OrElse Not text.TrimStart("-"c).All(AddressOf Char.IsDigit) Then Return Nothing
            text = text & "." & frac
        End If
        Dim value As Double
        If Double.TryParse(text, NumberStyles.Float, Inv, value) AndAlso Not Double.IsNaN(value) AndAlso Not Double.IsInfinity(value) Then Return value
        Return Nothing
    End Function

    Private Shared Function Int(text As String) As Integer
        Dim value As Integer
        If Not Integer.TryParse(text.Trim(), NumberStyles.AllowLeadingSign, Inv, value) Then Throw New FormatException("numar intreg invalid: '" & text & "'")
        Return value
    End Function

    Private Shared Function NowText() As String
        Return DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss", Inv)
    End Function

    Private Sub InsertRecipeLine(acomeCod As Integer, row As DataRow)
        Exec("INSERT INTO aacomenzi (acome_cod, apro_cod, msto_cod, descriere, masu_id, cantitate, cantret, cantitc) " &
             "VALUES (@a, @ap, @p, @d, @u, @q, @r, @tc)", "@a", acomeCod, "@ap", CInt(Field(row, "apro_cod", 0)),
             "@p", CInt(Field(row, "msto_cod", 0)), "@d", CStr(Field(row, "descriere", "")), "@u", CStr(Field(row, "masu_id", "")),
             "@q", Convert.ToDouble(Field(row, "cantitate", 0), Inv), "@r", Convert.ToDouble(Field(row, "cantret", 0), Inv),
             "@tc", Convert.ToDouble(Field(row, "cantitc", 0), Inv))
    End Sub

    Private Shared Function Field(row As DataRow, name As String, fallback As Object) As Object
        If Not row.Table.Columns.Contains(name) OrElse IsDBNull(row(name)) Then Return fallback
        Return row(name)
    End Function

    ''' <summary>The first table of a DataSet sent as XML (with or without its schema); Nothing for
    ''' an empty text or a DataSet without tables.</summary>
    Private Shared Function ReadDataTable(text As String) As DataTable
        If text.Trim() = "" Then Return Nothing
        Dim ds As New DataSet With {.Locale = Inv}
        Dim settings As New XmlReaderSettings With {.DtdProcessing = DtdProcessing.Prohibit, .XmlResolver = Nothing}
        Using rd = XmlReader.Create(New StringReader(text), settings)
            ds.ReadXml(rd)
        End Using
        Return If(ds.Tables.Count = 0, Nothing, ds.Tables(0))
    End Function

    ''' <summary>A table whose columns are given as "name:type,..." with type int, dbl, str, bool or
    ''' date.</summary>
    Private Shared Function NewTable(name As String, columns As String) As DataTable
        Dim t As New DataTable(name) With {.Locale = Inv}
        For Each spec In columns.Split(","c)
            Dim parts = spec.Split(":"c)
            Dim type = Array.IndexOf({"int", "dbl", "str", "bool", "date"}, parts(1))
            t.Columns.Add(parts(0), {GetType(Integer), GetType(Double), GetType(String), GetType(Boolean), GetType(DateTime)}(type))
        Next
        Return t
    End Function

    ''' <summary>Adds the query's rows, read by position and converted to the column types.</summary>
    Private Function Fill(t As DataTable, sql As String, ParamArray args() As Object) As DataTable
        Using cmd = Command(sql, args), rd = cmd.ExecuteReader()
            While rd.Read()
                Dim row = t.NewRow()
                For i = 0 To t.Columns.Count - 1
                    Dim v = rd.GetValue(i)
                    Select Case Type.GetTypeCode(t.Columns(i).DataType)
                        Case TypeCode.Int32 : row(i) = If(IsDBNull(v), 0, Convert.ToInt32(v, Inv))
                        Case TypeCode.Double : row(i) = If(IsDBNull(v), 0.0, Convert.ToDouble(v, Inv))
                        Case TypeCode.Boolean : row(i) = Not IsDBNull(v) AndAlso Convert.ToInt64(v, Inv) <> 0
                        Case TypeCode.DateTime : row(i) = If(IsDBNull(v), CObj(DBNull.Value), DateTime.ParseExact(CStr(v), "yyyy-MM-dd HH:mm:ss", Inv))
                        Case Else : row(i) = If(IsDBNull(v), "", Convert.ToString(v, Inv))
                    End Select
                Next
                t.Rows.Add(row)
            End While
        End Using
        Return t
    End Function

    Private Function Table(name As String, columns As String, sql As String, ParamArray args() As Object) As DataTable
        Return Fill(NewTable(name, columns), sql, args)
    End Function

    ''' <summary>The table as a DataSet written with its inline schema.</summary>
    Private Shared Function Xml(t As DataTable) As String
        Dim ds As New DataSet("NewDataSet") With {.Locale = Inv}
        ds.Tables.Add(t)
        Dim sw As New StringWriter(Inv)
        Using w = XmlWriter.Create(sw, New XmlWriterSettings With {.OmitXmlDeclaration = True})
            ds.WriteXml(w, XmlWriteMode.WriteSchema)
        End Using
        Return sw.ToString()
    End Function

    ''' <summary>A command in the current transaction; args alternate parameter name and value.</summary>
    Private Function Command(sql As String, ParamArray args() As Object) As SqliteCommand
        Dim cmd = db.CreateCommand()
        cmd.Transaction = tx
        cmd.CommandText = sql
        For i = 0 To args.Length - 2 Step 2
            cmd.Parameters.Add(New SqliteParameter(CStr(args(i)), args(i + 1)))
        Next
        Return cmd
    End Function

    Private Function Exec(sql As String, ParamArray args() As Object) As Integer
        Using cmd = Command(sql, args)
            Return cmd.ExecuteNonQuery()
        End Using
    End Function

    ''' <summary>The first value of the first row; Nothing when there is no row.</summary>
    Private Function Scalar(sql As String, ParamArray args() As Object) As Object
        Using cmd = Command(sql, args), rd = cmd.ExecuteReader()
            If Not rd.Read() Then Return Nothing
            Return rd.GetValue(0)
        End Using
    End Function
#End Region
End Class

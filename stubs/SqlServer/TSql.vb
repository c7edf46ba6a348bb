' Stand-in for SQL Server's dialect: rewrites the T-SQL forms the program sends into SQLite's.
Imports System.Text.RegularExpressions

Namespace Global.System.Data.SqlClient

    Friend Module TSql
        Private Const Opz As RegexOptions = RegexOptions.IgnoreCase

        Function Traduci(sql As String) As String
            ' CONVERT(DATETIME, 'yyyy-MM-dd 00:00:00', 102): the text alone compares with the dates SQLite keeps.
            sql = Regex.Replace(sql, "CONVERT\s*\(\s*DATETIME\s*,\s*('[^']*')\s*,\s*102\s*\)", "$1", Opz)
            ' The other forms are rewritten outside string literals only (odd parts are the literals).
            Dim parti = Regex.Split(sql, "('(?:[^']|'')*')")
            For i = 0 To parti.Length - 1 Step 2
                Dim p = parti(i)
                If i + 1 < parti.Length Then p = Regex.Replace(p, "(?<![\w@#$])N$", "", Opz)
                p = Regex.Replace(p, "\bTOP\s*\(\s*100\s*\)\s*PERCENT\b", "", Opz)
                p = Regex.Replace(p, "(?<![\w.\]])\[?dbo\]?\.", "", Opz)
                p = Regex.Replace(p, "\bCAST\s*\(\s*GETDATE\s*\(\s*\)\s*AS\s+DATE\s*\)", "date('now','localtime')", Opz)
                p = Regex.Replace(p, "\bGETDATE\s*\(\s*\)", "datetime('now','localtime')", Opz)
                p = Regex.Replace(p, "\bCOLLATE\s+\w*_CI_\w*", "COLLATE NOCASE", Opz)
                parti(i) = p
            Next
            Return Parentesizza(String.Concat(parti))
        End Function

        ' SQL Server reads "A JOIN B JOIN C ON c1 ON c2" (ON clauses deferred, as its view designer writes them)
        ' as "A JOIN (B JOIN C ON c1) ON c2"; SQLite needs the parentheses. Each ON closes the latest JOIN still
        ' open at its level of parentheses; when other JOINs came in between, that JOIN's right side is wrapped.
        Private Function Parentesizza(sql As String) As String
            Dim testo = Regex.Replace(sql, "'(?:[^']|'')*'", Function(m) New String(" "c, m.Length))
            Dim livello(testo.Length) As Integer
            Dim d = 0
            For i = 0 To testo.Length - 1
                If testo(i) = "("c Then d += 1
                If testo(i) = ")"c Then d -= 1
                livello(i) = d
            Next
            Dim fineJoin As New List(Of Integer)
            Dim aperti As New Dictionary(Of Integer, Stack(Of Integer))
            Dim inserimenti As New SortedList(Of Integer, String)
            For Each m As Match In Regex.Matches(testo, "\b(JOIN|ON|SELECT|FROM|WHERE|GROUP|ORDER|HAVING|UNION)\b", Opz)
                Dim liv = livello(m.Index)
                If Not aperti.ContainsKey(liv) Then aperti(liv) = New Stack(Of Integer)
                Dim pila = aperti(liv)
                Select Case m.Value.ToUpperInvariant()
                    Case "JOIN"
                        fineJoin.Add(m.Index + m.Length)
                        pila.Push(fineJoin.Count - 1)
                    Case "ON"
                        If pila.Count = 0 Then Continue For
                        Dim j = pila.Pop()
                        If fineJoin.Skip(j + 1).Any(Function(f) livello(f - 1) = liv) Then
                            inserimenti.Add(fineJoin(j), " (")
                            inserimenti.Add(m.Index, ") ")
                        End If
                    Case Else
                        pila.Clear()
                End Select
            Next
            ' SQLite names the columns taken from a parenthesised join "COL:1", "COL:2"...: the select list gets
            ' "AS COL" on each plain column reference, so the names stay those SQL Server gives.
            If inserimenti.Count > 0 Then
                Dim sel = Regex.Match(testo, "\bSELECT\b(.*?)\bFROM\b", Opz Or RegexOptions.Singleline)
                Dim inizio = sel.Groups(1).Index
                For Each voce As Match In Regex.Matches(sel.Groups(1).Value, "[^,]+")
                    Dim colonna = Regex.Match(voce.Value, "^\s*(?:\[?\w+\]?\.)+\[?(\w+)\]?\s*$")
                    If colonna.Success Then inserimenti.Add(inizio + voce.Index + voce.Value.TrimEnd().Length, " AS " & colonna.Groups(1).Value)
                Next
            End If
            For i = inserimenti.Count - 1 To 0 Step -1
                sql = sql.Insert(inserimenti.Keys(i), inserimenti.Values(i))
            Next
            Return sql
        End Function

    End Module

End Namespace

' Part of the Jet OLE DB stand-in (see OleDbConnection.vb): turns the Jet SQL that the code sends into
' SQLite statements, and Jet's values into SQLite's and back.
'  - positional ? parameters become @p1, @p2, ... (bound in order);
'  - "text" literals become 'text'; a table named by a number (FROM 2830) is quoted;
'  - the & that joins strings becomes ||;
'  - ALTER TABLE t ADD [COLUMN] a T, b T / DROP [COLUMN] a, b becomes one statement per column;
'  - COUNTER PRIMARY KEY (AutoNumber) becomes INTEGER PRIMARY KEY AUTOINCREMENT;
'  - text columns that CREATE TABLE / ADD COLUMN make compare without case (COLLATE NOCASE), as Jet's do;
'  - statements separated by ; run one by one.
' The Jet type names (YESNO, CURRENCY, DOUBLE, DATE, TEXT(n), INTEGER, ...) are kept as declared types, and
' JetValue reads each column back as Jet's type for it. A second CREATE TABLE or ADD COLUMN of a name throws.
Imports System.Globalization
Imports System.Text

Namespace Global.System.Data.OleDb

    Friend NotInheritable Class JetStatement
        Public Text As String
        Public Parameters As New List(Of Integer)
    End Class

    Friend NotInheritable Class JetSql

        Private Sub New()
        End Sub

        Public Shared Function Translate(ByVal sql As String) As List(Of JetStatement)
            Dim tokens As List(Of String) = Tokenize(If(sql, ""))
            Dim result As New List(Of JetStatement)
            Dim current As New List(Of String)
            Dim paramIndex As Integer = 0
            ' Number the ? placeholders across the whole text.
            For i As Integer = 0 To tokens.Count - 1
                If tokens(i) = "?" Then
                    tokens(i) = "@p" & paramIndex.ToString(CultureInfo.InvariantCulture)
                    paramIndex += 1
                End If
            Next
            For Each t As String In tokens
                ' Each ; ends a statement and every part is run, whereas Jet's OLE DB provider
                ' runs one statement per command and rejects a second one in the same text.
                If t = ";" Then
                    AddStatement(result, current)
                    current = New List(Of String)
                Else
                    current.Add(t)
                End If
            Next
            AddStatement(result, current)
            Return result
        End Function

        Private Shared Sub AddStatement(ByVal result As List(Of JetStatement), ByVal tokens As List(Of String))
            Dim words As New List(Of Integer)
            For i As Integer = 0 To tokens.Count - 1
                If Not IsSpace(tokens(i)) Then words.Add(i)
            Next
            If words.Count = 0 Then Return
            ' AutoNumber: COUNTER / AUTOINCREMENT [PRIMARY KEY]
            For w As Integer = 0 To words.Count - 1
                Dim t As String = tokens(words(w)).ToUpperInvariant()
                If (t = "COUNTER" OrElse t = "AUTOINCREMENT") AndAlso w + 2 < words.Count AndAlso
                   tokens(words(w + 1)).ToUpperInvariant() = "PRIMARY" AndAlso tokens(words(w + 2)).ToUpperInvariant() = "KEY" Then
                    tokens(words(w)) = "INTEGER"
                    tokens(words(w + 2)) = "KEY AUTOINCREMENT"
                End If
            Next
            ' Jet compares text without case: TEXT / TEXT(n) / MEMO / CHAR / VARCHAR columns get COLLATE NOCASE.
            Dim ddl As String = Up(tokens, words, 0)
            If ddl = "CREATE" OrElse (ddl = "ALTER" AndAlso Up(tokens, words, 3) = "ADD") Then
                For w As Integer = 2 To words.Count - 1
                    Select Case tokens(words(w)).ToUpperInvariant()
                        Case "TEXT", "MEMO", "CHAR", "VARCHAR", "LONGTEXT", "STRING"
                            Dim last As Integer = w
                            If w + 1 < words.Count AndAlso tokens(words(w + 1)) = "(" Then
                                last = w + 1
                                Do While last < words.Count - 1 AndAlso tokens(words(last)) <> ")"
                                    last += 1
                                Loop
                            End If
                            ' SQLite's NOCASE folds only the ASCII letters A to Z, so accented
                            ' letters still compare with case here, unlike Jet, whose text
                            ' comparison ignores case for them too.
                            tokens(words(last)) &= " COLLATE NOCASE"
                    End Select
                Next
            End If
            ' ALTER TABLE name ADD|DROP [COLUMN] a ..., b ...
            If words.Count > 4 AndAlso Up(tokens, words, 0) = "ALTER" AndAlso Up(tokens, words, 1) = "TABLE" AndAlso
               (Up(tokens, words, 3) = "ADD" OrElse Up(tokens, words, 3) = "DROP") Then
                Dim head As String = "ALTER TABLE " & tokens(words(2)) & " " & Up(tokens, words, 3) & " COLUMN "
                Dim firstDef As Integer = If(Up(tokens, words, 4) = "COLUMN", 5, 4)
                If firstDef < words.Count Then
                    Dim def As New StringBuilder
                    Dim depth As Integer = 0
                    For i As Integer = words(firstDef) To tokens.Count - 1
                        Dim t As String = tokens(i)
                        If t = "(" Then depth += 1
                        If t.StartsWith(")") Then depth -= 1
                        If t = "," AndAlso depth = 0 Then
                            AddText(result, head & def.ToString(), tokens)
                            def.Length = 0
                        Else
                            def.Append(t)
                        End If
                    Next
                    AddText(result, head & def.ToString(), tokens)
                    Return
                End If
            End If
            AddText(result, String.Concat(tokens), tokens)
        End Sub

        Private Shared Sub AddText(ByVal result As List(Of JetStatement), ByVal text As String, ByVal tokens As List(Of String))
            Dim s As New JetStatement
            s.Text = text.Trim()
            If s.Text = "" Then Return
            For Each t As String In Tokenize(s.Text)
                If t.StartsWith("@p") AndAlso t.Length > 2 AndAlso Char.IsDigit(t(2)) Then
                    s.Parameters.Add(Integer.Parse(t.Substring(2), CultureInfo.InvariantCulture))
                End If
            Next
            result.Add(s)
        End Sub

        Private Shared Function Up(ByVal tokens As List(Of String), ByVal words As List(Of Integer), ByVal w As Integer) As String
            If w >= words.Count Then Return ""
            Return tokens(words(w)).ToUpperInvariant()
        End Function

        Private Shared Function IsSpace(ByVal t As String) As Boolean
            Return t.Length > 0 AndAlso Char.IsWhiteSpace(t(0))
        End Function

        ' Splits SQL into tokens: whitespace runs, quoted literals/names, words, single characters.
        Private Shared Function Tokenize(ByVal sql As String) As List(Of String)
            Dim tokens As New List(Of String)
            Dim i As Integer = 0
            Dim lastWord As String = ""
            Do While i < sql.Length
                Dim c As Char = sql(i)
                Dim start As Integer = i
                If Char.IsWhiteSpace(c) Then
                    Do While i < sql.Length AndAlso Char.IsWhiteSpace(sql(i))
                        i += 1
                    Loop
                    tokens.Add(sql.Substring(start, i - start))
                    Continue Do
                End If
                If c = "'"c OrElse c = """"c Then
                    Dim sb As New StringBuilder("'")
                    i += 1
                    Do While i < sql.Length
                        If sql(i) = c Then
                            If i + 1 < sql.Length AndAlso sql(i + 1) = c Then
                                sb.Append(If(c = "'"c, "''", """"))
                                i += 2
                                Continue Do
                            End If
                            i += 1
                            Exit Do
                        End If
                        sb.Append(If(sql(i) = "'"c, "''", sql(i).ToString()))
                        i += 1
                    Loop
                    tokens.Add(sb.Append("'").ToString())
                    lastWord = ""
                    Continue Do
                End If
                If c = "["c OrElse c = "`"c Then
                    Dim close As Char = If(c = "["c, "]"c, "`"c)
                    i = sql.IndexOf(close, i + 1)
                    If i < 0 Then i = sql.Length - 1
                    i += 1
                    tokens.Add(sql.Substring(start, i - start))
                    lastWord = ""
                    Continue Do
                End If
                If Char.IsLetterOrDigit(c) OrElse c = "_"c OrElse c = "@"c Then
                    Do While i < sql.Length AndAlso (Char.IsLetterOrDigit(sql(i)) OrElse sql(i) = "_"c OrElse sql(i) = "@"c OrElse
                        (sql(i) = "."c AndAlso Char.IsDigit(c)))
                        i += 1
                    Loop
                    Dim word As String = sql.Substring(start, i - start)
                    Select Case lastWord
                        Case "FROM", "JOIN", "INTO", "UPDATE", "TABLE"
                            If Char.IsDigit(c) Then word = "[" & word & "]"
                    End Select
                    If word.ToUpperInvariant() = "@@IDENTITY" Then word = "last_insert_rowid()"
                    tokens.Add(word)
                    lastWord = word.ToUpperInvariant()
                    Continue Do
                End If
                ' Jet's & treats Null as an empty string, but SQLite's || gives NULL when either
                ' side is NULL. A # that delimits a Jet date literal passes through here as a lone
                ' character, which SQLite does not accept.
                tokens.Add(If(c = "&"c, "||", c.ToString()))
                If c <> ","c AndAlso c <> "("c Then lastWord = ""
                i += 1
            Loop
            Return tokens
        End Function

    End Class

    Friend NotInheritable Class JetValue

        Private Sub New()
        End Sub

        Public Shared Function DateText(ByVal d As DateTime) As String
            Return d.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture)
        End Function

        ' A parameter value of no declared type, as SQLite stores it.
        Public Shared Function Plain(ByVal v As Object) As Object
            If TypeOf v Is DateTime Then Return DateText(CDate(v))
            If TypeOf v Is Boolean Then Return If(CBool(v), 1, 0)
            ' Decimal values, such as Currency amounts, are bound as Double and so stored as
            ' binary floating point, unlike Jet's Currency type, which keeps four exact decimal
            ' places.
            If TypeOf v Is Decimal Then Return Convert.ToDouble(v, CultureInfo.InvariantCulture)
            If TypeOf v Is Char Then Return v.ToString()
            If TypeOf v Is Single Then Return Convert.ToDouble(v, CultureInfo.InvariantCulture)
            Return v
        End Function

        ' The .NET type Jet gives a column of this declared type.
        Public Shared Function ColumnType(ByVal declared As String, ByVal sqliteType As Type) As Type
            Dim d As String = If(declared, "").ToUpperInvariant()
            Dim p As Integer = d.IndexOf("("c)
            If p >= 0 Then d = d.Substring(0, p)
            d = d.Trim()
            Select Case d
                Case "INTEGER", "INT", "LONG", "COUNTER", "AUTOINCREMENT", "INTEGER4", "AUTONUMBER"
                    Return GetType(Integer)
                Case "SHORT", "SMALLINT", "INTEGER2"
                    Return GetType(Short)
                Case "BYTE", "TINYINT", "INTEGER1"
                    Return GetType(Byte)
                Case "YESNO", "BIT", "BOOLEAN", "BOOL", "LOGICAL", "LOGICAL1"
                    Return GetType(Boolean)
                Case "DATE", "DATETIME", "TIME", "TIMESTAMP"
                    Return GetType(DateTime)
                Case "CURRENCY", "MONEY", "DECIMAL", "NUMERIC"
                    Return GetType(Decimal)
                Case "DOUBLE", "FLOAT", "FLOAT8", "NUMBER", "IEEEDOUBLE"
                    Return GetType(Double)
                Case "SINGLE", "REAL", "FLOAT4", "IEEESINGLE"
                    Return GetType(Single)
                Case "TEXT", "VARCHAR", "CHAR", "CHARACTER", "MEMO", "LONGTEXT", "NVARCHAR", "NCHAR", "STRING", "NTEXT", "ALPHANUMERIC", "NOTE"
                    Return GetType(String)
                Case "GUID", "UNIQUEIDENTIFIER"
                    Return GetType(Guid)
            End Select
            If sqliteType Is GetType(Long) Then Return GetType(Integer)
            If sqliteType Is Nothing Then Return GetType(Object)
            Return sqliteType
        End Function

        Public Shared Function ToType(ByVal v As Object, ByVal target As Type) As Object
            If v Is Nothing OrElse TypeOf v Is DBNull Then Return DBNull.Value
            If target Is GetType(Object) OrElse v.GetType() Is target Then Return v
            If target Is GetType(DateTime) Then
                If TypeOf v Is String Then Return DateTime.Parse(CStr(v), CultureInfo.InvariantCulture)
                If TypeOf v Is Double OrElse TypeOf v Is Long Then Return DateTime.FromOADate(Convert.ToDouble(v))
            End If
            If target Is GetType(Boolean) AndAlso TypeOf v Is String Then
                Dim s As String = CStr(v).Trim()
                Dim n As Double
                If Double.TryParse(s, NumberStyles.Float, CultureInfo.InvariantCulture, n) Then Return n <> 0
                Return Boolean.Parse(s)
            End If
            If target Is GetType(Guid) Then Return New Guid(v.ToString())
            If target Is GetType(String) AndAlso TypeOf v Is DateTime Then Return DateText(CDate(v))
            ' A Long beyond the Int32 range comes back unchanged as a Long, so an Integer column
            ' can yield a Long here, while Jet's Long Integer columns hold only 32-bit values.
            If target Is GetType(Integer) AndAlso TypeOf v Is Long AndAlso (CLng(v) > Integer.MaxValue OrElse CLng(v) < Integer.MinValue) Then Return v
            Return Convert.ChangeType(v, target, CultureInfo.InvariantCulture)
        End Function

    End Class

End Namespace

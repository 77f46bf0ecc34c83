' Part of the System.Data.OleDb stand-in: turns the Access SQL that the program writes into SQLite SQL,
' and values into what the SQLite file stores (dates as ISO text 'yyyy-MM-dd HH:mm:ss', Yes/No as 1/0).
Imports System.Collections.Generic
Imports System.Globalization
Imports System.Text
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Friend NotInheritable Class AccessSql

        Private Const IsoFormat As String = "yyyy-MM-dd HH:mm:ss"

        ' Rules: '?' and '@name' become the positional @p0, @p1 ...; '@@IDENTITY' becomes last_insert_rowid();
        ' a quoted date in the current culture's text (as VB writes a Date into a string) becomes ISO text;
        ' DELETE * FROM becomes DELETE FROM; DATEPART(interval, x) and CStr(x) become SQLite expressions.
        ' FORMAT(x, pattern) is a function of the connection (AccessFormatFunction). Everything else
        ' ([names], True/False, the Access joins) is SQLite already.
        Public Shared Function Translate(sql As String, ByRef count As Integer) As String
            count = 0
            Dim sb As New StringBuilder()
            Dim i As Integer = 0
            While i < sql.Length
                Dim c As Char = sql(i)
                If c = "'"c Then
                    Dim j As Integer = i + 1
                    While j < sql.Length AndAlso (sql(j) <> "'"c OrElse (j + 1 < sql.Length AndAlso sql(j + 1) = "'"c))
                        j += If(sql(j) = "'"c, 2, 1)
                    End While
                    Dim text As String = sql.Substring(i + 1, Math.Min(j, sql.Length) - i - 1)
                    Dim d As DateTime
                    ' Any quoted text that parses as a date in the current culture is rewritten to
                    ' ISO text here, even where it is meant as plain text, while Access keeps a
                    ' quoted string as typed. Access date literals between # signs pass through
                    ' here unchanged.
                    If IsCultureDate(text, d) Then text = d.ToString(IsoFormat, CultureInfo.InvariantCulture)
                    sb.Append("'"c).Append(text).Append("'"c)
                    i = j + 1
                ElseIf c = "["c OrElse c = """"c Then
                    Dim j As Integer = sql.IndexOf(If(c = "["c, "]"c, """"c), i + 1)
                    If j < 0 Then j = sql.Length - 1
                    sb.Append(sql, i, j - i + 1)
                    i = j + 1
                ElseIf c = "?"c Then
                    sb.Append("@p").Append(count)
                    count += 1
                    i += 1
                ElseIf c = "@"c AndAlso String.Compare(sql, i, "@@IDENTITY", 0, 10, StringComparison.OrdinalIgnoreCase) = 0 Then
                    sb.Append("last_insert_rowid()")
                    i += 10
                ElseIf c = "@"c Then
                    i += 1
                    While i < sql.Length AndAlso (Char.IsLetterOrDigit(sql(i)) OrElse sql(i) = "_"c)
                        i += 1
                    End While
                    sb.Append("@p").Append(count)
                    count += 1
                Else
                    sb.Append(c)
                    i += 1
                End If
            End While
            Dim result As String = Regex.Replace(sb.ToString(), "\bDELETE\s*\*\s*FROM\b", "DELETE FROM", RegexOptions.IgnoreCase)
            result = ReplaceCall(result, "DATEPART", Function(a) "CAST(strftime('" & DatePartCode(a(0)) & "', " & a(1) & ") AS INTEGER)")
            result = ReplaceCall(result, "CStr", Function(a) "CAST(" & a(0) & " AS TEXT)")
            Return result
        End Function

        ' Text that is exactly a Date as the current culture writes it (VB's CStr: "G", or "d" at midnight).
        Private Shared Function IsCultureDate(text As String, ByRef d As DateTime) As Boolean
            Return text.Length >= 6 AndAlso DateTime.TryParseExact(text, {"G", "d"}, CultureInfo.CurrentCulture, DateTimeStyles.AllowWhiteSpaces, d)
        End Function

        Private Shared Function DatePartCode(interval As String) As String
            Select Case interval.Trim().Trim("'"c, """"c).ToLowerInvariant()
                Case "yyyy" : Return "%Y"
                Case "m" : Return "%m"
                Case "d" : Return "%d"
                Case "h" : Return "%H"
                Case "n" : Return "%M"
                Case "s" : Return "%S"
                ' Access also accepts intervals such as q, y, w and ww, and each of them throws
                ' here.
                Case Else : Throw New NotSupportedException("DATEPART interval " & interval)
            End Select
        End Function

        ' Rewrites every call name(arg, ...) with balanced parentheses, innermost and rightmost first.
        Private Shared Function ReplaceCall(sql As String, name As String, rewrite As Func(Of List(Of String), String)) As String
            Dim calls As MatchCollection = Regex.Matches(sql, "\b" & name & "\s*\(", RegexOptions.IgnoreCase)
            For k As Integer = calls.Count - 1 To 0 Step -1
                Dim start As Integer = calls(k).Index
                Dim args As New List(Of String)
                Dim depth As Integer = 0, quoted As Boolean = False
                Dim argStart As Integer = start + calls(k).Length
                Dim j As Integer = argStart
                While j < sql.Length
                    Dim c As Char = sql(j)
                    If c = "'"c Then
                        quoted = Not quoted
                    ElseIf Not quoted AndAlso c = "("c Then
                        depth += 1
                    ElseIf Not quoted AndAlso (c = ","c OrElse c = ")"c) AndAlso depth = 0 Then
                        args.Add(sql.Substring(argStart, j - argStart).Trim())
                        argStart = j + 1
                        If c = ")"c Then Exit While
                    ElseIf Not quoted AndAlso c = ")"c Then
                        depth -= 1
                    End If
                    j += 1
                End While
                sql = sql.Substring(0, start) & rewrite(args) & sql.Substring(Math.Min(j + 1, sql.Length))
            Next
            Return sql
        End Function

        ' The value bound for a parameter.
        Public Shared Function ToSqlite(p As OleDbParameter) As Object
            Dim v As Object = p.Value
            Dim d As DateTime
            If v Is Nothing OrElse TypeOf v Is DBNull Then Return DBNull.Value
            If TypeOf v Is DateTime Then Return CType(v, DateTime).ToString(IsoFormat, CultureInfo.InvariantCulture)
            ' True is stored as 1 here, while Access stores a Yes/No True as -1.
            If TypeOf v Is Boolean Then Return If(CType(v, Boolean), 1L, 0L)
            ' Decimal values are bound as Double here, so they can lose precision that an Access
            ' Currency or Decimal column would keep.
            If TypeOf v Is Decimal Then Return Convert.ToDouble(v)
            If TypeOf v Is String Then
                Dim s As String = CType(v, String)
                If IsCultureDate(s, d) OrElse (p.OleDbType = OleDbType.Date AndAlso DateTime.TryParse(s, d)) Then
                    Return d.ToString(IsoFormat, CultureInfo.InvariantCulture)
                End If
            End If
            Return v
        End Function

        ' Access's Format(date, pattern) for the date tokens (English names, as the program's lists are).
        Public Shared Function FormatDate(value As Object, pattern As String) As Object
            Dim d As DateTime
            If value Is Nothing OrElse TypeOf value Is DBNull Then Return DBNull.Value
            If TypeOf value Is DateTime Then
                d = CType(value, DateTime)
            ElseIf Not DateTime.TryParse(Convert.ToString(value, CultureInfo.InvariantCulture), CultureInfo.InvariantCulture, DateTimeStyles.None, d) Then
                Return Convert.ToString(value, CultureInfo.InvariantCulture)
            End If
            Dim twelveHour As Boolean = pattern.IndexOf("AM/PM", StringComparison.OrdinalIgnoreCase) >= 0
            ' Here the m and mm tokens always give the month, while Access Format gives minutes
            ' for them when they follow h or hh. Named formats such as Short Date and the A/P
            ' token are not handled here.
            Return Regex.Replace(pattern, "yyyy|yy|mmmm|mmm|mm|m|dddd|ddd|dd|d|hh|h|nn|n|ss|s|AM/PM", _
                Function(m As Match) As String
                    Dim inv As CultureInfo = CultureInfo.InvariantCulture
                    Select Case m.Value.ToLowerInvariant()
                        Case "yyyy" : Return d.ToString("yyyy", inv)
                        Case "yy" : Return d.ToString("yy", inv)
                        Case "mmmm" : Return d.ToString("MMMM", inv)
                        Case "mmm" : Return d.ToString("MMM", inv)
                        Case "mm" : Return d.ToString("MM", inv)
                        Case "m" : Return d.Month.ToString(inv)
                        Case "dddd" : Return d.ToString("dddd", inv)
                        Case "ddd" : Return d.ToString("ddd", inv)
                        Case "dd" : Return d.ToString("dd", inv)
                        Case "d" : Return d.Day.ToString(inv)
                        Case "hh" : Return d.ToString(If(twelveHour, "hh", "HH"), inv)
                        Case "h" : Return If(twelveHour, d.ToString("%h", inv), d.Hour.ToString(inv))
                        Case "nn" : Return d.ToString("mm", inv)
                        Case "n" : Return d.Minute.ToString(inv)
                        Case "ss" : Return d.ToString("ss", inv)
                        Case "s" : Return d.Second.ToString(inv)
                        Case Else
                            Dim ampm As String = d.ToString("tt", inv)
                            Return If(m.Value = "am/pm", ampm.ToLowerInvariant(), ampm)
                    End Select
                End Function, RegexOptions.IgnoreCase)
        End Function
    End Class

    ' FORMAT(x, pattern) in the SQL, on every connection (overrides SQLite's own format()).
    <SqliteFunction(Name:="FORMAT", Arguments:=2, FuncType:=FunctionType.Scalar)>
    Friend NotInheritable Class AccessFormatFunction
        Inherits SqliteFunction

        Public Overrides Function Invoke(args() As Object) As Object
            Return AccessSql.FormatDate(args(0), Convert.ToString(args(1)))
        End Function
    End Class

End Namespace

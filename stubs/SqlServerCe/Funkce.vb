' Náhrada (stand-in) za SQL Server Compact: GETDATE() a LIKE bez ohledu na velikost písmen (i české znaky).
Imports System.Text.RegularExpressions

<SqliteFunction(Name:="GETDATE", Arguments:=0, FuncType:=FunctionType.Scalar)>
Friend NotInheritable Class FunkceGetDate
    Inherits SqliteFunction

    Public Overrides Function Invoke(args() As Object) As Object
        Return SqlCeParameter.TextDatumu(DateTime.Now)
    End Function
End Class

<SqliteFunction(Name:="LIKE", Arguments:=2, FuncType:=FunctionType.Scalar)>
Friend NotInheritable Class FunkceLike
    Inherits SqliteFunction

    Private Shared ReadOnly Vzory As New Dictionary(Of String, Regex)

    ' like(vzor, text[, escape]) odpovídá "text LIKE vzor".
    Public Overrides Function Invoke(args() As Object) As Object
        Return Porovnej(args)
    End Function

    Friend Shared Function Porovnej(args() As Object) As Object
        If args(0) Is Nothing OrElse TypeOf args(0) Is DBNull OrElse args(1) Is Nothing OrElse TypeOf args(1) Is DBNull Then Return Nothing
        Dim esc As String = ""
        If args.Length > 2 AndAlso args(2) IsNot Nothing AndAlso Not TypeOf args(2) Is DBNull Then esc = Convert.ToString(args(2), CultureInfo.InvariantCulture)
        Dim vzor As String = Convert.ToString(args(0), CultureInfo.InvariantCulture)
        Dim r As Regex = Nothing
        SyncLock Vzory
            If Not Vzory.TryGetValue(esc & ChrW(0) & vzor, r) Then
                r = New Regex(NaRegex(vzor, esc), RegexOptions.IgnoreCase Or RegexOptions.CultureInvariant Or RegexOptions.Singleline)
                Vzory(esc & ChrW(0) & vzor) = r
            End If
        End SyncLock
        Return If(r.IsMatch(Convert.ToString(args(1), CultureInfo.InvariantCulture)), 1, 0)
    End Function

    ''' <summary>
    ''' Only %, _ and the escape character are special here. SQL Server Compact also treats [ ] and
    ''' [^ ] as character sets, which this stub matches as literal brackets.
    ''' </summary>
    Private Shared Function NaRegex(vzor As String, esc As String) As String
        Dim sb As New Text.StringBuilder("^")
        Dim i As Integer = 0
        While i < vzor.Length
            Dim z As Char = vzor(i)
            If esc.Length > 0 AndAlso z = esc(0) AndAlso i + 1 < vzor.Length Then
                i += 1
                sb.Append(Regex.Escape(vzor(i).ToString()))
            ElseIf z = "%"c Then
                sb.Append(".*")
            ElseIf z = "_"c Then
                sb.Append(".")
            Else
                sb.Append(Regex.Escape(z.ToString()))
            End If
            i += 1
        End While
        Return sb.Append("$").ToString()
    End Function
End Class

<SqliteFunction(Name:="LIKE", Arguments:=3, FuncType:=FunctionType.Scalar)>
Friend NotInheritable Class FunkceLikeEscape
    Inherits SqliteFunction

    Public Overrides Function Invoke(args() As Object) As Object
        Return FunkceLike.Porovnej(args)
    End Function
End Class

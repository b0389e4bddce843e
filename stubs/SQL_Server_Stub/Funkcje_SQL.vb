' Part of the SQL Server stand-in: the T-SQL functions that SQLite lacks.
Public Module Funkcje_SQL

    Public Sub Zarejestruj()
        For Each _Typ As Type In {GetType(Fn_GetDate), GetType(Fn_CharIndex), GetType(Fn_Reverse), GetType(Fn_Year), GetType(Fn_Len), GetType(Fn_Convert)}
            SqliteFunction.RegisterFunction(_Typ)
        Next
    End Sub

    Private Function Pusta(ByVal v As Object) As Boolean
        Return v Is Nothing OrElse TypeOf v Is DBNull
    End Function

    <SqliteFunction(Name:="getdate", Arguments:=0, FuncType:=FunctionType.Scalar)>
    Public Class Fn_GetDate
        Inherits SqliteFunction
        Public Overrides Function Invoke(ByVal args As Object()) As Object
            ' Returns the local time as text, while SQL Server's GETDATE returns a datetime value.
            Return Now.ToString("yyyy-MM-dd HH:mm:ss.fff")
        End Function
    End Class

    <SqliteFunction(Name:="charindex", Arguments:=-1, FuncType:=FunctionType.Scalar)>
    Public Class Fn_CharIndex
        Inherits SqliteFunction
        Public Overrides Function Invoke(ByVal args As Object()) As Object
            If Pusta(args(0)) OrElse Pusta(args(1)) Then Return DBNull.Value
            Dim _Od As Integer = If(args.Length > 2, Math.Max(CInt(args(2)), 1), 1)
            Dim _W As String = args(1).ToString
            If _Od > _W.Length Then Return 0L
            Return CLng(_W.IndexOf(args(0).ToString, _Od - 1, StringComparison.OrdinalIgnoreCase) + 1)
        End Function
    End Class

    <SqliteFunction(Name:="reverse", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Public Class Fn_Reverse
        Inherits SqliteFunction
        Public Overrides Function Invoke(ByVal args As Object()) As Object
            If Pusta(args(0)) Then Return DBNull.Value
            Return StrReverse(args(0).ToString)
        End Function
    End Class

    <SqliteFunction(Name:="year", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Public Class Fn_Year
        Inherits SqliteFunction
        Public Overrides Function Invoke(ByVal args As Object()) As Object
            If Pusta(args(0)) Then Return DBNull.Value
            Return CLng(Date.Parse(args(0).ToString, Globalization.CultureInfo.InvariantCulture).Year)
        End Function
    End Class

    <SqliteFunction(Name:="len", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Public Class Fn_Len
        Inherits SqliteFunction
        Public Overrides Function Invoke(ByVal args As Object()) As Object
            If Pusta(args(0)) Then Return DBNull.Value
            Return CLng(args(0).ToString.TrimEnd(" "c).Length)
        End Function
    End Class

    ''' <summary>convert('type', value[, style]); style 120 gives yyyy-MM-dd hh:mi:ss.</summary>
    <SqliteFunction(Name:="convert", Arguments:=-1, FuncType:=FunctionType.Scalar)>
    Public Class Fn_Convert
        Inherits SqliteFunction
        Public Overrides Function Invoke(ByVal args As Object()) As Object
            If Pusta(args(1)) Then Return DBNull.Value
            Dim _Typ As String = args(0).ToString.ToLowerInvariant
            Dim v As String = Convert.ToString(args(1), Globalization.CultureInfo.InvariantCulture)
            ' Text goes through Decimal and CLng, so '1.5' and '2.5' both give 2, and bit keeps
            ' any number. SQL Server instead rejects such text for int, truncates numbers
            ' converted to int and turns a nonzero bit value into 1.
            If _Typ.Contains("int") OrElse _Typ = "bit" Then Return CLng(Decimal.Parse(v.Trim, Globalization.CultureInfo.InvariantCulture))
            If _Typ = "float" OrElse _Typ = "real" OrElse _Typ = "decimal" OrElse _Typ = "numeric" Then Return Double.Parse(v.Trim, Globalization.CultureInfo.InvariantCulture)
            If args.Length > 2 AndAlso Convert.ToString(args(2)) = "120" Then
                Return Date.Parse(v.Trim, Globalization.CultureInfo.InvariantCulture).ToString("yyyy-MM-dd HH:mm:ss")
            End If
            Return v
        End Function
    End Class

End Module

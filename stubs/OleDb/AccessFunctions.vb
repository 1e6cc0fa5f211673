' Stand-in for the Access (Jet) functions that the program's SQL calls and SQLite lacks: each one is a
' SQLite function of the same name, registered once for every connection of the Jet stand-in.
Option Strict On

Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Friend NotInheritable Class AccessFunctions

        Private Shared registered As Boolean

        Friend Shared Sub Register()
            If registered Then Return
            SqliteFunction.RegisterFunction(GetType(DateValueFunction))
            SqliteFunction.RegisterFunction(GetType(CDblFunction))
            SqliteFunction.RegisterFunction(GetType(LeftFunction))
            SqliteFunction.RegisterFunction(GetType(StDevFunction))
            registered = True
        End Sub

        ' DateValue(date): the date with no time of day; dates are kept as "yyyy-MM-dd HH:mm:ss" text.
        <SqliteFunction(Name:="DateValue", Arguments:=1, FuncType:=FunctionType.Scalar)>
        Private Class DateValueFunction
            Inherits SqliteFunction

            Public Overrides Function Invoke(args() As Object) As Object
                If TypeOf args(0) Is DBNull Then Return DBNull.Value
                Return Convert.ToString(args(0), Globalization.CultureInfo.InvariantCulture).Substring(0, 10) & " 00:00:00"
            End Function
        End Class

        ' CDbl(value): the value as a number.
        <SqliteFunction(Name:="CDbl", Arguments:=1, FuncType:=FunctionType.Scalar)>
        Private Class CDblFunction
            Inherits SqliteFunction

            Public Overrides Function Invoke(args() As Object) As Object
                If TypeOf args(0) Is DBNull Then Return DBNull.Value
                Return Convert.ToDouble(args(0), Globalization.CultureInfo.InvariantCulture)
            End Function
        End Class

        ' Left$(text, n): the first n characters of the text.
        <SqliteFunction(Name:="Left$", Arguments:=2, FuncType:=FunctionType.Scalar)>
        Private Class LeftFunction
            Inherits SqliteFunction

            Public Overrides Function Invoke(args() As Object) As Object
                If TypeOf args(0) Is DBNull Then Return DBNull.Value
                Dim texte = Convert.ToString(args(0), Globalization.CultureInfo.InvariantCulture)
                Return texte.Substring(0, Math.Min(texte.Length, Convert.ToInt32(args(1))))
            End Function
        End Class

        ' StDev(x): the sample standard deviation of the values that are not Null; Null for fewer than two.
        <SqliteFunction(Name:="StDev", Arguments:=1, FuncType:=FunctionType.Aggregate)>
        Private Class StDevFunction
            Inherits SqliteFunction

            Public Overrides Sub [Step](args() As Object, stepNumber As Integer, ByRef contextData As Object)
                If contextData Is Nothing Then contextData = New List(Of Double)
                If Not TypeOf args(0) Is DBNull Then DirectCast(contextData, List(Of Double)).Add(Convert.ToDouble(args(0), Globalization.CultureInfo.InvariantCulture))
            End Sub

            Public Overrides Function Final(contextData As Object) As Object
                Dim values = TryCast(contextData, List(Of Double))
                If values Is Nothing OrElse values.Count < 2 Then Return DBNull.Value
                Dim mean = values.Average()
                Return Math.Sqrt(values.Sum(Function(v) (v - mean) * (v - mean)) / (values.Count - 1))
            End Function
        End Class
    End Class

End Namespace

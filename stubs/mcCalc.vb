' Stand-in for the published math expression evaluator MCCalc.mcCalc, which cannot be had here.
' It holds only the member AllVariables calls, and hands the work on to the framework's
' DataTable.Compute: numbers, + - * / %, parentheses. A formula it cannot evaluate sets HasError
' and returns the error's message; an empty one gives an empty answer.
Namespace MCCalc
    Public Class mcCalc
        Public Function evaluate(ByVal Expression As String, ByRef HasError As Boolean) As Object
            Try
                HasError = False
                Dim Result As Object = New System.Data.DataTable().Compute(Expression, Nothing)
                ' An empty formula has no value.
                If TypeOf Result Is DBNull Then Return ""
                Return Convert.ToDouble(Result)
            Catch ex As Exception
                HasError = True
                Return ex.Message
            End Try
        End Function
    End Class
End Namespace

' Returns the default for both Nothing and DBNull, otherwise the value itself.
Namespace fendalia.common
Public Class DbUtil
    Public Shared Function noNull(ByVal value As Object, ByVal defaultValue As Object) As Object
        If IsDBNull(value) OrElse value Is Nothing Then
            Return defaultValue
        End If

        Return value
    End Function
End Class
End Namespace

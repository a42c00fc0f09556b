''' <summary>
''' Returns the countByPK result for a file name, disposing the table adapter afterwards.
''' </summary>
Public Class MagazzinoRSApp

    Public Shared Function countFileTmp(ByVal filename As String) As Integer
        Dim ta As New RSDataSetTableAdapters.Rs_TMP_Produzione_IxrolixTableAdapter
        Dim i As Integer = ta.countByPK(filename)
        ta.Dispose()
        Return i
    End Function

End Class

' Subscribes to the Rs_Nodi_Distinta_Storico table's row-changing event, but the handler's body is
' empty, so rows are neither inspected nor rejected.
Partial Class RSDataSet
    Partial Public Class Rs_Nodi_Distinta_StoricoDataTable
        Private Sub Rs_Nodi_Distinta_StoricoDataTable_Rs_Nodi_Distinta_StoricoRowChanging(sender As Object, e As Rs_Nodi_Distinta_StoricoRowChangeEvent) Handles Me.Rs_Nodi_Distinta_StoricoRowChanging

        End Sub

    End Class

End Class

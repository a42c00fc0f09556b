' Provider for the Rs_TMP_Produzione_Ixrolix and Rs_Produzione_Ixrolix tables, each with its own
' typed adapter created in the constructor, and with Rs_Produzione_Ixrolix as DataMember.
' FillCore, run by the base Fill, reads loadTutto at call time and loads both tables either
' completely or through their FillBy60giorni queries. FillOrdineProduzione loads
' Rs_Ordine_Produzione only when called. UpdateCore writes the TMP table first and then the
' production table, as two separate calls. UpdateDataRowCore returns True without writing, so
' UpdateDataRow reports success for any row.
Partial Public Class ProduzioneDataProvider
    Inherits DataProvider

    Private mDatasetRs As New RSDataSet

    Public loadTutto As Boolean = False

    Public Sub New()
        MyBase.New()
        Rs_TMP_Produzione_IxrolixTableAdapter1 = New GalriDor.RSDataSetTableAdapters.Rs_TMP_Produzione_IxrolixTableAdapter()
        Rs_Produzione_IxrolixTableAdapter1 = New GalriDor.RSDataSetTableAdapters.Rs_Produzione_IxrolixTableAdapter()
        Rs_Ordine_ProduzioneTableAdapter1 = New GalriDor.RSDataSetTableAdapters.Rs_Ordine_ProduzioneTableAdapter()
        Me.DataMember = "Rs_Produzione_Ixrolix"
    End Sub

    Protected Overrides Function FillCore() As Boolean
        If Not loadTutto Then
            Rs_TMP_Produzione_IxrolixTableAdapter1.FillBy60giorni(CType(DataSet, RSDataSet).Rs_TMP_Produzione_Ixrolix)
            Rs_Produzione_IxrolixTableAdapter1.FillBy60Giorni(CType(DataSet, RSDataSet).Rs_Produzione_Ixrolix)
        Else
            Rs_TMP_Produzione_IxrolixTableAdapter1.Fill(CType(DataSet, RSDataSet).Rs_TMP_Produzione_Ixrolix)
            Rs_Produzione_IxrolixTableAdapter1.Fill(CType(DataSet, RSDataSet).Rs_Produzione_Ixrolix)
        End If

        Return True
    End Function

    Public Function FillOrdineProduzione() As Boolean
        Rs_Ordine_ProduzioneTableAdapter1.Fill(CType(DataSet, RSDataSet).Rs_Ordine_Produzione)
        Return True
    End Function
    Protected Overrides Function UpdateCore() As Boolean
        Rs_TMP_Produzione_IxrolixTableAdapter1.Update(CType(DataSet, RSDataSet).Rs_TMP_Produzione_Ixrolix)
        Rs_Produzione_IxrolixTableAdapter1.Update(CType(DataSet, RSDataSet).Rs_Produzione_Ixrolix)
        Return True
    End Function

    Protected Overrides Function UpdateDataRowCore(ByVal row As System.Data.DataRow) As Boolean
        Return True
    End Function


End Class

Option Strict Off
Option Explicit On

' Row classes and Row members of RSDataSet that no other piece holds, in the shape of the generated code.
Partial Public Class RSDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Rs_An_DistintaRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property user_mod() As String
            Get
                Try 
                    Return CType(Me(Me.tableRs_An_Distinta.user_modColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'user_mod' nella tabella 'Rs_An_Distinta' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_An_Distinta.user_modColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property prezzo_acq() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRs_An_Distinta.prezzo_acqColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'prezzo_acq' nella tabella 'Rs_An_Distinta' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_An_Distinta.prezzo_acqColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property prezzo_vendita() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRs_An_Distinta.prezzo_venditaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'prezzo_vendita' nella tabella 'Rs_An_Distinta' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_An_Distinta.prezzo_venditaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsdescrizioneNull() As Boolean
            Return Me.IsNull(Me.tableRs_An_Distinta.descrizioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetdescrizioneNull()
            Me(Me.tableRs_An_Distinta.descrizioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isflg_nuovoNull() As Boolean
            Return Me.IsNull(Me.tableRs_An_Distinta.flg_nuovoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setflg_nuovoNull()
            Me(Me.tableRs_An_Distinta.flg_nuovoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isdta_insNull() As Boolean
            Return Me.IsNull(Me.tableRs_An_Distinta.dta_insColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setdta_insNull()
            Me(Me.tableRs_An_Distinta.dta_insColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isdta_modNull() As Boolean
            Return Me.IsNull(Me.tableRs_An_Distinta.dta_modColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setdta_modNull()
            Me(Me.tableRs_An_Distinta.dta_modColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isuser_insNull() As Boolean
            Return Me.IsNull(Me.tableRs_An_Distinta.user_insColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setuser_insNull()
            Me(Me.tableRs_An_Distinta.user_insColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isuser_modNull() As Boolean
            Return Me.IsNull(Me.tableRs_An_Distinta.user_modColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setuser_modNull()
            Me(Me.tableRs_An_Distinta.user_modColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isprezzo_acqNull() As Boolean
            Return Me.IsNull(Me.tableRs_An_Distinta.prezzo_acqColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setprezzo_acqNull()
            Me(Me.tableRs_An_Distinta.prezzo_acqColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isprezzo_venditaNull() As Boolean
            Return Me.IsNull(Me.tableRs_An_Distinta.prezzo_venditaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setprezzo_venditaNull()
            Me(Me.tableRs_An_Distinta.prezzo_venditaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetRs_Nodi_DistintaRows() As Rs_Nodi_DistintaRow()
            If (Me.Table.ChildRelations("Rs_An_Distinta_Rs_Nodi_Distinta") Is Nothing) Then
                Return New Rs_Nodi_DistintaRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("Rs_An_Distinta_Rs_Nodi_Distinta")),Rs_Nodi_DistintaRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetRs_Articolo_DistintaRows() As Rs_Articolo_DistintaRow()
            If (Me.Table.ChildRelations("FK_Rs_Articolo_Distinta_Rs_An_Distinta") Is Nothing) Then
                Return New Rs_Articolo_DistintaRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_Rs_Articolo_Distinta_Rs_An_Distinta")),Rs_Articolo_DistintaRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetRsDistintaBaseByOrdineRows() As RsDistintaBaseByOrdineRow()
            If (Me.Table.ChildRelations("FK_Rs_Articolo_Distinta_Rs_An_Distinta1") Is Nothing) Then
                Return New RsDistintaBaseByOrdineRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_Rs_Articolo_Distinta_Rs_An_Distinta1")),RsDistintaBaseByOrdineRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Rs_DistintaRow
        Inherits Global.System.Data.DataRow
        
        Private tableRs_Distinta As Rs_DistintaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRs_Distinta = CType(Me.Table,Rs_DistintaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id() As Integer
            Get
                Return CType(Me(Me.tableRs_Distinta.idColumn),Integer)
            End Get
            Set
                Me(Me.tableRs_Distinta.idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property codice() As String
            Get
                Return CType(Me(Me.tableRs_Distinta.codiceColumn),String)
            End Get
            Set
                Me(Me.tableRs_Distinta.codiceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property descrizione() As String
            Get
                Return CType(Me(Me.tableRs_Distinta.descrizioneColumn),String)
            End Get
            Set
                Me(Me.tableRs_Distinta.descrizioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id_nodo_fk() As Integer
            Get
                Return CType(Me(Me.tableRs_Distinta.id_nodo_fkColumn),Integer)
            End Get
            Set
                Me(Me.tableRs_Distinta.id_nodo_fkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property flgCanc() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRs_Distinta.flgCancColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'flgCanc' nella tabella 'Rs_Distinta' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Distinta.flgCancColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dta_ins() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRs_Distinta.dta_insColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'dta_ins' nella tabella 'Rs_Distinta' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Distinta.dta_insColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dta_mod() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRs_Distinta.dta_modColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'dta_mod' nella tabella 'Rs_Distinta' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Distinta.dta_modColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property user_ins() As String
            Get
                Try 
                    Return CType(Me(Me.tableRs_Distinta.user_insColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'user_ins' nella tabella 'Rs_Distinta' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Distinta.user_insColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property user_mod() As String
            Get
                Try 
                    Return CType(Me(Me.tableRs_Distinta.user_modColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'user_mod' nella tabella 'Rs_Distinta' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Distinta.user_modColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property flg_nuovo() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRs_Distinta.flg_nuovoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'flg_nuovo' nella tabella 'Rs_Distinta' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Distinta.flg_nuovoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property flg_modifica() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRs_Distinta.flg_modificaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'flg_modifica' nella tabella 'Rs_Distinta' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Distinta.flg_modificaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property prezzo_busta() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRs_Distinta.prezzo_bustaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'prezzo_busta' nella tabella 'Rs_Distinta' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Distinta.prezzo_bustaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property prezzo_lavoro() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRs_Distinta.prezzo_lavoroColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'prezzo_lavoro' nella tabella 'Rs_Distinta' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Distinta.prezzo_lavoroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Valore() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRs_Distinta.ValoreColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Valore' nella tabella 'Rs_Distinta' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Distinta.ValoreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sommaComponenti() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRs_Distinta.sommaComponentiColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'sommaComponenti' nella tabella 'Rs_Distinta' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Distinta.sommaComponentiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property flg_obsoleto() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRs_Distinta.flg_obsoletoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'flg_obsoleto' nella tabella 'Rs_Distinta' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Distinta.flg_obsoletoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rs_Nodi_DistintaRow() As Rs_Nodi_DistintaRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Rs_Nodi_Distinta_Rs_Distinta")),Rs_Nodi_DistintaRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Rs_Nodi_Distinta_Rs_Distinta"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsflgCancNull() As Boolean
            Return Me.IsNull(Me.tableRs_Distinta.flgCancColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetflgCancNull()
            Me(Me.tableRs_Distinta.flgCancColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isdta_insNull() As Boolean
            Return Me.IsNull(Me.tableRs_Distinta.dta_insColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setdta_insNull()
            Me(Me.tableRs_Distinta.dta_insColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isdta_modNull() As Boolean
            Return Me.IsNull(Me.tableRs_Distinta.dta_modColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setdta_modNull()
            Me(Me.tableRs_Distinta.dta_modColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isuser_insNull() As Boolean
            Return Me.IsNull(Me.tableRs_Distinta.user_insColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setuser_insNull()
            Me(Me.tableRs_Distinta.user_insColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isuser_modNull() As Boolean
            Return Me.IsNull(Me.tableRs_Distinta.user_modColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setuser_modNull()
            Me(Me.tableRs_Distinta.user_modColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isflg_nuovoNull() As Boolean
            Return Me.IsNull(Me.tableRs_Distinta.flg_nuovoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setflg_nuovoNull()
            Me(Me.tableRs_Distinta.flg_nuovoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isflg_modificaNull() As Boolean
            Return Me.IsNull(Me.tableRs_Distinta.flg_modificaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setflg_modificaNull()
            Me(Me.tableRs_Distinta.flg_modificaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isprezzo_bustaNull() As Boolean
            Return Me.IsNull(Me.tableRs_Distinta.prezzo_bustaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setprezzo_bustaNull()
            Me(Me.tableRs_Distinta.prezzo_bustaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isprezzo_lavoroNull() As Boolean
            Return Me.IsNull(Me.tableRs_Distinta.prezzo_lavoroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setprezzo_lavoroNull()
            Me(Me.tableRs_Distinta.prezzo_lavoroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsValoreNull() As Boolean
            Return Me.IsNull(Me.tableRs_Distinta.ValoreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetValoreNull()
            Me(Me.tableRs_Distinta.ValoreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IssommaComponentiNull() As Boolean
            Return Me.IsNull(Me.tableRs_Distinta.sommaComponentiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetsommaComponentiNull()
            Me(Me.tableRs_Distinta.sommaComponentiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isflg_obsoletoNull() As Boolean
            Return Me.IsNull(Me.tableRs_Distinta.flg_obsoletoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setflg_obsoletoNull()
            Me(Me.tableRs_Distinta.flg_obsoletoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetRs_Nodi_DistintaRows() As Rs_Nodi_DistintaRow()
            If (Me.Table.ChildRelations("Rs_Distinta_Rs_Nodi_Distinta_janus") Is Nothing) Then
                Return New Rs_Nodi_DistintaRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("Rs_Distinta_Rs_Nodi_Distinta_janus")),Rs_Nodi_DistintaRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetRs_Nodi_Distinta_StoricoRows() As Rs_Nodi_Distinta_StoricoRow()
            If (Me.Table.ChildRelations("Rs_Distinta_Rs_Nodi_Distinta_Storico") Is Nothing) Then
                Return New Rs_Nodi_Distinta_StoricoRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("Rs_Distinta_Rs_Nodi_Distinta_Storico")),Rs_Nodi_Distinta_StoricoRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Rs_Nodi_DistintaRow
        Inherits Global.System.Data.DataRow
        
        Private tableRs_Nodi_Distinta As Rs_Nodi_DistintaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRs_Nodi_Distinta = CType(Me.Table,Rs_Nodi_DistintaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id() As Integer
            Get
                Return CType(Me(Me.tableRs_Nodi_Distinta.idColumn),Integer)
            End Get
            Set
                Me(Me.tableRs_Nodi_Distinta.idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id_padre_fk() As Integer
            Get
                Return CType(Me(Me.tableRs_Nodi_Distinta.id_padre_fkColumn),Integer)
            End Get
            Set
                Me(Me.tableRs_Nodi_Distinta.id_padre_fkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id_articolo() As String
            Get
                Return CType(Me(Me.tableRs_Nodi_Distinta.id_articoloColumn),String)
            End Get
            Set
                Me(Me.tableRs_Nodi_Distinta.id_articoloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property seq() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRs_Nodi_Distinta.seqColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'seq' nella tabella 'Rs_Nodi_Distinta' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Nodi_Distinta.seqColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property qta() As Integer
            Get
                Return CType(Me(Me.tableRs_Nodi_Distinta.qtaColumn),Integer)
            End Get
            Set
                Me(Me.tableRs_Nodi_Distinta.qtaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property prezzo_acq() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRs_Nodi_Distinta.prezzo_acqColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'prezzo_acq' nella tabella 'Rs_Nodi_Distinta' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Nodi_Distinta.prezzo_acqColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property prezzo_vendita() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRs_Nodi_Distinta.prezzo_venditaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'prezzo_vendita' nella tabella 'Rs_Nodi_Distinta' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Nodi_Distinta.prezzo_venditaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Valore() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRs_Nodi_Distinta.ValoreColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Valore' nella tabella 'Rs_Nodi_Distinta' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Nodi_Distinta.ValoreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property descrizione() As String
            Get
                Try 
                    Return CType(Me(Me.tableRs_Nodi_Distinta.descrizioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'descrizione' nella tabella 'Rs_Nodi_Distinta' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Nodi_Distinta.descrizioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rs_Nodi_DistintaRowParent() As Rs_Nodi_DistintaRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Rs_Nodi_Distinta_Rs_Nodi_Distinta")),Rs_Nodi_DistintaRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Rs_Nodi_Distinta_Rs_Nodi_Distinta"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rs_An_DistintaRow() As Rs_An_DistintaRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Rs_An_Distinta_Rs_Nodi_Distinta")),Rs_An_DistintaRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Rs_An_Distinta_Rs_Nodi_Distinta"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rs_DistintaRow() As Rs_DistintaRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Rs_Distinta_Rs_Nodi_Distinta_janus")),Rs_DistintaRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Rs_Distinta_Rs_Nodi_Distinta_janus"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RsDistintaBaseByOrdineRow() As RsDistintaBaseByOrdineRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("RsDistintaBaseByOrdine_Rs_Nodi_Distinta")),RsDistintaBaseByOrdineRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("RsDistintaBaseByOrdine_Rs_Nodi_Distinta"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsseqNull() As Boolean
            Return Me.IsNull(Me.tableRs_Nodi_Distinta.seqColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetseqNull()
            Me(Me.tableRs_Nodi_Distinta.seqColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isprezzo_acqNull() As Boolean
            Return Me.IsNull(Me.tableRs_Nodi_Distinta.prezzo_acqColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setprezzo_acqNull()
            Me(Me.tableRs_Nodi_Distinta.prezzo_acqColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isprezzo_venditaNull() As Boolean
            Return Me.IsNull(Me.tableRs_Nodi_Distinta.prezzo_venditaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setprezzo_venditaNull()
            Me(Me.tableRs_Nodi_Distinta.prezzo_venditaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsValoreNull() As Boolean
            Return Me.IsNull(Me.tableRs_Nodi_Distinta.ValoreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetValoreNull()
            Me(Me.tableRs_Nodi_Distinta.ValoreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsdescrizioneNull() As Boolean
            Return Me.IsNull(Me.tableRs_Nodi_Distinta.descrizioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetdescrizioneNull()
            Me(Me.tableRs_Nodi_Distinta.descrizioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetRs_Nodi_DistintaRows() As Rs_Nodi_DistintaRow()
            If (Me.Table.ChildRelations("FK_Rs_Nodi_Distinta_Rs_Nodi_Distinta") Is Nothing) Then
                Return New Rs_Nodi_DistintaRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_Rs_Nodi_Distinta_Rs_Nodi_Distinta")),Rs_Nodi_DistintaRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetRs_DistintaRows() As Rs_DistintaRow()
            If (Me.Table.ChildRelations("Rs_Nodi_Distinta_Rs_Distinta") Is Nothing) Then
                Return New Rs_DistintaRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("Rs_Nodi_Distinta_Rs_Distinta")),Rs_DistintaRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Rs_Articolo_DistintaRow
        Inherits Global.System.Data.DataRow
        
        Private tableRs_Articolo_Distinta As Rs_Articolo_DistintaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRs_Articolo_Distinta = CType(Me.Table,Rs_Articolo_DistintaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id() As Integer
            Get
                Return CType(Me(Me.tableRs_Articolo_Distinta.idColumn),Integer)
            End Get
            Set
                Me(Me.tableRs_Articolo_Distinta.idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property codice_articolo() As String
            Get
                Return CType(Me(Me.tableRs_Articolo_Distinta.codice_articoloColumn),String)
            End Get
            Set
                Me(Me.tableRs_Articolo_Distinta.codice_articoloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property codice_libretto() As String
            Get
                Return CType(Me(Me.tableRs_Articolo_Distinta.codice_librettoColumn),String)
            End Get
            Set
                Me(Me.tableRs_Articolo_Distinta.codice_librettoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dta_ins() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRs_Articolo_Distinta.dta_insColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'dta_ins' nella tabella 'Rs_Articolo_Distinta' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Articolo_Distinta.dta_insColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dta_mod() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRs_Articolo_Distinta.dta_modColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'dta_mod' nella tabella 'Rs_Articolo_Distinta' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Articolo_Distinta.dta_modColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property user_ins() As String
            Get
                Try 
                    Return CType(Me(Me.tableRs_Articolo_Distinta.user_insColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'user_ins' nella tabella 'Rs_Articolo_Distinta' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Articolo_Distinta.user_insColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property user_mod() As String
            Get
                Try 
                    Return CType(Me(Me.tableRs_Articolo_Distinta.user_modColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'user_mod' nella tabella 'Rs_Articolo_Distinta' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Articolo_Distinta.user_modColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property flg_nuovo() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRs_Articolo_Distinta.flg_nuovoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'flg_nuovo' nella tabella 'Rs_Articolo_Distinta' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Articolo_Distinta.flg_nuovoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property flg_modifica() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRs_Articolo_Distinta.flg_modificaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'flg_modifica' nella tabella 'Rs_Articolo_Distinta' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Articolo_Distinta.flg_modificaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property linea_produzione() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRs_Articolo_Distinta.linea_produzioneColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'linea_produzione' nella tabella 'Rs_Articolo_Distinta' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Articolo_Distinta.linea_produzioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rs_An_DistintaRow() As Rs_An_DistintaRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Rs_Articolo_Distinta_Rs_An_Distinta")),Rs_An_DistintaRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Rs_Articolo_Distinta_Rs_An_Distinta"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isdta_insNull() As Boolean
            Return Me.IsNull(Me.tableRs_Articolo_Distinta.dta_insColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setdta_insNull()
            Me(Me.tableRs_Articolo_Distinta.dta_insColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isdta_modNull() As Boolean
            Return Me.IsNull(Me.tableRs_Articolo_Distinta.dta_modColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setdta_modNull()
            Me(Me.tableRs_Articolo_Distinta.dta_modColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isuser_insNull() As Boolean
            Return Me.IsNull(Me.tableRs_Articolo_Distinta.user_insColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setuser_insNull()
            Me(Me.tableRs_Articolo_Distinta.user_insColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isuser_modNull() As Boolean
            Return Me.IsNull(Me.tableRs_Articolo_Distinta.user_modColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setuser_modNull()
            Me(Me.tableRs_Articolo_Distinta.user_modColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isflg_nuovoNull() As Boolean
            Return Me.IsNull(Me.tableRs_Articolo_Distinta.flg_nuovoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setflg_nuovoNull()
            Me(Me.tableRs_Articolo_Distinta.flg_nuovoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isflg_modificaNull() As Boolean
            Return Me.IsNull(Me.tableRs_Articolo_Distinta.flg_modificaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setflg_modificaNull()
            Me(Me.tableRs_Articolo_Distinta.flg_modificaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Islinea_produzioneNull() As Boolean
            Return Me.IsNull(Me.tableRs_Articolo_Distinta.linea_produzioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setlinea_produzioneNull()
            Me(Me.tableRs_Articolo_Distinta.linea_produzioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetRs_TMP_Produzione_IxrolixRows() As Rs_TMP_Produzione_IxrolixRow()
            If (Me.Table.ChildRelations("Rs_Articolo_Distinta_Rs_TMP_Produzione") Is Nothing) Then
                Return New Rs_TMP_Produzione_IxrolixRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("Rs_Articolo_Distinta_Rs_TMP_Produzione")),Rs_TMP_Produzione_IxrolixRow())
            End If
        End Function
    End Class
    
    Partial Public Class Rs_TMP_Produzione_IxrolixRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRs_TMP_Produzione_Ixrolix = CType(Me.Table,Rs_TMP_Produzione_IxrolixDataTable)
        End Sub
    End Class
    
    Partial Public Class Rs_Produzione_IxrolixRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isuser_insNull() As Boolean
            Return Me.IsNull(Me.tableRs_Produzione_Ixrolix.user_insColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setuser_insNull()
            Me(Me.tableRs_Produzione_Ixrolix.user_insColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isdata_modNull() As Boolean
            Return Me.IsNull(Me.tableRs_Produzione_Ixrolix.data_modColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setdata_modNull()
            Me(Me.tableRs_Produzione_Ixrolix.data_modColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isuser_modNull() As Boolean
            Return Me.IsNull(Me.tableRs_Produzione_Ixrolix.user_modColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setuser_modNull()
            Me(Me.tableRs_Produzione_Ixrolix.user_modColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isstato_produzioneNull() As Boolean
            Return Me.IsNull(Me.tableRs_Produzione_Ixrolix.stato_produzioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setstato_produzioneNull()
            Me(Me.tableRs_Produzione_Ixrolix.stato_produzioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isstato_ordineNull() As Boolean
            Return Me.IsNull(Me.tableRs_Produzione_Ixrolix.stato_ordineColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setstato_ordineNull()
            Me(Me.tableRs_Produzione_Ixrolix.stato_ordineColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsstatoNull() As Boolean
            Return Me.IsNull(Me.tableRs_Produzione_Ixrolix.statoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetstatoNull()
            Me(Me.tableRs_Produzione_Ixrolix.statoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isid_ordine_produzione_rsNull() As Boolean
            Return Me.IsNull(Me.tableRs_Produzione_Ixrolix.id_ordine_produzione_rsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setid_ordine_produzione_rsNull()
            Me(Me.tableRs_Produzione_Ixrolix.id_ordine_produzione_rsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetRs_TMP_Produzione_IxrolixRows() As Rs_TMP_Produzione_IxrolixRow()
            If (Me.Table.ChildRelations("Rs_Produzione_Ixrolix_Rs_TMP_Produzione_Ixrolix") Is Nothing) Then
                Return New Rs_TMP_Produzione_IxrolixRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("Rs_Produzione_Ixrolix_Rs_TMP_Produzione_Ixrolix")),Rs_TMP_Produzione_IxrolixRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Rs_Ordine_ProduzioneRow
        Inherits Global.System.Data.DataRow
        
        Private tableRs_Ordine_Produzione As Rs_Ordine_ProduzioneDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRs_Ordine_Produzione = CType(Me.Table,Rs_Ordine_ProduzioneDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id() As Integer
            Get
                Return CType(Me(Me.tableRs_Ordine_Produzione.idColumn),Integer)
            End Get
            Set
                Me(Me.tableRs_Ordine_Produzione.idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property stato() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRs_Ordine_Produzione.statoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'stato' nella tabella 'Rs_Ordine_Produzione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Ordine_Produzione.statoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property data_ins() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRs_Ordine_Produzione.data_insColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'data_ins' nella tabella 'Rs_Ordine_Produzione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Ordine_Produzione.data_insColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property user_ins() As String
            Get
                Try 
                    Return CType(Me(Me.tableRs_Ordine_Produzione.user_insColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'user_ins' nella tabella 'Rs_Ordine_Produzione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Ordine_Produzione.user_insColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property data_mod() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRs_Ordine_Produzione.data_modColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'data_mod' nella tabella 'Rs_Ordine_Produzione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Ordine_Produzione.data_modColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property user_mod() As String
            Get
                Try 
                    Return CType(Me(Me.tableRs_Ordine_Produzione.user_modColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'user_mod' nella tabella 'Rs_Ordine_Produzione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Ordine_Produzione.user_modColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ConAccessori() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRs_Ordine_Produzione.ConAccessoriColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ConAccessori' nella tabella 'Rs_Ordine_Produzione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Ordine_Produzione.ConAccessoriColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Numeratore() As String
            Get
                Try 
                    Return CType(Me(Me.tableRs_Ordine_Produzione.NumeratoreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Numeratore' nella tabella 'Rs_Ordine_Produzione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Ordine_Produzione.NumeratoreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StampaCartacea() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRs_Ordine_Produzione.StampaCartaceaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'StampaCartacea' nella tabella 'Rs_Ordine_Produzione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Ordine_Produzione.StampaCartaceaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ConfMan() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRs_Ordine_Produzione.ConfManColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ConfMan' nella tabella 'Rs_Ordine_Produzione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Ordine_Produzione.ConfManColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ConfKit() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRs_Ordine_Produzione.ConfKitColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ConfKit' nella tabella 'Rs_Ordine_Produzione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Ordine_Produzione.ConfKitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsstatoNull() As Boolean
            Return Me.IsNull(Me.tableRs_Ordine_Produzione.statoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetstatoNull()
            Me(Me.tableRs_Ordine_Produzione.statoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isdata_insNull() As Boolean
            Return Me.IsNull(Me.tableRs_Ordine_Produzione.data_insColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setdata_insNull()
            Me(Me.tableRs_Ordine_Produzione.data_insColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isuser_insNull() As Boolean
            Return Me.IsNull(Me.tableRs_Ordine_Produzione.user_insColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setuser_insNull()
            Me(Me.tableRs_Ordine_Produzione.user_insColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isdata_modNull() As Boolean
            Return Me.IsNull(Me.tableRs_Ordine_Produzione.data_modColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setdata_modNull()
            Me(Me.tableRs_Ordine_Produzione.data_modColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isuser_modNull() As Boolean
            Return Me.IsNull(Me.tableRs_Ordine_Produzione.user_modColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setuser_modNull()
            Me(Me.tableRs_Ordine_Produzione.user_modColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsConAccessoriNull() As Boolean
            Return Me.IsNull(Me.tableRs_Ordine_Produzione.ConAccessoriColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetConAccessoriNull()
            Me(Me.tableRs_Ordine_Produzione.ConAccessoriColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNumeratoreNull() As Boolean
            Return Me.IsNull(Me.tableRs_Ordine_Produzione.NumeratoreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNumeratoreNull()
            Me(Me.tableRs_Ordine_Produzione.NumeratoreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsStampaCartaceaNull() As Boolean
            Return Me.IsNull(Me.tableRs_Ordine_Produzione.StampaCartaceaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetStampaCartaceaNull()
            Me(Me.tableRs_Ordine_Produzione.StampaCartaceaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsConfManNull() As Boolean
            Return Me.IsNull(Me.tableRs_Ordine_Produzione.ConfManColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetConfManNull()
            Me(Me.tableRs_Ordine_Produzione.ConfManColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsConfKitNull() As Boolean
            Return Me.IsNull(Me.tableRs_Ordine_Produzione.ConfKitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetConfKitNull()
            Me(Me.tableRs_Ordine_Produzione.ConfKitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetRs_Produzione_IxrolixRows() As Rs_Produzione_IxrolixRow()
            If (Me.Table.ChildRelations("FK_Rs_Ordine_Produzione_Rs_Produzione_Ixrolix") Is Nothing) Then
                Return New Rs_Produzione_IxrolixRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_Rs_Ordine_Produzione_Rs_Produzione_Ixrolix")),Rs_Produzione_IxrolixRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetRs_Ordine_Produzione_stampaRows() As Rs_Ordine_Produzione_stampaRow()
            If (Me.Table.ChildRelations("FK_Rs_Ordine_Produzione_stampa_Rs_Ordine_Produzione_stampa") Is Nothing) Then
                Return New Rs_Ordine_Produzione_stampaRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_Rs_Ordine_Produzione_stampa_Rs_Ordine_Produzione_stampa")),Rs_Ordine_Produzione_stampaRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class RsDistintaBaseByOrdineRow
        Inherits Global.System.Data.DataRow
        
        Private tableRsDistintaBaseByOrdine As RsDistintaBaseByOrdineDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRsDistintaBaseByOrdine = CType(Me.Table,RsDistintaBaseByOrdineDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property codice_articolo() As String
            Get
                Return CType(Me(Me.tableRsDistintaBaseByOrdine.codice_articoloColumn),String)
            End Get
            Set
                Me(Me.tableRsDistintaBaseByOrdine.codice_articoloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property codice_libretto() As String
            Get
                Return CType(Me(Me.tableRsDistintaBaseByOrdine.codice_librettoColumn),String)
            End Get
            Set
                Me(Me.tableRsDistintaBaseByOrdine.codice_librettoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property qta() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRsDistintaBaseByOrdine.qtaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'qta' nella tabella 'RsDistintaBaseByOrdine' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRsDistintaBaseByOrdine.qtaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id_nodo_fk() As Integer
            Get
                Return CType(Me(Me.tableRsDistintaBaseByOrdine.id_nodo_fkColumn),Integer)
            End Get
            Set
                Me(Me.tableRsDistintaBaseByOrdine.id_nodo_fkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property num_ordine() As String
            Get
                Return CType(Me(Me.tableRsDistintaBaseByOrdine.num_ordineColumn),String)
            End Get
            Set
                Me(Me.tableRsDistintaBaseByOrdine.num_ordineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rs_An_DistintaRow() As Rs_An_DistintaRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Rs_Articolo_Distinta_Rs_An_Distinta1")),Rs_An_DistintaRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Rs_Articolo_Distinta_Rs_An_Distinta1"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsqtaNull() As Boolean
            Return Me.IsNull(Me.tableRsDistintaBaseByOrdine.qtaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetqtaNull()
            Me(Me.tableRsDistintaBaseByOrdine.qtaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetRs_Nodi_DistintaRows() As Rs_Nodi_DistintaRow()
            If (Me.Table.ChildRelations("RsDistintaBaseByOrdine_Rs_Nodi_Distinta") Is Nothing) Then
                Return New Rs_Nodi_DistintaRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("RsDistintaBaseByOrdine_Rs_Nodi_Distinta")),Rs_Nodi_DistintaRow())
            End If
        End Function
    End Class
    
    Partial Public Class Rs_Nodi_Distinta_StoricoRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRs_Nodi_Distinta_Storico = CType(Me.Table,Rs_Nodi_Distinta_StoricoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id() As Integer
            Get
                Return CType(Me(Me.tableRs_Nodi_Distinta_Storico.idColumn),Integer)
            End Get
            Set
                Me(Me.tableRs_Nodi_Distinta_Storico.idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property data() As Date
            Get
                Return CType(Me(Me.tableRs_Nodi_Distinta_Storico.dataColumn),Date)
            End Get
            Set
                Me(Me.tableRs_Nodi_Distinta_Storico.dataColumn) = value
            End Set
        End Property
    End Class
    
    Partial Public Class Rs_Produzione_Ixrolix_QRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id_ordine_produzione_rs() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRs_Produzione_Ixrolix_Q.id_ordine_produzione_rsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'id_ordine_produzione_rs' nella tabella 'Rs_Produzione_Ixrolix_Q' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Produzione_Ixrolix_Q.id_ordine_produzione_rsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property data_ins() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRs_Produzione_Ixrolix_Q.data_insColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'data_ins' nella tabella 'Rs_Produzione_Ixrolix_Q' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Produzione_Ixrolix_Q.data_insColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property user_ins() As String
            Get
                Try 
                    Return CType(Me(Me.tableRs_Produzione_Ixrolix_Q.user_insColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'user_ins' nella tabella 'Rs_Produzione_Ixrolix_Q' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Produzione_Ixrolix_Q.user_insColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property data_mod() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRs_Produzione_Ixrolix_Q.data_modColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'data_mod' nella tabella 'Rs_Produzione_Ixrolix_Q' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Produzione_Ixrolix_Q.data_modColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property user_mod() As String
            Get
                Try 
                    Return CType(Me(Me.tableRs_Produzione_Ixrolix_Q.user_modColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'user_mod' nella tabella 'Rs_Produzione_Ixrolix_Q' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Produzione_Ixrolix_Q.user_modColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property stato_produzione() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRs_Produzione_Ixrolix_Q.stato_produzioneColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'stato_produzione' nella tabella 'Rs_Produzione_Ixrolix_Q' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Produzione_Ixrolix_Q.stato_produzioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isdata_ordineNull() As Boolean
            Return Me.IsNull(Me.tableRs_Produzione_Ixrolix_Q.data_ordineColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setdata_ordineNull()
            Me(Me.tableRs_Produzione_Ixrolix_Q.data_ordineColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isvalore_sceltaNull() As Boolean
            Return Me.IsNull(Me.tableRs_Produzione_Ixrolix_Q.valore_sceltaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setvalore_sceltaNull()
            Me(Me.tableRs_Produzione_Ixrolix_Q.valore_sceltaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Iscodice_articoloNull() As Boolean
            Return Me.IsNull(Me.tableRs_Produzione_Ixrolix_Q.codice_articoloColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setcodice_articoloNull()
            Me(Me.tableRs_Produzione_Ixrolix_Q.codice_articoloColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isdata_inizio_produzioneNull() As Boolean
            Return Me.IsNull(Me.tableRs_Produzione_Ixrolix_Q.data_inizio_produzioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setdata_inizio_produzioneNull()
            Me(Me.tableRs_Produzione_Ixrolix_Q.data_inizio_produzioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Iscodice_stabilimentoNull() As Boolean
            Return Me.IsNull(Me.tableRs_Produzione_Ixrolix_Q.codice_stabilimentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setcodice_stabilimentoNull()
            Me(Me.tableRs_Produzione_Ixrolix_Q.codice_stabilimentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Islinea_produzioneNull() As Boolean
            Return Me.IsNull(Me.tableRs_Produzione_Ixrolix_Q.linea_produzioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setlinea_produzioneNull()
            Me(Me.tableRs_Produzione_Ixrolix_Q.linea_produzioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsqtaNull() As Boolean
            Return Me.IsNull(Me.tableRs_Produzione_Ixrolix_Q.qtaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetqtaNull()
            Me(Me.tableRs_Produzione_Ixrolix_Q.qtaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isdescrizione_articoloNull() As Boolean
            Return Me.IsNull(Me.tableRs_Produzione_Ixrolix_Q.descrizione_articoloColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setdescrizione_articoloNull()
            Me(Me.tableRs_Produzione_Ixrolix_Q.descrizione_articoloColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Iscodice_eanNull() As Boolean
            Return Me.IsNull(Me.tableRs_Produzione_Ixrolix_Q.codice_eanColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setcodice_eanNull()
            Me(Me.tableRs_Produzione_Ixrolix_Q.codice_eanColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isversione_disegnoNull() As Boolean
            Return Me.IsNull(Me.tableRs_Produzione_Ixrolix_Q.versione_disegnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setversione_disegnoNull()
            Me(Me.tableRs_Produzione_Ixrolix_Q.versione_disegnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isflag_bloccoNull() As Boolean
            Return Me.IsNull(Me.tableRs_Produzione_Ixrolix_Q.flag_bloccoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setflag_bloccoNull()
            Me(Me.tableRs_Produzione_Ixrolix_Q.flag_bloccoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isstato_ordineNull() As Boolean
            Return Me.IsNull(Me.tableRs_Produzione_Ixrolix_Q.stato_ordineColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setstato_ordineNull()
            Me(Me.tableRs_Produzione_Ixrolix_Q.stato_ordineColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isflag_nuovoNull() As Boolean
            Return Me.IsNull(Me.tableRs_Produzione_Ixrolix_Q.flag_nuovoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setflag_nuovoNull()
            Me(Me.tableRs_Produzione_Ixrolix_Q.flag_nuovoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isflag_eliminatoNull() As Boolean
            Return Me.IsNull(Me.tableRs_Produzione_Ixrolix_Q.flag_eliminatoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setflag_eliminatoNull()
            Me(Me.tableRs_Produzione_Ixrolix_Q.flag_eliminatoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsstatoNull() As Boolean
            Return Me.IsNull(Me.tableRs_Produzione_Ixrolix_Q.statoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetstatoNull()
            Me(Me.tableRs_Produzione_Ixrolix_Q.statoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isid_ordine_produzione_rsNull() As Boolean
            Return Me.IsNull(Me.tableRs_Produzione_Ixrolix_Q.id_ordine_produzione_rsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setid_ordine_produzione_rsNull()
            Me(Me.tableRs_Produzione_Ixrolix_Q.id_ordine_produzione_rsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isdata_insNull() As Boolean
            Return Me.IsNull(Me.tableRs_Produzione_Ixrolix_Q.data_insColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setdata_insNull()
            Me(Me.tableRs_Produzione_Ixrolix_Q.data_insColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isuser_insNull() As Boolean
            Return Me.IsNull(Me.tableRs_Produzione_Ixrolix_Q.user_insColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setuser_insNull()
            Me(Me.tableRs_Produzione_Ixrolix_Q.user_insColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isdata_modNull() As Boolean
            Return Me.IsNull(Me.tableRs_Produzione_Ixrolix_Q.data_modColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setdata_modNull()
            Me(Me.tableRs_Produzione_Ixrolix_Q.data_modColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isuser_modNull() As Boolean
            Return Me.IsNull(Me.tableRs_Produzione_Ixrolix_Q.user_modColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setuser_modNull()
            Me(Me.tableRs_Produzione_Ixrolix_Q.user_modColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isstato_produzioneNull() As Boolean
            Return Me.IsNull(Me.tableRs_Produzione_Ixrolix_Q.stato_produzioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setstato_produzioneNull()
            Me(Me.tableRs_Produzione_Ixrolix_Q.stato_produzioneColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Rs_Ordine_Produzione_stampaRow
        Inherits Global.System.Data.DataRow
        
        Private tableRs_Ordine_Produzione_stampa As Rs_Ordine_Produzione_stampaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRs_Ordine_Produzione_stampa = CType(Me.Table,Rs_Ordine_Produzione_stampaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id_ordine_produzione_dk() As Integer
            Get
                Return CType(Me(Me.tableRs_Ordine_Produzione_stampa.id_ordine_produzione_dkColumn),Integer)
            End Get
            Set
                Me(Me.tableRs_Ordine_Produzione_stampa.id_ordine_produzione_dkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property data() As Date
            Get
                Return CType(Me(Me.tableRs_Ordine_Produzione_stampa.dataColumn),Date)
            End Get
            Set
                Me(Me.tableRs_Ordine_Produzione_stampa.dataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property simbolo() As String
            Get
                Return CType(Me(Me.tableRs_Ordine_Produzione_stampa.simboloColumn),String)
            End Get
            Set
                Me(Me.tableRs_Ordine_Produzione_stampa.simboloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id() As Long
            Get
                Return CType(Me(Me.tableRs_Ordine_Produzione_stampa.idColumn),Long)
            End Get
            Set
                Me(Me.tableRs_Ordine_Produzione_stampa.idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property codice_articolo() As String
            Get
                Return CType(Me(Me.tableRs_Ordine_Produzione_stampa.codice_articoloColumn),String)
            End Get
            Set
                Me(Me.tableRs_Ordine_Produzione_stampa.codice_articoloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rs_Ordine_ProduzioneRow() As Rs_Ordine_ProduzioneRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Rs_Ordine_Produzione_stampa_Rs_Ordine_Produzione_stampa")),Rs_Ordine_ProduzioneRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Rs_Ordine_Produzione_stampa_Rs_Ordine_Produzione_stampa"))
            End Set
        End Property
    End Class
    
    Partial Public Class Rs_TMP_Previsione_ProduzioneRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRs_TMP_Previsione_Produzione = CType(Me.Table,Rs_TMP_Previsione_ProduzioneDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tipo_riga() As String
            Get
                Try 
                    Return CType(Me(Me.tableRs_TMP_Previsione_Produzione.tipo_rigaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'tipo_riga' nella tabella 'Rs_TMP_Previsione_Produzione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_TMP_Previsione_Produzione.tipo_rigaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property numero_ordine() As String
            Get
                Return CType(Me(Me.tableRs_TMP_Previsione_Produzione.numero_ordineColumn),String)
            End Get
            Set
                Me(Me.tableRs_TMP_Previsione_Produzione.numero_ordineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property data_registrazione() As String
            Get
                Try 
                    Return CType(Me(Me.tableRs_TMP_Previsione_Produzione.data_registrazioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'data_registrazione' nella tabella 'Rs_TMP_Previsione_Produzione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_TMP_Previsione_Produzione.data_registrazioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property utente() As String
            Get
                Try 
                    Return CType(Me(Me.tableRs_TMP_Previsione_Produzione.utenteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'utente' nella tabella 'Rs_TMP_Previsione_Produzione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_TMP_Previsione_Produzione.utenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property codice_articolo() As String
            Get
                Try 
                    Return CType(Me(Me.tableRs_TMP_Previsione_Produzione.codice_articoloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'codice_articolo' nella tabella 'Rs_TMP_Previsione_Produzione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_TMP_Previsione_Produzione.codice_articoloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property des_articolo() As String
            Get
                Try 
                    Return CType(Me(Me.tableRs_TMP_Previsione_Produzione.des_articoloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'des_articolo' nella tabella 'Rs_TMP_Previsione_Produzione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_TMP_Previsione_Produzione.des_articoloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cod_fornitore() As String
            Get
                Try 
                    Return CType(Me(Me.tableRs_TMP_Previsione_Produzione.cod_fornitoreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'cod_fornitore' nella tabella 'Rs_TMP_Previsione_Produzione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_TMP_Previsione_Produzione.cod_fornitoreColumn) = value
            End Set
        End Property
    End Class
    
    Partial Public Class Rs_Previsione_Produzione_IxrolixRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property versione_disegno() As String
            Get
                Try 
                    Return CType(Me(Me.tableRs_Previsione_Produzione_Ixrolix.versione_disegnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'versione_disegno' nella tabella 'Rs_Previsione_Produzione_Ixrolix' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Previsione_Produzione_Ixrolix.versione_disegnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property file_name() As String
            Get
                Return CType(Me(Me.tableRs_Previsione_Produzione_Ixrolix.file_nameColumn),String)
            End Get
            Set
                Me(Me.tableRs_Previsione_Produzione_Ixrolix.file_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableRs_Previsione_Produzione_Ixrolix.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableRs_Previsione_Produzione_Ixrolix.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property data_file() As Date
            Get
                Return CType(Me(Me.tableRs_Previsione_Produzione_Ixrolix.data_fileColumn),Date)
            End Get
            Set
                Me(Me.tableRs_Previsione_Produzione_Ixrolix.data_fileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dimensioni_file() As Long
            Get
                Return CType(Me(Me.tableRs_Previsione_Produzione_Ixrolix.dimensioni_fileColumn),Long)
            End Get
            Set
                Me(Me.tableRs_Previsione_Produzione_Ixrolix.dimensioni_fileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property data_ins() As Date
            Get
                Return CType(Me(Me.tableRs_Previsione_Produzione_Ixrolix.data_insColumn),Date)
            End Get
            Set
                Me(Me.tableRs_Previsione_Produzione_Ixrolix.data_insColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property flg_elaborato() As Boolean
            Get
                Return CType(Me(Me.tableRs_Previsione_Produzione_Ixrolix.flg_elaboratoColumn),Boolean)
            End Get
            Set
                Me(Me.tableRs_Previsione_Produzione_Ixrolix.flg_elaboratoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property flg_canc() As Boolean
            Get
                Return CType(Me(Me.tableRs_Previsione_Produzione_Ixrolix.flg_cancColumn),Boolean)
            End Get
            Set
                Me(Me.tableRs_Previsione_Produzione_Ixrolix.flg_cancColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id_progressivo() As Long
            Get
                Return CType(Me(Me.tableRs_Previsione_Produzione_Ixrolix.id_progressivoColumn),Long)
            End Get
            Set
                Me(Me.tableRs_Previsione_Produzione_Ixrolix.id_progressivoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CodicePresente() As String
            Get
                Try 
                    Return CType(Me(Me.tableRs_Previsione_Produzione_Ixrolix.CodicePresenteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CodicePresente' nella tabella 'Rs_Previsione_Produzione_Ixrolix' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Previsione_Produzione_Ixrolix.CodicePresenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Istipo_rigaNull() As Boolean
            Return Me.IsNull(Me.tableRs_Previsione_Produzione_Ixrolix.tipo_rigaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Settipo_rigaNull()
            Me(Me.tableRs_Previsione_Produzione_Ixrolix.tipo_rigaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isdata_registrazioneNull() As Boolean
            Return Me.IsNull(Me.tableRs_Previsione_Produzione_Ixrolix.data_registrazioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setdata_registrazioneNull()
            Me(Me.tableRs_Previsione_Produzione_Ixrolix.data_registrazioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsutenteNull() As Boolean
            Return Me.IsNull(Me.tableRs_Previsione_Produzione_Ixrolix.utenteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetutenteNull()
            Me(Me.tableRs_Previsione_Produzione_Ixrolix.utenteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Iscodice_articoloNull() As Boolean
            Return Me.IsNull(Me.tableRs_Previsione_Produzione_Ixrolix.codice_articoloColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setcodice_articoloNull()
            Me(Me.tableRs_Previsione_Produzione_Ixrolix.codice_articoloColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isdes_articoloNull() As Boolean
            Return Me.IsNull(Me.tableRs_Previsione_Produzione_Ixrolix.des_articoloColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setdes_articoloNull()
            Me(Me.tableRs_Previsione_Produzione_Ixrolix.des_articoloColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Iscod_fornitoreNull() As Boolean
            Return Me.IsNull(Me.tableRs_Previsione_Produzione_Ixrolix.cod_fornitoreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setcod_fornitoreNull()
            Me(Me.tableRs_Previsione_Produzione_Ixrolix.cod_fornitoreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Issettimana_prevNull() As Boolean
            Return Me.IsNull(Me.tableRs_Previsione_Produzione_Ixrolix.settimana_prevColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setsettimana_prevNull()
            Me(Me.tableRs_Previsione_Produzione_Ixrolix.settimana_prevColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isdata_consegna_previsionaleNull() As Boolean
            Return Me.IsNull(Me.tableRs_Previsione_Produzione_Ixrolix.data_consegna_previsionaleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setdata_consegna_previsionaleNull()
            Me(Me.tableRs_Previsione_Produzione_Ixrolix.data_consegna_previsionaleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isqta_previsionale_uma93Null() As Boolean
            Return Me.IsNull(Me.tableRs_Previsione_Produzione_Ixrolix.qta_previsionale_uma93Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setqta_previsionale_uma93Null()
            Me(Me.tableRs_Previsione_Produzione_Ixrolix.qta_previsionale_uma93Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isum_acqNull() As Boolean
            Return Me.IsNull(Me.tableRs_Previsione_Produzione_Ixrolix.um_acqColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setum_acqNull()
            Me(Me.tableRs_Previsione_Produzione_Ixrolix.um_acqColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isdata_consegnaNull() As Boolean
            Return Me.IsNull(Me.tableRs_Previsione_Produzione_Ixrolix.data_consegnaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setdata_consegnaNull()
            Me(Me.tableRs_Previsione_Produzione_Ixrolix.data_consegnaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isqta_da_consegnare_uma93Null() As Boolean
            Return Me.IsNull(Me.tableRs_Previsione_Produzione_Ixrolix.qta_da_consegnare_uma93Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setqta_da_consegnare_uma93Null()
            Me(Me.tableRs_Previsione_Produzione_Ixrolix.qta_da_consegnare_uma93Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isum_internaNull() As Boolean
            Return Me.IsNull(Me.tableRs_Previsione_Produzione_Ixrolix.um_internaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setum_internaNull()
            Me(Me.tableRs_Previsione_Produzione_Ixrolix.um_internaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isqta_da_consegnare_in_um_internaNull() As Boolean
            Return Me.IsNull(Me.tableRs_Previsione_Produzione_Ixrolix.qta_da_consegnare_in_um_internaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setqta_da_consegnare_in_um_internaNull()
            Me(Me.tableRs_Previsione_Produzione_Ixrolix.qta_da_consegnare_in_um_internaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isvecchia_qta_consegna_umaNull() As Boolean
            Return Me.IsNull(Me.tableRs_Previsione_Produzione_Ixrolix.vecchia_qta_consegna_umaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setvecchia_qta_consegna_umaNull()
            Me(Me.tableRs_Previsione_Produzione_Ixrolix.vecchia_qta_consegna_umaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isvecchia_data_consegnaNull() As Boolean
            Return Me.IsNull(Me.tableRs_Previsione_Produzione_Ixrolix.vecchia_data_consegnaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setvecchia_data_consegnaNull()
            Me(Me.tableRs_Previsione_Produzione_Ixrolix.vecchia_data_consegnaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isvecchia_versione_disegnoNull() As Boolean
            Return Me.IsNull(Me.tableRs_Previsione_Produzione_Ixrolix.vecchia_versione_disegnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setvecchia_versione_disegnoNull()
            Me(Me.tableRs_Previsione_Produzione_Ixrolix.vecchia_versione_disegnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isqta_ordine_progr_annuo93Null() As Boolean
            Return Me.IsNull(Me.tableRs_Previsione_Produzione_Ixrolix.qta_ordine_progr_annuo93Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setqta_ordine_progr_annuo93Null()
            Me(Me.tableRs_Previsione_Produzione_Ixrolix.qta_ordine_progr_annuo93Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isultima_bolla_ricevutaNull() As Boolean
            Return Me.IsNull(Me.tableRs_Previsione_Produzione_Ixrolix.ultima_bolla_ricevutaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setultima_bolla_ricevutaNull()
            Me(Me.tableRs_Previsione_Produzione_Ixrolix.ultima_bolla_ricevutaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isdata_ultima_bolla_ricevutaNull() As Boolean
            Return Me.IsNull(Me.tableRs_Previsione_Produzione_Ixrolix.data_ultima_bolla_ricevutaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setdata_ultima_bolla_ricevutaNull()
            Me(Me.tableRs_Previsione_Produzione_Ixrolix.data_ultima_bolla_ricevutaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isqta_non_evasa93Null() As Boolean
            Return Me.IsNull(Me.tableRs_Previsione_Produzione_Ixrolix.qta_non_evasa93Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setqta_non_evasa93Null()
            Me(Me.tableRs_Previsione_Produzione_Ixrolix.qta_non_evasa93Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isprog_riga_commentoNull() As Boolean
            Return Me.IsNull(Me.tableRs_Previsione_Produzione_Ixrolix.prog_riga_commentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setprog_riga_commentoNull()
            Me(Me.tableRs_Previsione_Produzione_Ixrolix.prog_riga_commentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isriga_commentoNull() As Boolean
            Return Me.IsNull(Me.tableRs_Previsione_Produzione_Ixrolix.riga_commentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setriga_commentoNull()
            Me(Me.tableRs_Previsione_Produzione_Ixrolix.riga_commentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isversione_disegnoNull() As Boolean
            Return Me.IsNull(Me.tableRs_Previsione_Produzione_Ixrolix.versione_disegnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setversione_disegnoNull()
            Me(Me.tableRs_Previsione_Produzione_Ixrolix.versione_disegnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCodicePresenteNull() As Boolean
            Return Me.IsNull(Me.tableRs_Previsione_Produzione_Ixrolix.CodicePresenteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCodicePresenteNull()
            Me(Me.tableRs_Previsione_Produzione_Ixrolix.CodicePresenteColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Rs_Previsione_Produzione_2Row
        Inherits Global.System.Data.DataRow
        
        Private tableRs_Previsione_Produzione_2 As Rs_Previsione_Produzione_2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRs_Previsione_Produzione_2 = CType(Me.Table,Rs_Previsione_Produzione_2DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID() As Long
            Get
                Return CType(Me(Me.tableRs_Previsione_Produzione_2.IDColumn),Long)
            End Get
            Set
                Me(Me.tableRs_Previsione_Produzione_2.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property codice() As String
            Get
                Return CType(Me(Me.tableRs_Previsione_Produzione_2.codiceColumn),String)
            End Get
            Set
                Me(Me.tableRs_Previsione_Produzione_2.codiceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property descrizione() As String
            Get
                Try 
                    Return CType(Me(Me.tableRs_Previsione_Produzione_2.descrizioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'descrizione' nella tabella 'Rs_Previsione_Produzione_2' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Previsione_Produzione_2.descrizioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property data() As Date
            Get
                Return CType(Me(Me.tableRs_Previsione_Produzione_2.dataColumn),Date)
            End Get
            Set
                Me(Me.tableRs_Previsione_Produzione_2.dataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property qta() As Integer
            Get
                Return CType(Me(Me.tableRs_Previsione_Produzione_2.qtaColumn),Integer)
            End Get
            Set
                Me(Me.tableRs_Previsione_Produzione_2.qtaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dataIns() As Date
            Get
                Return CType(Me(Me.tableRs_Previsione_Produzione_2.dataInsColumn),Date)
            End Get
            Set
                Me(Me.tableRs_Previsione_Produzione_2.dataInsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CodicePresente() As String
            Get
                Try 
                    Return CType(Me(Me.tableRs_Previsione_Produzione_2.CodicePresenteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CodicePresente' nella tabella 'Rs_Previsione_Produzione_2' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Previsione_Produzione_2.CodicePresenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsdescrizioneNull() As Boolean
            Return Me.IsNull(Me.tableRs_Previsione_Produzione_2.descrizioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetdescrizioneNull()
            Me(Me.tableRs_Previsione_Produzione_2.descrizioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCodicePresenteNull() As Boolean
            Return Me.IsNull(Me.tableRs_Previsione_Produzione_2.CodicePresenteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCodicePresenteNull()
            Me(Me.tableRs_Previsione_Produzione_2.CodicePresenteColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Rs_Ordine_ProduzioneModRow
        Inherits Global.System.Data.DataRow
        
        Private tableRs_Ordine_ProduzioneMod As Rs_Ordine_ProduzioneModDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRs_Ordine_ProduzioneMod = CType(Me.Table,Rs_Ordine_ProduzioneModDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property codice() As String
            Get
                Return CType(Me(Me.tableRs_Ordine_ProduzioneMod.codiceColumn),String)
            End Get
            Set
                Me(Me.tableRs_Ordine_ProduzioneMod.codiceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRs_Ordine_ProduzioneMod.idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'id' nella tabella 'Rs_Ordine_ProduzioneMod' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Ordine_ProduzioneMod.idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property stato() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRs_Ordine_ProduzioneMod.statoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'stato' nella tabella 'Rs_Ordine_ProduzioneMod' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Ordine_ProduzioneMod.statoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property data_ins() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRs_Ordine_ProduzioneMod.data_insColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'data_ins' nella tabella 'Rs_Ordine_ProduzioneMod' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Ordine_ProduzioneMod.data_insColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property user_ins() As String
            Get
                Try 
                    Return CType(Me(Me.tableRs_Ordine_ProduzioneMod.user_insColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'user_ins' nella tabella 'Rs_Ordine_ProduzioneMod' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Ordine_ProduzioneMod.user_insColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property data_mod() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRs_Ordine_ProduzioneMod.data_modColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'data_mod' nella tabella 'Rs_Ordine_ProduzioneMod' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Ordine_ProduzioneMod.data_modColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property user_mod() As String
            Get
                Try 
                    Return CType(Me(Me.tableRs_Ordine_ProduzioneMod.user_modColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'user_mod' nella tabella 'Rs_Ordine_ProduzioneMod' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Ordine_ProduzioneMod.user_modColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ConAccessori() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRs_Ordine_ProduzioneMod.ConAccessoriColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ConAccessori' nella tabella 'Rs_Ordine_ProduzioneMod' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Ordine_ProduzioneMod.ConAccessoriColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Numeratore() As String
            Get
                Try 
                    Return CType(Me(Me.tableRs_Ordine_ProduzioneMod.NumeratoreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Numeratore' nella tabella 'Rs_Ordine_ProduzioneMod' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Ordine_ProduzioneMod.NumeratoreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StampaCartacea() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRs_Ordine_ProduzioneMod.StampaCartaceaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'StampaCartacea' nella tabella 'Rs_Ordine_ProduzioneMod' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Ordine_ProduzioneMod.StampaCartaceaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ConfMan() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRs_Ordine_ProduzioneMod.ConfManColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ConfMan' nella tabella 'Rs_Ordine_ProduzioneMod' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Ordine_ProduzioneMod.ConfManColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ConfKit() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRs_Ordine_ProduzioneMod.ConfKitColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ConfKit' nella tabella 'Rs_Ordine_ProduzioneMod' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Ordine_ProduzioneMod.ConfKitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsidNull() As Boolean
            Return Me.IsNull(Me.tableRs_Ordine_ProduzioneMod.idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetidNull()
            Me(Me.tableRs_Ordine_ProduzioneMod.idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsstatoNull() As Boolean
            Return Me.IsNull(Me.tableRs_Ordine_ProduzioneMod.statoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetstatoNull()
            Me(Me.tableRs_Ordine_ProduzioneMod.statoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isdata_insNull() As Boolean
            Return Me.IsNull(Me.tableRs_Ordine_ProduzioneMod.data_insColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setdata_insNull()
            Me(Me.tableRs_Ordine_ProduzioneMod.data_insColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isuser_insNull() As Boolean
            Return Me.IsNull(Me.tableRs_Ordine_ProduzioneMod.user_insColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setuser_insNull()
            Me(Me.tableRs_Ordine_ProduzioneMod.user_insColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isdata_modNull() As Boolean
            Return Me.IsNull(Me.tableRs_Ordine_ProduzioneMod.data_modColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setdata_modNull()
            Me(Me.tableRs_Ordine_ProduzioneMod.data_modColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isuser_modNull() As Boolean
            Return Me.IsNull(Me.tableRs_Ordine_ProduzioneMod.user_modColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setuser_modNull()
            Me(Me.tableRs_Ordine_ProduzioneMod.user_modColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsConAccessoriNull() As Boolean
            Return Me.IsNull(Me.tableRs_Ordine_ProduzioneMod.ConAccessoriColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetConAccessoriNull()
            Me(Me.tableRs_Ordine_ProduzioneMod.ConAccessoriColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNumeratoreNull() As Boolean
            Return Me.IsNull(Me.tableRs_Ordine_ProduzioneMod.NumeratoreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNumeratoreNull()
            Me(Me.tableRs_Ordine_ProduzioneMod.NumeratoreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsStampaCartaceaNull() As Boolean
            Return Me.IsNull(Me.tableRs_Ordine_ProduzioneMod.StampaCartaceaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetStampaCartaceaNull()
            Me(Me.tableRs_Ordine_ProduzioneMod.StampaCartaceaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsConfManNull() As Boolean
            Return Me.IsNull(Me.tableRs_Ordine_ProduzioneMod.ConfManColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetConfManNull()
            Me(Me.tableRs_Ordine_ProduzioneMod.ConfManColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsConfKitNull() As Boolean
            Return Me.IsNull(Me.tableRs_Ordine_ProduzioneMod.ConfKitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetConfKitNull()
            Me(Me.tableRs_Ordine_ProduzioneMod.ConfKitColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
End Class

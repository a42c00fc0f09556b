Partial Public Class Contact
    Inherits Global.System.Data.DataSet
    
    Partial Public Class OrdiniRigheRow
        Inherits Global.System.Data.DataRow
        
        Private tableOrdiniRighe As OrdiniRigheDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableOrdiniRighe.IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableOrdiniRighe.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NumeroOrdine() As String
            Get
                Return CType(Me(Me.tableOrdiniRighe.NumeroOrdineColumn),String)
            End Get
            Set
                Me(Me.tableOrdiniRighe.NumeroOrdineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Riga() As Integer
            Get
                Return CType(Me(Me.tableOrdiniRighe.RigaColumn),Integer)
            End Get
            Set
                Me(Me.tableOrdiniRighe.RigaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TipoRiga() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrdiniRighe.TipoRigaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TipoRiga' nella tabella 'OrdiniRighe' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdiniRighe.TipoRigaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StatoRiga() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrdiniRighe.StatoRigaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'StatoRiga' nella tabella 'OrdiniRighe' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdiniRighe.StatoRigaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PrioritaRiga() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableOrdiniRighe.PrioritaRigaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PrioritaRiga' nella tabella 'OrdiniRighe' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdiniRighe.PrioritaRigaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PrevistaConsegna() As Date
            Get
                Try 
                    Return CType(Me(Me.tableOrdiniRighe.PrevistaConsegnaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PrevistaConsegna' nella tabella 'OrdiniRighe' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdiniRighe.PrevistaConsegnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CodiceArticolo() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrdiniRighe.CodiceArticoloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CodiceArticolo' nella tabella 'OrdiniRighe' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdiniRighe.CodiceArticoloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DescrizioneArticolo() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrdiniRighe.DescrizioneArticoloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DescrizioneArticolo' nella tabella 'OrdiniRighe' è DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdiniRighe.DescrizioneArticoloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Barcode() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrdiniRighe.BarcodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Barcode' nella tabella 'OrdiniRighe' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdiniRighe.BarcodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AliquotaIVARiga() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrdiniRighe.AliquotaIVARigaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AliquotaIVARiga' nella tabella 'OrdiniRighe' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdiniRighe.AliquotaIVARigaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Confezione() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrdiniRighe.ConfezioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Confezione' nella tabella 'OrdiniRighe' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdiniRighe.ConfezioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UM() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrdiniRighe.UMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'UM' nella tabella 'OrdiniRighe' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdiniRighe.UMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PXC() As Double
            Get
                Try 
                    Return CType(Me(Me.tableOrdiniRighe.PXCColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PXC' nella tabella 'OrdiniRighe' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdiniRighe.PXCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ListinoRiga() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrdiniRighe.ListinoRigaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ListinoRiga' nella tabella 'OrdiniRighe' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdiniRighe.ListinoRigaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TipoPrezzo() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrdiniRighe.TipoPrezzoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TipoPrezzo' nella tabella 'OrdiniRighe' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdiniRighe.TipoPrezzoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PrezzoStd() As Double
            Get
                Try 
                    Return CType(Me(Me.tableOrdiniRighe.PrezzoStdColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PrezzoStd' nella tabella 'OrdiniRighe' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdiniRighe.PrezzoStdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ScontoStd() As Double
            Get
                Try 
                    Return CType(Me(Me.tableOrdiniRighe.ScontoStdColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ScontoStd' nella tabella 'OrdiniRighe' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdiniRighe.ScontoStdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property QtaMin() As Double
            Get
                Try 
                    Return CType(Me(Me.tableOrdiniRighe.QtaMinColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QtaMin' nella tabella 'OrdiniRighe' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdiniRighe.QtaMinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Qta() As Double
            Get
                Return CType(Me(Me.tableOrdiniRighe.QtaColumn),Double)
            End Get
            Set
                Me(Me.tableOrdiniRighe.QtaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property QtaInEvasione() As Double
            Get
                Try 
                    Return CType(Me(Me.tableOrdiniRighe.QtaInEvasioneColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QtaInEvasione' nella tabella 'OrdiniRighe' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdiniRighe.QtaInEvasioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property QtaEvasa() As Double
            Get
                Try 
                    Return CType(Me(Me.tableOrdiniRighe.QtaEvasaColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QtaEvasa' nella tabella 'OrdiniRighe' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdiniRighe.QtaEvasaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Prezzo() As Double
            Get
                Try 
                    Return CType(Me(Me.tableOrdiniRighe.PrezzoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Prezzo' nella tabella 'OrdiniRighe' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdiniRighe.PrezzoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sconto1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableOrdiniRighe.Sconto1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Sconto1' nella tabella 'OrdiniRighe' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdiniRighe.Sconto1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sconto2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableOrdiniRighe.Sconto2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Sconto2' nella tabella 'OrdiniRighe' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdiniRighe.Sconto2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sconto3() As Double
            Get
                Try 
                    Return CType(Me(Me.tableOrdiniRighe.Sconto3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Sconto3' nella tabella 'OrdiniRighe' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdiniRighe.Sconto3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sconto4() As Double
            Get
                Try 
                    Return CType(Me(Me.tableOrdiniRighe.Sconto4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Sconto4' nella tabella 'OrdiniRighe' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdiniRighe.Sconto4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sconto5() As Double
            Get
                Try 
                    Return CType(Me(Me.tableOrdiniRighe.Sconto5Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Sconto5' nella tabella 'OrdiniRighe' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdiniRighe.Sconto5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Valore() As Double
            Get
                Try 
                    Return CType(Me(Me.tableOrdiniRighe.ValoreColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Valore' nella tabella 'OrdiniRighe' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdiniRighe.ValoreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TipoMod() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrdiniRighe.TipoModColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TipoMod' nella tabella 'OrdiniRighe' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdiniRighe.TipoModColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TipoOrigine() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrdiniRighe.TipoOrigineColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TipoOrigine' nella tabella 'OrdiniRighe' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdiniRighe.TipoOrigineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NumeroOrigine() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrdiniRighe.NumeroOrigineColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'NumeroOrigine' nella tabella 'OrdiniRighe' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdiniRighe.NumeroOrigineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DataOrigine() As Date
            Get
                Try 
                    Return CType(Me(Me.tableOrdiniRighe.DataOrigineColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DataOrigine' nella tabella 'OrdiniRighe' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdiniRighe.DataOrigineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RigaOrigine() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableOrdiniRighe.RigaOrigineColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'RigaOrigine' nella tabella 'OrdiniRighe' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdiniRighe.RigaOrigineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DescrizioneOrigine() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrdiniRighe.DescrizioneOrigineColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DescrizioneOrigine' nella tabella 'OrdiniRighe' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdiniRighe.DescrizioneOrigineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AltriDati() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrdiniRighe.AltriDatiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AltriDati' nella tabella 'OrdiniRighe' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdiniRighe.AltriDatiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Libero() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrdiniRighe.LiberoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Libero' nella tabella 'OrdiniRighe' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdiniRighe.LiberoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Libero1() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrdiniRighe.Libero1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Libero1' nella tabella 'OrdiniRighe' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdiniRighe.Libero1Column) = value
            End Set
        End Property
        
    End Class
    
End Class

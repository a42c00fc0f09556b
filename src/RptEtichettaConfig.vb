' What frmProduzione.avvia needs to print: the order number(s) and, for labels, the box split.
Public Class RptEtichettaConfig
    ''' <summary>One order id, or a comma-separated list of ids (DISTINTA3).</summary>
    Public Property numOrdine As String
    ''' <summary>Pieces in the order.</summary>
    Public Property qtaPezzi As Integer
    ''' <summary>Pieces per box (never 0: the label split divides by it).</summary>
    Public Property qtaXCassetta As Integer = 1
    ''' <summary>Number of boxes, i.e. of labels.</summary>
    Public Property qtaCassette As Integer = 1
    ''' <summary>Symbol printed on the labels.</summary>
    Public Property simbolo As String = ""
End Class

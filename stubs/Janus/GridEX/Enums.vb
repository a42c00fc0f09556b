' Stand-in for the enumerations of the Janus.Windows.GridEX grid library.
Namespace Janus.Windows.GridEX
    Public Enum InheritableBoolean
        [Default]
        [True]
        [False]
    End Enum
    Public Enum EditType
        [Default]
        TextBox
        NoEdit
        CheckBox
        DropDownList
    End Enum
    Public Enum ColumnType
        Text
        CheckBox
    End Enum
    Public Enum GroupInterval
        [Default]
        Text
        Value
    End Enum
    Public Enum FilterEditType
        [Default]
        TextBox
        CheckBox
    End Enum
    Public Enum RowType
        Record
        NewRecord
    End Enum
    Public Enum BorderStyle
        [Default]
        None
        Flat
    End Enum
    Public Enum GridLineStyle
        None
        Solid
    End Enum
    Public Enum SelectionMode
        SingleSelection
        MultipleSelection
    End Enum
    ''' <summary>
    ''' Janus offers more visual styles than these two, and more EditType editors than are declared
    ''' above.
    ''' </summary>
    Public Enum VisualStyle
        Standard
        Office2007
    End Enum
    Public Enum BoundMode
        Bound
        Unbound
    End Enum
    Public Enum ColumnBoundMode
        Bound
        Unbound
    End Enum
    Public Enum LogicalOperator
        [And]
        [Or]
        AndNot
        OrNot
    End Enum
    Public Enum ConditionOperator
        Equal
        NotEqual
        GreaterThan
        GreaterThanOrEqualTo
        LessThan
        LessThanOrEqualTo
        Contains
        NotContains
        BeginsWith
        EndsWith
        Between
        IsEmpty
        NotIsEmpty
    End Enum
End Namespace

' Stand-in for the reporting library's Telerik.Reporting.Data filter and sorting definitions.
Namespace Telerik.Reporting.Data

    ''' <summary>
    ''' Telerik defines many more operators; this stub has only Equal and In.
    ''' </summary>
    Public Enum FilterOperator
        Equal
        [In]
    End Enum

    Public Class Filter
        Public Sub New(expression As String, [operator] As FilterOperator, value As String)
            Me.Expression = expression
            Me.Operator = [operator]
            Me.Value = value
        End Sub

        Public ReadOnly Property Expression As String
        Public ReadOnly Property [Operator] As FilterOperator
        Public ReadOnly Property Value As String
    End Class

    Public Enum SortDirection
        Asc
    End Enum

    Public Class Sorting
        Public Sub New(expression As String, direction As SortDirection)
            Me.Expression = expression
            Me.Direction = direction
        End Sub

        Public ReadOnly Property Expression As String
        Public ReadOnly Property Direction As SortDirection
    End Class

End Namespace

' Adds read-only totals to the nested Formula class; each converts one field of every ListaDados
' item with TryDbl, sums the values and formats the sum as text.
Partial Public Class P16
    Inherits Telerik.Reporting.Report

    Partial Public Class Formula

        Public ReadOnly Property Total_A29 As String
            Get
                ' Recomputed on every read; an empty ListaDados sums to 0 before formatting.
                Return DoubleToString(ListaDados.Sum(Function(x) TryDbl(x.A29)), True)
            End Get
        End Property

        Public ReadOnly Property Total_A30 As String
            Get
                Return DoubleToString(ListaDados.Sum(Function(x) TryDbl(x.A30)), True)
            End Get
        End Property

        Public ReadOnly Property Total_A31 As String
            Get
                Return DoubleToString(ListaDados.Sum(Function(x) TryDbl(x.A31)), True)
            End Get
        End Property

    End Class
End Class

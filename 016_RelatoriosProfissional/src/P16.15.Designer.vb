Partial Public Class P16
    Inherits Telerik.Reporting.Report

    Public Class Construtor
        Public Property NomeCurso As String
        Public Property AnoInicioFim As String
        Public Property NomeMod As String
        Public Property Empresa As String
        Public Property EscolaLicenciada As String
        Public Property NomeEscola As String
        Public Property AnoLetivo As String
        Public Property NomeTurma As String

    End Class
    Partial Public Class Formula
        Public Property ListaDados As New List(Of Dados)

        Public ReadOnly Property MostraSegundaTabela As Boolean
            Get
                Dim valor As Boolean = Not IsNothing(ListaDados.FirstOrDefault(Function(x) x.MostraSegundaTabela))
                Return valor

            End Get
        End Property
        Public ReadOnly Property Total_C1 As String
            Get
                Return Utils.DoubleToString(ListaDados.Sum(Function(x) x.C1), True)
            End Get
        End Property
        Public ReadOnly Property Total_C2 As String
            Get
                Return Utils.DoubleToString(ListaDados.Sum(Function(x) x.C2), True)
            End Get
        End Property
        Public ReadOnly Property Total_C3 As String
            Get
                Return Utils.DoubleToString(ListaDados.Sum(Function(x) x.C3), True)
            End Get
        End Property
        Public ReadOnly Property Total_C4 As String
            Get
                Return Utils.DoubleToString(ListaDados.Sum(Function(x) x.C4), True)
            End Get
        End Property
        Public ReadOnly Property Total_C5 As String
            Get
                Return Utils.DoubleToString(ListaDados.Sum(Function(x) x.C5), True)
            End Get
        End Property
        Public ReadOnly Property Total_C6 As String
            Get
                Return Utils.DoubleToString(ListaDados.Sum(Function(x) x.C6), True)
            End Get
        End Property
        Public ReadOnly Property Total_C7 As String
            Get
                Return Utils.DoubleToString(ListaDados.Sum(Function(x) x.C7), True)
            End Get
        End Property
        Public ReadOnly Property Total_C8 As String
            Get
                Return Utils.DoubleToString(ListaDados.Sum(Function(x) x.C8), True)
            End Get
        End Property
        Public ReadOnly Property Total_C9 As String
            Get
                Return Utils.DoubleToString(ListaDados.Sum(Function(x) x.C9), True)
            End Get
        End Property
        Public ReadOnly Property Total_C10 As String
            Get
                Return Utils.DoubleToString(ListaDados.Sum(Function(x) x.C10), True)
            End Get
        End Property
        Public ReadOnly Property Total_C11 As String
            Get
                Return Utils.DoubleToString(ListaDados.Sum(Function(x) x.C11), True)
            End Get
        End Property
        Public ReadOnly Property Total_C12 As String
            Get
                Return Utils.DoubleToString(ListaDados.Sum(Function(x) x.C12), True)
            End Get
        End Property
        Public ReadOnly Property Total_C13 As String
            Get
                Return Utils.DoubleToString(ListaDados.Sum(Function(x) x.C13), True)
            End Get
        End Property
        Public ReadOnly Property Total_C14 As String
            Get
                Return Utils.DoubleToString(ListaDados.Sum(Function(x) x.C14), True)
            End Get
        End Property
        Public ReadOnly Property Total_C15 As String
            Get
                Return Utils.DoubleToString(ListaDados.Sum(Function(x) x.C15), True)
            End Get
        End Property
        Public ReadOnly Property Total_C16 As String
            Get
                Return Utils.DoubleToString(ListaDados.Sum(Function(x) x.C16), True)
            End Get
        End Property
        Public ReadOnly Property Total_C17 As String
            Get
                Return Utils.DoubleToString(ListaDados.Sum(Function(x) x.C17), True)
            End Get
        End Property
        Public ReadOnly Property Total_C18 As String
            Get
                Return Utils.DoubleToString(ListaDados.Sum(Function(x) x.C18), True)
            End Get
        End Property
        Public ReadOnly Property Total_C19 As String
            Get
                Return Utils.DoubleToString(ListaDados.Sum(Function(x) x.C19), True)
            End Get
        End Property
        Public ReadOnly Property Total_C20 As String
            Get
                Return Utils.DoubleToString(ListaDados.Sum(Function(x) x.C20), True)
            End Get
        End Property
        Public ReadOnly Property Total_C21 As String
            Get
                Return Utils.DoubleToString(ListaDados.Sum(Function(x) x.C21), True)
            End Get
        End Property
        Public ReadOnly Property Total_C22 As String
            Get
                Return Utils.DoubleToString(ListaDados.Sum(Function(x) x.C22), True)
            End Get
        End Property
        Public ReadOnly Property Total_C23 As String
            Get
                Return Utils.DoubleToString(ListaDados.Sum(Function(x) x.C23), True)
            End Get
        End Property
        Public ReadOnly Property Total_C24 As String
            Get
                Return Utils.DoubleToString(ListaDados.Sum(Function(x) x.C24), True)
            End Get
        End Property
        Public ReadOnly Property Total_C25 As String
            Get
                Return Utils.DoubleToString(ListaDados.Sum(Function(x) x.C25), True)
            End Get
        End Property
        Public ReadOnly Property Total_C26 As String
            Get
                Return Utils.DoubleToString(ListaDados.Sum(Function(x) x.C26), True)
            End Get
        End Property
        Public ReadOnly Property Total_C27 As String
            Get
                Return Utils.DoubleToString(ListaDados.Sum(Function(x) x.C27), True)
            End Get
        End Property
        Public ReadOnly Property Total_C28 As String
            Get
                Return Utils.DoubleToString(ListaDados.Sum(Function(x) x.C28), True)
            End Get
        End Property
        Public ReadOnly Property Total_C29 As String
            Get
                Return Utils.DoubleToString(ListaDados.Sum(Function(x) x.C29), True)
            End Get
        End Property
        Public ReadOnly Property Total_C30 As String
            Get
                Return Utils.DoubleToString(ListaDados.Sum(Function(x) x.C30), True)
            End Get
        End Property
        Public ReadOnly Property Total_C31 As String
            Get
                Return Utils.DoubleToString(ListaDados.Sum(Function(x) x.C31), True)
            End Get
        End Property


        Public ReadOnly Property Total_M1 As String
            Get
                Return Utils.DoubleToString(ListaDados.Sum(Function(x) x.M1), True)
            End Get
        End Property
        Public ReadOnly Property Total_M2 As String
            Get
                Return Utils.DoubleToString(ListaDados.Sum(Function(x) x.M2), True)
            End Get
        End Property
        Public ReadOnly Property Total_M3 As String
            Get
                Return Utils.DoubleToString(ListaDados.Sum(Function(x) x.M3), True)
            End Get
        End Property
        Public ReadOnly Property Total_M4 As String
            Get
                Return Utils.DoubleToString(ListaDados.Sum(Function(x) x.M4), True)
            End Get
        End Property
        Public ReadOnly Property Total_M5 As String
            Get
                Return Utils.DoubleToString(ListaDados.Sum(Function(x) x.M5), True)
            End Get
        End Property
        Public ReadOnly Property Total_M6 As String
            Get
                Return Utils.DoubleToString(ListaDados.Sum(Function(x) x.M6), True)
            End Get
        End Property
        Public ReadOnly Property Total_M7 As String
            Get
                Return Utils.DoubleToString(ListaDados.Sum(Function(x) x.M7), True)
            End Get
        End Property
        Public ReadOnly Property Total_M8 As String
            Get
                Return Utils.DoubleToString(ListaDados.Sum(Function(x) x.M8), True)
            End Get
        End Property
        Public ReadOnly Property Total_M9 As String
            Get
                Return Utils.DoubleToString(ListaDados.Sum(Function(x) x.M9), True)
            End Get
        End Property
        Public ReadOnly Property Total_M10 As String
            Get
                Return Utils.DoubleToString(ListaDados.Sum(Function(x) x.M10), True)
            End Get
        End Property
        Public ReadOnly Property Total_M11 As String
            Get
                Return Utils.DoubleToString(ListaDados.Sum(Function(x) x.M11), True)
            End Get
        End Property
        Public ReadOnly Property Total_M12 As String
            Get
                Return Utils.DoubleToString(ListaDados.Sum(Function(x) x.M12), True)
            End Get
        End Property
        Public ReadOnly Property Total_M13 As String
            Get
                Return Utils.DoubleToString(ListaDados.Sum(Function(x) x.M13), True)
            End Get
        End Property
        Public ReadOnly Property Total_M14 As String
            Get
                Return Utils.DoubleToString(ListaDados.Sum(Function(x) x.M14), True)
            End Get
        End Property
        Public ReadOnly Property Total_M15 As String
            Get
                Return Utils.DoubleToString(ListaDados.Sum(Function(x) x.M15), True)
            End Get
        End Property
        Public ReadOnly Property Total_M16 As String
            Get
                Return Utils.DoubleToString(ListaDados.Sum(Function(x) x.M16), True)
            End Get
        End Property
        Public ReadOnly Property Total_M17 As String
            Get
                Return Utils.DoubleToString(ListaDados.Sum(Function(x) x.M17), True)
            End Get
        End Property
        Public ReadOnly Property Total_M18 As String
            Get
                Return Utils.DoubleToString(ListaDados.Sum(Function(x) x.M18), True)
            End Get
        End Property
        Public ReadOnly Property Total_M19 As String
            Get
                Return Utils.DoubleToString(ListaDados.Sum(Function(x) x.M19), True)
            End Get
        End Property
        Public ReadOnly Property Total_M20 As String
            Get
                Return Utils.DoubleToString(ListaDados.Sum(Function(x) x.M20), True)
            End Get
        End Property
        Public ReadOnly Property Total_M21 As String
            Get
                Return Utils.DoubleToString(ListaDados.Sum(Function(x) x.M21), True)
            End Get
        End Property
        Public ReadOnly Property Total_M22 As String
            Get
                Return Utils.DoubleToString(ListaDados.Sum(Function(x) x.M22), True)
            End Get
        End Property
        Public ReadOnly Property Total_M23 As String
            Get
                Return Utils.DoubleToString(ListaDados.Sum(Function(x) x.M23), True)
            End Get
        End Property
        Public ReadOnly Property Total_M24 As String
            Get
                Return Utils.DoubleToString(ListaDados.Sum(Function(x) x.M24), True)
            End Get
        End Property
        Public ReadOnly Property Total_M25 As String
            Get
                Return Utils.DoubleToString(ListaDados.Sum(Function(x) x.M25), True)
            End Get
        End Property
        Public ReadOnly Property Total_M26 As String
            Get
                Return Utils.DoubleToString(ListaDados.Sum(Function(x) x.M26), True)
            End Get
        End Property
        Public ReadOnly Property Total_M27 As String
            Get
                Return Utils.DoubleToString(ListaDados.Sum(Function(x) x.M27), True)
            End Get
        End Property
        Public ReadOnly Property Total_M28 As String
            Get
                Return Utils.DoubleToString(ListaDados.Sum(Function(x) x.M28), True)
            End Get
        End Property
        Public ReadOnly Property Total_M29 As String
            Get
                Return Utils.DoubleToString(ListaDados.Sum(Function(x) x.M29), True)
            End Get
        End Property
        Public ReadOnly Property Total_M30 As String
            Get
                Return Utils.DoubleToString(ListaDados.Sum(Function(x) x.M30), True)
            End Get
        End Property
        Public ReadOnly Property Total_M31 As String
            Get
                Return Utils.DoubleToString(ListaDados.Sum(Function(x) x.M31), True)
            End Get
        End Property

        Public ReadOnly Property Total_A1 As String
            Get
                Return Utils.DoubleToString(ListaDados.Sum(Function(x) x.A1), True)
            End Get
        End Property
        Public ReadOnly Property Total_A2 As String
            Get
                Return Utils.DoubleToString(ListaDados.Sum(Function(x) x.A2), True)
            End Get
        End Property
        Public ReadOnly Property Total_A3 As String
            Get
                Return Utils.DoubleToString(ListaDados.Sum(Function(x) x.A3), True)
            End Get
        End Property
        Public ReadOnly Property Total_A4 As String
            Get
                Return Utils.DoubleToString(ListaDados.Sum(Function(x) x.A4), True)
            End Get
        End Property
        Public ReadOnly Property Total_A5 As String
            Get
                Return Utils.DoubleToString(ListaDados.Sum(Function(x) x.A5), True)
            End Get
        End Property
        Public ReadOnly Property Total_A6 As String
            Get
                Return Utils.DoubleToString(ListaDados.Sum(Function(x) x.A6), True)
            End Get
        End Property
        Public ReadOnly Property Total_A7 As String
            Get
                Return Utils.DoubleToString(ListaDados.Sum(Function(x) x.A7), True)
            End Get
        End Property
        Public ReadOnly Property Total_A8 As String
            Get
                Return Utils.DoubleToString(ListaDados.Sum(Function(x) x.A8), True)
            End Get
        End Property
        Public ReadOnly Property Total_A9 As String
            Get
                Return Utils.DoubleToString(ListaDados.Sum(Function(x) x.A9), True)
            End Get
        End Property
        Public ReadOnly Property Total_A10 As String
            Get
                Return Utils.DoubleToString(ListaDados.Sum(Function(x) x.A10), True)
            End Get
        End Property
        Public ReadOnly Property Total_A11 As String
            Get
                Return Utils.DoubleToString(ListaDados.Sum(Function(x) x.A11), True)
            End Get
        End Property
        Public ReadOnly Property Total_A12 As String
            Get
                Return Utils.DoubleToString(ListaDados.Sum(Function(x) x.A12), True)
            End Get
        End Property
        Public ReadOnly Property Total_A13 As String
            Get
                Return Utils.DoubleToString(ListaDados.Sum(Function(x) x.A13), True)
            End Get
        End Property
        Public ReadOnly Property Total_A14 As String
            Get
                Return Utils.DoubleToString(ListaDados.Sum(Function(x) x.A14), True)
            End Get
        End Property
        Public ReadOnly Property Total_A15 As String
            Get
                Return Utils.DoubleToString(ListaDados.Sum(Function(x) x.A15), True)
            End Get
        End Property
        Public ReadOnly Property Total_A16 As String
            Get
                Return Utils.DoubleToString(ListaDados.Sum(Function(x) x.A16), True)
            End Get
        End Property
        Public ReadOnly Property Total_A17 As String
            Get
                Return Utils.DoubleToString(ListaDados.Sum(Function(x) x.A17), True)
            End Get
        End Property
        Public ReadOnly Property Total_A18 As String
            Get
                Return Utils.DoubleToString(ListaDados.Sum(Function(x) x.A18), True)
            End Get
        End Property
        Public ReadOnly Property Total_A19 As String
            Get
                Return Utils.DoubleToString(ListaDados.Sum(Function(x) x.A19), True)
            End Get
        End Property
        Public ReadOnly Property Total_A20 As String
            Get
                Return Utils.DoubleToString(ListaDados.Sum(Function(x) x.A20), True)
            End Get
        End Property
        Public ReadOnly Property Total_A21 As String
            Get
                Return Utils.DoubleToString(ListaDados.Sum(Function(x) x.A21), True)
            End Get
        End Property
        Public ReadOnly Property Total_A22 As String
            Get
                Return Utils.DoubleToString(ListaDados.Sum(Function(x) x.A22), True)
            End Get
        End Property
        Public ReadOnly Property Total_A23 As String
            Get
                Return Utils.DoubleToString(ListaDados.Sum(Function(x) x.A23), True)
            End Get
        End Property
        Public ReadOnly Property Total_A24 As String
            Get
                Return Utils.DoubleToString(ListaDados.Sum(Function(x) x.A24), True)
            End Get
        End Property
        Public ReadOnly Property Total_A25 As String
            Get
                Return Utils.DoubleToString(ListaDados.Sum(Function(x) x.A25), True)
            End Get
        End Property
        Public ReadOnly Property Total_A26 As String
            Get
                Return Utils.DoubleToString(ListaDados.Sum(Function(x) x.A26), True)
            End Get
        End Property
        Public ReadOnly Property Total_A27 As String
            Get
                Return Utils.DoubleToString(ListaDados.Sum(Function(x) x.A27), True)
            End Get
        End Property
        Public ReadOnly Property Total_A28 As String
            Get
                Return Utils.DoubleToString(ListaDados.Sum(Function(x) x.A28), True)
            End Get
        End Property


    End Class
End Class

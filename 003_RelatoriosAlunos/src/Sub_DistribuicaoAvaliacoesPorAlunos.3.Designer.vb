Namespace Relatorios.Alunos
Partial Public Class Sub_DistribuicaoAvaliacoesPorAlunos
    Inherits Telerik.Reporting.Report
    Partial Public Class Dados

        Private _DistribAvaliacoesPAluno_MA12 As String
        Public Property DistribAvaliacoesPAluno_MA12 As String
            Get
                Return _DistribAvaliacoesPAluno_MA12
            End Get
            Set(value As String)
                _DistribAvaliacoesPAluno_MA12 = value
            End Set
        End Property
        Private _DistribAvaliacoesPAluno_MA13 As String
        Public Property DistribAvaliacoesPAluno_MA13 As String
            Get
                Return _DistribAvaliacoesPAluno_MA13
            End Get
            Set(value As String)
                _DistribAvaliacoesPAluno_MA13 = value
            End Set
        End Property
        Private _DistribAvaliacoesPAluno_MA14 As String
        Public Property DistribAvaliacoesPAluno_MA14 As String
            Get
                Return _DistribAvaliacoesPAluno_MA14
            End Get
            Set(value As String)
                _DistribAvaliacoesPAluno_MA14 = value
            End Set
        End Property
        Private _DistribAvaliacoesPAluno_MA15 As String
        Public Property DistribAvaliacoesPAluno_MA15 As String
            Get
                Return _DistribAvaliacoesPAluno_MA15
            End Get
            Set(value As String)
                _DistribAvaliacoesPAluno_MA15 = value
            End Set
        End Property
        Private _DistribAvaliacoesPAluno_MA16 As String
        Public Property DistribAvaliacoesPAluno_MA16 As String
            Get
                Return _DistribAvaliacoesPAluno_MA16
            End Get
            Set(value As String)
                _DistribAvaliacoesPAluno_MA16 = value
            End Set
        End Property
        Private _DistribAvaliacoesPAluno_MA17 As String
        Public Property DistribAvaliacoesPAluno_MA17 As String
            Get
                Return _DistribAvaliacoesPAluno_MA17
            End Get
            Set(value As String)
                _DistribAvaliacoesPAluno_MA17 = value
            End Set
        End Property
        Private _DistribAvaliacoesPAluno_MAMedia As String
        Public Property DistribAvaliacoesPAluno_MAMedia As String
            Get
                Return _DistribAvaliacoesPAluno_MAMedia
            End Get
            Set(value As String)
                _DistribAvaliacoesPAluno_MAMedia = value
            End Set
        End Property
        Private _DistribAvaliacoesPAluno_D1 As String
        Public Property DistribAvaliacoesPAluno_D1 As String
            Get
                Return _DistribAvaliacoesPAluno_D1
            End Get
            Set(value As String)
                _DistribAvaliacoesPAluno_D1 = value
            End Set
        End Property
        Private _DistribAvaliacoesPAluno_D2 As String
        Public Property DistribAvaliacoesPAluno_D2 As String
            Get
                Return _DistribAvaliacoesPAluno_D2
            End Get
            Set(value As String)
                _DistribAvaliacoesPAluno_D2 = value
            End Set
        End Property
        Private _DistribAvaliacoesPAluno_D3 As String
        Public Property DistribAvaliacoesPAluno_D3 As String
            Get
                Return _DistribAvaliacoesPAluno_D3
            End Get
            Set(value As String)
                _DistribAvaliacoesPAluno_D3 = value
            End Set
        End Property
        Private _DistribAvaliacoesPAluno_D4 As String
        Public Property DistribAvaliacoesPAluno_D4 As String
            Get
                Return _DistribAvaliacoesPAluno_D4
            End Get
            Set(value As String)
                _DistribAvaliacoesPAluno_D4 = value
            End Set
        End Property
        Private _DistribAvaliacoesPAluno_D5 As String
        Public Property DistribAvaliacoesPAluno_D5 As String
            Get
                Return _DistribAvaliacoesPAluno_D5
            End Get
            Set(value As String)
                _DistribAvaliacoesPAluno_D5 = value
            End Set
        End Property
        Private _DistribAvaliacoesPAluno_D6 As String
        Public Property DistribAvaliacoesPAluno_D6 As String
            Get
                Return _DistribAvaliacoesPAluno_D6
            End Get
            Set(value As String)
                _DistribAvaliacoesPAluno_D6 = value
            End Set
        End Property
        Private _DistribAvaliacoesPAluno_D7 As String
        Public Property DistribAvaliacoesPAluno_D7 As String
            Get
                Return _DistribAvaliacoesPAluno_D7
            End Get
            Set(value As String)
                _DistribAvaliacoesPAluno_D7 = value
            End Set
        End Property
        Private _DistribAvaliacoesPAluno_D8 As String
        Public Property DistribAvaliacoesPAluno_D8 As String
            Get
                Return _DistribAvaliacoesPAluno_D8
            End Get
            Set(value As String)
                _DistribAvaliacoesPAluno_D8 = value
            End Set
        End Property
        Private _DistribAvaliacoesPAluno_D9 As String
        Public Property DistribAvaliacoesPAluno_D9 As String
            Get
                Return _DistribAvaliacoesPAluno_D9
            End Get
            Set(value As String)
                _DistribAvaliacoesPAluno_D9 = value
            End Set
        End Property
        Private _DistribAvaliacoesPAluno_D10 As String
        Public Property DistribAvaliacoesPAluno_D10 As String
            Get
                Return _DistribAvaliacoesPAluno_D10
            End Get
            Set(value As String)
                _DistribAvaliacoesPAluno_D10 = value
            End Set
        End Property
        Private _DistribAvaliacoesPAluno_D11 As String
        Public Property DistribAvaliacoesPAluno_D11 As String
            Get
                Return _DistribAvaliacoesPAluno_D11
            End Get
            Set(value As String)
                _DistribAvaliacoesPAluno_D11 = value
            End Set
        End Property
        Private _DistribAvaliacoesPAluno_D12 As String
        Public Property DistribAvaliacoesPAluno_D12 As String
            Get
                Return _DistribAvaliacoesPAluno_D12
            End Get
            Set(value As String)
                _DistribAvaliacoesPAluno_D12 = value
            End Set
        End Property
        Private _DistribAvaliacoesPAluno_D13 As String
        Public Property DistribAvaliacoesPAluno_D13 As String
            Get
                Return _DistribAvaliacoesPAluno_D13
            End Get
            Set(value As String)
                _DistribAvaliacoesPAluno_D13 = value
            End Set
        End Property
        Private _DistribAvaliacoesPAluno_D14 As String
        Public Property DistribAvaliacoesPAluno_D14 As String
            Get
                Return _DistribAvaliacoesPAluno_D14
            End Get
            Set(value As String)
                _DistribAvaliacoesPAluno_D14 = value
            End Set
        End Property
        Private _DistribAvaliacoesPAluno_D15 As String
        Public Property DistribAvaliacoesPAluno_D15 As String
            Get
                Return _DistribAvaliacoesPAluno_D15
            End Get
            Set(value As String)
                _DistribAvaliacoesPAluno_D15 = value
            End Set
        End Property
        Private _DistribAvaliacoesPAluno_D16 As String
        Public Property DistribAvaliacoesPAluno_D16 As String
            Get
                Return _DistribAvaliacoesPAluno_D16
            End Get
            Set(value As String)
                _DistribAvaliacoesPAluno_D16 = value
            End Set
        End Property
        Private _DistribAvaliacoesPAluno_D17 As String
        Public Property DistribAvaliacoesPAluno_D17 As String
            Get
                Return _DistribAvaliacoesPAluno_D17
            End Get
            Set(value As String)
                _DistribAvaliacoesPAluno_D17 = value
            End Set
        End Property
        Private _DistribAvaliacoesPAluno_DMedia As String
        Public Property DistribAvaliacoesPAluno_DMedia As String
            Get
                Return _DistribAvaliacoesPAluno_DMedia
            End Get
            Set(value As String)
                _DistribAvaliacoesPAluno_DMedia = value
            End Set
        End Property
    End Class

    Public Class DistribuicaoAvaliacaoPALuno
        Property Aluno As String = "--"
        Property NotaDisc1 As String = "--"
        Property NotaDisc2 As String = "--"
        Property NotaDisc3 As String = "--"
        Property NotaDisc4 As String = "--"
        Property NotaDisc5 As String = "--"
        Property NotaDisc6 As String = "--"
        Property NotaDisc7 As String = "--"
        Property NotaDisc8 As String = "--"
        Property NotaDisc9 As String = "--"
        Property NotaDisc10 As String = "--"
        Property NotaDisc11 As String = "--"
        Property NotaDisc12 As String = "--"
        Property NotaDisc13 As String = "--"
        Property NotaDisc14 As String = "--"
        Property NotaDisc15 As String = "--"
        Property NotaDisc16 As String = "--"
        Property NotaDisc17 As String = "--"
        Property Media As String = "--"
        Property NumNegativas As String = "--"
        Property Faltas As String = "--"
    End Class


End Class
End Namespace

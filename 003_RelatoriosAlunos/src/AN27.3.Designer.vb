Imports MilaLia.Core.Extensions

Namespace Relatorios.Alunos
Partial Class AN27
    Inherits Telerik.Reporting.Report

    Partial Public Class Formula

        Partial Public Class Nota
            Inherits Disciplina

            Private _FI5 As String
            Public Property FI5() As String
                Get
                    If _FI5.NullOrWhiteSpace Then _FI5 = valor
                    Return _FI5
                End Get
                Set(ByVal value As String)
                    _FI5 = value
                End Set
            End Property
            Private _FI6 As String
            Public Property FI6() As String
                Get
                    If _FI6.NullOrWhiteSpace Then _FI6 = valor
                    Return _FI6
                End Get
                Set(ByVal value As String)
                    _FI6 = value
                End Set
            End Property
            Private _FI7 As String
            Public Property FI7() As String
                Get
                    If _FI7.NullOrWhiteSpace Then _FI7 = valor
                    Return _FI7
                End Get
                Set(ByVal value As String)
                    _FI7 = value
                End Set
            End Property
            Private _FI8 As String
            Public Property FI8() As String
                Get
                    If _FI8.NullOrWhiteSpace Then _FI8 = valor
                    Return _FI8
                End Get
                Set(ByVal value As String)
                    _FI8 = value
                End Set
            End Property
            Private _FI9 As String
            Public Property FI9() As String
                Get
                    If _FI9.NullOrWhiteSpace Then _FI9 = valor
                    Return _FI9
                End Get
                Set(ByVal value As String)
                    _FI9 = value
                End Set
            End Property
            Private _FI10 As String
            Public Property FI10() As String
                Get
                    If _FI10.NullOrWhiteSpace Then _FI10 = valor
                    Return _FI10
                End Get
                Set(ByVal value As String)
                    _FI10 = value
                End Set
            End Property

            Private _FI11 As String
            Public Property FI11() As String
                Get
                    If _FI11.NullOrWhiteSpace Then _FI11 = valor
                    Return _FI11
                End Get
                Set(ByVal value As String)
                    _FI11 = value
                End Set
            End Property

            Private _FI12 As String
            Public Property FI12() As String
                Get
                    If _FI12.NullOrWhiteSpace Then _FI12 = valor
                    Return _FI12
                End Get
                Set(ByVal value As String)
                    _FI12 = value
                End Set
            End Property
            Private _FI13 As String
            Public Property FI13() As String
                Get
                    If _FI13.NullOrWhiteSpace Then _FI13 = valor
                    Return _FI13
                End Get
                Set(ByVal value As String)
                    _FI13 = value
                End Set
            End Property
            Private _FI14 As String
            Public Property FI14() As String
                Get
                    If _FI14.NullOrWhiteSpace Then _FI14 = valor
                    Return _FI14
                End Get
                Set(ByVal value As String)
                    _FI14 = value
                End Set
            End Property
            Private _FI15 As String
            Public Property FI15() As String
                Get
                    If _FI15.NullOrWhiteSpace Then _FI15 = valor
                    Return _FI15
                End Get
                Set(ByVal value As String)
                    _FI15 = value
                End Set
            End Property
            Private _FI16 As String
            Public Property FI16() As String
                Get
                    If _FI16.NullOrWhiteSpace Then _FI16 = valor
                    Return _FI16
                End Get
                Set(ByVal value As String)
                    _FI16 = value
                End Set
            End Property
            Private _FI17 As String
            Public Property FI17() As String
                Get
                    If _FI17.NullOrWhiteSpace Then _FI17 = valor
                    Return _FI17
                End Get
                Set(ByVal value As String)
                    _FI17 = value
                End Set
            End Property
            Private _FI18 As String
            Public Property FI18() As String
                Get
                    If _FI18.NullOrWhiteSpace Then _FI18 = valor
                    Return _FI18
                End Get
                Set(ByVal value As String)
                    _FI18 = value
                End Set
            End Property
            Private _FI19 As String
            Public Property FI19() As String
                Get
                    If _FI19.NullOrWhiteSpace Then _FI19 = valor
                    Return _FI19
                End Get
                Set(ByVal value As String)
                    _FI19 = value
                End Set
            End Property
            Private _FI20 As String
            Public Property FI20() As String
                Get
                    If _FI20.NullOrWhiteSpace Then _FI20 = valor
                    Return _FI20
                End Get
                Set(ByVal value As String)
                    _FI20 = value
                End Set
            End Property
            Public Property Averbamentos As String
            Public Property Num_Matricula As String
            Public Property Nome As String
        End Class
    End Class

End Class
End Namespace

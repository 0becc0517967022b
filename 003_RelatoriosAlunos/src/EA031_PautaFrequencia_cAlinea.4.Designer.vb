Imports MilaLia.Core.Extensions

Namespace Relatorios.Alunos
Partial Class EA031_PautaFrequencia_cAlinea
    Inherits Telerik.Reporting.Report

    Partial Public Class Formula

        Partial Public Class Percentagem

#Region " Propriedades "

            Private _CD05 As String
            Public Property CD05() As String
                Get
                    If _CD05.NullOrWhiteSpace Then _CD05 = valor
                    Return _CD05
                End Get
                Set(ByVal value As String)
                    _CD05 = value
                End Set
            End Property

            Private _CD06 As String
            Public Property CD06() As String
                Get
                    If _CD06.NullOrWhiteSpace Then _CD06 = valor
                    Return _CD06
                End Get
                Set(ByVal value As String)
                    _CD06 = value
                End Set
            End Property

            Private _CD07 As String
            Public Property CD07() As String
                Get
                    If _CD07.NullOrWhiteSpace Then _CD07 = valor
                    Return _CD07
                End Get
                Set(ByVal value As String)
                    _CD07 = value
                End Set
            End Property

            Private _CD08 As String
            Public Property CD08() As String
                Get
                    If _CD08.NullOrWhiteSpace Then _CD08 = valor
                    Return _CD08
                End Get
                Set(ByVal value As String)
                    _CD08 = value
                End Set
            End Property

            Private _CD09 As String
            Public Property CD09() As String
                Get
                    If _CD09.NullOrWhiteSpace Then _CD09 = valor
                    Return _CD09
                End Get
                Set(ByVal value As String)
                    _CD09 = value
                End Set
            End Property

            Private _CD10 As String
            Public Property CD10() As String
                Get
                    If _CD10.NullOrWhiteSpace Then _CD10 = valor
                    Return _CD10
                End Get
                Set(ByVal value As String)
                    _CD10 = value
                End Set
            End Property

            Private _CD11 As String
            Public Property CD11() As String
                Get
                    If _CD11.NullOrWhiteSpace Then _CD11 = valor
                    Return _CD11
                End Get
                Set(ByVal value As String)
                    _CD11 = value
                End Set
            End Property

            Private _CD12 As String
            Public Property CD12() As String
                Get
                    If _CD12.NullOrWhiteSpace Then _CD12 = valor
                    Return _CD12
                End Get
                Set(ByVal value As String)
                    _CD12 = value
                End Set
            End Property

            Private _GR01 As String
            Public Property GR01() As String
                Get
                    If _GR01.NullOrWhiteSpace Then _GR01 = valor
                    Return _GR01
                End Get
                Set(ByVal value As String)
                    _GR01 = value
                End Set
            End Property

            Private _GR02 As String
            Public Property GR02() As String
                Get
                    If _GR02.NullOrWhiteSpace Then _GR02 = valor
                    Return _GR02
                End Get
                Set(ByVal value As String)
                    _GR02 = value
                End Set
            End Property

            Private _GR03 As String
            Public Property GR03() As String
                Get
                    If _GR03.NullOrWhiteSpace Then _GR03 = valor
                    Return _GR03
                End Get
                Set(ByVal value As String)
                    _GR03 = value
                End Set
            End Property

            Private _GR04 As String
            Public Property GR04() As String
                Get
                    If _GR04.NullOrWhiteSpace Then _GR04 = valor
                    Return _GR04
                End Get
                Set(ByVal value As String)
                    _GR04 = value
                End Set
            End Property

            Private _GR05 As String
            Public Property GR05() As String
                Get
                    If _GR05.NullOrWhiteSpace Then _GR05 = valor
                    Return _GR05
                End Get
                Set(ByVal value As String)
                    _GR05 = value
                End Set
            End Property

            Private _GR06 As String
            Public Property GR06() As String
                Get
                    If _GR06.NullOrWhiteSpace Then _GR06 = valor
                    Return _GR06
                End Get
                Set(ByVal value As String)
                    _GR06 = value
                End Set
            End Property

            Private _GR07 As String
            Public Property GR07() As String
                Get
                    If _GR07.NullOrWhiteSpace Then _GR07 = valor
                    Return _GR07
                End Get
                Set(ByVal value As String)
                    _GR07 = value
                End Set
            End Property

            Private _GR08 As String
            Public Property GR08() As String
                Get
                    If _GR08.NullOrWhiteSpace Then _GR08 = valor
                    Return _GR08
                End Get
                Set(ByVal value As String)
                    _GR08 = value
                End Set
            End Property

            Private _GR09 As String
            Public Property GR09() As String
                Get
                    If _GR09.NullOrWhiteSpace Then _GR09 = valor
                    Return _GR09
                End Get
                Set(ByVal value As String)
                    _GR09 = value
                End Set
            End Property

            Private _GR10 As String
            Public Property GR10() As String
                Get
                    If _GR10.NullOrWhiteSpace Then _GR10 = valor
                    Return _GR10
                End Get
                Set(ByVal value As String)
                    _GR10 = value
                End Set
            End Property

            Private _GR11 As String
            Public Property GR11() As String
                Get
                    If _GR11.NullOrWhiteSpace Then _GR11 = valor
                    Return _GR11
                End Get
                Set(ByVal value As String)
                    _GR11 = value
                End Set
            End Property

            Private _GR12 As String
            Public Property GR12() As String
                Get
                    If _GR12.NullOrWhiteSpace Then _GR12 = valor
                    Return _GR12
                End Get
                Set(ByVal value As String)
                    _GR12 = value
                End Set
            End Property

#End Region ' Propriedades

        End Class

    End Class
End Class
End Namespace

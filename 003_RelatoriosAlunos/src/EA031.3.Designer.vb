Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports MilaLia.Core.Extensions
Namespace Relatorios.Alunos
Partial Public Class EA031
    Inherits Telerik.Reporting.Report

    Partial Public Class Formula

        Public Property IDRelatorio As String = "EA031"

        Public Property AnoLetivo As String

        Public Property Ano As String

        Public Property Periodo As String

        Public Property Turma As String

        Public Property Escola As String

        Public Property Notas As New List(Of Nota)

        Public Property Percentagens As New List(Of Percentagem)

        Public Property Niveis As New List(Of Nivel)

        Public Property ComSombreado As Boolean = False


        ''' <summary>
        ''' Mostrar Médias das Disciplinas e dos Alunos
        ''' </summary>
        Public Property MostraEstatistica As Boolean = False

        Public Property Legenda As String

        ''' <summary>
        ''' Titulo do Secretario
        ''' </summary>
        Public Property TituloSecretario As String

        Public Property Secretario As String

        Public Property DTNome As String

        ''' <summary>
        ''' Titulo usado para o Docente
        ''' </summary>
        Public Property TituloDocente As String

        ''' <summary>
        ''' Nome da Disciplina do Orgão de Gestão
        ''' </summary>
        Public Property NomeOrgaoGestao As String

        ''' <summary>
        ''' Orgão de Gestão
        ''' </summary>
        Public Property OrgaoGestao As String

        Public Property EscondeData As Boolean = False

        Public Property EscondeDiretor As Boolean = False

        Public Property EscondeDT As Boolean = False

        Public Property EscondeSecretario As Boolean = False

        Public Property LegendaDisciplinas As String

        Public Class Disciplina
            Public Property Disc1doCabecalho As String

            Public Property Disc2doCabecalho As String
            Public Property Disc3doCabecalho As String
            Public Property Disc4doCabecalho As String
            Public Property Disc5doCabecalho As String
            Public Property Disc6doCabecalho As String
            Public Property Disc7doCabecalho As String
            Public Property Disc8doCabecalho As String
            Public Property Disc9doCabecalho As String
            Public Property Disc10doCabecalho As String
            Public Property Disc11doCabecalho As String
            Public Property Disc12doCabecalho As String
            Public Property Disc13doCabecalho As String
            Public Property Disc14doCabecalho As String
            Public Property Disc15doCabecalho As String
            Public Property Disc16doCabecalho As String
        End Class

        Partial Public Class Nota
            Inherits Disciplina

            ''' <summary>
            ''' The placeholder of the report the row is given to, which its blank columns read.
            ''' </summary>
            Friend valor As String

            Public Property ComSombreado As Boolean = True

            Private _FJ1 As String

            Public Property FJ1 As String
                Get
                    If _FJ1.NullOrWhiteSpace Then
                        _FJ1 = valor
                    End If
                    Return _FJ1
                End Get
                Set(value As String)
                    _FJ1 = value
                End Set
            End Property

            Private _FI1 As String

            Public Property FI1 As String
                Get
                    If _FI1.NullOrWhiteSpace Then
                        _FI1 = valor
                    End If
                    Return _FI1
                End Get
                Set(value As String)
                    _FI1 = value
                End Set
            End Property
            Private _CF1 As String

            Public Property CF1 As String
                Get
                    If _CF1.NullOrWhiteSpace Then
                        _CF1 = valor
                    End If
                    Return _CF1
                End Get
                Set(value As String)
                    _CF1 = value
                End Set
            End Property

            Private _FJ2 As String

            Public Property FJ2 As String
                Get
                    If _FJ2.NullOrWhiteSpace Then
                        _FJ2 = valor
                    End If
                    Return _FJ2
                End Get
                Set(value As String)
                    _FJ2 = value
                End Set
            End Property
            Private _FI2 As String

            Public Property FI2 As String
                Get
                    If _FI2.NullOrWhiteSpace Then
                        _FI2 = valor
                    End If
                    Return _FI2
                End Get
                Set(value As String)
                    _FI2 = value
                End Set
            End Property
            Private _CF2 As String

            Public Property CF2 As String
                Get
                    If _CF2.NullOrWhiteSpace Then
                        _CF2 = valor
                    End If
                    Return _CF2
                End Get
                Set(value As String)
                    _CF2 = value
                End Set
            End Property

            Private _FJ3 As String

            Public Property FJ3 As String
                Get
                    If _FJ3.NullOrWhiteSpace Then
                        _FJ3 = valor
                    End If
                    Return _FJ3
                End Get
                Set(value As String)
                    _FJ3 = value
                End Set
            End Property

            Private _FI3 As String

            Public Property FI3 As String
                Get
                    If _FI3.NullOrWhiteSpace Then
                        _FI3 = valor
                    End If
                    Return _FI3
                End Get
                Set(value As String)
                    _FI3 = value
                End Set
            End Property
            Private _CF3 As String

            Public Property CF3 As String
                Get
                    If _CF3.NullOrWhiteSpace Then
                        _CF3 = valor
                    End If
                    Return _CF3
                End Get
                Set(value As String)
                    _CF3 = value
                End Set
            End Property

            Private _FJ4 As String

            Public Property FJ4 As String
                Get
                    If _FJ4.NullOrWhiteSpace Then
                        _FJ4 = valor
                    End If
                    Return _FJ4
                End Get
                Set(value As String)
                    _FJ4 = value
                End Set
            End Property

            Private _FI4 As String

            Public Property FI4 As String
                Get
                    If _FI4.NullOrWhiteSpace Then
                        _FI4 = valor
                    End If
                    Return _FI4
                End Get
                Set(value As String)
                    _FI4 = value
                End Set
            End Property
            Private _CF4 As String

            Public Property CF4 As String
                Get
                    If _CF4.NullOrWhiteSpace Then
                        _CF4 = valor
                    End If
                    Return _CF4
                End Get
                Set(value As String)
                    _CF4 = value
                End Set
            End Property

            Private _FJ5 As String

            Public Property FJ5 As String
                Get
                    If _FJ5.NullOrWhiteSpace Then
                        _FJ5 = valor
                    End If
                    Return _FJ5
                End Get
                Set(value As String)
                    _FJ5 = value
                End Set
            End Property

            Private _FI5 As String

            Public Property FI5 As String
                Get
                    If _FI5.NullOrWhiteSpace Then
                        _FI5 = valor
                    End If
                    Return _FI5
                End Get
                Set(value As String)
                    _FI5 = value
                End Set
            End Property
            Private _CF5 As String

            Public Property CF5 As String
                Get
                    If _CF5.NullOrWhiteSpace Then
                        _CF5 = valor
                    End If
                    Return _CF5
                End Get
                Set(value As String)
                    _CF5 = value
                End Set
            End Property
            Private _FJ6 As String

            Public Property FJ6 As String
                Get
                    If _FJ6.NullOrWhiteSpace Then
                        _FJ6 = valor
                    End If
                    Return _FJ6
                End Get
                Set(value As String)
                    _FJ6 = value
                End Set
            End Property

            Private _FI6 As String

            Public Property FI6 As String
                Get
                    If _FI6.NullOrWhiteSpace Then
                        _FI6 = valor
                    End If
                    Return _FI6
                End Get
                Set(value As String)
                    _FI6 = value
                End Set
            End Property
            Private _CF6 As String

            Public Property CF6 As String
                Get
                    If _CF6.NullOrWhiteSpace Then
                        _CF6 = valor
                    End If
                    Return _CF6
                End Get
                Set(value As String)
                    _CF6 = value
                End Set
            End Property

            Private _FJ7 As String

            Public Property FJ7 As String
                Get
                    If _FJ7.NullOrWhiteSpace Then
                        _FJ7 = valor
                    End If
                    Return _FJ7
                End Get
                Set(value As String)
                    _FJ7 = value
                End Set
            End Property

            Private _FI7 As String

            Public Property FI7 As String
                Get
                    If _FI7.NullOrWhiteSpace Then
                        _FI7 = valor
                    End If
                    Return _FI7
                End Get
                Set(value As String)
                    _FI7 = value
                End Set
            End Property

            Private _CF7 As String

            Public Property CF7 As String
                Get
                    If _CF7.NullOrWhiteSpace Then
                        _CF7 = valor
                    End If
                    Return _CF7
                End Get
                Set(value As String)
                    _CF7 = value
                End Set
            End Property

            Private _FJ8 As String

            Public Property FJ8 As String
                Get
                    If _FJ8.NullOrWhiteSpace Then
                        _FJ8 = valor
                    End If
                    Return _FJ8
                End Get
                Set(value As String)
                    _FJ8 = value
                End Set
            End Property
            Private _FI8 As String

            Public Property FI8 As String
                Get
                    If _FI8.NullOrWhiteSpace Then
                        _FI8 = valor
                    End If
                    Return _FI8
                End Get
                Set(value As String)
                    _FI8 = value
                End Set
            End Property
            Private _CF8 As String

            Public Property CF8 As String
                Get
                    If _CF8.NullOrWhiteSpace Then
                        _CF8 = valor
                    End If
                    Return _CF8
                End Get
                Set(value As String)
                    _CF8 = value
                End Set
            End Property


            Private _FJ9 As String

            Public Property FJ9 As String
                Get
                    If _FJ9.NullOrWhiteSpace Then
                        _FJ9 = valor
                    End If
                    Return _FJ9
                End Get
                Set(value As String)
                    _FJ9 = value
                End Set
            End Property

            Private _FI9 As String
            Public Property FI9 As String
                Get
                    If _FI9.NullOrWhiteSpace Then
                        _FI9 = valor
                    End If
                    Return _FI9
                End Get
                Set(value As String)
                    _FI9 = value
                End Set
            End Property

            Private _CF9 As String

            Public Property CF9 As String
                Get
                    If _CF9.NullOrWhiteSpace Then
                        _CF9 = valor
                    End If
                    Return _CF9
                End Get
                Set(value As String)
                    _CF9 = value
                End Set
            End Property

            Private _FJ10 As String

            Public Property FJ10 As String
                Get
                    If _FJ10.NullOrWhiteSpace Then
                        _FJ10 = valor
                    End If
                    Return _FJ10
                End Get
                Set(value As String)
                    _FJ10 = value
                End Set
            End Property

            Private _FI10 As String

            Public Property FI10 As String
                Get
                    If _FI10.NullOrWhiteSpace Then
                        _FI10 = valor
                    End If
                    Return _FI10
                End Get
                Set(value As String)
                    _FI10 = value
                End Set
            End Property
            Private _CF10 As String

            Public Property CF10 As String
                Get
                    If _CF10.NullOrWhiteSpace Then
                        _CF10 = valor
                    End If
                    Return _CF10
                End Get
                Set(value As String)
                    _CF10 = value
                End Set
            End Property

            Private _FJ11 As String

            Public Property FJ11 As String
                Get
                    If _FJ11.NullOrWhiteSpace Then
                        _FJ11 = valor
                    End If
                    Return _FJ11
                End Get
                Set(value As String)
                    _FJ11 = value
                End Set
            End Property

            Private _FI11 As String

            Public Property FI11 As String
                Get
                    If _FI11.NullOrWhiteSpace Then
                        _FI11 = valor
                    End If
                    Return _FI11
                End Get
                Set(value As String)
                    _FI11 = value
                End Set
            End Property
            Private _CF11 As String

            Public Property CF11 As String
                Get
                    If _CF11.NullOrWhiteSpace Then
                        _CF11 = valor
                    End If
                    Return _CF11
                End Get
                Set(value As String)
                    _CF11 = value
                End Set
            End Property

            Private _FJ12 As String

            Public Property FJ12 As String
                Get
                    If _FJ12.NullOrWhiteSpace Then
                        _FJ12 = valor
                    End If
                    Return _FJ12
                End Get
                Set(value As String)
                    _FJ12 = value
                End Set
            End Property

            Private _FI12 As String

            Public Property FI12 As String
                Get
                    If _FI12.NullOrWhiteSpace Then
                        _FI12 = valor
                    End If
                    Return _FI12
                End Get
                Set(value As String)
                    _FI12 = value
                End Set
            End Property
            Private _CF12 As String

            Public Property CF12 As String
                Get
                    If _CF12.NullOrWhiteSpace Then
                        _CF12 = valor
                    End If
                    Return _CF12
                End Get
                Set(value As String)
                    _CF12 = value
                End Set
            End Property

            Private _FJ13 As String

            Public Property FJ13 As String
                Get
                    If _FJ13.NullOrWhiteSpace Then
                        _FJ13 = valor
                    End If
                    Return _FJ13
                End Get
                Set(value As String)
                    _FJ13 = value
                End Set
            End Property

            Private _FI13 As String

            Public Property FI13 As String
                Get
                    If _FI13.NullOrWhiteSpace Then
                        _FI13 = valor
                    End If
                    Return _FI13
                End Get
                Set(value As String)
                    _FI13 = value
                End Set
            End Property
            Private _CF13 As String

            Public Property CF13 As String
                Get
                    If _CF13.NullOrWhiteSpace Then
                        _CF13 = valor
                    End If
                    Return _CF13
                End Get
                Set(value As String)
                    _CF13 = value
                End Set
            End Property

            Private _FJ14 As String

            Private _FI14 As String

            Private _CF14 As String

            Private _FJ15 As String

            Private _FI15 As String

            Private _CF15 As String

            Private _FJ16 As String

            Private _FI16 As String

            Private _CF16 As String

            Private _GR1 As String

            Private _GR2 As String

            Private _GR3 As String

            Private _GR4 As String

            Private _GR5 As String

            Private _GR6 As String

            Private _GR7 As String

            Private _GR8 As String

            Private _GR9 As String

            Private _GR10 As String

            Private _GR11 As String

            Private _GR12 As String

            Private _GR13 As String

            Private _GR14 As String

            Private _GR15 As String

            Private _GR16 As String

            Private _CD1 As String

            Private _CD2 As String

            Private _CD3 As String

            Private _CD4 As String

            Private _CD5 As String

            Private _CD6 As String

            Private _CD7 As String

            Private _CD8 As String

            Private _CD9 As String

            Private _CD10 As String

            Private _CD11 As String

            Private _CD12 As String

            Private _CD13 As String

            Private _CD14 As String

            Private _CD15 As String

            Private _CD16 As String

        End Class

    End Class
End Class
End Namespace

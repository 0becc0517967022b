Imports MilaLia.Core.Extensions

Namespace Relatorios.Alunos.SubEstatistica_semMencoes
Partial Class Relatorio
    Inherits Telerik.Reporting.Report

    Partial Public Class Formula

        Partial Public Class Disciplina
            ''' <summary>
            ''' Guarda valor de disciplina do 5deg ano
            ''' </summary>
            Public Property Disc5doCabecalho As String

            ''' <summary>
            ''' Guarda valor de disciplina do 6deg ano
            ''' </summary>
            Public Property Disc6doCabecalho As String

            ''' <summary>
            ''' Guarda valor de disciplina do 7deg ano
            ''' </summary>
            Public Property Disc7doCabecalho As String

            ''' <summary>
            ''' Guarda valor de disciplina do 8deg ano
            ''' </summary>
            Public Property Disc8doCabecalho As String

            ''' <summary>
            ''' Guarda valor de disciplina do 9deg ano
            ''' </summary>
            Public Property Disc9doCabecalho As String

            ''' <summary>
            ''' Guarda valor de disciplina do 10deg ano
            ''' </summary>
            Public Property Disc10doCabecalho As String
        End Class

        Public Class Nivel
            Inherits Disciplina

            Private _Disc1 As String
            Private _Disc2 As String
            Private _Disc3 As String
            Private _Disc4 As String
            Private _Disc5 As String
            Private _Disc6 As String
            Private _Disc7 As String
            Private _Disc8 As String
            Private _Disc9 As String
            Private _Disc10 As String
            Public Property Disc1 As String
                Get
                    If _Disc1.NullOrWhiteSpace Then _Disc1 = "0"
                    Return _Disc1
                End Get
                Set(value As String)
                    _Disc1 = value
                End Set
            End Property
            Public Property Disc2 As String
                Get
                    If _Disc2.NullOrWhiteSpace Then _Disc2 = "0"
                    Return _Disc2
                End Get
                Set(value As String)
                    _Disc2 = value
                End Set
            End Property
            Public Property Disc3 As String
                Get
                    If _Disc3.NullOrWhiteSpace Then _Disc3 = "0"
                    Return _Disc3
                End Get
                Set(value As String)
                    _Disc3 = value
                End Set
            End Property
            Public Property Disc4 As String
                Get
                    If _Disc4.NullOrWhiteSpace Then _Disc4 = "0"
                    Return _Disc4
                End Get
                Set(value As String)
                    _Disc4 = value
                End Set
            End Property
            Public Property Disc5 As String
                Get
                    If _Disc5.NullOrWhiteSpace Then _Disc5 = "0"
                    Return _Disc5
                End Get
                Set(value As String)
                    _Disc5 = value
                End Set
            End Property
            Public Property Disc6 As String
                Get
                    If _Disc6.NullOrWhiteSpace Then _Disc6 = "0"
                    Return _Disc6
                End Get
                Set(value As String)
                    _Disc6 = value
                End Set
            End Property
            Public Property Disc7 As String
                Get
                    If _Disc7.NullOrWhiteSpace Then _Disc7 = "0"
                    Return _Disc7
                End Get
                Set(value As String)
                    _Disc7 = value
                End Set
            End Property
            Public Property Disc8 As String
                Get
                    If _Disc8.NullOrWhiteSpace Then _Disc8 = "0"
                    Return _Disc8
                End Get
                Set(value As String)
                    _Disc8 = value
                End Set
            End Property
            Public Property Disc9 As String
                Get
                    If _Disc9.NullOrWhiteSpace Then _Disc9 = "0"
                    Return _Disc9
                End Get
                Set(value As String)
                    _Disc9 = value
                End Set
            End Property
            Public Property Disc10 As String
                Get
                    If _Disc10.NullOrWhiteSpace Then _Disc10 = "0"
                    Return _Disc10
                End Get
                Set(value As String)
                    _Disc10 = value
                End Set
            End Property

            ''' <summary>
            ''' Guarda valor de qual nivel (aqui so para o titulo do documento)
            ''' </summary>
            Public Property Niveis As String

        End Class

        Public Class Percentagem
            Private _TN_Disc1 As String
            Private _TN_Disc2 As String
            Private _TN_Disc3 As String
            Private _TN_Disc4 As String
            Private _TN_Disc5 As String
            Private _TN_Disc6 As String
            Private _TN_Disc7 As String
            Private _TN_Disc8 As String
            Private _TN_Disc9 As String
            Private _TN_Disc10 As String
            Public Property TN_Disc1 As String
                Get
                    If _TN_Disc1.NullOrWhiteSpace Then _TN_Disc1 = "0"
                    Return _TN_Disc1
                End Get
                Set(value As String)
                    _TN_Disc1 = value
                End Set
            End Property
            Public Property TN_Disc2 As String
                Get
                    If _TN_Disc2.NullOrWhiteSpace Then _TN_Disc2 = "0"
                    Return _TN_Disc2
                End Get
                Set(value As String)
                    _TN_Disc2 = value
                End Set
            End Property
            Public Property TN_Disc3 As String
                Get
                    If _TN_Disc3.NullOrWhiteSpace Then _TN_Disc3 = "0"
                    Return _TN_Disc3
                End Get
                Set(value As String)
                    _TN_Disc3 = value
                End Set
            End Property
            Public Property TN_Disc4 As String
                Get
                    If _TN_Disc4.NullOrWhiteSpace Then _TN_Disc4 = "0"
                    Return _TN_Disc4
                End Get
                Set(value As String)
                    _TN_Disc4 = value
                End Set
            End Property
            Public Property TN_Disc5 As String
                Get
                    If _TN_Disc5.NullOrWhiteSpace Then _TN_Disc5 = "0"
                    Return _TN_Disc5
                End Get
                Set(value As String)
                    _TN_Disc5 = value
                End Set
            End Property
            Public Property TN_Disc6 As String
                Get
                    If _TN_Disc6.NullOrWhiteSpace Then _TN_Disc6 = "0"
                    Return _TN_Disc6
                End Get
                Set(value As String)
                    _TN_Disc6 = value
                End Set
            End Property
            Public Property TN_Disc7 As String
                Get
                    If _TN_Disc7.NullOrWhiteSpace Then _TN_Disc7 = "0"
                    Return _TN_Disc7
                End Get
                Set(value As String)
                    _TN_Disc7 = value
                End Set
            End Property
            Public Property TN_Disc8 As String
                Get
                    If _TN_Disc8.NullOrWhiteSpace Then _TN_Disc8 = "0"
                    Return _TN_Disc8
                End Get
                Set(value As String)
                    _TN_Disc8 = value
                End Set
            End Property
            Public Property TN_Disc9 As String
                Get
                    If _TN_Disc9.NullOrWhiteSpace Then _TN_Disc9 = "0"
                    Return _TN_Disc9
                End Get
                Set(value As String)
                    _TN_Disc9 = value
                End Set
            End Property
            Public Property TN_Disc10 As String
                Get
                    If _TN_Disc10.NullOrWhiteSpace Then _TN_Disc10 = "0"
                    Return _TN_Disc10
                End Get
                Set(value As String)
                    _TN_Disc10 = value
                End Set
            End Property
            Private _PN_Disc1 As String
            Private _PN_Disc2 As String
            Private _PN_Disc3 As String
            Private _PN_Disc4 As String
            Private _PN_Disc5 As String
            Private _PN_Disc6 As String
            Private _PN_Disc7 As String
            Private _PN_Disc8 As String
            Private _PN_Disc9 As String
            Private _PN_Disc10 As String
            Public Property PN_Disc1 As String
                Get
                    If _PN_Disc1.NullOrWhiteSpace Then _PN_Disc1 = "0"
                    Return _PN_Disc1
                End Get
                Set(value As String)
                    _PN_Disc1 = value
                End Set
            End Property
            Public Property PN_Disc2 As String
                Get
                    If _PN_Disc2.NullOrWhiteSpace Then _PN_Disc2 = "0"
                    Return _PN_Disc2
                End Get
                Set(value As String)
                    _PN_Disc2 = value
                End Set
            End Property
            Public Property PN_Disc3 As String
                Get
                    If _PN_Disc3.NullOrWhiteSpace Then _PN_Disc3 = "0"
                    Return _PN_Disc3
                End Get
                Set(value As String)
                    _PN_Disc3 = value
                End Set
            End Property
            Public Property PN_Disc4 As String
                Get
                    If _PN_Disc4.NullOrWhiteSpace Then _PN_Disc4 = "0"
                    Return _PN_Disc4
                End Get
                Set(value As String)
                    _PN_Disc4 = value
                End Set
            End Property
            Public Property PN_Disc5 As String
                Get
                    If _PN_Disc5.NullOrWhiteSpace Then _PN_Disc5 = "0"
                    Return _PN_Disc5
                End Get
                Set(value As String)
                    _PN_Disc5 = value
                End Set
            End Property
            Public Property PN_Disc6 As String
                Get
                    If _PN_Disc6.NullOrWhiteSpace Then _PN_Disc6 = "0"
                    Return _PN_Disc6
                End Get
                Set(value As String)
                    _PN_Disc6 = value
                End Set
            End Property
            Public Property PN_Disc7 As String
                Get
                    If _PN_Disc7.NullOrWhiteSpace Then _PN_Disc7 = "0"
                    Return _PN_Disc7
                End Get
                Set(value As String)
                    _PN_Disc7 = value
                End Set
            End Property
            Public Property PN_Disc8 As String
                Get
                    If _PN_Disc8.NullOrWhiteSpace Then _PN_Disc8 = "0"
                    Return _PN_Disc8
                End Get
                Set(value As String)
                    _PN_Disc8 = value
                End Set
            End Property
            Public Property PN_Disc9 As String
                Get
                    If _PN_Disc9.NullOrWhiteSpace Then _PN_Disc9 = "0"
                    Return _PN_Disc9
                End Get
                Set(value As String)
                    _PN_Disc9 = value
                End Set
            End Property
            Public Property PN_Disc10 As String
                Get
                    If _PN_Disc10.NullOrWhiteSpace Then _PN_Disc10 = "0"
                    Return _PN_Disc10
                End Get
                Set(value As String)
                    _PN_Disc10 = value
                End Set
            End Property
            Private _TP_Disc1 As String
            Private _TP_Disc2 As String
            Private _TP_Disc3 As String
            Private _TP_Disc4 As String
            Private _TP_Disc5 As String
            Private _TP_Disc6 As String
            Private _TP_Disc7 As String
            Private _TP_Disc8 As String
            Private _TP_Disc9 As String
            Private _TP_Disc10 As String
            Public Property TP_Disc1 As String
                Get
                    If _TP_Disc1.NullOrWhiteSpace Then _TP_Disc1 = "0"
                    Return _TP_Disc1
                End Get
                Set(value As String)
                    _TP_Disc1 = value
                End Set
            End Property
            Public Property TP_Disc2 As String
                Get
                    If _TP_Disc2.NullOrWhiteSpace Then _TP_Disc2 = "0"
                    Return _TP_Disc2
                End Get
                Set(value As String)
                    _TP_Disc2 = value
                End Set
            End Property
            Public Property TP_Disc3 As String
                Get
                    If _TP_Disc3.NullOrWhiteSpace Then _TP_Disc3 = "0"
                    Return _TP_Disc3
                End Get
                Set(value As String)
                    _TP_Disc3 = value
                End Set
            End Property
            Public Property TP_Disc4 As String
                Get
                    If _TP_Disc4.NullOrWhiteSpace Then _TP_Disc4 = "0"
                    Return _TP_Disc4
                End Get
                Set(value As String)
                    _TP_Disc4 = value
                End Set
            End Property
            Public Property TP_Disc5 As String
                Get
                    If _TP_Disc5.NullOrWhiteSpace Then _TP_Disc5 = "0"
                    Return _TP_Disc5
                End Get
                Set(value As String)
                    _TP_Disc5 = value
                End Set
            End Property
            Public Property TP_Disc6 As String
                Get
                    If _TP_Disc6.NullOrWhiteSpace Then _TP_Disc6 = "0"
                    Return _TP_Disc6
                End Get
                Set(value As String)
                    _TP_Disc6 = value
                End Set
            End Property
            Public Property TP_Disc7 As String
                Get
                    If _TP_Disc7.NullOrWhiteSpace Then _TP_Disc7 = "0"
                    Return _TP_Disc7
                End Get
                Set(value As String)
                    _TP_Disc7 = value
                End Set
            End Property
            Public Property TP_Disc8 As String
                Get
                    If _TP_Disc8.NullOrWhiteSpace Then _TP_Disc8 = "0"
                    Return _TP_Disc8
                End Get
                Set(value As String)
                    _TP_Disc8 = value
                End Set
            End Property
            Public Property TP_Disc9 As String
                Get
                    If _TP_Disc9.NullOrWhiteSpace Then _TP_Disc9 = "0"
                    Return _TP_Disc9
                End Get
                Set(value As String)
                    _TP_Disc9 = value
                End Set
            End Property
            Public Property TP_Disc10 As String
                Get
                    If _TP_Disc10.NullOrWhiteSpace Then _TP_Disc10 = "0"
                    Return _TP_Disc10
                End Get
                Set(value As String)
                    _TP_Disc10 = value
                End Set
            End Property
            Private _PP_Disc1 As String
            Private _PP_Disc2 As String
            Private _PP_Disc3 As String
            Private _PP_Disc4 As String
            Private _PP_Disc5 As String
            Private _PP_Disc6 As String
            Private _PP_Disc7 As String
            Private _PP_Disc8 As String
            Private _PP_Disc9 As String
            Private _PP_Disc10 As String
            Public Property PP_Disc1 As String
                Get
                    If _PP_Disc1.NullOrWhiteSpace Then _PP_Disc1 = "0"
                    Return _PP_Disc1
                End Get
                Set(value As String)
                    _PP_Disc1 = value
                End Set
            End Property
            Public Property PP_Disc2 As String
                Get
                    If _PP_Disc2.NullOrWhiteSpace Then _PP_Disc2 = "0"
                    Return _PP_Disc2
                End Get
                Set(value As String)
                    _PP_Disc2 = value
                End Set
            End Property
            Public Property PP_Disc3 As String
                Get
                    If _PP_Disc3.NullOrWhiteSpace Then _PP_Disc3 = "0"
                    Return _PP_Disc3
                End Get
                Set(value As String)
                    _PP_Disc3 = value
                End Set
            End Property
            Public Property PP_Disc4 As String
                Get
                    If _PP_Disc4.NullOrWhiteSpace Then _PP_Disc4 = "0"
                    Return _PP_Disc4
                End Get
                Set(value As String)
                    _PP_Disc4 = value
                End Set
            End Property
            Public Property PP_Disc5 As String
                Get
                    If _PP_Disc5.NullOrWhiteSpace Then _PP_Disc5 = "0"
                    Return _PP_Disc5
                End Get
                Set(value As String)
                    _PP_Disc5 = value
                End Set
            End Property
            Public Property PP_Disc6 As String
                Get
                    If _PP_Disc6.NullOrWhiteSpace Then _PP_Disc6 = "0"
                    Return _PP_Disc6
                End Get
                Set(value As String)
                    _PP_Disc6 = value
                End Set
            End Property
            Public Property PP_Disc7 As String
                Get
                    If _PP_Disc7.NullOrWhiteSpace Then _PP_Disc7 = "0"
                    Return _PP_Disc7
                End Get
                Set(value As String)
                    _PP_Disc7 = value
                End Set
            End Property
            Public Property PP_Disc8 As String
                Get
                    If _PP_Disc8.NullOrWhiteSpace Then _PP_Disc8 = "0"
                    Return _PP_Disc8
                End Get
                Set(value As String)
                    _PP_Disc8 = value
                End Set
            End Property
            Public Property PP_Disc9 As String
                Get
                    If _PP_Disc9.NullOrWhiteSpace Then _PP_Disc9 = "0"
                    Return _PP_Disc9
                End Get
                Set(value As String)
                    _PP_Disc9 = value
                End Set
            End Property
            Public Property PP_Disc10 As String
                Get
                    If _PP_Disc10.NullOrWhiteSpace Then _PP_Disc10 = "0"
                    Return _PP_Disc10
                End Get
                Set(value As String)
                    _PP_Disc10 = value
                End Set
            End Property
        End Class
    End Class


End Class
End Namespace

Imports MilaLia.Core.Extensions

Namespace Relatorios.Alunos
Partial Public Class EB031_PautaFrequencia_cAlinea
    Inherits Telerik.Reporting.Report

#Region "Nested type: Formula"

    Partial Public Class Formula

#Region "Nested type: Nota"

        Partial Public Class Nota
            Inherits Disciplina

            Private _FT3 As String
            Public Overloads Property FT3() As String
                Get
                    If _FT3.NullOrWhiteSpace Then _FT3 = valor
                    Return _FT3
                End Get
                Set(ByVal value As String)
                    _FT3 = value
                End Set
            End Property
            Private _FI3 As String
            Public Overloads Property FI3() As String
                Get
                    If _FI3.NullOrWhiteSpace Then _FI3 = valor
                    Return _FI3
                End Get
                Set(ByVal value As String)
                    _FI3 = value
                End Set
            End Property
            Private _NV3 As String
            Public Overloads Property NV3() As String
                Get
                    If _NV3.NullOrWhiteSpace Then _NV3 = valor
                    Return _NV3
                End Get
                Set(ByVal value As String)
                    _NV3 = value
                End Set
            End Property
            Private _FT4 As String
            Public Overloads Property FT4() As String
                Get
                    If _FT4.NullOrWhiteSpace Then _FT4 = valor
                    Return _FT4
                End Get
                Set(ByVal value As String)
                    _FT4 = value
                End Set
            End Property
            Private _FI4 As String
            Public Overloads Property FI4() As String
                Get
                    If _FI4.NullOrWhiteSpace Then _FI4 = valor
                    Return _FI4
                End Get
                Set(ByVal value As String)
                    _FI4 = value
                End Set
            End Property
            Private _NV4 As String
            Public Overloads Property NV4() As String
                Get
                    If _NV4.NullOrWhiteSpace Then _NV4 = valor
                    Return _NV4
                End Get
                Set(ByVal value As String)
                    _NV4 = value
                End Set
            End Property
            Private _FT5 As String
            Public Overloads Property FT5() As String
                Get
                    If _FT5.NullOrWhiteSpace Then _FT5 = valor
                    Return _FT5
                End Get
                Set(ByVal value As String)
                    _FT5 = value
                End Set
            End Property
            Private _FI5 As String
            Public Overloads Property FI5() As String
                Get
                    If _FI5.NullOrWhiteSpace Then _FI5 = valor
                    Return _FI5
                End Get
                Set(ByVal value As String)
                    _FI5 = value
                End Set
            End Property
            Private _NV5 As String
            Public Overloads Property NV5() As String
                Get
                    If _NV5.NullOrWhiteSpace Then _NV5 = valor
                    Return _NV5
                End Get
                Set(ByVal value As String)
                    _NV5 = value
                End Set
            End Property
            Private _FT6 As String
            Public Overloads Property FT6() As String
                Get
                    If _FT6.NullOrWhiteSpace Then _FT6 = valor
                    Return _FT6
                End Get
                Set(ByVal value As String)
                    _FT6 = value
                End Set
            End Property
            Private _FI6 As String
            Public Overloads Property FI6() As String
                Get
                    If _FI6.NullOrWhiteSpace Then _FI6 = valor
                    Return _FI6
                End Get
                Set(ByVal value As String)
                    _FI6 = value
                End Set
            End Property
            Private _NV6 As String
            Public Overloads Property NV6() As String
                Get
                    If _NV6.NullOrWhiteSpace Then _NV6 = valor
                    Return _NV6
                End Get
                Set(ByVal value As String)
                    _NV6 = value
                End Set
            End Property
            Private _FT7 As String
            Public Overloads Property FT7() As String
                Get
                    If _FT7.NullOrWhiteSpace Then _FT7 = valor
                    Return _FT7
                End Get
                Set(ByVal value As String)
                    _FT7 = value
                End Set
            End Property
            Private _FI7 As String
            Public Overloads Property FI7() As String
                Get
                    If _FI7.NullOrWhiteSpace Then _FI7 = valor
                    Return _FI7
                End Get
                Set(ByVal value As String)
                    _FI7 = value
                End Set
            End Property
            Private _NV7 As String
            Public Overloads Property NV7() As String
                Get
                    If _NV7.NullOrWhiteSpace Then _NV7 = valor
                    Return _NV7
                End Get
                Set(ByVal value As String)
                    _NV7 = value
                End Set
            End Property
            Private _FT8 As String
            Public Overloads Property FT8() As String
                Get
                    If _FT8.NullOrWhiteSpace Then _FT8 = valor
                    Return _FT8
                End Get
                Set(ByVal value As String)
                    _FT8 = value
                End Set
            End Property
            Private _FI8 As String
            Public Overloads Property FI8() As String
                Get
                    If _FI8.NullOrWhiteSpace Then _FI8 = valor
                    Return _FI8
                End Get
                Set(ByVal value As String)
                    _FI8 = value
                End Set
            End Property
            Private _NV8 As String
            Public Overloads Property NV8() As String
                Get
                    If _NV8.NullOrWhiteSpace Then _NV8 = valor
                    Return _NV8
                End Get
                Set(ByVal value As String)
                    _NV8 = value
                End Set
            End Property
            Private _FT9 As String
            Public Overloads Property FT9() As String
                Get
                    If _FT9.NullOrWhiteSpace Then _FT9 = valor
                    Return _FT9
                End Get
                Set(ByVal value As String)
                    _FT9 = value
                End Set
            End Property
            Private _FI9 As String
            Public Overloads Property FI9() As String
                Get
                    If _FI9.NullOrWhiteSpace Then _FI9 = valor
                    Return _FI9
                End Get
                Set(ByVal value As String)
                    _FI9 = value
                End Set
            End Property
            Private _NV9 As String
            Public Overloads Property NV9() As String
                Get
                    If _NV9.NullOrWhiteSpace Then _NV9 = valor
                    Return _NV9
                End Get
                Set(ByVal value As String)
                    _NV9 = value
                End Set
            End Property
            Private _FT10 As String
            Public Overloads Property FT10() As String
                Get
                    If _FT10.NullOrWhiteSpace Then _FT10 = valor
                    Return _FT10
                End Get
                Set(ByVal value As String)
                    _FT10 = value
                End Set
            End Property
            Private _FI10 As String
            Public Overloads Property FI10() As String
                Get
                    If _FI10.NullOrWhiteSpace Then _FI10 = valor
                    Return _FI10
                End Get
                Set(ByVal value As String)
                    _FI10 = value
                End Set
            End Property
            Private _NV10 As String
            Public Overloads Property NV10() As String
                Get
                    If _NV10.NullOrWhiteSpace Then _NV10 = valor
                    Return _NV10
                End Get
                Set(ByVal value As String)
                    _NV10 = value
                End Set
            End Property
            Private _FT11 As String
            Public Overloads Property FT11() As String
                Get
                    If _FT11.NullOrWhiteSpace Then _FT11 = valor
                    Return _FT11
                End Get
                Set(ByVal value As String)
                    _FT11 = value
                End Set
            End Property
            Private _FI11 As String
            Public Overloads Property FI11() As String
                Get
                    If _FI11.NullOrWhiteSpace Then _FI11 = valor
                    Return _FI11
                End Get
                Set(ByVal value As String)
                    _FI11 = value
                End Set
            End Property
            Private _NV11 As String
            Public Overloads Property NV11() As String
                Get
                    If _NV11.NullOrWhiteSpace Then _NV11 = valor
                    Return _NV11
                End Get
                Set(ByVal value As String)
                    _NV11 = value
                End Set
            End Property
            Private _FT12 As String
            Public Overloads Property FT12() As String
                Get
                    If _FT12.NullOrWhiteSpace Then _FT12 = valor
                    Return _FT12
                End Get
                Set(ByVal value As String)
                    _FT12 = value
                End Set
            End Property
            Private _FI12 As String
            Public Overloads Property FI12() As String
                Get
                    If _FI12.NullOrWhiteSpace Then _FI12 = valor
                    Return _FI12
                End Get
                Set(ByVal value As String)
                    _FI12 = value
                End Set
            End Property
            Private _NV12 As String
            Public Overloads Property NV12() As String
                Get
                    If _NV12.NullOrWhiteSpace Then _NV12 = valor
                    Return _NV12
                End Get
                Set(ByVal value As String)
                    _NV12 = value
                End Set
            End Property
            Private _FJ1 As String
            Public Overloads Property FJ1() As String
                Get
                    If _FJ1.NullOrWhiteSpace Then _FJ1 = valor
                    Return _FJ1
                End Get
                Set(ByVal value As String)
                    _FJ1 = value
                End Set
            End Property
            Private _CF1 As String
            Public Overloads Property CF1() As String
                Get
                    If _CF1.NullOrWhiteSpace Then _CF1 = valor
                    Return _CF1
                End Get
                Set(ByVal value As String)
                    _CF1 = value
                End Set
            End Property
            Private _FJ2 As String
            Public Overloads Property FJ2() As String
                Get
                    If _FJ2.NullOrWhiteSpace Then _FJ2 = valor
                    Return _FJ2
                End Get
                Set(ByVal value As String)
                    _FJ2 = value
                End Set
            End Property
            Private _CF2 As String
            Public Overloads Property CF2() As String
                Get
                    If _CF2.NullOrWhiteSpace Then _CF2 = valor
                    Return _CF2
                End Get
                Set(ByVal value As String)
                    _CF2 = value
                End Set
            End Property
            Private _FJ3 As String
            Public Overloads Property FJ3() As String
                Get
                    If _FJ3.NullOrWhiteSpace Then _FJ3 = valor
                    Return _FJ3
                End Get
                Set(ByVal value As String)
                    _FJ3 = value
                End Set
            End Property
            Private _CF3 As String
            Public Overloads Property CF3() As String
                Get
                    If _CF3.NullOrWhiteSpace Then _CF3 = valor
                    Return _CF3
                End Get
                Set(ByVal value As String)
                    _CF3 = value
                End Set
            End Property
            Private _FJ4 As String
            Public Overloads Property FJ4() As String
                Get
                    If _FJ4.NullOrWhiteSpace Then _FJ4 = valor
                    Return _FJ4
                End Get
                Set(ByVal value As String)
                    _FJ4 = value
                End Set
            End Property
            Private _CF4 As String
            Public Overloads Property CF4() As String
                Get
                    If _CF4.NullOrWhiteSpace Then _CF4 = valor
                    Return _CF4
                End Get
                Set(ByVal value As String)
                    _CF4 = value
                End Set
            End Property
            Private _FJ5 As String
            Public Overloads Property FJ5() As String
                Get
                    If _FJ5.NullOrWhiteSpace Then _FJ5 = valor
                    Return _FJ5
                End Get
                Set(ByVal value As String)
                    _FJ5 = value
                End Set
            End Property
            Private _CF5 As String
            Public Overloads Property CF5() As String
                Get
                    If _CF5.NullOrWhiteSpace Then _CF5 = valor
                    Return _CF5
                End Get
                Set(ByVal value As String)
                    _CF5 = value
                End Set
            End Property
            Private _FJ6 As String
            Public Overloads Property FJ6() As String
                Get
                    If _FJ6.NullOrWhiteSpace Then _FJ6 = valor
                    Return _FJ6
                End Get
                Set(ByVal value As String)
                    _FJ6 = value
                End Set
            End Property
            Private _CF6 As String
            Public Overloads Property CF6() As String
                Get
                    If _CF6.NullOrWhiteSpace Then _CF6 = valor
                    Return _CF6
                End Get
                Set(ByVal value As String)
                    _CF6 = value
                End Set
            End Property
            Private _FJ7 As String
            Public Overloads Property FJ7() As String
                Get
                    If _FJ7.NullOrWhiteSpace Then _FJ7 = valor
                    Return _FJ7
                End Get
                Set(ByVal value As String)
                    _FJ7 = value
                End Set
            End Property
            Private _CF7 As String
            Public Overloads Property CF7() As String
                Get
                    If _CF7.NullOrWhiteSpace Then _CF7 = valor
                    Return _CF7
                End Get
                Set(ByVal value As String)
                    _CF7 = value
                End Set
            End Property
            Private _FJ8 As String
            Public Overloads Property FJ8() As String
                Get
                    If _FJ8.NullOrWhiteSpace Then _FJ8 = valor
                    Return _FJ8
                End Get
                Set(ByVal value As String)
                    _FJ8 = value
                End Set
            End Property
            Private _CF8 As String
            Public Overloads Property CF8() As String
                Get
                    If _CF8.NullOrWhiteSpace Then _CF8 = valor
                    Return _CF8
                End Get
                Set(ByVal value As String)
                    _CF8 = value
                End Set
            End Property
            Private _FJ9 As String
            Public Overloads Property FJ9() As String
                Get
                    If _FJ9.NullOrWhiteSpace Then _FJ9 = valor
                    Return _FJ9
                End Get
                Set(ByVal value As String)
                    _FJ9 = value
                End Set
            End Property
            Private _CF9 As String
            Public Overloads Property CF9() As String
                Get
                    If _CF9.NullOrWhiteSpace Then _CF9 = valor
                    Return _CF9
                End Get
                Set(ByVal value As String)
                    _CF9 = value
                End Set
            End Property
            Private _FJ10 As String
            Public Overloads Property FJ10() As String
                Get
                    If _FJ10.NullOrWhiteSpace Then _FJ10 = valor
                    Return _FJ10
                End Get
                Set(ByVal value As String)
                    _FJ10 = value
                End Set
            End Property
            Private _CF10 As String
            Public Overloads Property CF10() As String
                Get
                    If _CF10.NullOrWhiteSpace Then _CF10 = valor
                    Return _CF10
                End Get
                Set(ByVal value As String)
                    _CF10 = value
                End Set
            End Property
            Private _FJ11 As String
            Public Overloads Property FJ11() As String
                Get
                    If _FJ11.NullOrWhiteSpace Then _FJ11 = valor
                    Return _FJ11
                End Get
                Set(ByVal value As String)
                    _FJ11 = value
                End Set
            End Property
            Private _CF11 As String
            Public Overloads Property CF11() As String
                Get
                    If _CF11.NullOrWhiteSpace Then _CF11 = valor
                    Return _CF11
                End Get
                Set(ByVal value As String)
                    _CF11 = value
                End Set
            End Property
            Private _FJ12 As String
            Public Overloads Property FJ12() As String
                Get
                    If _FJ12.NullOrWhiteSpace Then _FJ12 = valor
                    Return _FJ12
                End Get
                Set(ByVal value As String)
                    _FJ12 = value
                End Set
            End Property
            Private _CF12 As String
            Public Overloads Property CF12() As String
                Get
                    If _CF12.NullOrWhiteSpace Then _CF12 = valor
                    Return _CF12
                End Get
                Set(ByVal value As String)
                    _CF12 = value
                End Set
            End Property
            Private _AL1 As String
            Public Overloads Property AL1() As String
                Get
                    If _AL1.NullOrWhiteSpace Then _AL1 = valor
                    Return _AL1
                End Get
                Set(ByVal value As String)
                    _AL1 = value
                End Set
            End Property
            Private _AL2 As String
            Public Overloads Property AL2() As String
                Get
                    If _AL2.NullOrWhiteSpace Then _AL2 = valor
                    Return _AL2
                End Get
                Set(ByVal value As String)
                    _AL2 = value
                End Set
            End Property
            Private _AL3 As String
            Public Overloads Property AL3() As String
                Get
                    If _AL3.NullOrWhiteSpace Then _AL3 = valor
                    Return _AL3
                End Get
                Set(ByVal value As String)
                    _AL3 = value
                End Set
            End Property
            Private _AL4 As String
            Public Overloads Property AL4() As String
                Get
                    If _AL4.NullOrWhiteSpace Then _AL4 = valor
                    Return _AL4
                End Get
                Set(ByVal value As String)
                    _AL4 = value
                End Set
            End Property
            Private _AL5 As String
            Public Overloads Property AL5() As String
                Get
                    If _AL5.NullOrWhiteSpace Then _AL5 = valor
                    Return _AL5
                End Get
                Set(ByVal value As String)
                    _AL5 = value
                End Set
            End Property
            Private _AL6 As String
            Public Overloads Property AL6() As String
                Get
                    If _AL6.NullOrWhiteSpace Then _AL6 = valor
                    Return _AL6
                End Get
                Set(ByVal value As String)
                    _AL6 = value
                End Set
            End Property
            Private _AL7 As String
            Public Overloads Property AL7() As String
                Get
                    If _AL7.NullOrWhiteSpace Then _AL7 = valor
                    Return _AL7
                End Get
                Set(ByVal value As String)
                    _AL7 = value
                End Set
            End Property
            Private _AL8 As String
            Public Overloads Property AL8() As String
                Get
                    If _AL8.NullOrWhiteSpace Then _AL8 = valor
                    Return _AL8
                End Get
                Set(ByVal value As String)
                    _AL8 = value
                End Set
            End Property
            Private _AL9 As String
            Public Overloads Property AL9() As String
                Get
                    If _AL9.NullOrWhiteSpace Then _AL9 = valor
                    Return _AL9
                End Get
                Set(ByVal value As String)
                    _AL9 = value
                End Set
            End Property
            Private _AL10 As String
            Public Overloads Property AL10() As String
                Get
                    If _AL10.NullOrWhiteSpace Then _AL10 = valor
                    Return _AL10
                End Get
                Set(ByVal value As String)
                    _AL10 = value
                End Set
            End Property
            Private _AL11 As String
            Public Overloads Property AL11() As String
                Get
                    If _AL11.NullOrWhiteSpace Then _AL11 = valor
                    Return _AL11
                End Get
                Set(ByVal value As String)
                    _AL11 = value
                End Set
            End Property
            Private _AL12 As String
            Public Overloads Property AL12() As String
                Get
                    If _AL12.NullOrWhiteSpace Then _AL12 = valor
                    Return _AL12
                End Get
                Set(ByVal value As String)
                    _AL12 = value
                End Set
            End Property
            Public Overloads Property Averbamentos As String
            Public Overloads Property Num_Matricula As String
            Public Overloads Property Nome As String
            Public Overloads Property Sombreado As Boolean

        End Class

#End Region

#Region "Nested type: Nivel"

        Public Class Nivel
            Inherits Disciplina

            Private _Disc1 As String
            Public Property Disc1() As String
                Get
                    If _Disc1.NullOrWhiteSpace Then _Disc1 = "0"
                    Return _Disc1
                End Get
                Set(ByVal value As String)
                    _Disc1 = value
                End Set
            End Property
            Private _Disc2 As String
            Public Property Disc2() As String
                Get
                    If _Disc2.NullOrWhiteSpace Then _Disc2 = "0"
                    Return _Disc2
                End Get
                Set(ByVal value As String)
                    _Disc2 = value
                End Set
            End Property
            Private _Disc3 As String
            Public Property Disc3() As String
                Get
                    If _Disc3.NullOrWhiteSpace Then _Disc3 = "0"
                    Return _Disc3
                End Get
                Set(ByVal value As String)
                    _Disc3 = value
                End Set
            End Property
            Private _Disc4 As String
            Public Property Disc4() As String
                Get
                    If _Disc4.NullOrWhiteSpace Then _Disc4 = "0"
                    Return _Disc4
                End Get
                Set(ByVal value As String)
                    _Disc4 = value
                End Set
            End Property
            Private _Disc5 As String
            Public Property Disc5() As String
                Get
                    If _Disc5.NullOrWhiteSpace Then _Disc5 = "0"
                    Return _Disc5
                End Get
                Set(ByVal value As String)
                    _Disc5 = value
                End Set
            End Property
            Private _Disc6 As String
            Public Property Disc6() As String
                Get
                    If _Disc6.NullOrWhiteSpace Then _Disc6 = "0"
                    Return _Disc6
                End Get
                Set(ByVal value As String)
                    _Disc6 = value
                End Set
            End Property
            Private _Disc7 As String
            Public Property Disc7() As String
                Get
                    If _Disc7.NullOrWhiteSpace Then _Disc7 = "0"
                    Return _Disc7
                End Get
                Set(ByVal value As String)
                    _Disc7 = value
                End Set
            End Property
            Private _Disc8 As String
            Public Property Disc8() As String
                Get
                    If _Disc8.NullOrWhiteSpace Then _Disc8 = "0"
                    Return _Disc8
                End Get
                Set(ByVal value As String)
                    _Disc8 = value
                End Set
            End Property
            Private _Disc9 As String
            Public Property Disc9() As String
                Get
                    If _Disc9.NullOrWhiteSpace Then _Disc9 = "0"
                    Return _Disc9
                End Get
                Set(ByVal value As String)
                    _Disc9 = value
                End Set
            End Property
            Private _Disc10 As String
            Public Property Disc10() As String
                Get
                    If _Disc10.NullOrWhiteSpace Then _Disc10 = "0"
                    Return _Disc10
                End Get
                Set(ByVal value As String)
                    _Disc10 = value
                End Set
            End Property
            Private _Disc11 As String
            Public Property Disc11() As String
                Get
                    If _Disc11.NullOrWhiteSpace Then _Disc11 = "0"
                    Return _Disc11
                End Get
                Set(ByVal value As String)
                    _Disc11 = value
                End Set
            End Property
            Private _Disc12 As String
            Public Property Disc12() As String
                Get
                    If _Disc12.NullOrWhiteSpace Then _Disc12 = "0"
                    Return _Disc12
                End Get
                Set(ByVal value As String)
                    _Disc12 = value
                End Set
            End Property
            Public Overloads Property Niveis As String

        End Class

#End Region

#Region "Nested type: Percentagem"

        Partial Public Class Percentagem

#Region "Propriedades Totais dos Positivos"

            Private _TN_Disc1 As String
            Public Property TN_Disc1() As String
                Get
                    If _TN_Disc1.NullOrWhiteSpace Then _TN_Disc1 = "0"
                    Return _TN_Disc1
                End Get
                Set(ByVal value As String)
                    _TN_Disc1 = value
                End Set
            End Property
            Private _TN_Disc2 As String
            Public Property TN_Disc2() As String
                Get
                    If _TN_Disc2.NullOrWhiteSpace Then _TN_Disc2 = "0"
                    Return _TN_Disc2
                End Get
                Set(ByVal value As String)
                    _TN_Disc2 = value
                End Set
            End Property
            Private _TN_Disc3 As String
            Public Property TN_Disc3() As String
                Get
                    If _TN_Disc3.NullOrWhiteSpace Then _TN_Disc3 = "0"
                    Return _TN_Disc3
                End Get
                Set(ByVal value As String)
                    _TN_Disc3 = value
                End Set
            End Property
            Private _TN_Disc4 As String
            Public Property TN_Disc4() As String
                Get
                    If _TN_Disc4.NullOrWhiteSpace Then _TN_Disc4 = "0"
                    Return _TN_Disc4
                End Get
                Set(ByVal value As String)
                    _TN_Disc4 = value
                End Set
            End Property
            Private _TN_Disc5 As String
            Public Property TN_Disc5() As String
                Get
                    If _TN_Disc5.NullOrWhiteSpace Then _TN_Disc5 = "0"
                    Return _TN_Disc5
                End Get
                Set(ByVal value As String)
                    _TN_Disc5 = value
                End Set
            End Property
            Private _TN_Disc6 As String
            Public Property TN_Disc6() As String
                Get
                    If _TN_Disc6.NullOrWhiteSpace Then _TN_Disc6 = "0"
                    Return _TN_Disc6
                End Get
                Set(ByVal value As String)
                    _TN_Disc6 = value
                End Set
            End Property
            Private _TN_Disc7 As String
            Public Property TN_Disc7() As String
                Get
                    If _TN_Disc7.NullOrWhiteSpace Then _TN_Disc7 = "0"
                    Return _TN_Disc7
                End Get
                Set(ByVal value As String)
                    _TN_Disc7 = value
                End Set
            End Property
            Private _TN_Disc8 As String
            Public Property TN_Disc8() As String
                Get
                    If _TN_Disc8.NullOrWhiteSpace Then _TN_Disc8 = "0"
                    Return _TN_Disc8
                End Get
                Set(ByVal value As String)
                    _TN_Disc8 = value
                End Set
            End Property
            Private _TN_Disc9 As String
            Public Property TN_Disc9() As String
                Get
                    If _TN_Disc9.NullOrWhiteSpace Then _TN_Disc9 = "0"
                    Return _TN_Disc9
                End Get
                Set(ByVal value As String)
                    _TN_Disc9 = value
                End Set
            End Property
            Private _TN_Disc10 As String
            Public Property TN_Disc10() As String
                Get
                    If _TN_Disc10.NullOrWhiteSpace Then _TN_Disc10 = "0"
                    Return _TN_Disc10
                End Get
                Set(ByVal value As String)
                    _TN_Disc10 = value
                End Set
            End Property
            Private _TN_Disc11 As String
            Public Property TN_Disc11() As String
                Get
                    If _TN_Disc11.NullOrWhiteSpace Then _TN_Disc11 = "0"
                    Return _TN_Disc11
                End Get
                Set(ByVal value As String)
                    _TN_Disc11 = value
                End Set
            End Property
            Private _TN_Disc12 As String
            Public Property TN_Disc12() As String
                Get
                    If _TN_Disc12.NullOrWhiteSpace Then _TN_Disc12 = "0"
                    Return _TN_Disc12
                End Get
                Set(ByVal value As String)
                    _TN_Disc12 = value
                End Set
            End Property

#End Region

#Region "Propriedades Positivos(Correcta Distrib.)"

            Private _PN_Disc1 As String
            Public Property PN_Disc1() As String
                Get
                    If _PN_Disc1.NullOrWhiteSpace Then _PN_Disc1 = "0"
                    Return _PN_Disc1
                End Get
                Set(ByVal value As String)
                    _PN_Disc1 = value
                End Set
            End Property
            Private _PN_Disc2 As String
            Public Property PN_Disc2() As String
                Get
                    If _PN_Disc2.NullOrWhiteSpace Then _PN_Disc2 = "0"
                    Return _PN_Disc2
                End Get
                Set(ByVal value As String)
                    _PN_Disc2 = value
                End Set
            End Property
            Private _PN_Disc3 As String
            Public Property PN_Disc3() As String
                Get
                    If _PN_Disc3.NullOrWhiteSpace Then _PN_Disc3 = "0"
                    Return _PN_Disc3
                End Get
                Set(ByVal value As String)
                    _PN_Disc3 = value
                End Set
            End Property
            Private _PN_Disc4 As String
            Public Property PN_Disc4() As String
                Get
                    If _PN_Disc4.NullOrWhiteSpace Then _PN_Disc4 = "0"
                    Return _PN_Disc4
                End Get
                Set(ByVal value As String)
                    _PN_Disc4 = value
                End Set
            End Property
            Private _PN_Disc5 As String
            Public Property PN_Disc5() As String
                Get
                    If _PN_Disc5.NullOrWhiteSpace Then _PN_Disc5 = "0"
                    Return _PN_Disc5
                End Get
                Set(ByVal value As String)
                    _PN_Disc5 = value
                End Set
            End Property
            Private _PN_Disc6 As String
            Public Property PN_Disc6() As String
                Get
                    If _PN_Disc6.NullOrWhiteSpace Then _PN_Disc6 = "0"
                    Return _PN_Disc6
                End Get
                Set(ByVal value As String)
                    _PN_Disc6 = value
                End Set
            End Property
            Private _PN_Disc7 As String
            Public Property PN_Disc7() As String
                Get
                    If _PN_Disc7.NullOrWhiteSpace Then _PN_Disc7 = "0"
                    Return _PN_Disc7
                End Get
                Set(ByVal value As String)
                    _PN_Disc7 = value
                End Set
            End Property
            Private _PN_Disc8 As String
            Public Property PN_Disc8() As String
                Get
                    If _PN_Disc8.NullOrWhiteSpace Then _PN_Disc8 = "0"
                    Return _PN_Disc8
                End Get
                Set(ByVal value As String)
                    _PN_Disc8 = value
                End Set
            End Property
            Private _PN_Disc9 As String
            Private _PN_Disc10 As String
            Private _PN_Disc11 As String
            Private _PN_Disc12 As String

#End Region

#Region "Propriedades Totais das Provas(Positivas ou Negativas)"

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
            Private _TP_Disc11 As String
            Private _TP_Disc12 As String

#End Region

#Region "Propriedades Positivos (Positivo ou Negativo)"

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
            Private _PP_Disc11 As String
            Private _PP_Disc12 As String

#End Region

        End Class

#End Region

    End Class

#End Region

End Class
End Namespace

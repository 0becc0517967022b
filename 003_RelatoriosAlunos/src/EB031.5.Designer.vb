Imports MilaLia.Core.Extensions

Namespace Relatorios.Alunos
Partial Public Class EB031
    Inherits Telerik.Reporting.Report

#Region "Formula"

    Partial Public Class Formula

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

        Public Class Nota
            Inherits Disciplina

            ''' <summary>
            ''' The placeholder of the report the row is given to, which its blank columns read.
            ''' </summary>
            Friend valor As String

            Public Sub New()
                ComSombreado = True
            End Sub

            Public Property ComSombreado As Boolean

#Region "FJFICF"

            Private _FJ1, _FI1, _CF1 As String
            Private _FJ2, _FI2, _CF2 As String
            Private _FJ3, _FI3, _CF3 As String
            Private _FJ4, _FI4, _CF4 As String
            Private _FJ5, _FI5, _CF5 As String
            Private _FJ6, _FI6, _CF6 As String
            Private _FJ7, _FI7, _CF7 As String
            Private _FJ8, _FI8, _CF8 As String
            Private _FJ9, _FI9, _CF9 As String
            Private _FJ10, _FI10, _CF10 As String
            Private _FJ11, _FI11, _CF11 As String
            Private _FJ12, _FI12, _CF12 As String
            Private _FJ13, _FI13, _CF13 As String
            Private _FJ14, _FI14, _CF14 As String
            Private _FJ15, _FI15, _CF15 As String
            Private _FJ16, _FI16, _CF16 As String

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

            Public Property FJ14 As String
                Get
                    If _FJ14.NullOrWhiteSpace Then
                        _FJ14 = valor
                    End If
                    Return _FJ14
                End Get
                Set(value As String)
                    _FJ14 = value
                End Set
            End Property
            Public Property FI14 As String
                Get
                    If _FI14.NullOrWhiteSpace Then
                        _FI14 = valor
                    End If
                    Return _FI14
                End Get
                Set(value As String)
                    _FI14 = value
                End Set
            End Property
            Public Property CF14 As String
                Get
                    If _CF14.NullOrWhiteSpace Then
                        _CF14 = valor
                    End If
                    Return _CF14
                End Get
                Set(value As String)
                    _CF14 = value
                End Set
            End Property

            Public Property FJ15 As String
                Get
                    If _FJ15.NullOrWhiteSpace Then
                        _FJ15 = valor
                    End If
                    Return _FJ15
                End Get
                Set(value As String)
                    _FJ15 = value
                End Set
            End Property
            Public Property FI15 As String
                Get
                    If _FI15.NullOrWhiteSpace Then
                        _FI15 = valor
                    End If
                    Return _FI15
                End Get
                Set(value As String)
                    _FI15 = value
                End Set
            End Property
            Public Property CF15 As String
                Get
                    If _CF15.NullOrWhiteSpace Then
                        _CF15 = valor
                    End If
                    Return _CF15
                End Get
                Set(value As String)
                    _CF15 = value
                End Set
            End Property

            Public Property FJ16 As String
                Get
                    If _FJ16.NullOrWhiteSpace Then
                        _FJ16 = valor
                    End If
                    Return _FJ16
                End Get
                Set(value As String)
                    _FJ16 = value
                End Set
            End Property
            Public Property FI16 As String
                Get
                    If _FI16.NullOrWhiteSpace Then
                        _FI16 = valor
                    End If
                    Return _FI16
                End Get
                Set(value As String)
                    _FI16 = value
                End Set
            End Property
            Public Property CF16 As String
                Get
                    If _CF16.NullOrWhiteSpace Then
                        _CF16 = valor
                    End If
                    Return _CF16
                End Get
                Set(value As String)
                    _CF16 = value
                End Set
            End Property

#End Region

            Public Property Averbamentos As String
            Public Property Num_Matricula As String
            Public Property Nome As String

        End Class

        Public Class Nivel
            Inherits Disciplina

            Private _pintaNivel As Boolean
            Private _pintaValores As Boolean

            Public Property PintaNivel As Boolean
                Get
                    Return _pintaNivel
                End Get
                Friend Set(value As Boolean)
                    _pintaNivel = value
                End Set
            End Property

            Public Property PintaValores As Boolean
                Get
                    Return _pintaValores
                End Get
                Friend Set(value As Boolean)
                    _pintaValores = value
                End Set
            End Property

            Private _Disc1, _Disc2, _Disc3, _Disc4, _Disc5, _Disc6, _Disc7, _Disc8, _Disc9 As String
            Private _Disc10, _Disc11, _Disc12, _Disc13, _Disc14, _Disc15, _Disc16 As String

            Public Property Disc1 As String
                Get
                    If _Disc1.NullOrWhiteSpace Then
                        _Disc1 = "0"
                    End If
                    Return _Disc1
                End Get
                Set(value As String)
                    _Disc1 = value

                End Set
            End Property

            Public Property Disc2 As String
                Get
                    If _Disc2.NullOrWhiteSpace Then
                        _Disc2 = "0"
                    End If
                    Return _Disc2
                End Get
                Set(value As String)
                    _Disc2 = value
                End Set
            End Property

            Public Property Disc3 As String
                Get
                    If _Disc3.NullOrWhiteSpace Then
                        _Disc3 = "0"
                    End If
                    Return _Disc3
                End Get
                Set(value As String)
                    _Disc3 = value

                End Set
            End Property

            Public Property Disc4 As String
                Get
                    If _Disc4.NullOrWhiteSpace Then
                        _Disc4 = "0"
                    End If
                    Return _Disc4
                End Get
                Set(value As String)
                    _Disc4 = value
                End Set
            End Property

            Public Property Disc5 As String
                Get
                    If _Disc5.NullOrWhiteSpace Then
                        _Disc5 = "0"
                    End If
                    Return _Disc5
                End Get
                Set(value As String)
                    _Disc5 = value
                End Set
            End Property

            Public Property Disc6 As String
                Get
                    If _Disc6.NullOrWhiteSpace Then
                        _Disc6 = "0"
                    End If
                    Return _Disc6
                End Get
                Set(value As String)
                    _Disc6 = value
                End Set
            End Property

            Public Property Disc7 As String
                Get
                    If _Disc7.NullOrWhiteSpace Then
                        _Disc7 = "0"
                    End If
                    Return _Disc7
                End Get
                Set(value As String)
                    _Disc7 = value

                End Set
            End Property

            Public Property Disc8 As String
                Get
                    If _Disc8.NullOrWhiteSpace Then
                        _Disc8 = "0"
                    End If
                    Return _Disc8
                End Get
                Set(value As String)
                    _Disc8 = value


                End Set
            End Property

            Public Property Disc9 As String
                Get
                    If _Disc9.NullOrWhiteSpace Then
                        _Disc9 = "0"
                    End If
                    Return _Disc9
                End Get
                Set(value As String)
                    _Disc9 = value


                End Set
            End Property

            Public Property Disc10() As String
                Get
                    If _Disc10.NullOrWhiteSpace Then
                        _Disc10 = "0"
                    End If
                    Return _Disc10
                End Get
                Set(value As String)
                    _Disc10 = value


                End Set
            End Property

            Public Property Disc11() As String
                Get
                    If _Disc11.NullOrWhiteSpace Then
                        _Disc11 = "0"
                    End If
                    Return _Disc11
                End Get
                Set(value As String)
                    _Disc11 = value


                End Set
            End Property

            Public Property Disc12() As String
                Get
                    If _Disc12.NullOrWhiteSpace Then
                        _Disc12 = "0"
                    End If
                    Return _Disc12
                End Get
                Set(value As String)
                    _Disc12 = value

                End Set
            End Property

            Public Property Disc13() As String
                Get
                    If _Disc13.NullOrWhiteSpace Then
                        _Disc13 = "0"
                    End If
                    Return _Disc13
                End Get
                Set(value As String)
                    _Disc13 = value


                End Set
            End Property

            Public Property Disc14() As String
                Get
                    If _Disc14.NullOrWhiteSpace Then
                        _Disc14 = "0"
                    End If
                    Return _Disc14
                End Get
                Set(value As String)
                    _Disc14 = value


                End Set
            End Property

            Public Property Disc15() As String
                Get
                    If _Disc15.NullOrWhiteSpace Then
                        _Disc15 = "0"
                    End If
                    Return _Disc15
                End Get
                Set(value As String)
                    _Disc15 = value

                End Set
            End Property

            Public Property Disc16() As String
                Get
                    If _Disc16.NullOrWhiteSpace Then
                        _Disc16 = "0"
                    End If
                    Return _Disc16
                End Get
                Set(value As String)
                    _Disc16 = value

                End Set
            End Property

            Public Property Niveis As String
        End Class

        Partial Public Class Percentagem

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
            Private _TN_Disc11 As String
            Private _TN_Disc12 As String
            Private _TN_Disc13 As String
            Private _TN_Disc14 As String
            Private _TN_Disc15 As String
            Private _TN_Disc16 As String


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
            Private _PN_Disc11 As String
            Private _PN_Disc12 As String
            Private _PN_Disc13 As String
            Private _PN_Disc14 As String
            Private _PN_Disc15 As String
            Private _PN_Disc16 As String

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
            Private _TP_Disc13 As String
            Private _TP_Disc14 As String
            Private _TP_Disc15 As String
            Private _TP_Disc16 As String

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
            Private _PP_Disc13 As String
            Private _PP_Disc14 As String
            Private _PP_Disc15 As String
            Private _PP_Disc16 As String

            Public Property TN_Disc1() As String
                Get
                    If _TN_Disc1.NullOrWhiteSpace Then
                        _TN_Disc1 = "0"
                    End If
                    Return _TN_Disc1
                End Get
                Set(value As String)
                    _TN_Disc1 = value

                End Set
            End Property

            Public Property TN_Disc2() As String
                Get
                    If _TN_Disc2.NullOrWhiteSpace Then
                        _TN_Disc2 = "0"
                    End If
                    Return _TN_Disc2
                End Get
                Set(value As String)
                    _TN_Disc2 = value


                End Set
            End Property

            Public Property TN_Disc3() As String
                Get
                    If _TN_Disc3.NullOrWhiteSpace Then
                        _TN_Disc3 = "0"
                    End If
                    Return _TN_Disc3
                End Get
                Set(value As String)
                    _TN_Disc3 = value

                End Set
            End Property

            Public Property TN_Disc4() As String
                Get
                    If _TN_Disc4.NullOrWhiteSpace Then
                        _TN_Disc4 = "0"
                    End If
                    Return _TN_Disc4
                End Get
                Set(value As String)
                    _TN_Disc4 = value

                End Set
            End Property

            Public Property TN_Disc5() As String
                Get
                    If _TN_Disc5.NullOrWhiteSpace Then
                        _TN_Disc5 = "0"
                    End If
                    Return _TN_Disc5
                End Get
                Set(value As String)
                    _TN_Disc5 = value

                End Set
            End Property

        End Class

    End Class

#End Region

End Class
End Namespace

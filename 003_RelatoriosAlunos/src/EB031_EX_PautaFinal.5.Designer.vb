Imports MilaLia.Core.Extensions

Namespace Relatorios.Alunos
Partial Public Class EB031_EX_PautaFinal
    Inherits Telerik.Reporting.Report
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

        Partial Public Class Nota
            Inherits Disciplina

            Private _FJ1 As String
            Public Overloads Property FJ1 As String
                Get
                    If StringExt.NullOrWhiteSpace(_FJ1) Then
                        _FJ1 = valor
                    End If
                    Return _FJ1
                End Get
                Set(value As String)
                    _FJ1 = value
                End Set
            End Property

            Private _FI1 As String
            Public Overloads Property FI1 As String
                Get
                    If StringExt.NullOrWhiteSpace(_FI1) Then
                        _FI1 = valor
                    End If
                    Return _FI1
                End Get
                Set(value As String)
                    _FI1 = value
                End Set
            End Property

            Private _CF1 As String
            Public Overloads Property CF1 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CF1) Then
                        _CF1 = valor
                    End If
                    Return _CF1
                End Get
                Set(value As String)
                    _CF1 = value
                End Set
            End Property

            Private _FJ2 As String
            Public Overloads Property FJ2 As String
                Get
                    If StringExt.NullOrWhiteSpace(_FJ2) Then
                        _FJ2 = valor
                    End If
                    Return _FJ2
                End Get
                Set(value As String)
                    _FJ2 = value
                End Set
            End Property

            Private _FI2 As String
            Public Overloads Property FI2 As String
                Get
                    If StringExt.NullOrWhiteSpace(_FI2) Then
                        _FI2 = valor
                    End If
                    Return _FI2
                End Get
                Set(value As String)
                    _FI2 = value
                End Set
            End Property

            Private _CF2 As String
            Public Overloads Property CF2 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CF2) Then
                        _CF2 = valor
                    End If
                    Return _CF2
                End Get
                Set(value As String)
                    _CF2 = value
                End Set
            End Property

            Private _FJ3 As String
            Public Overloads Property FJ3 As String
                Get
                    If StringExt.NullOrWhiteSpace(_FJ3) Then
                        _FJ3 = valor
                    End If
                    Return _FJ3
                End Get
                Set(value As String)
                    _FJ3 = value
                End Set
            End Property

            Private _FI3 As String
            Public Overloads Property FI3 As String
                Get
                    If StringExt.NullOrWhiteSpace(_FI3) Then
                        _FI3 = valor
                    End If
                    Return _FI3
                End Get
                Set(value As String)
                    _FI3 = value
                End Set
            End Property

            Private _CF3 As String
            Public Overloads Property CF3 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CF3) Then
                        _CF3 = valor
                    End If
                    Return _CF3
                End Get
                Set(value As String)
                    _CF3 = value
                End Set
            End Property

            Private _FJ4 As String
            Public Overloads Property FJ4 As String
                Get
                    If StringExt.NullOrWhiteSpace(_FJ4) Then
                        _FJ4 = valor
                    End If
                    Return _FJ4
                End Get
                Set(value As String)
                    _FJ4 = value
                End Set
            End Property

            Private _FI4 As String
            Public Overloads Property FI4 As String
                Get
                    If StringExt.NullOrWhiteSpace(_FI4) Then
                        _FI4 = valor
                    End If
                    Return _FI4
                End Get
                Set(value As String)
                    _FI4 = value
                End Set
            End Property

            Private _CF4 As String
            Public Overloads Property CF4 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CF4) Then
                        _CF4 = valor
                    End If
                    Return _CF4
                End Get
                Set(value As String)
                    _CF4 = value
                End Set
            End Property

            Private _FJ5 As String
            Public Overloads Property FJ5 As String
                Get
                    If StringExt.NullOrWhiteSpace(_FJ5) Then
                        _FJ5 = valor
                    End If
                    Return _FJ5
                End Get
                Set(value As String)
                    _FJ5 = value
                End Set
            End Property

            Private _FI5 As String
            Public Overloads Property FI5 As String
                Get
                    If StringExt.NullOrWhiteSpace(_FI5) Then
                        _FI5 = valor
                    End If
                    Return _FI5
                End Get
                Set(value As String)
                    _FI5 = value
                End Set
            End Property

            Private _CF5 As String
            Public Overloads Property CF5 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CF5) Then
                        _CF5 = valor
                    End If
                    Return _CF5
                End Get
                Set(value As String)
                    _CF5 = value
                End Set
            End Property

            Private _FJ6 As String
            Public Overloads Property FJ6 As String
                Get
                    If StringExt.NullOrWhiteSpace(_FJ6) Then
                        _FJ6 = valor
                    End If
                    Return _FJ6
                End Get
                Set(value As String)
                    _FJ6 = value
                End Set
            End Property

            Private _FI6 As String
            Public Overloads Property FI6 As String
                Get
                    If StringExt.NullOrWhiteSpace(_FI6) Then
                        _FI6 = valor
                    End If
                    Return _FI6
                End Get
                Set(value As String)
                    _FI6 = value
                End Set
            End Property

            Private _CF6 As String
            Public Overloads Property CF6 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CF6) Then
                        _CF6 = valor
                    End If
                    Return _CF6
                End Get
                Set(value As String)
                    _CF6 = value
                End Set
            End Property

            Private _FJ7 As String
            Public Overloads Property FJ7 As String
                Get
                    If StringExt.NullOrWhiteSpace(_FJ7) Then
                        _FJ7 = valor
                    End If
                    Return _FJ7
                End Get
                Set(value As String)
                    _FJ7 = value
                End Set
            End Property

            Private _FI7 As String
            Public Overloads Property FI7 As String
                Get
                    If StringExt.NullOrWhiteSpace(_FI7) Then
                        _FI7 = valor
                    End If
                    Return _FI7
                End Get
                Set(value As String)
                    _FI7 = value
                End Set
            End Property

            Private _CF7 As String
            Public Overloads Property CF7 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CF7) Then
                        _CF7 = valor
                    End If
                    Return _CF7
                End Get
                Set(value As String)
                    _CF7 = value
                End Set
            End Property

            Private _FJ8 As String
            Public Overloads Property FJ8 As String
                Get
                    If StringExt.NullOrWhiteSpace(_FJ8) Then
                        _FJ8 = valor
                    End If
                    Return _FJ8
                End Get
                Set(value As String)
                    _FJ8 = value
                End Set
            End Property

            Private _FI8 As String
            Public Overloads Property FI8 As String
                Get
                    If StringExt.NullOrWhiteSpace(_FI8) Then
                        _FI8 = valor
                    End If
                    Return _FI8
                End Get
                Set(value As String)
                    _FI8 = value
                End Set
            End Property

            Private _CF8 As String
            Public Overloads Property CF8 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CF8) Then
                        _CF8 = valor
                    End If
                    Return _CF8
                End Get
                Set(value As String)
                    _CF8 = value
                End Set
            End Property

            Private _FJ9 As String
            Public Overloads Property FJ9 As String
                Get
                    If StringExt.NullOrWhiteSpace(_FJ9) Then
                        _FJ9 = valor
                    End If
                    Return _FJ9
                End Get
                Set(value As String)
                    _FJ9 = value
                End Set
            End Property

            Private _FI9 As String
            Public Overloads Property FI9 As String
                Get
                    If StringExt.NullOrWhiteSpace(_FI9) Then
                        _FI9 = valor
                    End If
                    Return _FI9
                End Get
                Set(value As String)
                    _FI9 = value
                End Set
            End Property

            Private _CF9 As String
            Public Overloads Property CF9 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CF9) Then
                        _CF9 = valor
                    End If
                    Return _CF9
                End Get
                Set(value As String)
                    _CF9 = value
                End Set
            End Property
            Private _FJ10 As String
            Public Overloads Property FJ10 As String
                Get
                    If StringExt.NullOrWhiteSpace(_FJ10) Then
                        _FJ10 = valor
                    End If
                    Return _FJ10
                End Get
                Set(value As String)
                    _FJ10 = value
                End Set
            End Property

            Private _FI10 As String
            Public Overloads Property FI10 As String
                Get
                    If StringExt.NullOrWhiteSpace(_FI10) Then
                        _FI10 = valor
                    End If
                    Return _FI10
                End Get
                Set(value As String)
                    _FI10 = value
                End Set
            End Property

            Private _CF10 As String
            Public Overloads Property CF10 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CF10) Then
                        _CF10 = valor
                    End If
                    Return _CF10
                End Get
                Set(value As String)
                    _CF10 = value
                End Set
            End Property
            Private _FJ11 As String
            Public Overloads Property FJ11 As String
                Get
                    If StringExt.NullOrWhiteSpace(_FJ11) Then
                        _FJ11 = valor
                    End If
                    Return _FJ11
                End Get
                Set(value As String)
                    _FJ11 = value
                End Set
            End Property

            Private _FI11 As String
            Public Overloads Property FI11 As String
                Get
                    If StringExt.NullOrWhiteSpace(_FI11) Then
                        _FI11 = valor
                    End If
                    Return _FI11
                End Get
                Set(value As String)
                    _FI11 = value
                End Set
            End Property

            Private _CF11 As String
            Public Overloads Property CF11 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CF11) Then
                        _CF11 = valor
                    End If
                    Return _CF11
                End Get
                Set(value As String)
                    _CF11 = value
                End Set
            End Property
            Private _FJ12 As String
            Public Overloads Property FJ12 As String
                Get
                    If StringExt.NullOrWhiteSpace(_FJ12) Then
                        _FJ12 = valor
                    End If
                    Return _FJ12
                End Get
                Set(value As String)
                    _FJ12 = value
                End Set
            End Property

            Private _FI12 As String
            Public Overloads Property FI12 As String
                Get
                    If StringExt.NullOrWhiteSpace(_FI12) Then
                        _FI12 = valor
                    End If
                    Return _FI12
                End Get
                Set(value As String)
                    _FI12 = value
                End Set
            End Property

            Private _CF12 As String
            Public Overloads Property CF12 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CF12) Then
                        _CF12 = valor
                    End If
                    Return _CF12
                End Get
                Set(value As String)
                    _CF12 = value
                End Set
            End Property
            Private _FJ13 As String
            Public Overloads Property FJ13 As String
                Get
                    If StringExt.NullOrWhiteSpace(_FJ13) Then
                        _FJ13 = valor
                    End If
                    Return _FJ13
                End Get
                Set(value As String)
                    _FJ13 = value
                End Set
            End Property

            Private _FI13 As String
            Public Overloads Property FI13 As String
                Get
                    If StringExt.NullOrWhiteSpace(_FI13) Then
                        _FI13 = valor
                    End If
                    Return _FI13
                End Get
                Set(value As String)
                    _FI13 = value
                End Set
            End Property

            Private _CF13 As String
            Public Overloads Property CF13 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CF13) Then
                        _CF13 = valor
                    End If
                    Return _CF13
                End Get
                Set(value As String)
                    _CF13 = value
                End Set
            End Property
            Private _FJ14 As String
            Public Overloads Property FJ14 As String
                Get
                    If StringExt.NullOrWhiteSpace(_FJ14) Then
                        _FJ14 = valor
                    End If
                    Return _FJ14
                End Get
                Set(value As String)
                    _FJ14 = value
                End Set
            End Property

            Private _FI14 As String
            Public Overloads Property FI14 As String
                Get
                    If StringExt.NullOrWhiteSpace(_FI14) Then
                        _FI14 = valor
                    End If
                    Return _FI14
                End Get
                Set(value As String)
                    _FI14 = value
                End Set
            End Property

            Private _CF14 As String
            Public Overloads Property CF14 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CF14) Then
                        _CF14 = valor
                    End If
                    Return _CF14
                End Get
                Set(value As String)
                    _CF14 = value
                End Set
            End Property
            Private _FJ15 As String
            Public Overloads Property FJ15 As String
                Get
                    If StringExt.NullOrWhiteSpace(_FJ15) Then
                        _FJ15 = valor
                    End If
                    Return _FJ15
                End Get
                Set(value As String)
                    _FJ15 = value
                End Set
            End Property

            Private _FI15 As String
            Public Overloads Property FI15 As String
                Get
                    If StringExt.NullOrWhiteSpace(_FI15) Then
                        _FI15 = valor
                    End If
                    Return _FI15
                End Get
                Set(value As String)
                    _FI15 = value
                End Set
            End Property

            Private _CF15 As String
            Public Overloads Property CF15 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CF15) Then
                        _CF15 = valor
                    End If
                    Return _CF15
                End Get
                Set(value As String)
                    _CF15 = value
                End Set
            End Property
            Private _FJ16 As String
            Public Overloads Property FJ16 As String
                Get
                    If StringExt.NullOrWhiteSpace(_FJ16) Then
                        _FJ16 = valor
                    End If
                    Return _FJ16
                End Get
                Set(value As String)
                    _FJ16 = value
                End Set
            End Property

            Private _FI16 As String
            Public Overloads Property FI16 As String
                Get
                    If StringExt.NullOrWhiteSpace(_FI16) Then
                        _FI16 = valor
                    End If
                    Return _FI16
                End Get
                Set(value As String)
                    _FI16 = value
                End Set
            End Property

            Private _CF16 As String
            Public Overloads Property CF16 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CF16) Then
                        _CF16 = valor
                    End If
                    Return _CF16
                End Get
                Set(value As String)
                    _CF16 = value
                End Set
            End Property
            Private _N1 As String
            ''' <summary>
            ''' Nota da 1ª Disciplina
            ''' </summary>
            Public Overloads Property N1 As String
                Get
                    If StringExt.NullOrWhiteSpace(_N1) Then
                        _N1 = valor
                    End If
                    Return _N1
                End Get
                Set(value As String)
                    _N1 = value
                End Set
            End Property

            Private _EX1 As String
            ''' <summary>
            ''' Nota do EXAME da 1ª Disciplina
            ''' </summary>
            Public Overloads Property EX1 As String
                Get
                    If StringExt.NullOrWhiteSpace(_EX1) Then
                        _EX1 = valor
                    End If
                    Return _EX1
                End Get
                Set(value As String)
                    _EX1 = value
                End Set
            End Property
            Private _N2 As String
            ''' <summary>
            ''' Nota da 2ª Disciplina
            ''' </summary>
            Public Overloads Property N2 As String
                Get
                    If StringExt.NullOrWhiteSpace(_N2) Then
                        _N2 = valor
                    End If
                    Return _N2
                End Get
                Set(value As String)
                    _N2 = value
                End Set
            End Property

            Private _EX2 As String
            ''' <summary>
            ''' Nota do EXAME da 2ª Disciplina
            ''' </summary>
            Public Overloads Property EX2 As String
                Get
                    If StringExt.NullOrWhiteSpace(_EX2) Then
                        _EX2 = valor
                    End If
                    Return _EX2
                End Get
                Set(value As String)
                    _EX2 = value
                End Set
            End Property
            Private _N3 As String
            ''' <summary>
            ''' Nota da 3ª Disciplina
            ''' </summary>
            Public Overloads Property N3 As String
                Get
                    If StringExt.NullOrWhiteSpace(_N3) Then
                        _N3 = valor
                    End If
                    Return _N3
                End Get
                Set(value As String)
                    _N3 = value
                End Set
            End Property

            Private _EX3 As String
            ''' <summary>
            ''' Nota do EXAME da 3ª Disciplina
            ''' </summary>
            Public Overloads Property EX3 As String
                Get
                    If StringExt.NullOrWhiteSpace(_EX3) Then
                        _EX3 = valor
                    End If
                    Return _EX3
                End Get
                Set(value As String)
                    _EX3 = value
                End Set
            End Property
            Private _N4 As String
            ''' <summary>
            ''' Nota da 4ª Disciplina
            ''' </summary>
            Public Overloads Property N4 As String
                Get
                    If StringExt.NullOrWhiteSpace(_N4) Then
                        _N4 = valor
                    End If
                    Return _N4
                End Get
                Set(value As String)
                    _N4 = value
                End Set
            End Property

            Private _EX4 As String
            ''' <summary>
            ''' Nota do EXAME da 4ª Disciplina
            ''' </summary>
            Public Overloads Property EX4 As String
                Get
                    If StringExt.NullOrWhiteSpace(_EX4) Then
                        _EX4 = valor
                    End If
                    Return _EX4
                End Get
                Set(value As String)
                    _EX4 = value
                End Set
            End Property
            Private _N5 As String
            ''' <summary>
            ''' Nota da 5ª Disciplina
            ''' </summary>
            Public Overloads Property N5 As String
                Get
                    If StringExt.NullOrWhiteSpace(_N5) Then
                        _N5 = valor
                    End If
                    Return _N5
                End Get
                Set(value As String)
                    _N5 = value
                End Set
            End Property

            Private _EX5 As String
            ''' <summary>
            ''' Nota do EXAME da 5ª Disciplina
            ''' </summary>
            Public Overloads Property EX5 As String
                Get
                    If StringExt.NullOrWhiteSpace(_EX5) Then
                        _EX5 = valor
                    End If
                    Return _EX5
                End Get
                Set(value As String)
                    _EX5 = value
                End Set
            End Property
            Private _N6 As String
            ''' <summary>
            ''' Nota da 6ª Disciplina
            ''' </summary>
            Public Overloads Property N6 As String
                Get
                    If StringExt.NullOrWhiteSpace(_N6) Then
                        _N6 = valor
                    End If
                    Return _N6
                End Get
                Set(value As String)
                    _N6 = value
                End Set
            End Property

            Private _EX6 As String
            ''' <summary>
            ''' Nota do EXAME da 6ª Disciplina
            ''' </summary>
            Public Overloads Property EX6 As String
                Get
                    If StringExt.NullOrWhiteSpace(_EX6) Then
                        _EX6 = valor
                    End If
                    Return _EX6
                End Get
                Set(value As String)
                    _EX6 = value
                End Set
            End Property
            Private _N7 As String
            ''' <summary>
            ''' Nota da 7ª Disciplina
            ''' </summary>
            Public Overloads Property N7 As String
                Get
                    If StringExt.NullOrWhiteSpace(_N7) Then
                        _N7 = valor
                    End If
                    Return _N7
                End Get
                Set(value As String)
                    _N7 = value
                End Set
            End Property

            Private _EX7 As String
            ''' <summary>
            ''' Nota do EXAME da 7ª Disciplina
            ''' </summary>
            Public Overloads Property EX7 As String
                Get
                    If StringExt.NullOrWhiteSpace(_EX7) Then
                        _EX7 = valor
                    End If
                    Return _EX7
                End Get
                Set(value As String)
                    _EX7 = value
                End Set
            End Property
            Private _N8 As String
            ''' <summary>
            ''' Nota da 8ª Disciplina
            ''' </summary>
            Public Overloads Property N8 As String
                Get
                    If StringExt.NullOrWhiteSpace(_N8) Then
                        _N8 = valor
                    End If
                    Return _N8
                End Get
                Set(value As String)
                    _N8 = value
                End Set
            End Property

            Private _EX8 As String
            ''' <summary>
            ''' Nota do EXAME da 8ª Disciplina
            ''' </summary>
            Public Overloads Property EX8 As String
                Get
                    If StringExt.NullOrWhiteSpace(_EX8) Then
                        _EX8 = valor
                    End If
                    Return _EX8
                End Get
                Set(value As String)
                    _EX8 = value
                End Set
            End Property

            Private _N9 As String
            ''' <summary>
            ''' Nota da 9ª Disciplina
            ''' </summary>
            Public Overloads Property N9 As String
                Get
                    If StringExt.NullOrWhiteSpace(_N9) Then
                        _N9 = valor
                    End If
                    Return _N9
                End Get
                Set(value As String)
                    _N9 = value
                End Set
            End Property

            Private _EX9 As String
            ''' <summary>
            ''' Nota do EXAME da 9ª Disciplina
            ''' </summary>
            Public Overloads Property EX9 As String
                Get
                    If StringExt.NullOrWhiteSpace(_EX9) Then
                        _EX9 = valor
                    End If
                    Return _EX9
                End Get
                Set(value As String)
                    _EX9 = value
                End Set
            End Property

            Private _N10 As String
            ''' <summary>
            ''' Nota da 10ª Disciplina
            ''' </summary>
            Public Overloads Property N10 As String
                Get
                    If StringExt.NullOrWhiteSpace(_N10) Then
                        _N10 = valor
                    End If
                    Return _N10
                End Get
                Set(value As String)
                    _N10 = value
                End Set
            End Property

            Private _EX10 As String
            ''' <summary>
            ''' Nota do EXAME da 10ª Disciplina
            ''' </summary>
            Public Overloads Property EX10 As String
                Get
                    If StringExt.NullOrWhiteSpace(_EX10) Then
                        _EX10 = valor
                    End If
                    Return _EX10
                End Get
                Set(value As String)
                    _EX10 = value
                End Set
            End Property

            Private _N11 As String
            ''' <summary>
            ''' Nota da 11ª Disciplina
            ''' </summary>
            Public Overloads Property N11 As String
                Get
                    If StringExt.NullOrWhiteSpace(_N11) Then
                        _N11 = valor
                    End If
                    Return _N11
                End Get
                Set(value As String)
                    _N11 = value
                End Set
            End Property

            Private _EX11 As String
            ''' <summary>
            ''' Nota do EXAME da 11ª Disciplina
            ''' </summary>
            Public Overloads Property EX11 As String
                Get
                    If StringExt.NullOrWhiteSpace(_EX11) Then
                        _EX11 = valor
                    End If
                    Return _EX11
                End Get
                Set(value As String)
                    _EX11 = value
                End Set
            End Property

            Private _N12 As String
            ''' <summary>
            ''' Nota da 12ª Disciplina
            ''' </summary>
            Public Overloads Property N12 As String
                Get
                    If StringExt.NullOrWhiteSpace(_N12) Then
                        _N12 = valor
                    End If
                    Return _N12
                End Get
                Set(value As String)
                    _N12 = value
                End Set
            End Property

            Private _EX12 As String
            ''' <summary>
            ''' Nota do EXAME da 12ª Disciplina
            ''' </summary>
            Public Overloads Property EX12 As String
                Get
                    If StringExt.NullOrWhiteSpace(_EX12) Then
                        _EX12 = valor
                    End If
                    Return _EX12
                End Get
                Set(value As String)
                    _EX12 = value
                End Set
            End Property

            Private _N13 As String
            ''' <summary>
            ''' Nota da 13ª Disciplina
            ''' </summary>
            Public Overloads Property N13 As String
                Get
                    If StringExt.NullOrWhiteSpace(_N13) Then
                        _N13 = valor
                    End If
                    Return _N13
                End Get
                Set(value As String)
                    _N13 = value
                End Set
            End Property

            Private _EX13 As String
            ''' <summary>
            ''' Nota do EXAME da 13ª Disciplina
            ''' </summary>
            Public Overloads Property EX13 As String
                Get
                    If StringExt.NullOrWhiteSpace(_EX13) Then
                        _EX13 = valor
                    End If
                    Return _EX13
                End Get
                Set(value As String)
                    _EX13 = value
                End Set
            End Property

            Private _N14 As String
            ''' <summary>
            ''' Nota da 14ª Disciplina
            ''' </summary>
            Public Overloads Property N14 As String
                Get
                    If StringExt.NullOrWhiteSpace(_N14) Then
                        _N14 = valor
                    End If
                    Return _N14
                End Get
                Set(value As String)
                    _N14 = value
                End Set
            End Property

            Private _EX14 As String
            ''' <summary>
            ''' Nota do EXAME da 14ª Disciplina
            ''' </summary>
            Public Overloads Property EX14 As String
                Get
                    If StringExt.NullOrWhiteSpace(_EX14) Then
                        _EX14 = valor
                    End If
                    Return _EX14
                End Get
                Set(value As String)
                    _EX14 = value
                End Set
            End Property

            Private _N15 As String
            ''' <summary>
            ''' Nota da 15ª Disciplina
            ''' </summary>
            Public Overloads Property N15 As String
                Get
                    If StringExt.NullOrWhiteSpace(_N15) Then
                        _N15 = valor
                    End If
                    Return _N15
                End Get
                Set(value As String)
                    _N15 = value
                End Set
            End Property

            Private _EX15 As String

            Private _N16 As String

            Private _EX16 As String

        End Class
    End Class
End Class
End Namespace

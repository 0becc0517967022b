Imports MilaLia.Core.Extensions
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Namespace Relatorios.Alunos
    Partial Public Class AN10
        Inherits Telerik.Reporting.Report
        Partial Public Class Formula
            Public Class Nota
                Inherits Disciplina

                ''' <summary>
                ''' The placeholder of the report the row is given to, which its blank columns read.
                ''' </summary>
                Friend valor As String

                Private _CAP1 As String
                Private _CPE1 As String
                Private _CF1 As String
                Private _CAP2 As String
                Private _CPE2 As String
                Private _CF2 As String
                Private _CAP3 As String
                Private _CPE3 As String
                Private _CF3 As String
                Private _CAP4 As String
                Private _CPE4 As String
                Private _CF4 As String
                Private _CAP5 As String
                Private _CPE5 As String
                Private _CF5 As String
                Private _CAP6 As String
                Private _CPE6 As String
                Private _CF6 As String
                Private _CAP7 As String
                Private _CPE7 As String
                Private _CF7 As String
                Private _CAP8 As String
                Private _CPE8 As String
                Private _CF8 As String
                Private _CAP9 As String
                Private _CPE9 As String
                Private _CF9 As String
                Private _CAP10 As String
                Private _CPE10 As String
                Private _CF10 As String
                Private _CAP11 As String
                Private _CPE11 As String
                Private _CF11 As String
                Private _CAP12 As String
                Private _CPE12 As String
                Private _CF12 As String
                Private _CAP13 As String
                Private _CPE13 As String
                Private _CF13 As String
                Private _CAP14 As String
                Private _CPE14 As String
                Private _CF14 As String
                Private _CAP15 As String
                Private _CPE15 As String
                Private _CF15 As String
                Private _CAP16 As String
                Private _CPE16 As String
                Private _CF16 As String

                Public Sub New()
                    Me.ComSombreado = True
                End Sub

                Public Property ComSombreado As Boolean

#Region "Sufixo 1"

                Public Property CAP1 As String
                    Get
                        If Me._CAP1.NullOrWhiteSpace Then Me._CAP1 = valor
                        Return _CAP1
                    End Get
                    Set(value As String)
                        Me._CAP1 = value
                    End Set
                End Property

                Public Property CPE1 As String
                    Get
                        If Me._CPE1.NullOrWhiteSpace Then Me._CPE1 = valor
                        Return _CPE1
                    End Get
                    Set(value As String)
                        Me._CPE1 = value
                    End Set
                End Property

                Public Property CF1 As String
                    Get
                        If Me._CF1.NullOrWhiteSpace Then Me._CF1 = valor
                        Return _CF1
                    End Get
                    Set(value As String)
                        Me._CF1 = value
                    End Set
                End Property


#End Region
#Region "Sufixo 2"
                Public Property CAP2 As String
                    Get
                        If Me._CAP2.NullOrWhiteSpace Then Me._CAP2 = valor
                        Return _CAP2
                    End Get
                    Set(value As String)
                        Me._CAP2 = value
                    End Set
                End Property

                Public Property CPE2 As String
                    Get
                        If Me._CPE2.NullOrWhiteSpace Then Me._CPE2 = valor
                        Return _CPE2
                    End Get
                    Set(value As String)
                        Me._CPE2 = value
                    End Set
                End Property

                Public Property CF2 As String
                    Get
                        If Me._CF2.NullOrWhiteSpace Then Me._CF2 = valor
                        Return _CF2
                    End Get
                    Set(value As String)
                        Me._CF2 = value
                    End Set
                End Property


#End Region
#Region "Sufixo 3"

                Public Property CAP3 As String
                    Get
                        If Me._CAP3.NullOrWhiteSpace Then Me._CAP3 = valor
                        Return _CAP3
                    End Get
                    Set(value As String)
                        Me._CAP3 = value
                    End Set
                End Property

                Public Property CPE3 As String
                    Get
                        If Me._CPE3.NullOrWhiteSpace Then Me._CPE3 = valor
                        Return _CPE3
                    End Get
                    Set(value As String)
                        Me._CPE3 = value
                    End Set
                End Property

                Public Property CF3 As String
                    Get
                        If Me._CF3.NullOrWhiteSpace Then Me._CF3 = valor
                        Return _CF3
                    End Get
                    Set(value As String)
                        Me._CF3 = value
                    End Set
                End Property


#End Region
#Region "Sufixo 4"

                Public Property CAP4 As String
                    Get
                        If Me._CAP4.NullOrWhiteSpace Then Me._CAP4 = valor
                        Return _CAP4
                    End Get
                    Set(value As String)
                        Me._CAP4 = value
                    End Set
                End Property

                Public Property CPE4 As String
                    Get
                        If Me._CPE4.NullOrWhiteSpace Then Me._CPE4 = valor
                        Return _CPE4
                    End Get
                    Set(value As String)
                        Me._CPE4 = value
                    End Set
                End Property

                Public Property CF4 As String
                    Get
                        If Me._CF4.NullOrWhiteSpace Then Me._CF4 = valor
                        Return _CF4
                    End Get
                    Set(value As String)
                        Me._CF4 = value
                    End Set
                End Property


#End Region
#Region "Sufixo 5"

                Public Property CAP5 As String
                    Get
                        If Me._CAP5.NullOrWhiteSpace Then Me._CAP5 = valor
                        Return _CAP5
                    End Get
                    Set(value As String)
                        Me._CAP5 = value
                    End Set
                End Property

                Public Property CPE5 As String
                    Get
                        If Me._CPE5.NullOrWhiteSpace Then Me._CPE5 = valor
                        Return _CPE5
                    End Get
                    Set(value As String)
                        Me._CPE5 = value
                    End Set
                End Property

                Public Property CF5 As String
                    Get
                        If Me._CF5.NullOrWhiteSpace Then Me._CF5 = valor
                        Return _CF5
                    End Get
                    Set(value As String)
                        Me._CF5 = value
                    End Set
                End Property


#End Region
#Region "Sufixo 6"

                Public Property CAP6 As String
                    Get
                        If Me._CAP6.NullOrWhiteSpace Then Me._CAP6 = valor
                        Return _CAP6
                    End Get
                    Set(value As String)
                        Me._CAP6 = value
                    End Set
                End Property

                Public Property CPE6 As String
                    Get
                        If Me._CPE6.NullOrWhiteSpace Then Me._CPE6 = valor
                        Return _CPE6
                    End Get
                    Set(value As String)
                        Me._CPE6 = value
                    End Set
                End Property

                Public Property CF6 As String
                    Get
                        If Me._CF6.NullOrWhiteSpace Then Me._CF6 = valor
                        Return _CF6
                    End Get
                    Set(value As String)
                        Me._CF6 = value
                    End Set
                End Property


#End Region
#Region "Sufixo 7"
                Public Property CAP7 As String
                    Get
                        If Me._CAP7.NullOrWhiteSpace Then Me._CAP7 = valor
                        Return _CAP7
                    End Get
                    Set(value As String)
                        Me._CAP7 = value
                    End Set
                End Property

                Public Property CPE7 As String
                    Get
                        If Me._CPE7.NullOrWhiteSpace Then Me._CPE7 = valor
                        Return _CPE7
                    End Get
                    Set(value As String)
                        Me._CPE7 = value
                    End Set
                End Property

                Public Property CF7 As String
                    Get
                        If Me._CF7.NullOrWhiteSpace Then Me._CF7 = valor
                        Return _CF7
                    End Get
                    Set(value As String)
                        Me._CF7 = value
                    End Set
                End Property


#End Region
#Region "Sufixo 8"
                Public Property CAP8 As String
                    Get
                        If Me._CAP8.NullOrWhiteSpace Then Me._CAP8 = valor
                        Return _CAP8
                    End Get
                    Set(value As String)
                        Me._CAP8 = value
                    End Set
                End Property

                Public Property CPE8 As String
                    Get
                        If Me._CPE8.NullOrWhiteSpace Then Me._CPE8 = valor
                        Return _CPE8
                    End Get
                    Set(value As String)
                        Me._CPE8 = value
                    End Set
                End Property

                Public Property CF8 As String
                    Get
                        If Me._CF8.NullOrWhiteSpace Then Me._CF8 = valor
                        Return _CF8
                    End Get
                    Set(value As String)
                        Me._CF8 = value
                    End Set
                End Property


#End Region
#Region "Sufixo 9"

                Public Property CAP9 As String
                    Get
                        If Me._CAP9.NullOrWhiteSpace Then Me._CAP9 = valor
                        Return _CAP9
                    End Get
                    Set(value As String)
                        Me._CAP9 = value
                    End Set
                End Property

                Public Property CPE9 As String
                    Get
                        If Me._CPE9.NullOrWhiteSpace Then Me._CPE9 = valor
                        Return _CPE9
                    End Get
                    Set(value As String)
                        Me._CPE9 = value
                    End Set
                End Property

                Public Property CF9 As String
                    Get
                        If Me._CF9.NullOrWhiteSpace Then Me._CF9 = valor
                        Return _CF9
                    End Get
                    Set(value As String)
                        Me._CF9 = value
                    End Set
                End Property

                Public Property CAP10 As String
                    Get
                        If Me._CAP10.NullOrWhiteSpace Then Me._CAP10 = valor
                        Return _CAP10
                    End Get
                    Set(value As String)
                        Me._CAP10 = value
                    End Set
                End Property

                Public Property CPE10 As String
                    Get
                        If Me._CPE10.NullOrWhiteSpace Then Me._CPE10 = valor
                        Return _CPE10
                    End Get
                    Set(value As String)
                        Me._CPE10 = value
                    End Set
                End Property

                Public Property CF10 As String
                    Get
                        If Me._CF10.NullOrWhiteSpace Then Me._CF10 = valor
                        Return _CF10
                    End Get
                    Set(value As String)
                        Me._CF10 = value
                    End Set
                End Property


                Public Property CAP11 As String
                    Get
                        If Me._CAP11.NullOrWhiteSpace Then Me._CAP11 = valor
                        Return _CAP11
                    End Get
                    Set(value As String)
                        Me._CAP11 = value
                    End Set
                End Property

                Public Property CPE11 As String
                    Get
                        If Me._CPE11.NullOrWhiteSpace Then Me._CPE11 = valor
                        Return _CPE11
                    End Get
                    Set(value As String)
                        Me._CPE11 = value
                    End Set
                End Property

                Public Property CF11 As String
                    Get
                        If Me._CF11.NullOrWhiteSpace Then Me._CF11 = valor
                        Return _CF11
                    End Get
                    Set(value As String)
                        Me._CF11 = value
                    End Set
                End Property


                Public Property CAP12 As String
                    Get
                        If Me._CAP12.NullOrWhiteSpace Then Me._CAP12 = valor
                        Return _CAP12
                    End Get
                    Set(value As String)
                        Me._CAP12 = value
                    End Set
                End Property

                Public Property CPE12 As String
                    Get
                        If Me._CPE12.NullOrWhiteSpace Then Me._CPE12 = valor
                        Return _CPE12
                    End Get
                    Set(value As String)
                        Me._CPE12 = value
                    End Set
                End Property

                Public Property CF12 As String
                    Get
                        If Me._CF12.NullOrWhiteSpace Then Me._CF12 = valor
                        Return _CF12
                    End Get
                    Set(value As String)
                        Me._CF12 = value
                    End Set
                End Property


                Public Property CAP13 As String
                    Get
                        If Me._CAP13.NullOrWhiteSpace Then Me._CAP13 = valor
                        Return _CAP13
                    End Get
                    Set(value As String)
                        Me._CAP13 = value
                    End Set
                End Property

                Public Property CPE13 As String
                    Get
                        If Me._CPE13.NullOrWhiteSpace Then Me._CPE13 = valor
                        Return _CPE13
                    End Get
                    Set(value As String)
                        Me._CPE13 = value
                    End Set
                End Property

                Public Property CF13 As String
                    Get
                        If Me._CF13.NullOrWhiteSpace Then Me._CF13 = valor
                        Return _CF13
                    End Get
                    Set(value As String)
                        Me._CF13 = value
                    End Set
                End Property

                Public Property CAP14 As String
                    Get
                        If Me._CAP14.NullOrWhiteSpace Then Me._CAP14 = valor
                        Return _CAP14
                    End Get
                    Set(value As String)
                        Me._CAP14 = value
                    End Set
                End Property

                Public Property CPE14 As String
                    Get
                        If Me._CPE14.NullOrWhiteSpace Then Me._CPE14 = valor
                        Return _CPE14
                    End Get
                    Set(value As String)
                        Me._CPE14 = value
                    End Set
                End Property

                Public Property CF14 As String
                    Get
                        If Me._CF14.NullOrWhiteSpace Then Me._CF14 = valor
                        Return _CF14
                    End Get
                    Set(value As String)
                        Me._CF14 = value
                    End Set
                End Property


                Public Property CAP15 As String
                    Get
                        If Me._CAP15.NullOrWhiteSpace Then Me._CAP15 = valor
                        Return _CAP15
                    End Get
                    Set(value As String)
                        Me._CAP15 = value
                    End Set
                End Property

                Public Property CPE15 As String
                    Get
                        If Me._CPE15.NullOrWhiteSpace Then Me._CPE15 = valor
                        Return _CPE15
                    End Get
                    Set(value As String)
                        Me._CPE15 = value
                    End Set
                End Property

                Public Property CF15 As String
                    Get
                        If Me._CF15.NullOrWhiteSpace Then Me._CF15 = valor
                        Return _CF15
                    End Get
                    Set(value As String)
                        Me._CF15 = value
                    End Set
                End Property


                Public Property CAP16 As String
                    Get
                        If Me._CAP16.NullOrWhiteSpace Then Me._CAP16 = valor
                        Return _CAP16
                    End Get
                    Set(value As String)
                        Me._CAP16 = value
                    End Set
                End Property

                Public Property CPE16 As String
                    Get
                        If Me._CPE16.NullOrWhiteSpace Then Me._CPE16 = valor
                        Return _CPE16
                    End Get
                    Set(value As String)
                        Me._CPE16 = value
                    End Set
                End Property

                Public Property CF16 As String
                    Get
                        If Me._CF16.NullOrWhiteSpace Then Me._CF16 = valor
                        Return _CF16
                    End Get
                    Set(value As String)
                        Me._CF16 = value
                    End Set
                End Property


#End Region


                Public Property Averbamentos As String

                Public Property Num_Matricula As String
                Public Property Nome As String

            End Class
        End Class

    End Class
End Namespace

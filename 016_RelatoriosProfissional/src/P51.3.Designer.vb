Imports MilaLia.Core.Extensions

Partial Class P51
    Inherits Telerik.Reporting.Report
 
    Partial Public Class Formula

        Private _Parametro As String
        Private _Classificacao As String

        Public Property Campo14 As String

        Public Property Campo15 As String

        Public Property Campo16 As String

        Public Property Campo17 As String

        Public Property Campo18 As String

        Public Property Campo19 As String

        Public Property Campo20 As String

        Public Property Campo21 As String

        Public Property Campo22 As String

        Public Property Campo23 As String

        Public Property Campo24 As String

        Public Property Campo25 As String

        Public Property Campo26 As String

        Public Property Campo27 As String

        Public Property Campo28 As String

        Public Property Campo29 As String

        Public Property Campo30 As String

        Public Property Campo31 As String

        Public Property Campo32 As String

        Public Property Campo33 As String

        Public Property Campo34 As String

        Public Property Campo35 As String

        Public Property Campo36 As String

        Public Property Campo37 As String

        Public Property Campo38 As String

        Public Property Campo39 As String

        Public Property Campo40 As String

        Public Property Campo41 As String

        Public Property Campo42 As String

        Public Property Campo43 As String

        Public Property Campo44 As String

        Public Property Campo45 As String

        Public Property Campo46 As String

        Public Property Campo47 As String

        Public Property Campo48 As String

        Public Property Campo49 As String

        Public Property Campo50 As String

        Public Property Campo51 As String

        Public Property Campo52 As String

        Public Property Campo68 As String

        Public Property Campo69 As String

        Public Property Campo70 As String

        REM Legenda
        Public Property FaltasInjustificadas As Integer

        Public Property FaltasJustificadas As Integer


        Public ReadOnly Property TemDominio As Boolean
            Get
                Return Not Dominio.NullOrEmpty()
            End Get
        End Property


        Public Property Dominio As String

        Public Property Class_Dominio As String

        Public Property Parametro As String
            Get
                If _Parametro.NullOrWhiteSpace() Then
                    Me._Parametro = ""
                End If
                Return Me._Parametro
            End Get
            Set(value As String)
                Me._Parametro = value
            End Set
        End Property

        Public Property Classificacao As String
            Get
                If _Classificacao.NullOrWhiteSpace() Then
                    Me._Classificacao = ""
                End If
                Return Me._Classificacao
            End Get
            Set(value As String)
                Me._Classificacao = value
            End Set
        End Property

    End Class


End Class

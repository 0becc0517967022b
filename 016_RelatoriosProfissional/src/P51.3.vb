' Holds the P51 Telerik report's public data types and feeds the global-evaluation data into its
' ParametroAvaliacao1 member. The two AddSourceToAvaliacaoGlobal overloads only forward their
' argument there. The nested classes are plain property holders. Source pairs a Formula row with a
' Configuracao of display switches, and Construtor carries string fields.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Partial Public Class P51
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Takes ParametroAvaliacao.Formula items, which is a different type from the nested
    ''' P51.Formula declared below.
    ''' </summary>
    Public Sub AddSourceToAvaliacaoGlobal(source As IEnumerable(Of ParametroAvaliacao.Formula))
        ParametroAvaliacao1.AddSource(source)
    End Sub

    ''' <summary>
    ''' The compiler picks this overload or the one above from the argument's static type, so both
    ''' kinds of caller reach the same AddSource target.
    ''' </summary>
    Public Sub AddSourceToAvaliacaoGlobal(source As DataTable)
        ParametroAvaliacao1.AddSource(source)
    End Sub

#Region "Classes"
    ''' <summary>
    ''' A Formula row and its Configuracao travel together, but neither property is set on
    ''' construction, so both start as Nothing.
    ''' </summary>
    Public Class Source
        Public Property Data As Formula
        Public Property Conf As Configuracao
    End Class
    ''' <summary>
    ''' A new instance shows the global evaluation and most sections, while the signature, P51a/b/d,
    ''' destinatario, averbamento, domínio and Intercalar switches start False.
    ''' </summary>
    Public Class Configuracao
        Public Property MostraAssinaturaEE As Boolean
        Public Property MostraAvalQualitativa As Boolean = True
        Public Property MostraDificuldades As Boolean = True
        Public Property MostraEstrategias As Boolean = True
        Public Property MostraObservacoes As Boolean = True
        Public Property MostraObservacoesDisciplina As Boolean = True
        Public Property MostraFCTPAP As Boolean = True
        Public Property P51a As Boolean
        Public Property P51b As Boolean
        Public Property P51d As Boolean
        Public Property P51_ComCondicaoDestinatario As Boolean
        Public Property MostraAverbamento As Boolean = False
        Public Property MostraNotaDominio As Boolean = False
        Public Property MostraDominio As Boolean = False
        Public Property Intercalar As Boolean = False
        Public Property MostraAvaliacaoGlobal As Boolean = True
    End Class
    ''' <summary>
    ''' Every property starts as Nothing until a caller assigns it.
    ''' </summary>
    Public Class Construtor
        Public Property NomeMod As String
        Public Property NomeCurso As String
        Public Property AnoInicioFim As String
        Public Property AnoLetivoCorrente As String
        Public Property CodigoPostal As String
        Public Property DiretorTurma As String
        Public Property EncEducacao As String
        Public Property Morada As String
        Public Property Observacoes As String
        Public Property Periodo As String
        Public Property Turma As String
        Public Property TituloDT As String
        Public Property NotaPAP As String
        Public Property Averbamento As String
        Public Property Alineas As String
    End Class
    Partial Public Class Formula

        Public Property NumProcesso As String
        Public Property Nome As String
        Public Property Disciplina As String

        ''' <summary>
        ''' Campo1 to Campo13 are untyped string slots whose meaning depends on what fills them.
        ''' </summary>
        Public Property Campo1 As String
        Public Property Campo2 As String
        Public Property Campo3 As String
        Public Property Campo4 As String
        Public Property Campo5 As String
        Public Property Campo6 As String
        Public Property Campo7 As String
        Public Property Campo8 As String
        Public Property Campo9 As String
        Public Property Campo10 As String
        Public Property Campo11 As String
        Public Property Campo12 As String
        Public Property Campo13 As String

    End Class

#End Region

End Class

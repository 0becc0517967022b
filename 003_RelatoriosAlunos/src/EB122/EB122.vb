' Holds the data for report EB122 as string properties and builds the HTML block for the
' guardian's address window from some of them. Formula pairs a point number with its description.
' Construtor carries the report's general fields and, through a read-only property, rebuilds that
' HTML on every read, passing each inserted value through Utils.ToHtml.
Option Explicit On
Option Strict On

Namespace Relatorios.Alunos.EB122
    Public Class Formula
        Public Property NumeroPonto As String
        Public Property DescricaoPonto As String
    End Class

    Public Class Construtor
        ''' <summary>
        ''' Starts as "EB122" but has a setter, so callers can overwrite it.
        ''' </summary>
        Public Property IDRelatorio As String = "EB122" 'Identificador único do relatório

        'Dados genéricos do relatório
        Public Property CodigoPostalEE As String
        Public Property Data As String
        Public Property DataPorExtenso As String
        Public Property EncEducacao As String
        Public Property Freguesia As String
        Public Property Hora As String
        Public Property Localidade As String
        Public Property MoradaEE As String
        Public Property NomeAluno As String
        Public Property NomeEE As String
        Public Property NumProcesso As String
        Public Property Observacoes As String
        Public Property Sala As String
        Public Property Ano As String
        Public Property Turma As String
        Public Property NomeDT As String


        'Dados dos itens da fórmula do relatório
        Protected Friend ReadOnly Property TextoJanelaMorada As String
            Get
                Dim resultado As String
                ' Built as a fixed heading, then the guardian's name in bold, then address and
                ' postal code on two lines of one paragraph; only the last paragraph has no
                ' trailing newline.
                resultado = "<p><b>Ex.mo(a) Sr.(a) Encarregado(a) de Educação</b></p>" & Environment.NewLine
                resultado &= "<p>" & Environment.NewLine
                resultado &= String.Format("<b>{0}</b><br/>", Utils.ToHtml(Me.NomeEE)) & Environment.NewLine
                resultado &= "</p>" & Environment.NewLine
                resultado &= String.Format("<p>{0}<br/>{1}</p>", Utils.ToHtml(Me.MoradaEE), Utils.ToHtml(Me.CodigoPostalEE))
                Return resultado
            End Get
        End Property

    End Class

End Namespace

' Fills a Telerik report that prints a guardian's request about a student, using values passed in
' a Construtor object. The constructor first builds the designer's report items, then applies
' shared settings through Utils, then sets each text and HTML item from the data, mostly through
' FormatWith placeholders.
Imports MilaLia.Core.Extensions
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Partial Public Class P59

    Public Sub New(ByVal dados As Construtor)
        MyBase.New()

        'This call is required by the Telerik Reporting Designer.
        InitializeComponent()

        ' Called after InitializeComponent, because the report items it reaches through Me are
        ' created there.
        Utils.SetDadosComuns(Me)
        'Add any initialization after the InitializeComponent() call.
        Me.txtCargoDireccaoUpper.Value = dados.CargoDireccaoUpperCase
        ' For example, a NomeEscolaUpperCase of "ESCOLA X" becomes "DA ESCOLA X".
        Me.txtNomeEscolaUpper.Value = "DA {0}".FormatWith(dados.NomeEscolaUpperCase)

        ' Placeholders {0} to {7} take the arguments in order, so reordering the argument list
        ' changes which value lands where.
        Me.HtmlDetails.Value = "{0}, encarregada de educação do(a) aluno(a) <span style=""color:navy"">{1}</span> , nascido(a) em {2}, {3}, a frequentar o {4}º Ano, da turma {5}, com o n.º {6}, vem requerer <span style=""color:navy"">{7}</span> do seu educando(a).".FormatWith(dados.NomeEE, dados.NomeAluno, dados.DataNascimento, dados.Freguesia, dados.AnoEscolaAtual, dados.Turma, dados.NumAluno, dados.Requerimento)

        Me.txtCargoDireccao.Value = dados.CargoDireccao
        Me.txtCargoServicosAdministrativos.Value = dados.CargoServicosAdministrativos
        Me.txtLocalData.Value = "{0}, {1}".FormatWith(dados.Local, dados.Data)
        Me.htmlNumProcesso.Value = "N.º de Processo <b>{0}</b>".FormatWith(dados.NumProcesso)
    End Sub

    ''' <summary>
    ''' Carries the report's values as plain properties.
    ''' </summary>
    Public Class Construtor
        Public Property AnoEscolaAtual As String
        Public Property CargoDireccao As String
        Public Property CargoDireccaoUpperCase As String
        Public Property CargoServicosAdministrativos As String
        Public Property Data As String
        Public Property DataNascimento As String
        Public Property Freguesia As String
        Public Property Local As String
        Public Property NomeAluno As String
        Public Property NomeEE As String
        Public Property NomeEscola As String
        Public Property NomeEscolaUpperCase As String
        Public Property NumAluno As Integer
        Public Property NumProcesso As Integer
        Public Property Requerimento As String
        Public Property Turma As String
    End Class

End Class

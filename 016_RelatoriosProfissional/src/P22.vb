' Fills a Telerik report with a training contract: the constructor writes the module name and the
' contract's opening sentence from a Construtor's values, and AddSource binds a list of Formula
' items (clause, title, description) as the report's data. A caller builds the report with New,
' then calls AddSource.
Imports System.Data

Imports MilaLia.Core.Extensions
Imports MilaLia.Core.Extensions.Data

Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Partial Public Class P22
    Inherits Telerik.Reporting.Report

#Region " CONSTRUTOR "

    Public Sub New(ByVal dados As Construtor)
        InitializeComponent()

        'Dados Comuns a todos os Relatórios
        SetDadosComuns(Me)

        Me.txtNomeMod.Value = dados.NomeMod
        ' VB's & operator treats a Nothing property as empty text, so a missing value leaves a gap
        ' in the sentence instead of failing.
        Me.txtContrato.Value = "Aos " & dados.Dia & " dias do mês de " & dados.Mes & " de " & dados.Ano & ", na(o) " & dados.CargoDireccao & ", entre a(o) Escola/Agrupamento, " _
                            & "a seguir designada(o) como Primeiro Outorgante, representada(o) pelo(a) seu(a) " & dados.Cargo & ", " & dados.NomePresCE & ", e " _
                            & "o(a) " & dados.NomeAluno & ",residente em " & dados.MoradaAluno & ", portador(a) do(a) " & dados.TipoIdentificacao & " nº " _
                            & dados.NumeroIdentificacao & " , designado(a) como Segundo(a) Outorgante,lavrou-se o presente contrato de formação, nos termos e condições seguintes:"

    End Sub

#End Region

#Region " FORMULA "

    Public Class Formula

#Region " PROPRIEDADES "

        Public Property Clausula As String
        Public Property Titulo As String
        Public Property Descricao As String

#End Region

    End Class

    Public Class Construtor

#Region " PROPRIEDADES "

        Public Property NomeMod As String
        Public Property Ano As String
        Public Property CargoDireccao As String
        Public Property Dia As String
        Public Property Mes As String
        Public Property MoradaAluno As String
        Public Property NomeAluno As String
        Public Property NomeEscola As String
        Public Property NomePresCE As String
        Public Property Cargo As String
        Public Property TipoIdentificacao As String
        Public Property NumeroIdentificacao As String

#End Region

    End Class

#End Region

#Region " FONTES "

    Public Overloads Sub AddSource(ByVal items As IEnumerable(Of [P22].Formula))
        ' Each call replaces any earlier data source, so only the last call's items are shown.
        MyBase.DataSource = items
    End Sub

    Public Overloads Sub AddSource(source As DataTable)
        ' Converts the table to Formula items first, so both overloads end at the same assignment.
        Me.AddSource(source.ToTypedList(Of [P22].Formula)())
    End Sub

#End Region

End Class

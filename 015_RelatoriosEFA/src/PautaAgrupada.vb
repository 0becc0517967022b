' Builds a grouped table report whose value columns are split into pages of at most MaxColunas
' columns. The constructor binds the header and footer data held in Construtor. SetDataSource then
' passes the column groups and rows to BuildDados, which cuts them into page-sized Dados slices.
' BuildLinhas renders each slice as a subreport in its own group header. Slicing consumes the
' caller's lists: taken columns and fields are removed from the input Dados, so each later page
' starts where the previous one ended.
Imports System
Imports System.Drawing
Imports System.Windows.Forms
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports System.Collections.Generic
Imports System.Drawing.Printing
Imports MilaLia


Public Partial Class PautaAgrupada
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Largest number of columns one page slice may hold; it is also the step of the paging loop.
    ''' </summary>
    Private Const MaxColunas As Integer = 20

    Public Class Construtor
        Public Property NomeEscola As String
        Public Property Turma As String

        Public Property Mediador As String
        Public Property Diretor As String

        Public Property Legenda As String
        Public Property ImagemRodape As System.Drawing.Image

    End Class

    ''' <summary>
    ''' Binds the report to the Construtor instance and places its footer image; the table pages are
    ''' added only when SetDataSource is called afterwards.
    ''' </summary>
    Public Sub New(dados As Construtor)
        InitializeComponent()
        Utils.SetDadosComuns(Me)

        pbLogoRodape.Value = dados.ImagemRodape

        Me.DataSource = dados
    End Sub

    Public Sub SetDataSource(dados As Dados, comSombreado As Boolean)
        BuildDados(dados, MaxColunas, comSombreado)
    End Sub

    Private Sub BuildDados(dados As Dados, maxColunas As Integer, comSombreado As Boolean)
        Dim resultado As List(Of Dados) = New List(Of Dados)

        Dim qtdColunas As Integer = dados.GrupoColunas.Sum(Function(x) x.Colunas.Count)

        Dim qtdRegistros As Integer = maxColunas
        Dim inicio As Integer = 1
        Dim fim As Integer = qtdColunas

        ' Runs once per page: with 27 columns the index takes 1 and 21, giving two pages, while
        ' zero columns gives no iterations and no pages.
        For index As Integer = inicio To fim Step qtdRegistros

            Dim Cabecalho As Dados = New Dados()
            Cabecalho.GrupoColunas = New List(Of Grupo)

            Dim counter As Integer = 0

            ' Fills the page from the groups in order, skipping groups already emptied by earlier
            ' pages; groups of 12 and 15 columns give page one 12 plus 8 columns and page two the
            ' last 7, with the second group's name shown on both pages.
            For Each g As Grupo In dados.GrupoColunas.Where(Function(x) x.Colunas.Count > 0)
                If counter = maxColunas Then
                    Exit For
                End If

                Dim pageItens As List(Of String) = g.Colunas.Take(maxColunas - counter).ToList()

                Dim qtd As Integer = pageItens.Count

                Dim page As Grupo = New Grupo()
                page.NomeGrupo = g.NomeGrupo
                page.Colunas = pageItens

                Cabecalho.GrupoColunas.Add(page)

                ' Removing the taken columns from the input lets the next pass continue where this
                ' page ended.
                g.Colunas.RemoveRange(0, qtd)

                counter = counter + qtd
            Next

            ' The column count of this page sets how many fields each row contributes, so row
            ' cells line up with the header columns.
            Dim maxColunasMatriz As Integer = Cabecalho.GrupoColunas.Sum(Function(x) x.Colunas.Count)

            Cabecalho.Linhas = New List(Of Linhas)
            counter = 0

            For Each l As Linhas In dados.Linhas.Where(Function(x) x.Campos.Count > 0)
                If counter = maxColunas Then
                    Exit For
                End If

                ' Takes the row's next fields in the same order the columns were taken, so field n
                ' of a row stays under column n of the page.
                Dim pageItens As List(Of String) = l.Campos.Take(maxColunasMatriz).ToList()

                Dim qtd As Integer = pageItens.Count

                Dim page As Linhas = New Linhas()
                page.Numero = l.Numero
                page.Nome = l.Nome
                page.Nota = l.Nota
                page.Campos = pageItens

                Cabecalho.Linhas.Add(page)

                ' Drops the consumed fields so the next page reads the following ones.
                l.Campos.RemoveRange(0, qtd)

            Next

            resultado.Add(Cabecalho)
        Next

        BuildLinhas(resultado, comSombreado)
    End Sub

    ''' <summary>
    ''' Each slice becomes a subreport placed in a new group header section, so every page of
    ''' columns is rendered as a separate block in page order.
    ''' </summary>
    Private Sub BuildLinhas(dados As List(Of Dados), comSombreado As Boolean)
        For Each item As Dados In dados

            Dim subreport As SubReportPautaAgrupada = New SubReportPautaAgrupada()
            subreport.SetSource(item, comSombreado)

            Dim sr As New Telerik.Reporting.SubReport()
            Utils.SetSubReport(sr, subreport)

            Dim group As New Telerik.Reporting.Group()
            Dim groupHeaderSection As New Telerik.Reporting.GroupHeaderSection()
            groupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Cm(2.5)
            ' The GUID suffix keeps each generated section name distinct, since one section is
            ' created per page.
            groupHeaderSection.Name = "groupHeaderSection" & System.Guid.NewGuid.ToString
            groupHeaderSection.Items.Add(sr)
            group.GroupHeader = groupHeaderSection
            Items.Add(groupHeaderSection)
            Groups.Add(group)
        Next
    End Sub

    Public Class Dados
        Public Property GrupoColunas As List(Of Grupo)
        Public Property Linhas As List(Of Linhas)

        Public Sub New()

        End Sub

        Public Sub New(grupoColunas As List(Of Grupo), linhas As List(Of Linhas))
            Me.GrupoColunas = grupoColunas
            Me.Linhas = linhas
        End Sub
    End Class

    Public Class Grupo
        Public Property NomeGrupo As String
        ''' <summary>
        ''' Starts as an empty list, so an instance built with the parameterless constructor can be
        ''' counted and sliced.
        ''' </summary>
        Public Property Colunas As List(Of String) = New List(Of String)

        Public Sub New()

        End Sub

        Public Sub New(nomeGrupo As String, colunas As List(Of String))
            Me.NomeGrupo = nomeGrupo
            Me.Colunas = colunas
        End Sub
    End Class

    Public Class Linhas

        Public Property Numero As Integer
        Public Property Nome As String
        Public Property Nota As String

        Public Property Campos As List(Of String) = New List(Of String)

        Public Sub New()

        End Sub

        Public Sub New(numero As Integer, nome As String, nota As String, campos As List(Of String))
            Me.Numero = numero
            Me.Nome = nome
            Me.Nota = nota
            Me.Campos = campos
        End Sub
    End Class

End Class

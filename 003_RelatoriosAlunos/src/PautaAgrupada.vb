' Builds a grouped grade-sheet report whose header data comes from the constructor and whose body
' is split into pages of at most eight columns. SetDataSource hands the full grid to BuildDados,
' which cuts it into column-limited slices, and BuildLinhas turns each slice into a subreport
' placed in its own group header. The input passed to SetDataSource is consumed as it is sliced:
' its column and field lists are emptied.
Namespace Relatorios.Alunos
Partial Public Class PautaAgrupada
    Inherits Telerik.Reporting.Report

    Public Sub New(ByVal dados As Construtor)

        InitializeComponent()

        Utils.SetDadosComuns(Me)

        ' The Construtor header values become the report's own data source, separate from the grid
        ' given later through SetDataSource.
        Me.DataSource = dados

    End Sub

    Public Sub SetDataSource(ByVal dados As Dados)
        BuildDados(dados, MaxColunas)

    End Sub

    Private Const MaxColunas As Integer = 8
  
    ''' <summary>
    ''' Iterates ceil(total/maxColunas) times; e.g. groups A(5) and B(6) give 11 columns, so i=1,9
    ''' makes two slices.
    ''' </summary>
    Private Sub BuildDados(ByVal dados As Dados, ByVal maxColunas As Integer)

        Dim listaDados As New List(Of Dados)

        Dim totalColunas As Integer = dados.GrupoColunas.Sum(Function(x) x.Colunas.Count)

        For i As Integer = 1 To totalColunas Step maxColunas
            Dim novo As New Dados
            novo.GrupoColunas = New List(Of Grupo)

            Dim cntColunasGrupo As Integer = 0

            ' Groups already emptied by earlier slices are skipped, so a group split across slices
            ' repeats its name. In the example, slice 1 takes A's 5 columns and 3 of B's, and
            ' slice 2 takes B's last 3.
            For Each item In dados.GrupoColunas.Where(Function(x) x.Colunas.Count > 0)

                If cntColunasGrupo = maxColunas Then Exit For

                Dim cols As List(Of String) = item.Colunas.Take(maxColunas - cntColunasGrupo).ToList
                Dim qtdeColunasAdicionadas As Integer = cols.Count

                Dim g As New Grupo With {
                    .NomeGrupo = item.NomeGrupo,
                    .Colunas = cols
                }
                novo.GrupoColunas.Add(g)

                ' Removing the taken columns from the source is what moves the next slice forward.
                item.Colunas.RemoveRange(0, qtdeColunasAdicionadas)

                cntColunasGrupo += qtdeColunasAdicionadas

            Next

            Dim totalColunasGrupo As Integer = novo.GrupoColunas.Sum(Function(x) x.Colunas.Count)

            novo.Linhas = New List(Of Linhas)

            Dim cntLinhas As Integer = 0

            ' Rows whose fields are already used up are left out of this slice.
            For Each item In dados.Linhas.Where(Function(x) x.Campos.Count > 0)

                If cntLinhas = maxColunas Then Exit For

                ' Assumes each row's Campos follow the same order as the columns, so taking the
                ' first totalColunasGrupo fields (8 then 3 in the example) aligns them with this
                ' slice's headers.
                Dim cols As List(Of String) = item.Campos.Take(totalColunasGrupo).ToList
                Dim qtdeColunasAdicionadas As Integer = cols.Count

                Dim g As New Linhas With {
                    .Numero = item.Numero,
                    .Nome = item.Nome,
                    .Nota = item.Nota,
                    .Campos = cols
                }
                novo.Linhas.Add(g)

                item.Campos.RemoveRange(0, qtdeColunasAdicionadas)

            Next

            listaDados.Add(novo)

        Next

        BuildLinhas(listaDados)

    End Sub

    Private Sub BuildLinhas(ByVal dados As List(Of Dados))

        For Each dado In dados

            ' One subreport per slice, each placed in the header of a new group, so the slices
            ' print one after another.
            Dim subP As New SubReportPautaAgrupada()
            subP.SetSource(dado)

            Dim s As New Telerik.Reporting.SubReport()
            Utils.SetSubReport(s, subP)

            Dim g As New Telerik.Reporting.Group
            Dim gp As New Telerik.Reporting.GroupHeaderSection()
            gp.Height = Telerik.Reporting.Drawing.Unit.Cm(2.5)
            ' The GUID suffix gives each generated section a distinct name.
            gp.Name = "groupHeaderSection" & System.Guid.NewGuid().ToString()
            gp.Items.Add(s)

            g.GroupHeader = gp
            Me.Items.Add(gp)
            Me.Groups.Add(g)
        Next

    End Sub

    Public Class Construtor
        Public Property NomeEscola As String
        Public Property Turma As String
        Public Property Disciplina As String
        Public Property Ano As String
        Public Property AnoLetivo As String
        Public Property TipoInstrumento As String
        Public Property Legenda As String
        Public Property NomeProfessor As String
        Public Property NomeRelatorio As String
    End Class

    Public Class Dados

        Public Property GrupoColunas As List(Of Grupo)

        Public Property Linhas As List(Of Linhas)

        Sub New()

        End Sub

        Sub New(ByVal grupoColunas As List(Of Grupo), ByVal linhas As List(Of Linhas))
            Me.GrupoColunas = grupoColunas
            Me.Linhas = linhas
        End Sub

    End Class

    Public Class Grupo

        Public Property NomeGrupo As String

        ''' <summary>
        ''' Initialized here so a Grupo made with the empty constructor has a usable list.
        ''' </summary>
        Public Property Colunas As New List(Of String)

        Sub New()
        End Sub

        Sub New(nomeGrupo As String, colunas As List(Of String))
            Me.NomeGrupo = nomeGrupo
            Me.Colunas = colunas
        End Sub

    End Class


    Public Class Linhas
        Public Property Numero As Integer

        Public Property Nome As String

        Public Property Nota As String

        ''' <summary>
        ''' Also initialized, so the slicing code can take from and remove fields of a default
        ''' Linhas.
        ''' </summary>
        Public Property Campos As New List(Of String)

        Sub New()

        End Sub

        Sub New(numero As Integer, nome As String, nota As String, campos As List(Of String))

            Me.Numero = numero
            Me.Nome = nome
            Me.Nota = nota
            Me.Campos = campos

        End Sub

    End Class

End Class
End Namespace

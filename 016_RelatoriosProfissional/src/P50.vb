' Builds a Telerik minutes report for a pedagogical team meeting. The constructor copies the
' header values from a Construtor object into text boxes and composes the opening sentence from
' them. The report's own rows are Formula items. The agenda and deliberated-matters data go to two
' embedded subreports through forwarding methods, so callers construct first and then call the
' AddSource methods.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports MilaLia.Core.Extensions.Data
Imports MilaLia.Core.Extensions

Partial Public Class P50


#Region "Construtor"
    Class Construtor
        Public Property Ano As String
        Public Property AnoLetivo As String
        Public Property CargoDireccao As String
        Public Property DiadoMes As String
        Public Property HoraActa As String
        Public Property Mes As String
        Public Property NomeCurso As String
        Public Property Periodo As String
        Public Property PresidenteEscola As String
        Public Property Secretario As String
        Public Property Turma As String
        Public Property NomeMod As String

    End Class
#End Region

#Region "Classe para Toda a Acta"
    Public Class Formula
        Property Disciplina As String
        Public Property AssuntosDeliberacoes As String
        Public Property Docente As String
    End Class
#End Region
    ''' <param name="dados">Classe auxiliar com os dados para o cabeçalho</param>
    Public Sub New(dados As Construtor, Optional Com_pag_antes_assuntos_deliberados As Boolean = False)

        InitializeComponent()

        'Nome das escolas e licença
        Utils.SetDadosComuns(Me)

        ' For example, AnoLetivo "A" and Periodo "2" give "A - 2".
        txtAnoLetivoPeriodo.Value = "{0} - {1}".FormatWith(dados.AnoLetivo, dados.Periodo)

        txtTurma.Value = dados.Turma

        ' The placeholders take, in order, day, month, year, hour, president and secretary.
        txtDiaMesAnoHoraActa.Value = "Aos {0} dias do mês de {1} do ano de {2}, pelas {3}, reuniu-se a Equipa Pedagógica, presidida por {4} e secretariada por {5}, com a seguinte ordem de trabalhos:".FormatWith(dados.DiadoMes, dados.Mes, dados.Ano, dados.HoraActa, dados.PresidenteEscola, dados.Secretario)

        txtNomeCurso.Value = dados.NomeCurso
        txtCargoDireccao.Value = dados.CargoDireccao
        txtNomeMod.Value = dados.NomeMod

        ' When true, the report footer starts on a new page.
        If Com_pag_antes_assuntos_deliberados Then
            Me.ReportFooterSection1.PageBreak = PageBreak.Before
        End If

    End Sub


#Region "3 métodos para alimentar com dados"
    ''' <summary>
    ''' The report's detail rows bind to these items.
    ''' </summary>
    Public Sub AddSource(items As IEnumerable(Of Formula))
        Me.DataSource = items
    End Sub

    ''' <summary>
    ''' Converts the table with the ToTypedList extension and reuses the typed overload, so both
    ''' overloads set the same DataSource.
    ''' </summary>
    Sub AddSource(source As DataTable)
        AddSource(source.ToTypedList(Of Formula))
    End Sub

    ''' <summary>
    ''' Passes the data to the agenda subreport's own AddSource. This report keeps no copy.
    ''' </summary>
    Sub AddSourceToOrdemTrabalhos(source As IEnumerable(Of OrdemTrabalhos.Formula))
        OrdemTrabalhos1.AddSource(source)
    End Sub
    Sub AddSourceToOrdemTrabalhos(source As DataTable)
        OrdemTrabalhos1.AddSource(source)
    End Sub

    ''' <summary>
    ''' Passes the data to the deliberated-matters subreport in the same way.
    ''' </summary>
    Sub AddSourceToAssuntosTratados(source As IEnumerable(Of AssuntosTratadosDeliberados.Formula))
        AssuntosTratadosDeliberados1.AddSource(source)
    End Sub
    Sub AddSourceToAssuntosTratados(source As DataTable)
        AssuntosTratadosDeliberados1.AddSource(source)
    End Sub

#End Region

End Class

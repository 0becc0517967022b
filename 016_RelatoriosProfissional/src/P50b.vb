' Fills a Telerik report of meeting minutes. The constructor copies the header values from a
' Construtor object into text boxes and can push the report footer onto a new page. The AddSource
' overloads then either bind Formula rows to the report itself or pass data to the OrdemTrabalhos1
' and AssuntosTratadosDeliberados1 subreports.
Imports MilaLia.Core.Extensions
Imports MilaLia.Core.Extensions.Data

Partial Public Class P50b

    ''' <summary>
    ''' Row shape for the report's own data source. The DataTable overload of AddSource converts its
    ''' rows into this type.
    ''' </summary>
    Class Formula
    Public Property Disciplina As String
    Public Property AssuntosDeliberacoes As String
    Public Property Docente As String
End Class


Class Construtor 
   
    Public Property Ano  As String
    Public Property AnoLetivo  As String
    Public Property CargoDireccao As String
    Public Property DiadoMes  As String
    Public Property HoraActa  As String
    Public Property Mes  As String
    Public Property NomeCurso  As String
    Public Property Periodo  As String
    Public Property PresidenteEscola  As String
    Public Property Secretario  As String
    Public Property Turma  As String
    Public Property NomeMod As String
End Class

    Sub New(ByVal dados as Construtor, Optional ByVal Com_pag_antes_assuntos_deliberados as Boolean = False)
        InitializeComponent()
        Utils.SetDadosComuns(Me)

        ' FormatWith fills the placeholders in order, so AnoLetivo "A" and Periodo "2" give "A -
        ' 2". The same text goes into both period boxes.
        txtAnoLetivoPeriodo.Value = "{0} - {1}".FormatWith(dados.AnoLetivo,dados.Periodo)
        txtAnoLetivoPeriodo2.Value = "{0} - {1}".FormatWith(dados.AnoLetivo,dados.Periodo)
        txtTurma.Value = dados.Turma

        'DADOS DO CABEÇALHO DADOS DO MODULO PROFISSIONAL
        txtDiaMesAnoHoraActa.Value="Aos {0} dias do mês de {1} do ano de {2}, pelas {3}, reuniu-se a Equipa Pedagógica, presidida por {4} e secretariada por {5}, com a seguinte ordem de trabalhos:".FormatWith(dados.DiadoMes,dados.Mes,dados.Ano,dados.HoraActa,dados.PresidenteEscola,dados.Secretario)

        txtNomeCurso.Value = dados.NomeCurso
        txtCargoDireccao.Value= dados.CargoDireccao
        txtNomeMod.Value = dados.NomeMod
        'Terminado. Findo passo a página


        If(Com_pag_antes_assuntos_deliberados)then
                Me.ReportFooterSection1.PageBreak = Telerik.Reporting.PageBreak.Before
        End If
    End Sub

    Public Sub AddSource (ByVal items As IEnumerable(of Formula))
           Me.DataSource = items
    End Sub

      Public Sub AddSource (ByVal source As DataTable)
        ' Converts the table and reuses the IEnumerable overload, so both inputs end in the same
        ' DataSource assignment.
        AddSource (source.ToTypedList(of Formula))
    End Sub

    Public Sub AddSourceToOrdemTrabalhos (ByVal source As IEnumerable(Of OrdemTrabalhos.Formula))
        OrdemTrabalhos1.AddSource (source)
    End Sub

    ''' <summary>
    ''' Passes the table to the subreport unchanged, and that subreport's own AddSource converts it.
    ''' </summary>
    Public Sub AddSourceToOrdemTrabalhos(ByVal source As DataTable)
        OrdemTrabalhos1.AddSource(source)
    End Sub

   Public Sub AddSourceToAssuntosTratados (ByVal source As IEnumerable(Of AssuntosTratadosDeliberados.Formula))
        AssuntosTratadosDeliberados1.AddSource (source)
    End Sub

    Public Sub AddSourceToAssuntosTratados(ByVal source As DataTable)
        AssuntosTratadosDeliberados1.AddSource(source)
    End Sub

End Class

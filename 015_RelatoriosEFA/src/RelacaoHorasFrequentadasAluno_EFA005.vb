Imports MilaLia.Core.Extensions.Data

Partial Public Class RelacaoHorasFrequentadasAluno_EFA005
    Inherits Telerik.Reporting.Report

    Private WithEvents txtEscolaLicenciada As Telerik.Reporting.TextBox
    Private WithEvents txtNomeMod As Telerik.Reporting.TextBox
    Private WithEvents pbLogoCentral As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoDireita As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoEsquerda As Telerik.Reporting.PictureBox

    Partial Public Class Construtor

        ''' <summary>
        ''' Nome do Curso 
        ''' </summary>
        Public Property Curso As String

        ''' <summary>
        ''' Data de Inicio (ignora-se o Ano pois ele aparecera logo abaixo do Mes)
        ''' </summary>
        Public Property DataInicio As String

        ''' <summary>
        '''  Data de FIM (ignora-se o Ano pois ele aparecera logo abaixo do Mes)
        ''' </summary>
        Public Property DataFim As String

        ''' <summary>
        ''' Turma do Aluno 
        ''' </summary>
        Public Property NomeTurma As String

        ''' <summary>
        ''' Ano
        ''' </summary>
        Public Property Ano As String

        ''' <summary>
        ''' Mes
        ''' </summary>
        Public Property Mes As String

        ''' <summary>
        '''  Nome do modulo entra ao lado do Curso ( Nome Curso (MODULO ATUAL) )
        ''' </summary>
        Public Property NomeMod As String

        ''' <summary>
        ''' Nome da Escola Licenciada
        ''' </summary>
        Public Property EscolaLicenciada As String

    End Class

    ''' <summary>
    ''' All header values come from dados and are copied as given, with no formatting or null checks
    ''' in this constructor.
    ''' </summary>
    Public Sub New(dados As Construtor, config As Configuracao)
        ' Required for telerik Reporting designer support
        InitializeComponent()

        ' This must stay after InitializeComponent, because the text boxes and picture boxes are
        ' created there. Any value assigned before that call would hit a field that is still
        ' Nothing and throw.
        Utils.SetDadosComuns(Me)

        Me.txtCurso.Value = dados.Curso

        ' The start and end dates are placed as strings. They are expected to leave out the year,
        ' because txtAno shows it under the month.
        Me.txtDataFim.Value = dados.DataFim
        Me.txtDataInicio.Value = dados.DataInicio
        Me.txtNomeMod.Value = dados.NomeMod
        Me.txtAno.Value = dados.Ano
        Me.txtMes.Value = dados.Mes

        Me.txtNomeTurma.Value = dados.NomeTurma
        Me.txtEscolaLicenciada.Value = dados.EscolaLicenciada
        Me.txtEmpresa.Value = dados.Empresa


        ' Each day box gets its value unchanged from dados, so any blanking or rounding must
        ' already be done by the caller.
        Me.txtDia1.Value = dados.Dia1
        Me.txtDia2.Value = dados.Dia2
        Me.txtDia3.Value = dados.Dia3
        Me.txtDia4.Value = dados.Dia4
        Me.txtDia5.Value = dados.Dia5
        Me.txtDia6.Value = dados.Dia6
        Me.txtDia7.Value = dados.Dia7
        Me.txtDia8.Value = dados.Dia8
        Me.txtDia9.Value = dados.Dia9
        Me.txtDia10.Value = dados.Dia10
        Me.txtDia11.Value = dados.Dia11
        Me.txtDia12.Value = dados.Dia12
        Me.txtDia13.Value = dados.Dia13
        Me.txtDia14.Value = dados.Dia14
        Me.txtDia15.Value = dados.Dia15
        Me.txtDia16.Value = dados.Dia16
        Me.txtDia17.Value = dados.Dia17
        Me.txtDia18.Value = dados.Dia18
        Me.txtDia19.Value = dados.Dia19
        Me.txtDia20.Value = dados.Dia20
        Me.txtDia21.Value = dados.Dia21
        Me.txtDia22.Value = dados.Dia22
        Me.txtDia23.Value = dados.Dia23

        Me.txtNomeEscola.Value = dados.Escola

    End Sub

    ''' <summary>
    ''' Preenche a lista de source com base nos ITEM
    ''' </summary>
    Public Sub AddSource(item As IEnumerable(Of RelacaoHorasFrequentadasAluno_EFA005.Formula))
        ' This replaces any source assigned earlier. If AddSource is called twice, only the last
        ' list is shown.
        Me.DataSource = item
    End Sub

    ''' <summary>
    ''' Preenche a lista de Soruce com base no DataTable
    ''' </summary>
    Public Sub AddSource(source As DataTable)
        ' Each DataTable row is turned into a Formula by ToTypedList and then goes through the
        ' other overload, so both entry points set DataSource the same way.
        Me.AddSource(source.ToTypedList(Of RelacaoHorasFrequentadasAluno_EFA005.Formula))
    End Sub

    ''' <summary>
    ''' Converte o Valor passado para Horas com 2 casas decimais exemplo de output( '00.00' ), converte tbm o seu conteudo para string vazio
    ''' caso Source seja Zero
    ''' </summary>
    Public Shared Function DblToStringPreencheVazio(source As Double) As String
        ' Passing True makes a zero value come back as an empty string instead of 00.00, so days
        ' with no attendance print blank. The function is Public Shared so report expressions can
        ' call it for each row without a report instance.
        Return Utils.DoubleToStringPreencheVazio2CasasDecimais(source, True)
    End Function

End Class

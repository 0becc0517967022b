' Fills the text fields of a certificate-style report from a Construtor data object when the
' report is created, after InitializeComponent and Utils.SetDadosComuns(Me) have run. Some values
' are copied as they are, and others are placed into fixed Portuguese sentences. The Configuracao
' passed in is kept for the report's later use.
Imports System.Globalization
Imports MilaLia.Core.Extensions

Partial Public Class P020
    ''' <summary>
    ''' ReadOnly, so it can only be set in the constructor.
    ''' </summary>
    Private ReadOnly ReportConfigs As Configuracao

    Public Sub New(dados As Construtor, conf As Configuracao)
        InitializeComponent()

        Utils.SetDadosComuns(Me)

        ' The integer process number goes into the {0} placeholder, and the strong tags stay in
        ' the stored value.
        Me.txtConstaNumProcesso.Value = "Consta dos documentos arquivados neste Estabelecimento de Ensino com o processo <strong>{0}</strong>.".FormatWith(dados.NumProcesso)

        Me.txtCodigoEscola.Value = "Código Escola - {0}".FormatWith(dados.CodigoEscola)

        Me.txtCargosServicosAdministrativos.Value = dados.CargosServicosAdministrativos
        Me.txtChefeSAE.Value = dados.ChefeSAE

        ' Both strings are joined with nothing added between them.
        Me.txtConcelhoEscolaDataCertidao.Value = dados.ConcelhoEscola & dados.DataCertidao

        ' Writes the birth date as day/month/year with zero padding, e.g. "25/03/2004".
        Me.txtParaDevidosEfeitos.Value = "&nbsp;&nbsp;&nbsp;Para os devidos efeitos e a pedido do interessado, certifica-se que <strong>{0}</strong>, filho(a) de {1} e de {2}, nascido em {3}, portador do {4} Nº {5} {6} :".FormatWith(dados.NomeAluno, dados.NomePai, dados.NomeMae, dados.DataNascimento.ToString("dd/MM/yyyy", CultureInfo.InvariantCulture), dados.TipoID, dados.NumBI, dados.NumerosIdentificativos)

        Me.txtEstadoMatricula.Value = dados.EstadoMatricula
        Me.txtEstadoMatriculaAnterior.Value = dados.EstadoMatriculaAnterior

        Me.txtNomeMod.Value = dados.NomeMod
        Me.txtEscolaLicenciada.Value = dados.EscolaLicenciada

        Me.txtTelfEscola.Value = dados.TelfEscola
        Me.txtFaxEscola.Value = dados.FaxEscola

        ' Stored last, after every field has been filled.
        Me.ReportConfigs = conf
    End Sub

    ''' <summary>
    ''' Wraps a Configuracao in a single property.
    ''' </summary>
    Public Class Source
        Public Property Conf As Configuracao
    End Class

    Public Class Configuracao
        ''' <summary>
        ''' Report option flag, carried by the Configuracao passed to the constructor.
        ''' </summary>
        Public Property MostraLicenciamento As Boolean
    End Class

    ''' <summary>
    ''' Plain data holder for the values the constructor reads. DataNascimento is a DateTime and
    ''' NumProcesso an Int32, and all other properties are strings.
    ''' </summary>
    Public Class Construtor
        Public Property NomeMod As String
        Public Property Empresa As String
        Public Property EscolaLicenciada As String

        Public Property CodigoEscola As String
        Public Property NomeEscola As String

        Public Property NomeAluno As String
        Public Property NomePai As String
        Public Property NomeMae As String
        Public Property DataNascimento As DateTime
        Public Property TipoID As String
        Public Property NumBI As String
        Public Property NumerosIdentificativos As String
        Public Property EstadoMatricula As String
        Public Property EstadoMatriculaAnterior As String
        Public Property NumProcesso As Int32
        Public Property CargosServicosAdministrativos As String
        Public Property ChefeSAE As String
        Public Property ContatosEscola As String
        Public Property ConcelhoEscola As String
        Public Property DataCertidao As String
        Public Property TelfEscola As String
        Public Property FaxEscola As String
    End Class
End Class

' Fills a Telerik report with one company's details. The caller builds a Construtor with string
' fields and passes it to the constructor. The constructor sets up the designer layout, applies
' the shared header, footer and title through Utils, then copies each field into its own text box.
Partial Public Class P57
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Plain string carrier with no checks, so each value reaches its text box as given.
    ''' </summary>
    Public Class Construtor
        Public Property AtividadePrincipal As String
        Public Property CAE As String
        Public Property Cod_Postal As String
        Public Property DesignacaoSocialEmpresa As String
        Public Property Email As String
        Public Property Morada As String
        Public Property NaturezaJuridica As String
        Public Property NIPC As String
        Public Property NumTelefone As String
        Public Property Observacoes As String
        Public Property Representante_Cargo As String
        Public Property Representante_Nome As String
        Public Property NomeMod As String
    End Class

    Sub New(ByVal dados As P57.Construtor)
        'Obrigatório para o suporte do designer de relatórios. Não remover.
        InitializeComponent()

        'Adicione qualquer outro código de inicialização após a InitializeComponent()

        'Define os campos cabeçalho, rodapé e título.
        Utils.SetDadosComuns(Me)

        ' If dados is Nothing, this first dereference throws a NullReferenceException.
        Me.txtAtividadePrincipal.Value = dados.AtividadePrincipal
        Me.txtCAE.Value = dados.CAE
        ' Field and box names do not always match, so keep these pairs aligned when renaming.
        Me.txtCodigoPostal.Value = dados.Cod_Postal
        Me.txtDesignacaoSocialEmpresa.Value = dados.DesignacaoSocialEmpresa
        Me.txtEmail.Value = dados.Email
        Me.txtMorada.Value = dados.Morada
        Me.txtNaturezaJuridica.Value = dados.NaturezaJuridica
        Me.txtNIPC.Value = dados.NIPC
        Me.txtObservacoes.Value = dados.Observacoes
        Me.txtRepresentanteCargo.Value = dados.Representante_Cargo
        Me.txtRepresentanteNome.Value = dados.Representante_Nome
        Me.txtTelefone.Value = dados.NumTelefone
        Me.txtNomeMod.Value = dados.NomeMod

    End Sub

End Class

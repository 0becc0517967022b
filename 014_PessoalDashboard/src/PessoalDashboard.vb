''' <summary>
''' Stores a Dashboard, connection parameters and a month value, and Populate forwards them straight
''' to the ctrDespesa child control. DataSource only replaces the stored Dashboard and does not
''' refresh the child.
''' </summary>
Public Class PessoalDashboard
    Private dtSource As Dashboard
    Private _ParamsBD As ParametrosLigacaoBD
    Private _MesVencimento As Int32

    Public Sub New()
        InitializeComponent()
    End Sub

    Public Sub Populate(ByVal source As Dashboard, ByVal ParamsBD As ParametrosLigacaoBD, ByVal MesVencimento As Int32)
        dtSource = source
        _ParamsBD = ParamsBD
        _MesVencimento = MesVencimento
        MostraDespesa()
    End Sub
    Private Sub MostraDespesa()
        ctrDespesa.Populate(dtSource, _ParamsBD, _MesVencimento)
    End Sub

    Public Sub DataSource(ByVal source As Dashboard)
        dtSource = source
    End Sub
End Class

Namespace Relatorios.Alunos.S003F_PF_PFS_alineas
''' <summary>
''' Classe parcial com o código de inicialização
''' </summary>
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report


	''' <summary>
	''' ctor
	''' </summary>
	Public Sub New()

		MyBase.New()

		' InitializeComponent runs before SetDadosComuns, so the report layout exists before the
		' shared school details are applied to this report. Keep this order if more setup steps
		' are added.
		Call Me.InitializeComponent()

		' Popula informações comuns
		Call Utils.SetDadosComuns(Me)

	End Sub

	''' <summary>
	''' Binds the report to one calculated Formula record, so the report shows a single student
	''' rather than a list. Call it before the report is rendered.
	''' </summary>
	Public Sub SetToReport(item As Formula)

		' Assigning DataSource replaces any source set earlier, so only the last item passed is
		' shown.
		Me.DataSource = item

	End Sub


End Class
End Namespace

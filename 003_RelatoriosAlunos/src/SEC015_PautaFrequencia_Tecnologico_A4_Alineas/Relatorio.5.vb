' Constructs the report, applies Utils.SetDadosComuns, writes the report identifier (default
' "S015") into txtIDRelatorio, and lets callers bind one Formula object as data.
Imports Telerik.Reporting.Drawing
Imports MilaLia.Reporting

Namespace Relatorios.Alunos.SEC015_PautaFrequencia_Tecnologico_A4_Alineas
    Partial Public Class Relatorio
        Inherits Telerik.Reporting.Report

        Public Sub New(Optional ByVal IDRelatorio As String = "S015")

            'This call is required by the designer.
            InitializeComponent()
            Utils.SetDadosComuns(Me)
            txtIDRelatorio.Value = IDRelatorio
        End Sub

        ''' <summary>
        ''' Each call sets DataSource to the given item, replacing any earlier one.
        ''' </summary>
        Sub SetToReport(ByVal item As Formula)
            DataSource = item
        End Sub

    End Class
End Namespace

' Report header that shows the course name joined with its start-end years.
Imports MilaLia.Reporting
Imports MilaLia.Core.Utils

Partial Public Class CabecalhoProfissional
    Inherits Telerik.Reporting.Report
    Public Sub New(ByVal nomeCurso As String, ByVal anoInicioFim As String)
        InitializeComponent()
        SetDadosComuns(Me)
        ' For example, "A" and "B" give "A - B".
        txtNomeCursoAnoInicioFim.Value = String.Format("{0} - {1}", nomeCurso, anoInicioFim)
    End Sub

End Class

Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports MilaLia.Reporting

Namespace Relatorios.Alunos
    Partial Public Class EB031_ComFaltasTotaisNaPrimeiraColuna
        Inherits Telerik.Reporting.Report
        'Variável valor
        Friend valor As String
        Private Source As EB031_ComFaltasTotaisNaPrimeiraColuna.Formula
    End Class
End Namespace

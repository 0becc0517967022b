Option Strict Off
Imports System
Imports System.Windows.Forms
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing


Namespace Relatorios.Alunos
    Partial Public Class EB152_ComAverbamento
        Inherits Telerik.Reporting.Report
        Partial Public Class Nota
            Public Property ENota29 As Boolean
            Public Property ENota30 As Boolean
            Public Property ENota31 As Boolean
            Public Property ENota32 As Boolean
            Public Property ENota33 As Boolean
            Public Property ENota34 As Boolean
            Public Property ENota35 As Boolean
            Public Property ENota36 As Boolean
            Public Property ENota37 As Boolean
            Public Property ENota38 As Boolean
            Public Property ENota39 As Boolean
            Public Property ENota40 As Boolean
            Public Property ENota41 As Boolean
            Public Property ENota42 As Boolean
        End Class

        Public Class Construtor
            Public Property IDRelatorio As String
            Public Property Turma As String
            Public Property Periodo As String
            Public Property Ano As String
            Public Property AnoLetivo As String
            Public Property Escola As String
            Public Property TituloSecretario As String
            Public Property Secretario As String
            Public Property TituloDocente As String
            Public Property DT As String
            Public Property OrgaoGestao As String
            Public Property NomeOrgaoGestao As String
            Public Property Legenda As String
            Public Property CursoEcoFinanciado As Boolean
            Public Property MostraFaltas As Boolean = True
        End Class
        Partial Public Class Formula
            Public Property Campo3 As String
            Public Property Campo4 As String
            Public Property Campo5 As String
            Public Property Campo6 As String
            Public Property Campo7 As String
            Public Property Campo8 As String
            Public Property Campo9 As String
            Public Property Campo10 As String
            Public Property Campo11 As String
            Public Property Campo12 As String
            Public Property Campo13 As String
            Public Property Campo14 As String
            Public Property Campo15 As String
            Public Property Campo16 As String
            Public Property Campo17 As String
            Public Property Campo18 As String
            Public Property Campo19 As String
            Public Property Campo20 As String
            Public Property Campo21 As String
            Public Property Campo22 As String
            Public Property Campo23 As String
            Public Property Campo24 As String
            Public Property Campo25 As String
            Public Property Campo26 As String
            Public Property Campo27 As String
            Public Property Campo28 As String
            Public Property Campo29 As String
        End Class

    End Class
End Namespace

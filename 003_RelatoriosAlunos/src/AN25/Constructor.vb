Option Explicit On
Option Strict On

Namespace Relatorios.Alunos.AN25

    ''' <summary>
    ''' Área de definições de variáveis que serão carregadas com valores da BD
    ''' </summary>
    Public Class Constructor

#Region "Parameters"

        ''' <summary>
        ''' Default column labels for CAP, CPE and CF; any may be reassigned.
        ''' </summary>
        Property ColunaCAP As String = "CAP"
        Property ColunaCPE As String = "CPE"
        Property ColunaCF As String = "CF"
        Property OrgaoGestao As String = "O(a) Director(a) de turma"

#End Region

    End Class

End Namespace

Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports MilaLia.Reporting

Namespace Relatorios.Alunos.EB188_AgendaEscola_2

#Region "Formulação do Relatório"
    ''' <summary>
    ''' Filter choices for the agenda report; each is kept as text without parsing or range checks,
    ''' so values pass on exactly as set.
    ''' </summary>
    Public Class Formula
        '*************************************************************************
        '   CÓDIGO DO RELATÓRIO: Nome da "classe / subclasse" do relatório.  
        '   Usado por este formulário para carregar as informações deste relatório
        '       na tabela T_Relatorios_Relatorios.
        '*************************************************************************
        Public Property IDRelatorio As String = "EB135"            '   Define o código de identificação do Relatório
        ''' <summary>
        ''' Unassigned filters stay Nothing.
        ''' </summary>
        Public Property Ano As String
        Public Property Mes As String
        Public Property Turma As String
        Public Property Data As String
        Public Property Tempo As String
        Public Property Atividade As String
        Public Property Escola As String
        ''' <summary>
        ''' Highlighting stays off unless the caller enables it.
        ''' </summary>
        Public Property Colorir As Boolean = False


    End Class
#End Region

End Namespace

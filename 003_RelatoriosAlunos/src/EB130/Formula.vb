' Holds the values for report EB130 as plain string properties with no logic, so whatever assigns
' them decides their content.
Imports MilaLia.Core
Imports MilaLia.Reporting
Imports System.Data.SqlClient

Namespace Relatorios.Alunos.EB130
    Public Class Formula
        ''' <summary>
        ''' Codigo do relatorio
        ''' </summary>
        ''' <remarks></remarks>
        Public Property IDRelatorio As String = "EB130"

        ''' <summary>
        ''' Each property below starts as Nothing, and nothing here checks its format or length.
        ''' </summary>
        Public Property ActividadePrincipal As String
        Public Property CAE As String
        Public Property Cod_Postal As String
        Public Property DesignacaoSocialEmpresa As String
        Public Property Email As String
        Public Property Morada As String
        Public Property NaturezaJuridica As String
        Public Property NIPC As String
        Public Property NumTelefone As String
        Public Property Observacoes As String
        ''' <summary>
        ''' Representante_Cargo and Representante_Nome are set independently; nothing requires both.
        ''' </summary>
        Public Property Representante_Cargo As String
        Public Property Representante_Nome As String

    End Class
End Namespace

' Fills a Telerik report with header values and a data source of Formula rows. The constructor
' builds the designer components, applies the shared settings from Utils.SetDadosComuns, and then
' copies the Construtor values into the header text boxes. The rows arrive later through
' AddSource, either as a typed list or as a DataTable.
Imports MilaLia.Core.Extensions.Data
Imports System.Collections.Generic
Imports System.Data
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Partial Public Class EFA003

    Public Sub New(dados As Construtor)
        MyBase.New()

        InitializeComponent()

        ' This call comes after InitializeComponent and before the header values are set.
        Utils.SetDadosComuns(Me)

        Me.txtCurso.Value = dados.Curso
        Me.txtAnoFim.Value = dados.DataFim
        Me.txtAnoInicio.Value = dados.DataInicio
        Me.txtNomeEscola.Value = dados.Escola
        Me.txtEmpresa.Value = dados.Empresa
        Me.txtEscolaLicenciada.Value = dados.EscolaLicenciada
        Me.txtNomeMod.Value = dados.NomeMod

    End Sub

    Public Class Construtor

        Public Property Curso As String
        Public Property DataInicio As String
        Public Property DataFim As String
        Public Property NomeTurma As String
        Public Property Empresa As String
        Public Property EscolaLicenciada As String
        Public Property Escola As String
        Public Property NomeMod As String
        Public Property MostraLicenciamento As Boolean

    End Class

    ''' <summary>
    ''' Each Formula instance is one row of the report's data source.
    ''' </summary>
    Public Class Formula

            Public Property Disciplina As String
            Public Property Professor As String
            Public Property Horas As Double

        End Class


#Region " AddSource "

    Public Sub AddSource(ByVal items As IEnumerable(Of Formula))
        Me.DataSource = items
    End Sub

    ''' <summary>
    ''' Converts the table into Formula items and hands them to the typed overload, so both
    ''' overloads end in the same DataSource assignment.
    ''' </summary>
    Public Sub AddSource(ByVal source As System.Data.DataTable)
        Me.AddSource(DataTables.ToTypedList(Of Formula)(source))
    End Sub

        
#End Region

End Class

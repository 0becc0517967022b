' Builds a Telerik report whose header text boxes are filled from a Construtor and whose rows come
' from Formula objects. The constructor must run first: it initializes the designer components,
' applies common data through Utils, writes the header values and decides whether each
' ghsModulosAluno group starts a new page. AddSource then binds the rows, either as a typed
' sequence or as a DataTable that is first converted into Formula items.
Imports System.ComponentModel
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports MilaLia.Core
Imports MilaLia.Core.Extensions
Imports MilaLia.Core.Extensions.Data

Partial Public Class P18

    Public Sub New(ByVal dados As Construtor, ByVal conf As Configuracao)

        ' This call is required by the designer.
        InitializeComponent()

        Utils.SetDadosComuns(Me)

        txtNomeMod.Value = dados.NomeMod
        txtNomeTurma.Value = dados.NomeTurma
        txtAnoLetivo.Value = dados.AnoLetivo
        ' Joins course name and year span with " - ", so NomeCurso "A" and AnoInicioFim "B"
        ' display as "A - B".
        txtNomeCursoAnoInicioFim.Value = "{0} - {1}".FormatWith(dados.NomeCurso, dados.AnoInicioFim)

        ' True makes each ghsModulosAluno group begin on a new page. The default False lets groups
        ' follow one another on the same page.
        If conf.AlunoPorPagina Then
            ghsModulosAluno.PageBreak = PageBreak.Before
        Else
            ghsModulosAluno.PageBreak = PageBreak.None
        End If

    End Sub

#Region " Data Source "

    Public Class Construtor

        Public Property NomeMod As String
        Public Property AnoLetivo As String
        Public Property NomeTurma As String
        Public Property NomeCurso As String
        Public Property AnoInicioFim As String

    End Class

    Public Class Configuracao

        Public Property AlunoPorPagina As Boolean = False

    End Class

    Public Class Formula

        Public Property NumProcesso As Integer
        Public Property Nome As String

        Public Property IDDisciplina As Integer
        Public Property Disciplina As String

        ''' <summary>
        ''' A row holds a fixed set of seventeen ModuloAtraso string values.
        ''' </summary>
        Public Property ModuloAtraso1 As String
        Public Property ModuloAtraso2 As String
        Public Property ModuloAtraso3 As String
        Public Property ModuloAtraso4 As String
        Public Property ModuloAtraso5 As String
        Public Property ModuloAtraso6 As String
        Public Property ModuloAtraso7 As String
        Public Property ModuloAtraso8 As String
        Public Property ModuloAtraso9 As String
        Public Property ModuloAtraso10 As String
        Public Property ModuloAtraso11 As String
        Public Property ModuloAtraso12 As String
        Public Property ModuloAtraso13 As String
        Public Property ModuloAtraso14 As String
        Public Property ModuloAtraso15 As String
        Public Property ModuloAtraso16 As String
        Public Property ModuloAtraso17 As String

    End Class

    Public Sub AddSource(ByVal items As IEnumerable(Of Formula))

        Me.DataSource = items

    End Sub

    Public Sub AddSource(ByVal source As DataTable)

        ' Converts the table rows to Formula items and passes them to the sequence overload, so
        ' both overloads end in the same DataSource assignment.
        AddSource(source.ToTypedList(Of Formula))

    End Sub

#End Region

End Class

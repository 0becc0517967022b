' Fills a report's header text boxes from a Construtor at construction, then binds the report rows
' to Formula records. Rows come either as a typed sequence or as a DataTable converted to one.
Imports MilaLia.Core.Extensions
Imports MilaLia.Core.Extensions.Data

Partial Public Class EFA002

    Sub New(dados As Construtor)
        InitializeComponent()

        Utils.SetDadosComuns(Me)

        ' The school year goes on the first line and the class name on a second line, prefixed
        ' with "Turma: ".
        txtanoLetivoTurma.Value = "{0}{1} Turma: {2}".FormatWith(dados.AnoLetivo, vbNewLine, dados.NomeTurma)
        txtEscola.Value = dados.Escola
        txtDisc1.Value = dados.Disc1
        txtNomeMod.Value = dados.NomeMod
        ' The school name fills three separate text boxes.
        txtEscolaLicenciada.Value = dados.Escola
        txtEmpresa.Value = dados.Empresa
        txtNomeEscola.Value = dados.Escola

    End Sub


    Public Overloads Sub AddSource(items As IEnumerable(Of Formula))
        Me.DataSource = items
    End Sub

    Public Overloads Sub AddSource(source As DataTable)
        ' Both overloads end in the same DataSource assignment, because the table is first
        ' converted to a list of Formula.
        Me.AddSource(source.ToTypedList(Of Formula))
    End Sub


    Public Class Construtor

        Public Property NomeMod As String
        Public Property Escola As String
        Public Property NomeTurma As String
        Public Property Disc1 As String
        Public Property AnoLetivo As String
        Public Property Empresa As String

    End Class


    Public Class Formula

        Public Property Disciplina As String
        Public Property Data As Date
        Public Property Docente As String
        Public Property NumSumario As Integer
        Public Property DuracaoTempo As String
        Public Property TextoSumario As String
        Public Property FaltasAlunos As String

    End Class

End Class

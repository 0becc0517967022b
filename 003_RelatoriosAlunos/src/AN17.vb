' Fills a report: AddConstrutor copies the header values of a Construtor into the report's text
' boxes, and either AddSource overload sets Formula items as its data source.
Imports MilaLia.Core.Extensions.StringExt
Imports MilaLia.Core.Extensions.Data
Namespace Relatorios.Alunos
Partial Public Class AN17
    Sub New()
        InitializeComponent()
        ' Runs after InitializeComponent, so the designer-created controls already exist when the
        ' shared setup is applied.
        Utils.SetDadosComuns(Me)
    End Sub
    Public Class Formula
        Public Property Foto As System.Drawing.Image
        Public Property NomeAluno As String
        Public Property NumAluno As Integer
        Public Property Genero As String
    End Class
    Public Class Construtor
        Public Property IDRelatorio As String
        Public Property Escola As String
        Public Property AnoLetivo As String
        Public Property Ano As String
        Public Property Turma As String
        Public Property CargoAssinatura As String
        Public Property Cargo As String
        Public Property Delegado As String
        Public Property SubDelegado As String
    End Class
    Public Sub AddConstrutor(dados As Construtor)
        With dados
            ' Puts the school year on its own line above year and class, e.g. AnoLetivo "X", Ano
            ' "5", Turma "B" gives "X", a CRLF break, then "5 - B".
            Me.txtAnoLetivoTurma.Value = "{0}{1}{2} - {3}".FormatWith(.AnoLetivo, vbCrLf, .Ano, .Turma)
            Me.txtCargo.Value = .Cargo
            Me.txtCargoAssinatura.Value = .CargoAssinatura
            Me.txtDelegado.Value = .Delegado
            Me.txtSubDelegado.Value = .SubDelegado
            Me.txtIDRelatorio.Value = .IDRelatorio
            Me.txtEscola.Value = .Escola
        End With
    End Sub
    Public Sub AddSource(items As IEnumerable(Of Formula))
        MyBase.DataSource = items
    End Sub
    Public Sub AddSource(source As DataTable)
        ' Turns the table into Formula items and delegates to the enumerable overload, so both
        ' overloads end in the same DataSource assignment.
        AddSource(source.ToTypedList(Of Formula))
    End Sub
End Class
End Namespace

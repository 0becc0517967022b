' Fills the report header from a Construtor, collects Formula.Dados rows in a private Formula, and
' binds that Formula as the report's data source when SetToReport is called.
Imports MilaLia.Core.Extensions.Data

Namespace P03c_modulo_comTurma
Partial Public Class Relatorio
    Public Sub New(ByVal dados As Construtor)
        MyBase.New()
        Me.InitializeComponent()

        Call Utils.SetDadosComuns(Me)
        txtAnoLetivo.Value = dados.AnoLetivo
        txtDataProfessor.Value = "Prova realizada em " + dados.DataProfessor
        txtModulo.Value = dados.NomeModulo
        txtNomeDisciplina.Value = dados.NomeDisciplina
        txtNomeMod.Value = dados.NomeMod
    End Sub

    Private MySource As New Formula

    Public Sub SetToReport()
        Me.DataSource = MySource
    End Sub

    Public Sub AddSource(ByVal items As IEnumerable(Of Formula.Dados))
        items.ToList.ForEach(Sub(s) MySource.ListaDados.Add(s))
    End Sub

    Public Sub AddSource(ByVal source As System.Data.DataTable)
        ' Turns each table row into a Formula.Dados, then hands the rows to the other overload so
        ' they join the same list.
        AddSource(source.ToTypedList(Of Formula.Dados))
    End Sub
End Class
End Namespace

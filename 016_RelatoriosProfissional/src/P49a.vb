' Fills a Telerik report's header text boxes from a P49.Construtor in the constructor and can hide
' two groups of three text boxes. It binds P49.Formula rows as the data source, taken either
' directly or converted from a DataTable.
Imports MilaLia.Reporting.Extensions
Imports MilaLia.Core.Extensions
Imports MilaLia.Core.Extensions.Data
Imports MilaLia.Core
Imports MilaLia.Core.Profissional
Imports MilaLia.Reporting

Partial Public Class P49a
    Inherits Telerik.Reporting.Report

    Public Sub New(ByVal dados As P49.Construtor)

        InitializeComponent()

        Utils.SetDadosComuns(Me)

        Me.txtAnoLetivo.Value = dados.AnoLetivo
        Me.txtNomeDisciplina.Value = dados.NomeDisciplina
        Me.txtNomeModulo.Value = dados.NomeModulo

        Me.txtNomeMod.Value = dados.NomeMod
        ' Joins course name and start/end with " - ", so "A" and "B" give "A - B".
        Me.txtNomeCursoAnoInicioFim.Value = "{0} - {1}".FormatWith(dados.NomeCurso, _
                                                                   dados.AnoInicioFim)
        Me.txtDataProfessor.Value = dados.DataProfessor
        Me.txtCargoDireccao.Value = dados.CargoDireccao

        ' Only the class name goes through Utils.ToHtml before it is placed inside the coloured
        ' span; the "Turma:" label stays plain.
        Me.txtNomeTurma.Value = String.Format("Turma: <span style='color: #000080'>{0}</span>", Utils.ToHtml(dados.NomeTurma))

        If dados.EscondeDataImpressao Then
            Me.TextBox80.Visible = False
            Me.TextBox79.Visible = False
            Me.TextBox78.Visible = False
        End If

        If dados.EscondeDiretor Then
            Me.txtCargoDireccao.Visible = False
            Me.TextBox22.Visible = False
            Me.TextBox21.Visible = False
        End If

    End Sub

    Public Overloads Sub AddSource(ByVal items As IEnumerable(Of P49.Formula))

        ' Assignment replaces any earlier source, so the last AddSource call wins.
        MyBase.DataSource = items

    End Sub


    Public Overloads Sub AddSource(ByVal source As DataTable)

        ' Converts the rows to a typed list and hands them to the other overload, so both paths
        ' set DataSource the same way.
        Me.AddSource(source.ToTypedList(Of P49.Formula))

    End Sub

End Class

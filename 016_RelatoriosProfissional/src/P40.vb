' Fills a Telerik report's header text boxes from a Construtor, sets up to fourteen module column
' headings from a NomeModulo, and binds data through one of two AddSource overloads. The
' constructor runs InitializeComponent before assigning any text box, so the designer controls
' exist first. Only the Formula overload can reveal the group footer.
Imports MilaLia.Core.Extensions

Partial Public Class P40
    Inherits Telerik.Reporting.Report

    Sub New(ByVal dados As Construtor)
        InitializeComponent()
        SetDadosComuns(Me)

        txtAnoLetivo.Value = dados.AnoLetivo
        txtDisciplina.Value = dados.Disciplina
        txtNomeTurma.Value = dados.NomeTurma
        txtNomeMod.Value = dados.NomeMod

        ' Joins course name and period with a spaced hyphen, so NomeCurso "A" and AnoInicioFim "B"
        ' give "A - B".
        txtNomeCursoAnoInicioFim.Value = "{0} - {1}".FormatWith(dados.NomeCurso, dados.AnoInicioFim)

    End Sub

    Public Sub SetCabecalhoDaTabela(ByVal modulos As NomeModulo)
        txtMod_1.Value = modulos.Mod_1
        txtMod_2.Value = modulos.Mod_2
        txtMod_3.Value = modulos.Mod_3
        txtMod_4.Value = modulos.Mod_4
        txtMod_5.Value = modulos.Mod_5
        txtMod_6.Value = modulos.Mod_6
        txtMod_7.Value = modulos.Mod_7
        txtMod_8.Value = modulos.Mod_8
        txtMod_9.Value = modulos.Mod_9
        txtMod_10.Value = modulos.Mod_10
        txtMod_11.Value = modulos.Mod_11
        txtMod_12.Value = modulos.Mod_12
        txtMod_13.Value = modulos.Mod_13
        txtMod_14.Value = modulos.Mod_14
    End Sub

    Public Overloads Sub AddSource(ByVal items As Formula)
        ' The footer is shown, starting on a new page, only when at least one row has both
        ' F_Horas_M8 and F_Tempos_M8 nonzero; otherwise its visibility is left untouched.
        If Not IsNothing((From s In items.ListaDados Where s.F_Horas_M8 <> 0 And s.F_Tempos_M8 <> 0).FirstOrDefault()) Then
            groupFooterSection.Visible = True
            groupFooterSection.PageBreak = Telerik.Reporting.PageBreak.Before
        End If
        Me.DataSource = items
    End Sub
    ''' <summary>
    ''' A DataTable is bound as it is, with no footer check.
    ''' </summary>
    Public Overloads Sub AddSource(ByVal source As System.Data.DataTable)
        Me.DataSource = source
    End Sub

    Partial Public Class NomeModulo
        Property Mod_1() As String
        Property Mod_2() As String
    End Class
End Class

Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports MilaLia.Core
Namespace Relatorios.Alunos.EB008SELSATEC
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    Implements IRelatoriosEB008

    ''' <summary>
    ''' Each field holds a Telerik report TextBox. Declaring it WithEvents lets methods in any part
    ''' of this partial class attach handlers to its events with a Handles clause, and assigning a
    ''' new control to the field moves those handlers to it.
    ''' </summary>
    Private WithEvents txtHabLiterariasPai As Telerik.Reporting.TextBox
    Private WithEvents txtHabLiterariasMae As Telerik.Reporting.TextBox
    Private WithEvents txtSituacaoProfissionalMae As Telerik.Reporting.TextBox
    Private WithEvents txtSituacaoProfissionalPai As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Private fields such as this one can be read or replaced only inside this class. Friend
    ''' fields can be reached from any code in the same assembly.
    ''' </summary>
    Private WithEvents txtSemHabPai As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Numbered boxes carry no hint of their content in their names, so trace where each one is
    ''' assigned and filled before changing it.
    ''' </summary>
    Private WithEvents TextBox29 As Telerik.Reporting.TextBox
    Private WithEvents txtNomesIrmaos As Telerik.Reporting.TextBox
    Private WithEvents TextBox53 As Telerik.Reporting.TextBox
    Private WithEvents TextBox54 As Telerik.Reporting.TextBox
    Private WithEvents TextBox55 As Telerik.Reporting.TextBox
    Private WithEvents TextBox57 As Telerik.Reporting.TextBox
    Private WithEvents TextBox66 As Telerik.Reporting.TextBox
    Private WithEvents TextBox67 As Telerik.Reporting.TextBox
    Private WithEvents TextBox69 As Telerik.Reporting.TextBox
    Private WithEvents TextBox70 As Telerik.Reporting.TextBox
    Private WithEvents TextBox72 As Telerik.Reporting.TextBox
    Private WithEvents TextBox76 As Telerik.Reporting.TextBox
    Private WithEvents TextBox78 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Like every field here, it stays Nothing until assigned, so reading its properties before the
    ''' report's controls are built raises a NullReferenceException.
    ''' </summary>
    Private WithEvents txtResidencia As Telerik.Reporting.TextBox
    Private WithEvents txtCodigoPostal As Telerik.Reporting.TextBox
    Private WithEvents txtMorada_Distrito As Telerik.Reporting.TextBox
    Private WithEvents txtMorada_Freguesia As Telerik.Reporting.TextBox
    Private WithEvents txtMorada_Concelho As Telerik.Reporting.TextBox
    Private WithEvents txtGrauParentesco As Telerik.Reporting.TextBox
End Class
End Namespace

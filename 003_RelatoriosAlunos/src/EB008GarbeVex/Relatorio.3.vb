' Holds the layout items of one part of a partial Telerik report class, which also implements
' IRelatoriosEB008. The items are panels, text boxes and two shapes, each kept as a WithEvents
' field. Because they are WithEvents, any method in the class with a Handles clause naming one of
' them is attached to that item's events when the field is assigned, and detached when the field
' is reassigned. Every field stays Nothing until assigned, so code that reads them must run after
' the layout has been built. The fields fall into an identifier block and a run of panels whose
' names begin with pnlHab.
Namespace Relatorios.Alunos.EB008GarbeVex
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    Implements IRelatoriosEB008
    ''' <summary>
    ''' Declaration order alone does not place an item on the page. Placement comes from the parent
    ''' items collection each item is added to and from the item's own location and size.
    ''' </summary>
    Private WithEvents Panel12 As Telerik.Reporting.Panel
    Private WithEvents TextBox23 As Telerik.Reporting.TextBox
    Private WithEvents TextBox27 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Within the identifier block, only txtNumSS, txt_NID, txt_NBeneficiario and txtNumCGA have
    ''' descriptive names. The other text boxes here are named only by number, so matching one to
    ''' what it shows means finding it by that name in the layout.
    ''' </summary>
    Private WithEvents txtNumSS As Telerik.Reporting.TextBox
    Private WithEvents TextBox25 As Telerik.Reporting.TextBox
    Private WithEvents txt_NID As Telerik.Reporting.TextBox
    Private WithEvents txt_NBeneficiario As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Shape4 and Shape5 are the only Shape fields in this part.
    ''' </summary>
    Private WithEvents Shape4 As Telerik.Reporting.Shape
    Private WithEvents Shape5 As Telerik.Reporting.Shape
    Private WithEvents TextBox15 As Telerik.Reporting.TextBox
    Private WithEvents TextBox109 As Telerik.Reporting.TextBox
    Private WithEvents txtNumCGA As Telerik.Reporting.TextBox
    Private WithEvents TextBox24 As Telerik.Reporting.TextBox
    Private WithEvents Panel3 As Telerik.Reporting.Panel
    Private WithEvents TextBox26 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' pnlHabilitacoes is followed by four numbered text boxes before the first per-level panel. In
    ''' declaration order, it is the head of the pnlHab group.
    ''' </summary>
    Private WithEvents pnlHabilitacoes As Telerik.Reporting.Panel
    Private WithEvents TextBox6 As Telerik.Reporting.TextBox
    Private WithEvents TextBox11 As Telerik.Reporting.TextBox
    Private WithEvents TextBox8 As Telerik.Reporting.TextBox
    Private WithEvents TextBox12 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Each per-level panel, from pnlHab1Ciclo through pnlHabMestrado, follows one pattern. After
    ''' the panel come a numbered text box, then txt...Pai, txt...Mae and txt...EE, each separated
    ''' by another numbered text box. Because the names repeat by level, a renamed field only
    ''' rewires Handles clauses that use the new name.
    ''' </summary>
    Private WithEvents pnlHab1Ciclo As Telerik.Reporting.Panel
    Private WithEvents TextBox14 As Telerik.Reporting.TextBox
    Private WithEvents txtPrimeiroCicloPai As Telerik.Reporting.TextBox
    Private WithEvents TextBox68 As Telerik.Reporting.TextBox
    Private WithEvents txtPrimeiroCicloMae As Telerik.Reporting.TextBox
    Private WithEvents TextBox70 As Telerik.Reporting.TextBox
    Private WithEvents txtPrimeiroCicloEE As Telerik.Reporting.TextBox
    Private WithEvents TextBox74 As Telerik.Reporting.TextBox
    Private WithEvents pnlHab2Ciclo As Telerik.Reporting.Panel
    Private WithEvents TextBox21 As Telerik.Reporting.TextBox
    Private WithEvents txtSegundoCicloPai As Telerik.Reporting.TextBox
    Private WithEvents TextBox63 As Telerik.Reporting.TextBox
    Private WithEvents txtSegundoCicloMae As Telerik.Reporting.TextBox
    Private WithEvents TextBox67 As Telerik.Reporting.TextBox
    Private WithEvents txtSegundoCicloEE As Telerik.Reporting.TextBox
    Private WithEvents TextBox72 As Telerik.Reporting.TextBox
    Private WithEvents pnlHab3Ciclo As Telerik.Reporting.Panel
    Private WithEvents TextBox29 As Telerik.Reporting.TextBox
    Private WithEvents txtTerceiroCicloPai As Telerik.Reporting.TextBox
    Private WithEvents TextBox65 As Telerik.Reporting.TextBox
    Private WithEvents txtTerceiroCicloMae As Telerik.Reporting.TextBox
    Private WithEvents TextBox75 As Telerik.Reporting.TextBox
    Private WithEvents txtTerceiroCicloEE As Telerik.Reporting.TextBox
    Private WithEvents TextBox77 As Telerik.Reporting.TextBox
    Private WithEvents pnlHabSec As Telerik.Reporting.Panel
    Private WithEvents TextBox32 As Telerik.Reporting.TextBox
    Private WithEvents txtSecPai As Telerik.Reporting.TextBox
    Private WithEvents TextBox69 As Telerik.Reporting.TextBox
    Private WithEvents txtSecMae As Telerik.Reporting.TextBox
    Private WithEvents TextBox79 As Telerik.Reporting.TextBox
    Private WithEvents txtSecEE As Telerik.Reporting.TextBox
    Private WithEvents TextBox81 As Telerik.Reporting.TextBox
    Private WithEvents pnlHabPosGraduacao As Telerik.Reporting.Panel
    Private WithEvents TextBox28 As Telerik.Reporting.TextBox
    Private WithEvents txtPosGradPai As Telerik.Reporting.TextBox
    Private WithEvents TextBox76 As Telerik.Reporting.TextBox
    Private WithEvents txtPosGradMae As Telerik.Reporting.TextBox
    Private WithEvents TextBox83 As Telerik.Reporting.TextBox
    Private WithEvents txtPosGradEE As Telerik.Reporting.TextBox
    Private WithEvents TextBox85 As Telerik.Reporting.TextBox
    Private WithEvents pnlHabBacharelato As Telerik.Reporting.Panel
    Private WithEvents TextBox43 As Telerik.Reporting.TextBox
    Private WithEvents txtBacharPai As Telerik.Reporting.TextBox
    Private WithEvents TextBox82 As Telerik.Reporting.TextBox
    Private WithEvents txtBacharMae As Telerik.Reporting.TextBox
    Private WithEvents TextBox86 As Telerik.Reporting.TextBox
    Private WithEvents txtBacharEE As Telerik.Reporting.TextBox
    Private WithEvents TextBox88 As Telerik.Reporting.TextBox
    Private WithEvents pnlHabLicenciatura As Telerik.Reporting.Panel
    Private WithEvents TextBox53 As Telerik.Reporting.TextBox
    Private WithEvents txtLicencPai As Telerik.Reporting.TextBox
    Private WithEvents TextBox84 As Telerik.Reporting.TextBox
    Private WithEvents txtLicencMae As Telerik.Reporting.TextBox
    Private WithEvents TextBox89 As Telerik.Reporting.TextBox
    Private WithEvents txtLicencEE As Telerik.Reporting.TextBox
    Private WithEvents TextBox92 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' The pnlHabMestrado group declares six items after its panel. The earlier groups each declare
    ''' seven, ending with a numbered text box after their EE field.
    ''' </summary>
    Private WithEvents pnlHabMestrado As Telerik.Reporting.Panel
    Private WithEvents TextBox54 As Telerik.Reporting.TextBox
    Private WithEvents txtMestrPai As Telerik.Reporting.TextBox
    Private WithEvents TextBox87 As Telerik.Reporting.TextBox
    Private WithEvents txtMestrMae As Telerik.Reporting.TextBox
    Private WithEvents TextBox93 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' txtMestrEE is the last field in this part and closes the Mestrado group.
    ''' </summary>
    Private WithEvents txtMestrEE As Telerik.Reporting.TextBox
End Class
End Namespace

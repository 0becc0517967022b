' Builds a Telerik report from a designer-declared layout (page header, detail, page footer, two
' groups, panels, shapes, logos and many text boxes) and feeds it one header record taken from the
' caller. The constructor lays out the controls first, then copies selected fields of the incoming
' Formula into a fresh Formula and adds it to Source. It then caches that object's properties by
' name in PropertieInfos, and finally passes the whole report to Utils.SetDadosComuns. The order
' matters: Source must hold the record before PropertieInfos is built from it.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports System.Linq
Imports System.Reflection

Namespace P171
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' WithEvents lets methods attach to these sections and controls with Handles clauses; the
    ''' instances themselves are created during InitializeComponent.
    ''' </summary>
    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox
    Friend WithEvents PictureBox1 As Telerik.Reporting.PictureBox
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox7 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox9 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox10 As Telerik.Reporting.TextBox
    Friend WithEvents Group1 As Telerik.Reporting.Group
    Friend WithEvents GroupFooterSection3 As Telerik.Reporting.GroupFooterSection
    Friend WithEvents GroupHeaderSection3 As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox11 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox12 As Telerik.Reporting.TextBox
    Friend WithEvents ObjectDataSource2 As Telerik.Reporting.ObjectDataSource
    Friend WithEvents TextBox30 As Telerik.Reporting.TextBox
    Friend WithEvents Group2 As Telerik.Reporting.Group
    Friend WithEvents GroupFooterSection2 As Telerik.Reporting.GroupFooterSection
    Friend WithEvents GroupHeaderSection2 As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents Panel1 As Telerik.Reporting.Panel
    Friend WithEvents Panel3 As Telerik.Reporting.Panel
    Friend WithEvents Shape2 As Telerik.Reporting.Shape
    Friend WithEvents Shape1 As Telerik.Reporting.Shape
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Unlike the other controls, the two logo boxes are Private, so only this class can reach
    ''' them.
    ''' </summary>
    Private WithEvents pbLogoDireita As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoEsquerda As Telerik.Reporting.PictureBox
    Friend WithEvents Panel4 As Telerik.Reporting.Panel
    Friend WithEvents TextBox24 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox22 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox20 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox23 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox21 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox19 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox16 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox17 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox18 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox15 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox14 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox13 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox29 As Telerik.Reporting.TextBox
    Friend WithEvents groupHeaderSection As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents groupFooterSection As Telerik.Reporting.GroupFooterSection
    Friend WithEvents Panel5 As Telerik.Reporting.Panel
    Friend WithEvents TextBox40 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox41 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox42 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox43 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox44 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox45 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox46 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox47 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox48 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox49 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox50 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox51 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox52 As Telerik.Reporting.TextBox
    Friend WithEvents groupFooterSection1 As Telerik.Reporting.GroupFooterSection
    Friend WithEvents Panel2 As Telerik.Reporting.Panel
    Friend WithEvents TextBox25 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox26 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox27 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox28 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox31 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox32 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox33 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox34 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox35 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox36 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox37 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox38 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox39 As Telerik.Reporting.TextBox

    ''' <summary>
    ''' Throws NullReferenceException if p is Nothing, because p's properties are read right after
    ''' InitializeComponent.
    ''' </summary>
    Public Sub New(ByVal p As Formula)
        InitializeComponent()
        ' Only these seven properties are copied; every other Formula property stays at its
        ' default in the new object. A property added to Formula will not reach the report unless
        ' it is also copied here.
        Dim Formula As New Formula With {.ImagemEscola = p.ImagemEscola, .NomeAgrupamento = p.NomeAgrupamento, .IDRelatorio = p.IDRelatorio, .Telefone = p.Telefone, .Fax = p.Fax, .Email = p.Email, .MoradaAgrupamento = p.MoradaAgrupamento}
        ' Adding the record before the next line matters, because First() throws on an empty
        ' sequence.
        Me.Source.Add(Formula)

        ' The dictionary maps property names to PropertyInfo for the runtime type of Source's
        ' first element, which is the new Formula only if Source was empty before the Add. The
        ' default comparer is case-sensitive, so PropertieInfos("Email").GetValue(Formula) returns
        ' the copied p.Email, while "email" is not found.
        Me.PropertieInfos = Me.Source.First().GetType().GetProperties().ToDictionary(Function(prop As PropertyInfo) prop.Name, Function(prop As Reflection.PropertyInfo) prop)

        ' Called last, so it sees the filled Source and PropertieInfos.
        Utils.SetDadosComuns(Me)
    End Sub

End Class
End Namespace

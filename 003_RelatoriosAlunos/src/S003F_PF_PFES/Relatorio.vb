Namespace Relatorios.Alunos.S003F_PF_PFES
    Partial Public Class Relatorio
        Inherits Telerik.Reporting.Report
#Region "Fields"
        ''' <summary>
        ''' Each field in this region is declared without an initializer, so it holds Nothing until
        ''' code in the class assigns an instance. Reading a member such as Value before that
        ''' assignment raises a NullReferenceException.
        ''' </summary>
        Friend WithEvents TextBox171 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox172 As Telerik.Reporting.TextBox
        ''' <summary>
        ''' WithEvents makes Visual Basic wrap the field in a property. A method can then subscribe
        ''' with a Handles clause naming the field. If a new instance is assigned later, handlers
        ''' are detached from the old object and attached to the new one.
        ''' </summary>
        Friend WithEvents TextBox89 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox176 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox167 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox78 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox80 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox82 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox84 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox90 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox36 As Telerik.Reporting.TextBox
        ''' <summary>
        ''' The numeric suffixes are not in order and skip many values. A box's place in this list
        ''' says nothing about where it appears on the page, so look it up by its name.
        ''' </summary>
        Friend WithEvents TextBox15 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox13 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox23 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox38 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox42 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox54 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox10 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox9 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox79 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox81 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox83 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox85 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox91 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox37 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox22 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox8 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox16 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox61 As Telerik.Reporting.TextBox
        ''' <summary>
        ''' Friend access lets any code in the same assembly read or replace these controls. For
        ''' example, that code can set a box's Value expression or Visible flag before rendering.
        ''' </summary>
        Friend WithEvents TextBox21 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox46 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox28 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox58 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox41 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox62 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox51 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox63 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox59 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox17 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox19 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox26 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox27 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox29 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox25 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox18 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox35 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox43 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox52 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox57 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox60 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox33 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox50 As Telerik.Reporting.TextBox
        ''' <summary>
        ''' Renaming one of these fields means updating every Handles clause and every reference in
        ''' each part of this partial class, because the compiler binds both by field name.
        ''' </summary>
        Friend WithEvents TextBox130 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox133 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox134 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox135 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox136 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox132 As Telerik.Reporting.TextBox
        ''' <summary>
        ''' A Telerik Shape only draws a line or figure and holds no data value.
        ''' </summary>
        Friend WithEvents Shape1 As Telerik.Reporting.Shape
        ''' <summary>
        ''' TextBox64 is declared after Shape1, but the order of field declarations has no effect on
        ''' layout or on which item is drawn on top.
        ''' </summary>
        Friend WithEvents TextBox64 As Telerik.Reporting.TextBox
#End Region 'Fields
    End Class
End Namespace

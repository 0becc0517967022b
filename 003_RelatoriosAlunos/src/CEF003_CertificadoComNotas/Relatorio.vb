Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports MilaLia.Reporting
Imports MilaLia.Reporting.Jasper2tr

Namespace Relatorios.Alunos.CEF003_CertificadoComNotas
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' These fields are Friend WithEvents so other parts of this partial class can handle their
    ''' events with Handles clauses. Assigning a new instance to one of them moves those handlers
    ''' from the old object to the new one.
    ''' </summary>
    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    ''' <summary>
    ''' A Telerik DetailSection is rendered once for each record of the report's data source, so
    ''' items placed in it repeat per record, while items in the page header and footer sections
    ''' repeat once per page instead.
    ''' </summary>
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    ''' <summary>
    ''' An ObjectDataSource lets Telerik obtain records from a .NET object or method when the report
    ''' is processed, rather than from a database connection; whatever binds to it, the report
    ''' itself or a data item, only sees those records at processing time.
    ''' </summary>
    Friend WithEvents ObjectDataSource1 As Telerik.Reporting.ObjectDataSource
    ''' <summary>
    ''' Like every reference-typed field in this list, this holds Nothing until an instance is
    ''' assigned, so reading Value or Style through it before then raises a NullReferenceException.
    ''' The numeric suffixes carry no order: TextBox2 is declared before TextBox1, so the sequence
    ''' of these declarations says nothing about layout or reading order.
    ''' </summary>
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox83 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox44 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox40 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox18 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox17 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox16 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox65 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox64 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox63 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox62 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox85 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox84 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox70 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox71 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox72 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox75 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox76 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox79 As Telerik.Reporting.TextBox
    Friend WithEvents PictureBox1 As Telerik.Reporting.PictureBox
    ''' <summary>
    ''' Shape items only draw lines or outlines and hold no data, so they have no Value to bind or
    ''' format; they affect layout alone.
    ''' </summary>
    Friend WithEvents Shape1 As Telerik.Reporting.Shape
    Friend WithEvents Shape2 As Telerik.Reporting.Shape
    Friend WithEvents PictureBox2 As Telerik.Reporting.PictureBox
    ''' <summary>
    ''' A Panel is a container: report items placed in it move with it, and setting the panel's
    ''' Visible to False hides every item inside it at once, which removes the whole block from the
    ''' rendered page in one step.
    ''' </summary>
    Friend WithEvents PanelModulos As Telerik.Reporting.Panel
    Friend WithEvents TextBox78 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' A Telerik Table is a data item with its own DataSource, and it repeats its detail rows once
    ''' per record of that source, independently of how many times the report's detail section
    ''' repeats.
    ''' </summary>
    Friend WithEvents TableModulos As Telerik.Reporting.Table
    Friend WithEvents TextBox81 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox88 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox80 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox87 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox86 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox82 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Declaring a text box right after a panel does not make it that panel's child; nesting comes
    ''' only from the panel's Items collection, so the grouping suggested by this list has no effect
    ''' on its own.
    ''' </summary>
    Friend WithEvents Panel1 As Telerik.Reporting.Panel
    Friend WithEvents Panel2 As Telerik.Reporting.Panel
    Friend WithEvents TextBox73 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox25 As Telerik.Reporting.TextBox
    Friend WithEvents Panel3 As Telerik.Reporting.Panel
    Friend WithEvents TextBox74 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox38 As Telerik.Reporting.TextBox
    Friend WithEvents Panel4 As Telerik.Reporting.Panel
    Friend WithEvents TextBox39 As Telerik.Reporting.TextBox
    Friend WithEvents Panel5 As Telerik.Reporting.Panel
    Friend WithEvents TextBox61 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox43 As Telerik.Reporting.TextBox
    Friend WithEvents Panel6 As Telerik.Reporting.Panel
    Friend WithEvents TextBox19 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox26 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox53 As Telerik.Reporting.TextBox
    Friend WithEvents Panel7 As Telerik.Reporting.Panel
    Friend WithEvents TextBox20 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox27 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox52 As Telerik.Reporting.TextBox
    Friend WithEvents Panel8 As Telerik.Reporting.Panel
    Friend WithEvents TextBox21 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox28 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox51 As Telerik.Reporting.TextBox
    Friend WithEvents Panel9 As Telerik.Reporting.Panel
    Friend WithEvents TextBox22 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox29 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox50 As Telerik.Reporting.TextBox
    Friend WithEvents Panel10 As Telerik.Reporting.Panel
    Friend WithEvents TextBox23 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox30 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox49 As Telerik.Reporting.TextBox
    Friend WithEvents Panel11 As Telerik.Reporting.Panel
    Friend WithEvents TextBox24 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox31 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox48 As Telerik.Reporting.TextBox
    Friend WithEvents Panel12 As Telerik.Reporting.Panel
    Friend WithEvents TextBox32 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox35 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox47 As Telerik.Reporting.TextBox
    Friend WithEvents Panel13 As Telerik.Reporting.Panel
    Friend WithEvents TextBox33 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox36 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox46 As Telerik.Reporting.TextBox
    Friend WithEvents Panel14 As Telerik.Reporting.Panel
    Friend WithEvents TextBox34 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox37 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox45 As Telerik.Reporting.TextBox
    Friend WithEvents Panel21 As Telerik.Reporting.Panel
    Friend WithEvents TextBox41 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox42 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox60 As Telerik.Reporting.TextBox
    Friend WithEvents Panel22 As Telerik.Reporting.Panel
    Friend WithEvents TextBox66 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox69 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox68 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Panel15 and Panel23 are declared back to back with no text boxes between them, so these
    ''' declarations alone show nothing about which items either panel contains.
    ''' </summary>
    Friend WithEvents Panel15 As Telerik.Reporting.Panel
    Friend WithEvents Panel23 As Telerik.Reporting.Panel
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox10 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox54 As Telerik.Reporting.TextBox
    Friend WithEvents Panel16 As Telerik.Reporting.Panel
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox11 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox55 As Telerik.Reporting.TextBox
    Friend WithEvents Panel17 As Telerik.Reporting.Panel
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox12 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox56 As Telerik.Reporting.TextBox
    Friend WithEvents Panel18 As Telerik.Reporting.Panel
    Friend WithEvents TextBox7 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox13 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox57 As Telerik.Reporting.TextBox
    Friend WithEvents Panel19 As Telerik.Reporting.Panel
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox14 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox58 As Telerik.Reporting.TextBox
    Friend WithEvents Panel20 As Telerik.Reporting.Panel
    Friend WithEvents TextBox9 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox15 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox59 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Being Friend, this and every other item here can be read or changed by any code in the same
    ''' assembly, not only by this class.
    ''' </summary>
    Friend WithEvents TextBox67 As Telerik.Reporting.TextBox

    ''' <summary>
    ''' A class-level Dim is Private. Like the other Boolean fields here, this one is False until
    ''' code assigns it, so reading it before then gives False, not an error.
    ''' </summary>
    Dim Cabecalho As Boolean

    ''' <summary>
    ''' As an instance field it belongs to one Relatorio object: a newly constructed report starts
    ''' with it False, while an instance that is processed again keeps whatever value was last
    ''' assigned unless code resets it.
    ''' </summary>
    Dim comModulosUFCD As Boolean

    ''' <summary>
    ''' Being a plain instance field, its value is not shared between separate Relatorio objects, so
    ''' two reports rendered at the same time on different instances cannot overwrite each other's
    ''' value.
    ''' </summary>
    Dim PrimeiroItemCompleto As Boolean
    End Class
End Namespace

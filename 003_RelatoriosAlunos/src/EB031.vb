Imports MilaLia.Reporting
Imports MilaLia.Core

Namespace Relatorios.Alunos
Partial Public Class EB031
    Inherits Telerik.Reporting.Report

    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    ''' <summary>
    ''' The detail section prints once for each data row the report receives. If there are no rows,
    ''' it prints nothing, while the page sections still print.
    ''' </summary>
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    ''' <summary>
    ''' This field, pbLogoCentral and pbLogoDireita are the three logo picture boxes. A PictureBox
    ''' with no image assigned renders empty rather than failing.
    ''' </summary>
    Friend WithEvents pbLogoEsquerda As Telerik.Reporting.PictureBox
    Friend WithEvents pbLogoDireita As Telerik.Reporting.PictureBox
    Friend WithEvents txtNomeEscola As Telerik.Reporting.TextBox

    ''' <summary>
    ''' This report's placeholder, which its rows and header row are given. It holds Nothing until
    ''' it is first assigned. Calling a String method on it before then raises
    ''' NullReferenceException, while VB's &amp; and = operators treat it as an empty string.
    ''' </summary>
    Friend valor As String

    ''' <summary>
    ''' This field is Private and not Shared, so each report instance holds its own reference. Every
    ''' part of this partial class can reach it, but nothing outside the class can. It has no
    ''' initialiser, so it stays Nothing until assigned, and any member called on it before then
    ''' raises NullReferenceException.
    ''' </summary>
    Private Source As Formula

End Class
End Namespace

' Holds a Telerik report's state: a list of Formula items, a PropertyInfo lookup keyed by string,
' and Boolean flags.
Imports Telerik.Reporting.Drawing
Imports Telerik.Reporting

Namespace Relatorios.Alunos
Partial Public Class S15
    Inherits Telerik.Reporting.Report

    Private Source As New List(Of Formula)
    ''' <summary>
    ''' Stays Nothing until assigned, whereas Source starts as an empty list.
    ''' </summary>
    Private PropertieInfos As Dictionary(Of String, System.Reflection.PropertyInfo)
    Private PrimeiroItemCompleto As Boolean

    ''' <summary>
    ''' This flag and the ones below start as False by default.
    ''' </summary>
    Private mostrarTransita As Boolean
    Private mostrarDominio As Boolean
    Private mostrarNotaDominio As Boolean

    Private mostrarIntercalar As Boolean

    Private mostrarPreenchePDA As Boolean
    Private mostrarAlunoDoPre As Boolean

    Private relatorioS015F As Boolean
    Private relatorioS015X As Boolean

End Class
End Namespace

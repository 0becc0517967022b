Imports System.Windows.Forms
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports Telerik.Reporting.XmlSerialization
Imports Telerik.Reporting.Charting
Imports System.Xml.Serialization
Imports Telerik.Reporting.Charting.Styling
Namespace Relatorios.Alunos
Partial Public Class AN10
    Inherits Telerik.Reporting.Report
    ''' <summary>
    ''' This report's placeholder, which its rows and header row are given. It holds Nothing until
    ''' assigned, so readers must allow for Nothing.
    ''' </summary>
    Friend valor As String
    ''' <summary>
    ''' Private and per instance, so each AN10 keeps its own Source, and it holds Nothing until
    ''' assigned. Unlike the controls above it is not WithEvents, so no Handles clause can bind to
    ''' its events.
    ''' </summary>
    Private Source As Formula

End Class
End Namespace

' Nested data class of the EB056 report holding integer counts and ordering values, plus a summary
' text that is converted on write and never returned as Nothing on read.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports Telerik.Reporting.Processing
Imports Telerik.Reporting.Table
Imports MilaLia.Core
Imports MilaLia.Core.Extensions
Imports MilaLia.Reporting
Namespace Relatorios.Alunos
Partial Public Class EB056
    Inherits Telerik.Reporting.Report

    Partial Public Class Formula
        Private _SinteseDescritiva As String

        Public Property F_Injustificadas As Integer
        Public Property F_Justificadas As Integer
        ''' <summary>
        ''' Auto-property set independently; nothing here derives it from the other two counts.
        ''' </summary>
        Public Property F_Total As Integer
        Public Property SinteseDescritiva As String
            Get
                ' Null or whitespace is replaced in the field itself by an empty string.
                If StringExt.NullOrWhiteSpace(_SinteseDescritiva) Then _SinteseDescritiva = ""
                Return _SinteseDescritiva
            End Get
            Set(value As String)
                ' Stores the result of Utils.ToHtml, so the getter returns the converted text, not
                ' the assigned value.
                _SinteseDescritiva = Utils.ToHtml(value)
            End Set
        End Property
        Public Property Ordem_Dominio As Integer
        Public Property Ordem_Parametro As Integer
    End Class

End Class
End Namespace

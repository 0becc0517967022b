' Adds plain auto-properties to the nested partial class RegistoIndividualPercursoEscolar of the
' Telerik report P078a: a numeric score for slot 6 and text dates for slots 1 to 6.
Imports Telerik.Reporting.Drawing
Partial Public Class P078a
    Inherits Telerik.Reporting.Report
    Partial Public Class Formula
        Inherits Construtor

        Partial Public Class RegistoIndividualPercursoEscolar

            ''' <summary>
            ''' As a Double it reads 0 until assigned.
            ''' </summary>
            Public Property ClassificacaoModulo_Disc6 As Double

            ''' <summary>
            ''' Dates are stored as String, so no parsing or validation happens here.
            ''' </summary>
            Public Property DataModulo_Disc1 As String

            Public Property DataModulo_Disc2 As String

            Public Property DataModulo_Disc3 As String

            Public Property DataModulo_Disc4 As String

            Public Property DataModulo_Disc5 As String

            Public Property DataModulo_Disc6 As String

        End Class

    End Class
End Class

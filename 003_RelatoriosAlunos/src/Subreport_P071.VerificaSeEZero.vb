Namespace Relatorios.Alunos
Partial Public Class Subreport_P071
    ''' <summary>
    ''' Called by the absence cells' expressions (=VerificaSeEZero(Fields.FI_17) ...): a zero
    ''' count prints "--", any other value as it is, like ReplaceIfZero.
    ''' </summary>
    Public Shared Function VerificaSeEZero(valor As Object) As String
        Return Utils.ReplaceIfZero(Convert.ToString(valor), "--")
    End Function
End Class
End Namespace

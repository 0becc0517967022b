' Telerik sub-report whose data source is a single Formula object holding three boolean flags and
' a confession name string.
Namespace Relatorios.Alunos
Partial Public Class SubEducacaoMoralReligiosa
    Inherits Telerik.Reporting.Report
    Friend Sub New()
        MyBase.New()

        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Assigns the given Formula as the report's data source after the constructor has built the
    ''' layout.
    ''' </summary>
    Friend Sub SetFormula(data As Formula)
        Me.DataSource = data
    End Sub

    Public Class Formula

        Public Property EMRC As Boolean

        Public Property OutraConfissao As Boolean

        Public Property NomeOutraConfissao As String

        Public Property NaoTemEduMoralERelegiosa As Boolean


    End Class

End Class
End Namespace

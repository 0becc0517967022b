' A Telerik report is bound to one Formula object that holds up to five school names and details
' about a sibling. Callers create the report, which runs its designer setup first, and then pass a
' Formula to SetFormula. The report's fields then read that object's properties, including a
' derived "X" marker for a sibling already at one of the schools.
Namespace Relatorios.Alunos
Partial Public Class SubMudancaEscola
    Inherits Telerik.Reporting.Report
    Friend Sub New()

        ' This call is required by the Telerik Report Designer.
        Me.InitializeComponent()

    End Sub

    ''' <summary>
    ''' Makes the given Formula the report's DataSource, so the report's fields are filled from its
    ''' properties.
    ''' </summary>
    Friend Sub SetFormula(ByVal data As Formula)
        DataSource = data
    End Sub

    Public Class Formula

        ''' <summary>
        ''' Recomputed on each read, so it always follows the flag: True gives "X", and False gives
        ''' an empty string.
        ''' </summary>
        Public ReadOnly Property IrmaoAFrequentar As String
            Get
                Dim irmao As String = ""

                If TemIrmaoNasEscolas = True Then
                    irmao = "X"
                End If

                Return irmao
            End Get
        End Property

        Property Escola1 As String

        Property Escola2 As String

        Property Escola3 As String

        Property Escola4 As String

        Property Escola5 As String

        Property IdadeIrmao As String

        Property NomeIrmao As String

        Property EscolaIrmao As String

        Property AnoEscolaridadeIrmao As String

        Property TemIrmaoNasEscolas As Boolean

        ''' <summary>
        ''' Leaves every string property as Nothing and TemIrmaoNasEscolas as False.
        ''' </summary>
        Public Sub New()
        End Sub

        ''' <summary>
        ''' VB names ignore case, so each parameter hides the property of the same name. The Me.
        ''' prefix is therefore needed on every assignment, or the value would go back into the
        ''' parameter.
        ''' </summary>
        Public Sub New(escola1 As String, escola2 As String, escola3 As String, escola4 As String, escola5 As String, temIrmaoNasEscolas As Boolean, idadeIrmao As String, nomeIrmao As String, escolaIrmao As String, anoEscolaridadeIrmao As String)
            Me.Escola1 = escola1
            Me.Escola2 = escola2
            Me.Escola3 = escola3
            Me.Escola4 = escola4
            Me.Escola5 = escola5
            Me.TemIrmaoNasEscolas = temIrmaoNasEscolas
            Me.IdadeIrmao = idadeIrmao
            Me.NomeIrmao = nomeIrmao
            Me.EscolaIrmao = escolaIrmao
            Me.AnoEscolaridadeIrmao = anoEscolaridadeIrmao

        End Sub
    End Class
End Class
End Namespace

' Defines, inside a Telerik report subclass, a nested Dados class whose instances carry the text
' for one record: a group label, a count and numbered values for three series named MT, MA and D,
' each ending with a Media entry. The constructor fills every value with the "--" placeholder, so
' an object that other code creates and only partly fills still shows "--" wherever nothing was
' assigned. All values are strings, so numbers must be formatted before assignment, and the
' placeholder needs no special handling.
Namespace Relatorios.Alunos
Partial Public Class Sub_DistribuicaoAvaliacoesPorAlunos
    Inherits Telerik.Reporting.Report


#Region "Classes"

    Partial Public Class Dados
        ''' <summary>
        ''' Runs before any caller assigns values, so a caller only has to overwrite the entries it
        ''' has data for.
        ''' </summary>
        Public Sub New

            ' These start as "--" rather than Nothing or an empty string, like every other value
            ' set here.
            AlunosGenero = "--"
            NumAlunos = "--"

            '///////////////////////////////////////////////      MT   ///////////////////////////////////////////////'
            DistribAvaliacoesPAluno_MT1 = "--"
            ' The numbered assignments follow the same pattern for indexes 1 to 17 in each series.
            ' A new index needs both a property and a line here, or it starts as Nothing.
            DistribAvaliacoesPAluno_MT2 = "--"
            DistribAvaliacoesPAluno_MT3 = "--"
            DistribAvaliacoesPAluno_MT4 = "--"
            DistribAvaliacoesPAluno_MT5 = "--"
            DistribAvaliacoesPAluno_MT6 = "--"
            DistribAvaliacoesPAluno_MT7 = "--"
            DistribAvaliacoesPAluno_MT8 = "--"
            DistribAvaliacoesPAluno_MT9 = "--"
            DistribAvaliacoesPAluno_MT10 = "--"
            DistribAvaliacoesPAluno_MT11 = "--"
            DistribAvaliacoesPAluno_MT12 = "--"
            DistribAvaliacoesPAluno_MT13 = "--"
            DistribAvaliacoesPAluno_MT14 = "--"
            DistribAvaliacoesPAluno_MT15 = "--"
            DistribAvaliacoesPAluno_MT16 = "--"
            DistribAvaliacoesPAluno_MT17 = "--"
            ' The Media entry is its own property and is not computed from the seventeen values
            ' here, so whoever fills the object must supply it.
            DistribAvaliacoesPAluno_MTMedia = "--"

            '///////////////////////////////////////////////      MA   ///////////////////////////////////////////////'
            DistribAvaliacoesPAluno_MA1 = "--"
            ' This block repeats the seventeen-plus-Media layout of MT for MA.
            DistribAvaliacoesPAluno_MA2 = "--"
            DistribAvaliacoesPAluno_MA3 = "--"
            DistribAvaliacoesPAluno_MA4 = "--"
            DistribAvaliacoesPAluno_MA5 = "--"
            DistribAvaliacoesPAluno_MA6 = "--"
            DistribAvaliacoesPAluno_MA7 = "--"
            DistribAvaliacoesPAluno_MA8 = "--"
            DistribAvaliacoesPAluno_MA9 = "--"
            DistribAvaliacoesPAluno_MA10 = "--"
            DistribAvaliacoesPAluno_MA11 = "--"
            DistribAvaliacoesPAluno_MA12 = "--"
            DistribAvaliacoesPAluno_MA13 = "--"
            DistribAvaliacoesPAluno_MA14 = "--"
            DistribAvaliacoesPAluno_MA15 = "--"
            DistribAvaliacoesPAluno_MA16 = "--"
            DistribAvaliacoesPAluno_MA17 = "--"
            DistribAvaliacoesPAluno_MAMedia = "--"

            '///////////////////////////////////////////////      D   ///////////////////////////////////////////////'
            DistribAvaliacoesPAluno_D1 = "--"
            ' This block repeats the same layout for D. All three blocks must stay in step with
            ' their property declarations.
            DistribAvaliacoesPAluno_D2 = "--"
            DistribAvaliacoesPAluno_D3 = "--"
            DistribAvaliacoesPAluno_D4 = "--"
            DistribAvaliacoesPAluno_D5 = "--"
            DistribAvaliacoesPAluno_D6 = "--"
            DistribAvaliacoesPAluno_D7 = "--"
            DistribAvaliacoesPAluno_D8 = "--"
            DistribAvaliacoesPAluno_D9 = "--"
            DistribAvaliacoesPAluno_D10 = "--"
            DistribAvaliacoesPAluno_D11 = "--"
            DistribAvaliacoesPAluno_D12 = "--"
            DistribAvaliacoesPAluno_D13 = "--"
            DistribAvaliacoesPAluno_D14 = "--"
            DistribAvaliacoesPAluno_D15 = "--"
            DistribAvaliacoesPAluno_D16 = "--"
            DistribAvaliacoesPAluno_D17 = "--"
            DistribAvaliacoesPAluno_DMedia = "--"

        End Sub

        ''' <summary>
        ''' These are auto-implemented with no validation, so any text, including Nothing, can be
        ''' assigned after construction.
        ''' </summary>
        Public Property AlunosGenero As String
        ''' <summary>
        ''' It is stored as String like the rest, so "--" and formatted numbers share one type.
        ''' </summary>
        Public Property NumAlunos As String

        '///////////////////////////////////////////////      MT   ///////////////////////////////////////////////'
        Public Property DistribAvaliacoesPAluno_MT1 As String
        ''' <summary>
        ''' The numbered values are separate members rather than an array. Code that reads or writes
        ''' them must name each one, because there is no indexed access.
        ''' </summary>
        Public Property DistribAvaliacoesPAluno_MT2 As String
        Public Property DistribAvaliacoesPAluno_MT3 As String
        Public Property DistribAvaliacoesPAluno_MT4 As String
        Public Property DistribAvaliacoesPAluno_MT5 As String
        Public Property DistribAvaliacoesPAluno_MT6 As String
        Public Property DistribAvaliacoesPAluno_MT7 As String
        Public Property DistribAvaliacoesPAluno_MT8 As String
        Public Property DistribAvaliacoesPAluno_MT9 As String
        Public Property DistribAvaliacoesPAluno_MT10 As String
        Public Property DistribAvaliacoesPAluno_MT11 As String
        Public Property DistribAvaliacoesPAluno_MT12 As String
        Public Property DistribAvaliacoesPAluno_MT13 As String
        Public Property DistribAvaliacoesPAluno_MT14 As String
        Public Property DistribAvaliacoesPAluno_MT15 As String
        Public Property DistribAvaliacoesPAluno_MT16 As String
        Public Property DistribAvaliacoesPAluno_MT17 As String
        ''' <summary>
        ''' MTMedia comes after the seventeen numbered values, in the same order the constructor
        ''' uses.
        ''' </summary>
        Public Property DistribAvaliacoesPAluno_MTMedia As String

        '///////////////////////////////////////////////      MA   ///////////////////////////////////////////////'
        Public Property DistribAvaliacoesPAluno_MA1 As String
        Public Property DistribAvaliacoesPAluno_MA2 As String
        Public Property DistribAvaliacoesPAluno_MA3 As String
        Public Property DistribAvaliacoesPAluno_MA4 As String
        Public Property DistribAvaliacoesPAluno_MA5 As String
        Public Property DistribAvaliacoesPAluno_MA6 As String
        Public Property DistribAvaliacoesPAluno_MA7 As String
        Public Property DistribAvaliacoesPAluno_MA8 As String
        Public Property DistribAvaliacoesPAluno_MA9 As String
        Public Property DistribAvaliacoesPAluno_MA10 As String
        Public Property DistribAvaliacoesPAluno_MA11 As String
    End Class

#End Region

End Class
End Namespace

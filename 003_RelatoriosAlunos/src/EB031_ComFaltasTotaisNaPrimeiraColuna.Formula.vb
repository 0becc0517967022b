' Holds the object the report binds to: header strings for the school year, year, period, class
' and school, signature titles and names, a legend, display flags, and three row lists of Nota,
' Percentagem and Nivel. The constructor sets the defaults the report class relies on: empty lists
' ready for its Add methods, shading on, statistics off and every Esconde flag off.
Namespace Relatorios.Alunos
Partial Public Class EB031_ComFaltasTotaisNaPrimeiraColuna
    Partial Public Class Formula
        Public Sub New()
            MyBase.New()
            ' Default id only; the report constructor replaces it with its own idrelatorio
            ' argument.
            Me.IDRelatorio = "EB031"
            Me.ComSombreado = True
            ' The lists start empty rather than Nothing, so AddRange and ForEach in the report
            ' class work even before any rows exist.
            Me.Notas = New List(Of Nota)()
            Me.Percentagens = New List(Of Percentagem)()
            Me.Niveis = New List(Of Nivel)()
            Me.MostraEstatistica = False
            Me.EscondeData = False
            Me.EscondeDiretor = False
            Me.EscondeDT = False
            Me.EscondeSecretario = False
        End Sub

        Public Property IDRelatorio As String

        Public Property AnoLetivo As String

        Public Property Ano As String

        Public Property Periodo As String

        Public Property Turma As String

        Public Property Escola As String


        Public Property ComSombreado As Boolean


        Public Property Notas As List(Of Nota)

        Public Property Percentagens As List(Of Percentagem)

        Public Property Niveis As List(Of Nivel)

        Public Property MostraEstatistica As Boolean

        Public Property Legenda As String

        Public Property TituloSecretario As String

        Public Property Secretario As String

        Public Property DTNome As String

        Public Property TituloDocente As String

        Public Property NomeOrgaoGestao As String

        Public Property OrgaoGestao As String


        Public Property EscondeData As Boolean

        Public Property EscondeDiretor As Boolean

    End Class
End Class
End Namespace

' Holds the string data for one student's report: name, process number, absences, discipline and
' domain evaluations, 48 numbered module slots and 48 numbered classification slots. Two lists of
' nested entries (Parametros and Sintaxe) start empty in the constructor, and callers fill them
' alongside the flat properties. The only derived value is ModulosSegundaTabela, which decides
' from Modulo25 alone whether the module data runs past the first 24 slots. No method enforces an
' order of assignment; every string property simply starts as Nothing.
Imports System.Collections.Generic

Namespace Relatorios.Alunos.EB156
    Public Class Formula

        ''' <summary>
        ''' Pairs a Parametro string with a Nota string. Instances of this type are the element type
        ''' of ListaDados.
        ''' </summary>
        Public Class Parametros
            Public Property Parametro() As String
            Public Property Nota() As String
        End Class
        ''' <summary>
        ''' Carries only a Nome string. Instances of this type are the element type of ListaSintase.
        ''' </summary>
        Public Class Sintaxe
            Public Property Nome() As String

        End Class

        ''' <summary>
        ''' Both lists are created empty here so callers can Add to them at once without a null
        ''' check. The string properties are not initialised and stay Nothing until assigned.
        ''' </summary>
        Public Sub New()
            Me.ListaDados = New List(Of Parametros)()
            Me.ListaSintase = New List(Of Sintaxe)()

        End Sub

        ''' <summary>
        ''' This property has a public setter, so a caller can replace the list built in the
        ''' constructor, including with Nothing.
        ''' </summary>
        Public Property ListaDados() As List(Of Parametros)
        Public Property Dominio() As String
        Public Property ListaSintase() As List(Of Sintaxe)

        Public Property Disciplina() As String
        Public Property AvaliacaoDominio() As String
        ''' <summary>
        ''' This is a separate string from the Parametro property of the nested Parametros entries;
        ''' setting one does not affect the other.
        ''' </summary>
        Public Property Parametro() As String
        Public Property AvaliacaoParametro() As String

        Public Property NumProcesso() As String
        Public Property FaltasJustificadas() As String
        Public Property FaltasInjustificadas() As String

        Public Property NomeAluno() As String

        ''' <summary>
        ''' Modulo1 through Modulo48 are independent auto-properties with no shared storage or
        ''' indexer. Reading them by number means naming each property, and any slot may remain
        ''' Nothing.
        ''' </summary>
        Public Property Modulo1() As String
        Public Property Modulo2() As String
        Public Property Modulo3() As String
        Public Property Modulo4() As String
        Public Property Modulo5() As String
        Public Property Modulo6() As String
        Public Property Modulo7() As String
        Public Property Modulo8() As String
        Public Property Modulo9() As String
        Public Property Modulo10() As String
        Public Property Modulo11() As String
        Public Property Modulo12() As String
        Public Property Modulo13() As String
        Public Property Modulo14() As String
        Public Property Modulo15() As String
        Public Property Modulo16() As String
        Public Property Modulo17() As String
        Public Property Modulo18() As String
        Public Property Modulo19() As String
        Public Property Modulo20() As String
        Public Property Modulo21() As String
        Public Property Modulo22() As String
        Public Property Modulo23() As String
        Public Property Modulo24() As String
        Public Property Modulo25() As String
        Public Property Modulo26() As String
        Public Property Modulo27() As String
        Public Property Modulo28() As String
        Public Property Modulo29() As String
        Public Property Modulo30() As String
        Public Property Modulo31() As String
        Public Property Modulo32() As String
        Public Property Modulo33() As String
        Public Property Modulo34() As String
        Public Property Modulo35() As String
        Public Property Modulo36() As String
        Public Property Modulo37() As String
        Public Property Modulo38() As String
        Public Property Modulo39() As String
        Public Property Modulo40() As String
        Public Property Modulo41() As String
        Public Property Modulo42() As String
        Public Property Modulo43() As String
        Public Property Modulo44() As String
        Public Property Modulo45() As String
        Public Property Modulo46() As String
        Public Property Modulo47() As String
        Public Property Modulo48() As String


        ''' <summary>
        ''' Classificacao1 through Classificacao48 are likewise independent. The code keeps no link
        ''' between ClassificacaoN and ModuloN, so keeping them aligned is left to whoever fills the
        ''' object.
        ''' </summary>
        Public Property Classificacao1() As String
        Public Property Classificacao2() As String
        Public Property Classificacao3() As String
        Public Property Classificacao4() As String
        Public Property Classificacao5() As String
        Public Property Classificacao6() As String
        Public Property Classificacao7() As String
        Public Property Classificacao8() As String
        Public Property Classificacao9() As String
        Public Property Classificacao10() As String
        Public Property Classificacao11() As String
        Public Property Classificacao12() As String
        Public Property Classificacao13() As String
        Public Property Classificacao14() As String
        Public Property Classificacao15() As String
        Public Property Classificacao16() As String
        Public Property Classificacao17() As String
        Public Property Classificacao18() As String
        Public Property Classificacao19() As String
        Public Property Classificacao20() As String
        Public Property Classificacao21() As String
        Public Property Classificacao22() As String
        Public Property Classificacao23() As String
        Public Property Classificacao24() As String
        Public Property Classificacao25() As String
        Public Property Classificacao26() As String
        Public Property Classificacao27() As String
        Public Property Classificacao28() As String
        Public Property Classificacao29() As String
        Public Property Classificacao30() As String
        Public Property Classificacao31() As String
        Public Property Classificacao32() As String
        Public Property Classificacao33() As String
        Public Property Classificacao34() As String
        Public Property Classificacao35() As String
        Public Property Classificacao36() As String
        Public Property Classificacao37() As String
        Public Property Classificacao38() As String
        Public Property Classificacao39() As String
        Public Property Classificacao40() As String
        Public Property Classificacao41() As String
        Public Property Classificacao42() As String
        Public Property Classificacao43() As String
        Public Property Classificacao44() As String
        Public Property Classificacao45() As String
        Public Property Classificacao46() As String
        Public Property Classificacao47() As String
        Public Property Classificacao48() As String

        ''' <summary>
        ''' This is True only when Modulo25 is neither Nothing nor empty, and Modulo26 to Modulo48
        ''' are never examined. For example, if Modulo25 is "" and Modulo30 is "X", the result is
        ''' False. Filling must therefore be contiguous from slot 25 for this check to reflect the
        ''' data.
        ''' </summary>
        Public ReadOnly Property ModulosSegundaTabela() As Boolean
            Get
                Return Not String.IsNullOrEmpty(Modulo25)
            End Get
        End Property



    End Class
End Namespace

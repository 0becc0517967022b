' Holds everything one report needs as plain settable properties: header text, three signer names
' with their signature values and hide flags, display switches, a list of per-student rows and a
' list of EB031.Formula.Nivel entries. Apart from counting the rows it has no logic, so other code
' fills these properties and other code reads them. Each student row is a Dados object whose
' fields are fixed, numbered string slots.
Imports System.Math
Imports MilaLia.Reporting
Imports MilaLia.Reporting.Extensions
Imports MilaLia.Reporting.Bandas

Namespace Relatorios.Alunos.S003_PF
    Public Class Formula

        ''' <summary>
        ''' Starts as "SEC003_PF" on every new instance, but it is writable, so a caller can
        ''' overwrite it.
        ''' </summary>
        Public Property IDRelatorio As String = "SEC003_PF"
        Public Property Legenda As String
        Public Property DTNome As String
        Public Property Secretario As String
        Public Property OrgaoGestao As String
        Public Property AssinaturaDT As String
        Public Property AssinaturaSecretario As String
        Public Property AssinaturaOrgaoGestao As String
        ''' <summary>
        ''' The three Esconder flags default to False when not set, so every signer is shown unless
        ''' a flag is set explicitly.
        ''' </summary>
        Public Property EsconderDT As Boolean
        Public Property EsconderSecretario As Boolean
        Public Property EsconderOrgaoGestao As Boolean
        ''' <summary>
        ''' Both lists are created with the object, so an empty report has a list with zero items
        ''' rather than a Nothing list, unless someone assigns a new value.
        ''' </summary>
        Public Property ListaDados As New List(Of Dados)
        Public Property Niveis As New List(Of EB031.Formula.Nivel)
        Public Property NomeCurso As String
        Public Property Ano As String
        Public Property AnoLetivo As String
        Public Property Escola As String
        Public Property Turma As String
        Public Property Periodo As String
        Public Property MostraEstatistica As Boolean
        Public Property MostraLinhas As Boolean
        Public Property ComSombreado As Boolean

        ''' <summary>
        ''' This is computed again on each read from whatever list ListaDados holds at that moment.
        ''' For example, it returns 0 for a new instance and 3 after three Add calls.
        ''' </summary>
        Public ReadOnly Property NumeroAlunos As Integer
            Get
                Return ListaDados.Count
            End Get
        End Property

        ''' <summary>
        ''' One row per student. Every value is a String, so blanks and non-numeric text pass
        ''' through unchanged.
        ''' </summary>
        Public Class Dados

            Public Property Nome As String
            Public Property NMatricula As String
            Public Property Averbamentos As String
            Public Property NProcesso As String
            ''' <summary>
            ''' Numbered slots use the suffixes 1 to 10, which fixes the number of columns a row can
            ''' carry at ten per group.
            ''' </summary>
            Public Property TipoFormacao1 As String
            Public Property TipoFormacao2 As String
            Public Property TipoFormacao3 As String
            Public Property TipoFormacao4 As String
            Public Property TipoFormacao5 As String
            Public Property TipoFormacao6 As String
            Public Property TipoFormacao7 As String
            Public Property TipoFormacao8 As String
            Public Property TipoFormacao9 As String
            Public Property TipoFormacao10 As String
            Public Property Disc1 As String
            Public Property Disc2 As String
            Public Property Disc3 As String
            Public Property Disc4 As String
            Public Property Disc5 As String
            Public Property Disc6 As String
            Public Property Disc7 As String
            Public Property Disc8 As String
            Public Property Disc9 As String
            Public Property Disc10 As String
            ''' <summary>
            ''' FJ, FI and CF repeat as a triple for each index 1 to 10, and they share the index
            ''' used by DiscN.
            ''' </summary>
            Public Property FJ1 As String
            Public Property FI1 As String
            Public Property CF1 As String
            Public Property FJ2 As String
            Public Property FI2 As String
            Public Property CF2 As String
            Public Property FJ3 As String
            Public Property FI3 As String
            Public Property CF3 As String
            Public Property FJ4 As String
            Public Property FI4 As String
            Public Property CF4 As String
            Public Property FJ5 As String
            Public Property FI5 As String
            Public Property CF5 As String
            Public Property FJ6 As String
            Public Property FI6 As String
            Public Property CF6 As String
            Public Property FJ7 As String
            Public Property FI7 As String
            Public Property CF7 As String
            Public Property FJ8 As String
            Public Property FI8 As String
            Public Property CF8 As String
            Public Property FJ9 As String
            Public Property FI9 As String
            Public Property CF9 As String
            Public Property FJ10 As String
            Public Property FI10 As String
            Public Property CF10 As String


        End Class

    End Class
End Namespace

' Defines the plain data shapes that this partial Telerik report class uses: one record per row
' and one container per page. Dados holds a number, a name and fifteen numbered triples of CF,
' Faltas and Obs strings, and Formula holds fifteen Modulo strings, a list of Dados rows and a
' page number. Every value except Pagina is a string, so any formatting must be done before these
' objects are filled.
Imports MilaLia.Core
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Partial Public Class P110_2022_UFCD
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Each row has a fixed fifteen slots; a slot that is never assigned stays Nothing.
    ''' </summary>
    Public Class Dados
        Public Property Numero As String
        Public Property Nome As String

        ''' <summary>
        ''' This is the first of fifteen identical triples; supporting a sixteenth means adding
        ''' CF16, Faltas16 and Obs16 here by hand.
        ''' </summary>
        Public Property CF1 As String
        Public Property Faltas1 As String
        Public Property Obs1 As String

        Public Property CF2 As String
        Public Property Faltas2 As String
        Public Property Obs2 As String

        Public Property CF3 As String
        Public Property Faltas3 As String
        Public Property Obs3 As String

        Public Property CF4 As String
        Public Property Faltas4 As String
        Public Property Obs4 As String

        Public Property CF5 As String
        Public Property Faltas5 As String
        Public Property Obs5 As String

        Public Property CF6 As String
        Public Property Faltas6 As String
        Public Property Obs6 As String

        Public Property CF7 As String
        Public Property Faltas7 As String
        Public Property Obs7 As String

        Public Property CF8 As String
        Public Property Faltas8 As String
        Public Property Obs8 As String

        Public Property CF9 As String
        Public Property Faltas9 As String
        Public Property Obs9 As String

        Public Property CF10 As String
        Public Property Faltas10 As String
        Public Property Obs10 As String

        Public Property CF11 As String
        Public Property Faltas11 As String
        Public Property Obs11 As String

        Public Property CF12 As String
        Public Property Faltas12 As String
        Public Property Obs12 As String

        Public Property CF13 As String
        Public Property Faltas13 As String
        Public Property Obs13 As String

        Public Property CF14 As String
        Public Property Faltas14 As String
        Public Property Obs14 As String

        Public Property CF15 As String
        Public Property Faltas15 As String
        Public Property Obs15 As String

    End Class

    ''' <summary>
    ''' Groups fifteen Modulo strings with the rows and a page number, so a single object carries
    ''' everything one page needs.
    ''' </summary>
    Public Class Formula
        Public Property Modulo1 As String
        Public Property Modulo2 As String
        Public Property Modulo3 As String
        Public Property Modulo4 As String
        Public Property Modulo5 As String
        Public Property Modulo6 As String
        Public Property Modulo7 As String
        Public Property Modulo8 As String
        Public Property Modulo9 As String
        Public Property Modulo10 As String
        Public Property Modulo11 As String
        Public Property Modulo12 As String
        Public Property Modulo13 As String
        Public Property Modulo14 As String
        Public Property Modulo15 As String

        ''' <summary>
        ''' The As New clause creates the list together with each Formula, so it starts empty rather
        ''' than Nothing and rows can be added straight away.
        ''' </summary>
        Public Property Dados() As New List(Of Dados)
        ''' <summary>
        ''' Pagina is an Integer, so it reads as 0 until it is set.
        ''' </summary>
        Public Property Pagina As Integer
    End Class

End Class

' Plain data holders for a report with no logic of their own. Construtor carries header values
' (course, Turma, school year and eleven numbered Dias, Tempos and Mes slots with their totals),
' and Formula inherits them and adds one student's name, notes, eleven CT/PS pairs and four
' totals. Nothing here computes or validates any total, so whoever fills these objects must keep
' totals consistent with the numbered slots.
Imports MilaLia.Reporting

Namespace P104_CFF
Public Class Construtor
    ''' <summary>
    ''' An unset Boolean defaults to False, so the flag is off unless set.
    ''' </summary>
    Property MostraLicenciamento As Boolean
    Property NomeMod As String
    Property NomeCurso As String
    Property AnoInicioFim As String
    Property Turma As String
    Property AnoLetivo As String
    Property Dias1 As Double
    Property Dias2 As Double
    Property Dias3 As Double
    Property Dias4 As Double
    Property Dias5 As Double
    Property Dias6 As Double
    Property Dias7 As Double
    Property Dias8 As Double
    Property Dias9 As Double
    Property Dias10 As Double
    Property Dias11 As Double
    ''' <summary>
    ''' TDias and THoras are stored as given; nothing in this class sums the numbered Dias or Tempos
    ''' slots into them.
    ''' </summary>
    Property TDias As Double
    Property Tempos1 As Double
    Property Tempos2 As Double
    Property Tempos3 As Double
    Property Tempos4 As Double
    Property Tempos5 As Double
    Property Tempos6 As Double
    Property Tempos7 As Double
    Property Tempos8 As Double
    Property Tempos9 As Double
    Property Tempos10 As Double
    Property Tempos11 As Double
    Property THoras As Double
    Property Mes1 As String
    Property Mes2 As String
    Property Mes3 As String
    Property Mes4 As String
    Property Mes5 As String
    Property Mes6 As String
    Property Mes7 As String
    Property Mes8 As String
    Property Mes9 As String
    Property Mes10 As String
    Property Mes11 As String

End Class
''' <summary>
''' Each Formula instance carries its own copy of every inherited header property alongside the
''' student fields.
''' </summary>
Public Class Formula
    Inherits Construtor

    Property Aluno As String
    Property Observacoes As String
    ''' <summary>
    ''' The CT and PS pairs are numbered 1 to 11, the same count as the Dias, Tempos and Mes slots.
    ''' </summary>
    Property CT1 As Double
    Property PS1 As Double
    Property CT2 As Double
    Property PS2 As Double
    Property CT3 As Double
    Property PS3 As Double
    Property CT4 As Double
    Property PS4 As Double
    Property CT5 As Double
    Property PS5 As Double
    Property CT6 As Double
    Property PS6 As Double
    Property CT7 As Double
    Property PS7 As Double
    Property CT8 As Double
    Property PS8 As Double
    Property CT9 As Double
    Property PS9 As Double
    Property CT10 As Double
    Property PS10 As Double
    Property CT11 As Double
    Property PS11 As Double
    ''' <summary>
    ''' These four totals are plain stored values and are not derived from the numbered CT and PS
    ''' slots here.
    ''' </summary>
    Property TotalFaltasCT As Double
    Property TotalFaltasPS As Double
    Property TotalPresencasHoras As Double
    Property TotalPresencasDias As Double

End Class
End Namespace

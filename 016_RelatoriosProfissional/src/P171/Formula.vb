' Holds the data for one report whose identifier the constructor fixes as "P171", titled as a list
' of recovery-exam blocks. The class adds report header fields, block details and 39 numbered
' slots pairing a class year with a school abbreviation. It builds on TurmaEscola through
' inheritance. No logic lives here: callers create an instance, whose constructor sets the report
' identity and fills every block field and slot with "Standard", and then overwrite the values
' they have.
Imports System.Drawing

Namespace P171
''' <summary>
''' Inherits from TurmaEscola, so an instance carries whatever members that base type defines
''' alongside the report fields declared below.
''' </summary>
Public Class Formula
    Inherits TurmaEscola

#Region "Propriedades"

#Region "Private"

#End Region

#Region "Public"

    ''' <summary>
    ''' The constructor never assigns NomeAgrupamento, Telefone, Fax, Email, MoradaAgrupamento or
    ''' ImagemEscola. They stay Nothing until a caller sets them, so code reading them must allow
    ''' for Nothing.
    ''' </summary>
    Public Property NomeAgrupamento As String
    ''' <summary>
    ''' The constructor fills this with "P171", but the setter is public, so a caller can still
    ''' replace it after construction.
    ''' </summary>
    Public Property IDRelatorio As String
    Public Property Telefone As String
    Public Property Fax As String
    Public Property Email As String
    Public Property MoradaAgrupamento As String
    ''' <summary>
    ''' Uses the System.Drawing Image type, which is why the file imports that namespace.
    ''' </summary>
    Public Property ImagemEscola As Image
    Public Property TituloRelatorio As String
    ''' <summary>
    ''' NomeBloco, Dia and Hora are plain strings rather than date or time types. No format is
    ''' enforced, and each starts as "Standard".
    ''' </summary>
    Public Property NomeBloco As String
    Public Property Dia As String
    Public Property Hora As String

    ''' <summary>
    ''' Each AnoTurmaN pairs with the SiglaEscolaN of the same number, from 1 to 39. There is no
    ''' collection, so capacity is fixed at 39 pairs. Adding a fortieth would need two new
    ''' properties and two matching lines in the constructor.
    ''' </summary>
    Public Property AnoTurma1 As String
    Public Property SiglaEscola1 As String
    Public Property AnoTurma2 As String
    Public Property SiglaEscola2 As String
    Public Property AnoTurma3 As String
    Public Property SiglaEscola3 As String
    Public Property AnoTurma4 As String
    Public Property SiglaEscola4 As String
    Public Property AnoTurma5 As String
    Public Property SiglaEscola5 As String
    Public Property AnoTurma6 As String
    Public Property SiglaEscola6 As String
    Public Property AnoTurma7 As String
    Public Property SiglaEscola7 As String
    Public Property AnoTurma8 As String
    Public Property SiglaEscola8 As String
    Public Property AnoTurma9 As String
    Public Property SiglaEscola9 As String
    Public Property AnoTurma10 As String
    Public Property SiglaEscola10 As String
    Public Property AnoTurma11 As String
    Public Property SiglaEscola11 As String
    Public Property AnoTurma12 As String
    Public Property SiglaEscola12 As String
    Public Property AnoTurma13 As String
    Public Property SiglaEscola13 As String
    Public Property AnoTurma14 As String
    Public Property SiglaEscola14 As String
    Public Property AnoTurma15 As String
    Public Property SiglaEscola15 As String
    Public Property AnoTurma16 As String
    Public Property SiglaEscola16 As String
    Public Property AnoTurma17 As String
    Public Property SiglaEscola17 As String
    Public Property AnoTurma18 As String
    Public Property SiglaEscola18 As String
    Public Property AnoTurma19 As String
    Public Property SiglaEscola19 As String
    Public Property AnoTurma20 As String
    Public Property SiglaEscola20 As String
    Public Property AnoTurma21 As String
    Public Property SiglaEscola21 As String
    Public Property AnoTurma22 As String
    Public Property SiglaEscola22 As String
    Public Property AnoTurma23 As String
    Public Property SiglaEscola23 As String
    Public Property AnoTurma24 As String
    Public Property SiglaEscola24 As String
    Public Property AnoTurma25 As String
    Public Property SiglaEscola25 As String
    Public Property AnoTurma26 As String
    Public Property SiglaEscola26 As String
    Public Property AnoTurma27 As String
    Public Property SiglaEscola27 As String
    Public Property AnoTurma28 As String
    Public Property SiglaEscola28 As String
    Public Property AnoTurma29 As String
    Public Property SiglaEscola29 As String
    Public Property AnoTurma30 As String
    Public Property SiglaEscola30 As String
    Public Property AnoTurma31 As String
    Public Property SiglaEscola31 As String
    Public Property AnoTurma32 As String
    Public Property SiglaEscola32 As String
    Public Property AnoTurma33 As String
    Public Property SiglaEscola33 As String
    Public Property AnoTurma34 As String
    Public Property SiglaEscola34 As String
    Public Property AnoTurma35 As String
    Public Property SiglaEscola35 As String
    Public Property AnoTurma36 As String
    Public Property SiglaEscola36 As String
    Public Property AnoTurma37 As String
    Public Property SiglaEscola37 As String
    Public Property AnoTurma38 As String
    Public Property SiglaEscola38 As String
    Public Property AnoTurma39 As String
    Public Property SiglaEscola39 As String

#End Region

#End Region

    ''' <summary>
    ''' MyBase.New runs first, so the base type is initialised before any of this class's defaults
    ''' are assigned.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        ' IDRelatorio and TituloRelatorio are the only values given real content by default.
        ' Everything else set here gets the placeholder "Standard".
        IDRelatorio = "P171"
        TituloRelatorio = "BLOCOS DE PROVAS DE RECUPERAÇÃO"

        ' Because every slot starts as "Standard" rather than Nothing or an empty string, the
        ' placeholder survives in unused slots. For example, a caller that fills only pairs 1 to 3
        ' leaves pairs 4 to 39 reading "Standard".
        NomeBloco = "Standard"
        Dia = "Standard"
        Hora = "Standard"

        ' Each assignment touches a separate property, so the order of these lines does not
        ' matter. What matters is that every declared pair has its two lines here.
        AnoTurma1 = "Standard"
        SiglaEscola1 = "Standard"
        AnoTurma2 = "Standard"
        SiglaEscola2 = "Standard"
        AnoTurma3 = "Standard"
        SiglaEscola3 = "Standard"
        AnoTurma4 = "Standard"
        SiglaEscola4 = "Standard"
        AnoTurma5 = "Standard"
        SiglaEscola5 = "Standard"
        AnoTurma6 = "Standard"
        SiglaEscola6 = "Standard"
        AnoTurma7 = "Standard"
        SiglaEscola7 = "Standard"
        AnoTurma8 = "Standard"
        SiglaEscola8 = "Standard"
        AnoTurma9 = "Standard"
        SiglaEscola9 = "Standard"
        AnoTurma10 = "Standard"
        SiglaEscola10 = "Standard"
        AnoTurma11 = "Standard"
        SiglaEscola11 = "Standard"
        AnoTurma12 = "Standard"
        SiglaEscola12 = "Standard"
        AnoTurma13 = "Standard"
        SiglaEscola13 = "Standard"
        AnoTurma14 = "Standard"
        SiglaEscola14 = "Standard"
        AnoTurma15 = "Standard"
        SiglaEscola15 = "Standard"
        AnoTurma16 = "Standard"
        SiglaEscola16 = "Standard"
        AnoTurma17 = "Standard"
        SiglaEscola17 = "Standard"
        AnoTurma18 = "Standard"
        SiglaEscola18 = "Standard"
        AnoTurma19 = "Standard"
        SiglaEscola19 = "Standard"
        AnoTurma20 = "Standard"
        SiglaEscola20 = "Standard"
        AnoTurma21 = "Standard"
        SiglaEscola21 = "Standard"
        AnoTurma22 = "Standard"
        SiglaEscola22 = "Standard"
        AnoTurma23 = "Standard"
        SiglaEscola23 = "Standard"
        AnoTurma24 = "Standard"
        SiglaEscola24 = "Standard"
        AnoTurma25 = "Standard"
        SiglaEscola25 = "Standard"
        AnoTurma26 = "Standard"
        SiglaEscola26 = "Standard"
        AnoTurma27 = "Standard"
        SiglaEscola27 = "Standard"
        AnoTurma28 = "Standard"
        SiglaEscola28 = "Standard"
        AnoTurma29 = "Standard"
        SiglaEscola29 = "Standard"
        AnoTurma30 = "Standard"
        SiglaEscola30 = "Standard"
        AnoTurma31 = "Standard"
        SiglaEscola31 = "Standard"
        AnoTurma32 = "Standard"
        SiglaEscola32 = "Standard"
        AnoTurma33 = "Standard"
        SiglaEscola33 = "Standard"
        AnoTurma34 = "Standard"
        SiglaEscola34 = "Standard"
        AnoTurma35 = "Standard"
        SiglaEscola35 = "Standard"
        AnoTurma36 = "Standard"
        SiglaEscola36 = "Standard"
        AnoTurma37 = "Standard"
        SiglaEscola37 = "Standard"
        AnoTurma38 = "Standard"
        SiglaEscola38 = "Standard"
        ' This is the last pair, number 39. It must stay in step with the last declared pair of
        ' properties, or that slot would be left as Nothing instead of "Standard".
        AnoTurma39 = "Standard"
        SiglaEscola39 = "Standard"
    End Sub

End Class
End Namespace

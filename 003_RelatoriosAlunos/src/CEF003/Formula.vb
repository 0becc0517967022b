' Holds the values for one student's course certificate report: identity and birth details,
' training components, discipline names with their hours in four prefixed groups, final results,
' school contact details, layout flags and images. The properties are plain storage filled by the
' caller, except TotalHoras, which is computed on each read from the hours strings. No call order
' is needed, because nothing is cached.
Imports System.Drawing
Imports MilaLia.Reporting

Namespace Relatorios.Alunos.CEF003
    Public Class Formula

        'Dirigido

        Public Property CargoDireccao As String

        ''' <summary>
        ''' Sums all sixteen hour fields: six Sc, three C, six T and one P. Each string is checked
        ''' with Integer.TryParse, which allows surrounding spaces and a sign, and then converted
        ''' again with CInt. A Nothing, empty or non-numeric value adds zero. For example,
        ''' Sc_HorasDisc1 = "30", Sc_HorasDisc2 = " 25 ", C_HorasDisc1 = "abc" and the rest Nothing
        ''' give 30 + 25 + 0 = 55. The addition is Integer arithmetic, so under VB's default
        ''' overflow checking a total above Integer.MaxValue throws OverflowException.
        ''' </summary>
        Public ReadOnly Property TotalHoras As Integer
            Get
                ' This only receives TryParse's output. The value used is the CInt result, not
                ' tempInt.
                Dim tempInt As Integer = 0
                Return (If(Integer.TryParse(Sc_HorasDisc1, tempInt), CInt(Sc_HorasDisc1), 0) + If(Integer.TryParse(Sc_HorasDisc2, tempInt), CInt(Sc_HorasDisc2), 0) + If(Integer.TryParse(Sc_HorasDisc3, tempInt), CInt(Sc_HorasDisc3), 0) + If(Integer.TryParse(Sc_HorasDisc4, tempInt), CInt(Sc_HorasDisc4), 0) + If(Integer.TryParse(Sc_HorasDisc5, tempInt), CInt(Sc_HorasDisc5), 0) + If(Integer.TryParse(Sc_HorasDisc6, tempInt), CInt(Sc_HorasDisc6), 0) _
                        + If(Integer.TryParse(C_HorasDisc1, tempInt), CInt(C_HorasDisc1), 0) + If(Integer.TryParse(C_HorasDisc2, tempInt), CInt(C_HorasDisc2), 0) + If(Integer.TryParse(C_HorasDisc3, tempInt), CInt(C_HorasDisc3), 0) _
                        + If(Integer.TryParse(T_HorasDisc1, tempInt), CInt(T_HorasDisc1), 0) + If(Integer.TryParse(T_HorasDisc2, tempInt), CInt(T_HorasDisc2), 0) + If(Integer.TryParse(T_HorasDisc3, tempInt), CInt(T_HorasDisc3), 0) + If(Integer.TryParse(T_HorasDisc4, tempInt), CInt(T_HorasDisc4), 0) + If(Integer.TryParse(T_HorasDisc5, tempInt), CInt(T_HorasDisc5), 0) + If(Integer.TryParse(T_HorasDisc6, tempInt), CInt(T_HorasDisc6), 0) _
                        + If(Integer.TryParse(P_HorasDisc1, tempInt), CInt(P_HorasDisc1), 0))
            End Get
        End Property

        Public Property NomeAluno As String

        Public Property Naturalidade As String
        Public Property Concelho As String
        ''' <summary>
        ''' Starts False when not set, as do ECertificadoProfissional, SupremiIdentificacao and
        ''' ComCabecalho. RealizouPAF starts True.
        ''' </summary>
        Public Property Estrangeiro As Boolean = False
        Public Property Doc_Aluno As String
        Public Property Num_Doc_Aluno As String
        Public Property DataNascimento As String

        Public Property ComponenteFormacao1 As String
        Public Property ComponenteFormacao2 As String
        Public Property ComponenteFormacao3 As String
        Public Property ComponenteFormacao4 As String
        Public Property CF_Componente1 As String
        Public Property CF_Componente2 As String
        Public Property CF_Componente3 As String
        Public Property CF_Componente4 As String

        Public Property Tipo As String
        ''' <summary>
        ''' Each discipline name matches the HorasDisc property with the same prefix and number.
        ''' Only the hours affect TotalHoras.
        ''' </summary>
        Public Property Sc_Disc1 As String
        Public Property Sc_Disc2 As String
        Public Property Sc_Disc3 As String
        Public Property Sc_Disc4 As String
        Public Property Sc_Disc5 As String
        Public Property Sc_Disc6 As String
        Public Property C_Disc1 As String
        Public Property C_Disc2 As String
        Public Property C_Disc3 As String
        Public Property T_Disc1 As String
        Public Property T_Disc2 As String
        Public Property T_Disc3 As String
        Public Property T_Disc4 As String
        Public Property T_Disc5 As String
        Public Property T_Disc6 As String
        Public Property P_Disc1 As String
        ''' <summary>
        ''' Hours are kept as text so that blank or free-form entries can be stored. TotalHoras
        ''' counts any unparsable text as zero instead of failing.
        ''' </summary>
        Public Property Sc_HorasDisc1 As String
        Public Property Sc_HorasDisc2 As String
        Public Property Sc_HorasDisc3 As String
        Public Property Sc_HorasDisc4 As String
        Public Property Sc_HorasDisc5 As String
        Public Property Sc_HorasDisc6 As String
        Public Property C_HorasDisc1 As String
        Public Property C_HorasDisc2 As String
        Public Property C_HorasDisc3 As String
        Public Property T_HorasDisc1 As String
        Public Property T_HorasDisc2 As String
        Public Property T_HorasDisc3 As String
        Public Property T_HorasDisc4 As String
        Public Property T_HorasDisc5 As String
        Public Property T_HorasDisc6 As String
        Public Property P_HorasDisc1 As String

        Public Property ClassificacaoFinalCurso As String
        Public Property Curso As String
        Public Property MediaAcessoTexto As String
        Public Property TipoPercurso As String
        Public Property ECertificadoProfissional As Boolean = False
        Public Property DataConclusão As String
        Public Property Escola As String

        Public Property Nivel As String

        Public Property RealizouPAF As Boolean = True
        Public Property SupremiIdentificacao As Boolean = False
        Public Property ComCabecalho As Boolean = False
        ''' <summary>
        ''' These System.Drawing images are held by reference. This class does not dispose them.
        ''' </summary>
        Public Property ImagemEscola As Image
        Public Property ImagemRodape As Image

        Public Property IDRelatorio As String
        Public Property NomeEscola As String
        Public Property MoradaEscola As String
        Public Property TelfEscola As String
        Public Property FaxEscola As String
        Public Property EmailEscola As String

    End Class
End Namespace

' Holds, as plain auto-implemented properties with no logic, the values for a
' certificate-with-grades report: two images, student, school and course text, three flags, and
' per-discipline name, hours and grade slots grouped under four prefixes. Nothing here computes or
' checks values, so a reader gets back exactly what was assigned. The discipline, hours and grade
' slots line up by prefix and index.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports Telerik.Reporting.Processing

Namespace Relatorios.Alunos.CEF003_CertificadoComNotas
    Public Class Formula
        ''' <summary>
        ''' Images are held as System.Drawing.Image objects rather than paths. The class neither
        ''' loads nor disposes them, so whoever assigns them keeps ownership.
        ''' </summary>
        Public Property ImagemEscola As System.Drawing.Image
        Public Property ImagemRodape As System.Drawing.Image
        Public Property NomeAluno As String
        Public Property Naturalidade As String
        Public Property Concelho As String
        ''' <summary>
        ''' Estrangeiro, EcertificadoProfissional and ComCabecalho start as False, so an instance
        ''' created without setting them has all three off. Every other property starts as Nothing.
        ''' </summary>
        Public Property Estrangeiro As Boolean = False
        ''' <summary>
        ''' Dates are kept as text, so no parsing or format check happens here. The string assigned
        ''' is what is read back.
        ''' </summary>
        Public Property DataNascimento As String
        Public Property Doc_Aluno As String
        Public Property Num_Doc_Aluno As String
        ''' <summary>
        ''' These four component-level values use the same letters as the prefixes of the
        ''' per-discipline groups below.
        ''' </summary>
        Public Property CF_ComponenteSC As String
        Public Property CF_ComponenteC As String
        Public Property CF_ComponenteT As String
        Public Property CF_ComponenteP As String
        Public Property Tipo As String
        Public Property Nivel As String
        Public Property MoradaEscola As String
        Public Property TelfEscola As String
        Public Property FaxEscola As String
        Public Property EmailEscola As String
        Public Property IDRelatorio As String
        Public Property NomeEscola As String
        Public Property CargoDireccao As String
        Public Property ClassificacaoFinalCurso As String
        Public Property Curso As String
        Public Property MediaAcesso As String
        Public Property TipoPercurso As String
        Public Property EcertificadoProfissional As Boolean = False
        Public Property ComCabecalho As Boolean = False
        Public Property DataConclusao As String
        Public Property Escola As String

        REM --- Pauta -------------------------------
        Public Property Sc_Disc1 As String
        ''' <summary>
        ''' Slots are fixed in number per prefix: six, three, six and two. At most that many
        ''' disciplines fit in each group, and unused slots stay Nothing.
        ''' </summary>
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
        Public Property P_Disc2 As String

        REM --- Horas -------------------------------------
        Public Property Sc_HorasDisc1 As String
        ''' <summary>
        ''' Hours slots mirror the discipline slots one-for-one by prefix and index, so
        ''' Sc_HorasDisc2 pairs with Sc_Disc2.
        ''' </summary>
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
        Public Property P_HorasDisc2 As String

        REM --- CF ---------------------------------------
        Public Property Sc_CFDisc1 As String
        ''' <summary>
        ''' This block follows the same prefix-and-index layout, giving 17 slots of each kind. Being
        ''' strings, a value such as "14" is stored as text and never range-checked.
        ''' </summary>
        Public Property Sc_CFDisc2 As String
        Public Property Sc_CFDisc3 As String
        Public Property Sc_CFDisc4 As String
        Public Property Sc_CFDisc5 As String
        Public Property Sc_CFDisc6 As String

        Public Property C_CFDisc1 As String
        Public Property C_CFDisc2 As String
        Public Property C_CFDisc3 As String

        Public Property T_CFDisc1 As String
        Public Property T_CFDisc2 As String
        Public Property T_CFDisc3 As String
        Public Property T_CFDisc4 As String
        Public Property T_CFDisc5 As String
        Public Property T_CFDisc6 As String

        Public Property P_CFDisc1 As String
        Public Property P_CFDisc2 As String
    End Class
End Namespace

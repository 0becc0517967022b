' Holds the data for one student's record as plain properties on a subclass of Construtor, with no
' logic of its own. The values are identity fields, then four groups of numbered entries (Sc_, C_,
' T_, P_) that each carry a name, hours and a CF value, then a final classification and school
' contact fields. Every member is auto-implemented with no validation, so callers must set each
' value before it is read.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports MilaLia.Reporting

Namespace Relatorios.Alunos.CEF001

    ''' <summary>
    ''' Adds only data members to Construtor and overrides nothing shown here.
    ''' </summary>
    Public Class Formula
        Inherits Construtor

        Public Property NomeAluno As String
        Public Property NumProcesso As String
        Public Property NomePai As String
        Public Property NomeMae As String
        ''' <summary>
        ''' Nascimento is kept as text, so no date parsing or check happens here and any format the
        ''' caller supplies is stored unchanged.
        ''' </summary>
        Public Property Nascimento As String
        Public Property Freguesia As String
        Public Property Concelho As String

        ''' <summary>
        ''' One CF_Componente value exists per group prefix: Sc, C, T and P.
        ''' </summary>
        Public Property CF_ComponenteSc As String
        Public Property CF_ComponenteC As String
        Public Property CF_ComponenteT As String
        Public Property CF_ComponenteP As String

        ''' <summary>
        ''' The groups have different sizes: Sc has 6 entries, C has 3, T has 6 and P has 2. The
        ''' suffix N in Sc_DiscN matches the suffix in Sc_HorasDiscN and Sc_CFDiscN.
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
        Public Property P_Disc2 As String

        ''' <summary>
        ''' Hours are strings, so any sum or comparison would first need to parse them.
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
        Public Property P_HorasDisc2 As String

        Public Property Sc_CFDisc1 As String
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

        ''' <summary>
        ''' ClassificacaoFinalCurso is set on its own and is not computed here from the CF
        ''' properties.
        ''' </summary>
        Public Property ClassificacaoFinalCurso As String

        Public Property CicloEnsino As String
        Public Property Nivel As String
        Public Property observacoes As String

        'Dados Escola
        Public Property EmailEscola As String
        Public Property TelfEscola As String
        Public Property FaxEscola As String
        Public Property MoradaEscola As String

        ''' <summary>
        ''' This is the only non-String property. It starts as False, while every String property
        ''' starts as Nothing.
        ''' </summary>
        Public Property QualificacaoProfissional As Boolean = False

    End Class
End Namespace

' Holds the values for the S12 report as a plain data class nested in the report: callers set the
' stored properties and read the two computed ones. The three nested Formula objects are created
' with each instance, so they start non-Nothing until replaced. Titulo and MostraTextoRodape are
' worked out from the stored properties on every read, so they reflect any later change to those
' properties.
Imports Relatorios.Alunos.SubEntidades

Namespace Relatorios.Alunos

    Partial Public Class S12
        Inherits Telerik.Reporting.Report

        Public Class Formula
            Public Property Id As String
            Public Property Foto As Byte()
            ''' <summary>
            ''' With the default False, Titulo starts with "RENOVAÇÃO".
            ''' </summary>
            Public Property BoletimNoTitulo As Boolean = False
            Public Property AnoAnterior As String
            Public Property Anoletivo As String
            Public Property AnoLetivoSeguinte As String
            Public Property Comentario As String
            Public Property DataNascimento As String
            Public Property DataValidade As String
            Public Property Email As String
            Public Property Encarregado As String
            Public Property LocalidadeAluno As String
            Public Property MostraAnoTurma As Boolean = False
            Public Property MostraMudarTurma As Boolean = False
            Public Property Naturalidade As String
            Public Property NEE As Boolean
            Public Property NIF As String
            Public Property NISS As String
            Public Property NomeAluno As String
            Public Property NomeCurso As String
            Public Property NomeMae As String
            Public Property NomePai As String
            Public Property NumBI As String
            Public Property NumProcesso As String
            Public Property SuprimeMoral As Boolean = False
            Public Property ResidenciaAluno As String
            Public Property TelefoneAluno As String
            Public Property TelemovelAluno As String
            Public Property ContactoTelefonicoAluno As String
            Public Property TextoRodape As String
            ''' <summary>
            ''' Because this default is non-empty, MostraTextoRodape is True unless the caller
            ''' clears this title and also leaves TextoRodape empty.
            ''' </summary>
            Public Property TituloTextoRodape As String = "Deve juntar a este impresso:"
            Public Property Observacoes As String
            Public Property TituloObservacoes As String = "Observações:"
            Public Property TurmaAnterior As String
            Public Property TituloDocente As String = "Encarregado(a) de Educação"
            Public Property CodigoPostal4 As String
            Public Property CodigoPostal3 As String
            Public Property AnoSeguinte As String
            ''' <summary>
            ''' Auto-property initialisers run per instance, so each Formula gets its own sub-object
            ''' rather than a shared one.
            ''' </summary>
            Public Property AutorizacaoSaida As New SubAutorizacaoSaidaDaEscola.Formula()
            Public Property SuprimeAutorizacaoSaidaEscola As Boolean
            Public Property EducacaoMoralReligiosa As New SubEducacaoMoralReligiosa.Formula()

            Public Property NomeEENovo As String
            Public Property ParentescoEENovo As String
            Public Property MoradaAlunoNovo As String
            Public Property TelefoneAlunoNovo As String
            Public Property TelemovelAlunoNovo As String
            Public Property ContactoTelefonicoAlunoNovo As String
            Public Property MoradaEENovo As String
            Public Property TelefoneEENovo As String
            Public Property TelemovelEENovo As String
            Public Property ContactoTelefonicoEENovo As String
            Public Property Escola1 As String
            Public Property Escola2 As String
            Public Property Escola3 As String
            Public Property Escola4 As String
            Public Property Escola5 As String
            Public Property ObservacaoDisciplinasDeEscolha As String
            Public Property TituloExtra As String
            Public Property EscolaIrmao As String
            Public Property NomeIrmao As String
            Public Property AnoEscolaridadeIrmao As String
            Public Property IdadeIrmao As String
            Public Property TemIrmaoNasEscolas As Boolean

            Public Property EnsinoArticulado As New SubEnsinoArticulado.Formula()
            Public Property SuprimeEnsinoArticulado As Boolean
            Public Property NRSigo As String
            Public Property DataRodape As String
            Public ReadOnly Property Titulo As String
                Get
                    ' IIf returns Object, hence the ToString call; both branches are constants, so
                    ' its evaluation of both arguments costs nothing here.
                    Dim sBoletimRenova = ((IIf(BoletimNoTitulo, "BOLETIM", "RENOVAÇÃO")).ToString())
                    ' VB's & treats Nothing as an empty string, so with TituloExtra unset and
                    ' BoletimNoTitulo False this gives "RENOVAÇÃO DE MATRÍCULA " with a trailing
                    ' space; with BoletimNoTitulo True and TituloExtra "X" it gives "BOLETIM DE
                    ' MATRÍCULA X".
                    Return sBoletimRenova & " DE MATRÍCULA " & TituloExtra
                End Get
            End Property
            Public ReadOnly Property MostraTextoRodape As Boolean
                Get
                    ' True when either the footer title or the footer text has content. For
                    ' example, a title of "" and TextoRodape Nothing gives False, while a title of
                    ' "" and TextoRodape "a" gives True.
                    Return Not (String.IsNullOrEmpty(TituloTextoRodape) AndAlso String.IsNullOrEmpty(TextoRodape))
                End Get
            End Property
        End Class

    End Class

End Namespace

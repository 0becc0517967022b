' Holds the values that fill one Telerik report, as a plain settable property bag nested inside
' the report class. The constructor presets the identifier, the standard texts and several flags.
' Two read-only properties derive their values from other fields each time they are read, so the
' order of assignment does not matter. Boolean properties the constructor leaves unset start
' False, and String properties start as Nothing.
Option Strict Off
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Namespace Relatorios.Alunos
Partial Public Class EB007
    Inherits Telerik.Reporting.Report
    Partial Public Class Formula
        ''' <summary>
        ''' The constructor sets this to the report's own code, so a new instance identifies the
        ''' report without further setup.
        ''' </summary>
        Public Property Id As String
        Public Property Comentario As String
        Public Property BoletimNoTitulo As Boolean
        Public Property AlunoNEE As Boolean
        Public Property AlunoNEENovo As Boolean

        Public Property AnoAnterior As String
        Public Property TurmaAnterior As String

        Public Property PreencherMudancaEscola As Boolean
        Public Property MudarDeEscola As Boolean

        Public Property AnoLectivoCorrente As String
        Public Property AnoLectivoSeguinte As String


        Public Property NomeAluno As String

        Public Property EmailAluno As String

        Public Property LocalidadeAluno As String
        Public Property ResidenciaAluno As String

        Public Property TelefoneAluno As String
        Public Property TelemovelAluno As String
        Public Property ContactoTelefonicoAluno As String


        Public Property LocalidadeAlunoNovo As String
        Public Property ResidenciaAlunoNovo As String

        Public Property TelefoneAlunoNovo As String
        Public Property TelemovelAlunoNovo As String
        Public Property ContactoTelefonicoAlunoNovo As String
        Public Property EmailAlunoNovo As String


        Public Property NomeEE As String

        Public Property EmailEE As String

        Public Property LocalidadeEE As String
        Public Property ResidenciaEE As String

        Public Property TelefoneEE As String
        Public Property TelemovelEE As String
        Public Property ContactoTelefonicoEE As String

        Public Property NIFEE As String

        Public Property NomeEENovo As String

        Public Property EmailEENovo As String

        Public Property LocalidadeEENovo As String
        Public Property ResidenciaEENovo As String

        Public Property TelefoneEENovo As String
        Public Property TelemovelEENovo As String
        Public Property ContactoTelefonicoEENovo As String

        Public Property NIFEENovo As String

        Public Property PreEscolar As Boolean
        Public Property MudarEscola1 As String
        Public Property MudarEscola2 As String
        Public Property MudarEscola3 As String
        Public Property MudarEscola4 As String
        Public Property MudarEscola5 As String

        Public Property NumProcesso As String

        Public Property TextoRodape As String
        Public Property TituloTextoRodape As String

        Public Property Observacoes As String
        Public Property TituloObservacoes As String

        ''' <summary>
        ''' The image arrives as raw bytes with no default, so it stays Nothing until a caller
        ''' assigns it.
        ''' </summary>
        Public Property Foto As Byte()


        Public Property DistritoNaturalidade As String
        Public Property ConcelhoNaturalidade As String
        Public Property FreguesiaNaturalidade As String

        Public Property DistritoNaturalidadeNovo As String
        Public Property ConcelhoNaturalidadeNovo As String
        Public Property FreguesiaNaturalidadeNovo As String

        Public Property SuprimeMoral As Boolean
        Public Property PriAno As Boolean
        Public Property SegAno As Boolean
        Public Property TerAno As Boolean
        Public Property SuprimeAEC As Boolean
        ''' <summary>
        ''' Suppression wins over the year flags: with SuprimeAEC True the result is False even if
        ''' PriAno is set. Otherwise any one of the three year flags gives True, e.g. SuprimeAEC
        ''' False and only TerAno True gives True. Because the constructor sets SuprimeAEC True, a
        ''' fresh instance reads False until a caller clears it.
        ''' </summary>
        Public ReadOnly Property _MostraAEC As Boolean
            Get
                If SuprimeAEC Then Return False

                If PriAno OrElse SegAno OrElse TerAno Then
                    Return True
                Else
                    Return False
                End If
            End Get
        End Property

        Public Property ApenasDadosAlunoEE As Boolean
        Public Property EscolaIrmao As String
        Public Property NomeIrmao As String
        Public Property AnoEscolaridadeIrmao As String
        Public Property IdadeIrmao As String
        Public Property TemIrmaoNasEscolas As Boolean

        Public Property AnoFrequenta As String
        Public Property NivelFrequenta As String
        ''' <summary>
        ''' The inline New creates a sub-report formula object for every instance, so callers can
        ''' set its members without checking for Nothing first.
        ''' </summary>
        Public Property AutorizacaoSaida As New Relatorios.Alunos.SubAutorizacaoSaidaDaEscola.Formula
        Public Property SuprimeAutorizacaoSaidaEscola As Boolean

        Public Property SuprimeAtualizacaoDados As Boolean

        Public Property TituloExtra As String
        Public Property NRSIGO As String
        Public Property DataRodape As String

        ''' <summary>
        ''' Unlike AutorizacaoSaida, this property has no initializer and no constructor assignment,
        ''' so it is Nothing until a caller assigns it.
        ''' </summary>
        Public Property moral As Relatorios.Alunos.SubEducacaoMoralReligiosa.Formula

        ''' <summary>
        ''' Only these members get non-default values; every other Boolean stays False and every
        ''' other String stays Nothing.
        ''' </summary>
        Public Sub New()
            Id = "EB007"
            Comentario = "O aluno será automaticamente inscrito no ano de escolaridade determinado pela avaliação final do 3º período"
            BoletimNoTitulo = True
            PreencherMudancaEscola = True
            MudarDeEscola = True

            TituloTextoRodape = "Deve juntar a este impresso:"
            TituloObservacoes = "Observações:"

            ' Both suppression flags start True, so these sections stay off unless a caller clears
            ' the flags.
            SuprimeMoral = True
            SuprimeAEC = True
        End Sub

        Public ReadOnly Property Titulo As String
            Get
                ' IIf evaluates both branches and returns Object, hence the explicit ToString.
                ' With BoletimNoTitulo True and TituloExtra "2", the result is "BOLETIM DE
                ' MATRÍCULA 2". With TituloExtra Nothing, the interpolation inserts nothing and a
                ' trailing space remains.
                Return $"{IIf(BoletimNoTitulo, "BOLETIM", "RENOVAÇÃO").ToString} DE MATRÍCULA {TituloExtra}"
            End Get
        End Property
    End Class
End Class
End Namespace

Namespace Relatorios.Alunos
Partial Public Class EB017
	Inherits Telerik.Reporting.Report

	Partial Public Class Formula
		Property DataValidade as String
		Property Email as String
		Property LocalidadeAluno as String
		Property MoradaAluno as String
		Property MoradaEE as String
		Property MudarDeEscola as Boolean
		Property Naturalidade as String
		Property NEE as Boolean
		Property NIF as String
		Property NISS as String
		Property NomeAluno as String
		Property NomeEE as String
		Property NomeEscola1 as String
		Property NomeEscola2 as String
		Property NomeEscola3 as String
		Property NomeEscola4 as String
		Property NomeEscola5 as String
		Property NomeMae as String
		Property NomePai as String
		Property NumBI as String
		Property NumProcesso as String
		Property OfertaEscola as String
		Property Parentesco as String
		Property ResidenciaAluno as String
		Property TelefoneAluno as String
		Property TelemovelAluno as String
		Property ContactoTelefonicoAluno as String
		Property TelefoneAtualizacaoDadosAluno as String
		Property TelemovelAtualizacaoDadosAluno as String
		Property ContactoTelefonicoAtualizacaoDadosAluno as String
		Property TelefoneEE as String
		Property TelemovelEE as String
		Property ContactoTelefonicoEE as String
		Property TextoRodape as String
		Property TituloTextoRodape as String
		Property Observacoes as String
		Property TituloObservacoes as String
		Property Foto as Byte()
		Property TurmaAnterior as String
		Property SextoAno as Boolean
		Property OitavoAno as Boolean
		Property QuartoAno as Boolean
		Property OpoCidAno as Boolean
		Property CodigoPostal4 as String
		Property CodigoPostal3 as String
		Property Vocacional as Boolean
		Property MostraAnoTurma as Boolean
		Property ApenasDadosAlunoEE as Boolean
		Property SuprimeAEC as Boolean
		Property IdadeIrmao as String
		Property NomeIrmao as String
		Property EscolaIrmao as String
		Property AnoEscolariedadeIrmao as String
		Property IrmaoAFrequentarEscola as Boolean
		Property EnsinoArticulado as Relatorios.Alunos.SubEnsinoArticulado.Formula
		Property NRSIGO as String
		Property DataRodape as String
		Property SuprimeMoral as Boolean
		Property TituloExtra as String

		Public ReadOnly Property Titulo as string
			Get
				Return $"{IIf(BoletimNoTitulo,"BOLETIM", "RENOVAÇÃO").tostring} DE MATRÍCULA {TituloExtra}"
			End Get
		End Property
	End Class
End Class
End Namespace

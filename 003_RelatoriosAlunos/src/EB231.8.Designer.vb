Namespace Relatorios.Alunos
Partial Public Class EB231
	Inherits Telerik.Reporting.Report

	Partial Public Class Dados

		Partial Public Class OutrosDadosAluno
			Public Property InscritoComoAluno_SemiInterno As Boolean
			Public Property InscritoComoAluno_Externo As Boolean
			Public Property ReligiaoMoral_Sim As Boolean
			Public Property ReligiaoMoral_Nao As Boolean
			Public Property TransportePrivado_1 As Boolean
			Public Property TransportePrivado_2 As Boolean
			Public Property TransportePrivado_Nao As Boolean
			Public Property InicioViagem As String
			Public Property Motorista As String
			Public Property OpcaoPagamento_Mensal As Boolean
			Public Property OpcaoPagamento_Trimestral As Boolean
			Public Property OpcaoPagamento_Anual As Boolean
			Public Property TemIrmaosColegio_Numeros As System.Nullable(Of Integer)
			Public ReadOnly Property TemIrmaosColegio_Sim As String
				Get
					Dim res As System.Nullable(Of Boolean)
					res = If(Me.TemIrmaosColegio_Numeros Is Nothing, Nothing, New System.Nullable(Of Boolean)(Me.TemIrmaosColegio_Numeros.Value >= 1))
					Return If(res Is Nothing OrElse Not res.Value, String.Empty, "X")
				End Get
			End Property
			Public ReadOnly Property TemIrmaosColegio_Nao As String
				Get
					Dim res As System.Nullable(Of Boolean)
					res = If(Me.TemIrmaosColegio_Numeros Is Nothing, Nothing, New System.Nullable(Of Boolean)(Me.TemIrmaosColegio_Numeros.Value >= 1))
					Return If(res Is Nothing, String.Empty, If(res.Value, String.Empty, "X"))
				End Get
			End Property
			Public Property FilhoAntigoAluno_Sim As Boolean
			Public Property FilhoAntigoAluno_Nao As Boolean
		End Class

	End Class

End Class
End Namespace

Imports MilaLia.Core.Extensions

Namespace Relatorios.Alunos
Partial Class EA031SemFaltas
	Inherits Telerik.Reporting.Report

	Partial Public Class Formula

		Partial Public Class Nota
			Inherits Disciplina

#Region " Propriedades "

			Public Property FJ1 As String
				Get
					If _FJ1.NullOrWhiteSpace Then _FJ1 = valor

					Return _FJ1
				End Get
				Set(value As String)
					_FJ1 = value
				End Set
			End Property

			Public Property FI1 As String
				Get
					If _FI1.NullOrWhiteSpace Then _FI1 = valor

					Return _FI1
				End Get
				Set(value As String)
					_FI1 = value
				End Set
			End Property

			Public Property CF1 As String
				Get
					If _CF1.NullOrWhiteSpace Then _CF1 = valor

					Return _CF1
				End Get
				Set(value As String)
					_CF1 = value
				End Set
			End Property

			Public Property FJ2 As String
				Get
					If _FJ2.NullOrWhiteSpace Then _FJ2 = valor

					Return _FJ2
				End Get
				Set(value As String)
					_FJ2 = value
				End Set
			End Property

			Public Property FI2 As String
				Get
					If _FI2.NullOrWhiteSpace Then _FI2 = valor

					Return _FI2
				End Get
				Set(value As String)
					_FI2 = value
				End Set
			End Property

			Public Property CF2 As String
				Get
					If _CF2.NullOrWhiteSpace Then _CF2 = valor

					Return _CF2
				End Get
				Set(value As String)
					_CF2 = value
				End Set
			End Property

			Public Property FJ3 As String
				Get
					If _FJ3.NullOrWhiteSpace Then _FJ3 = valor

					Return _FJ3
				End Get
				Set(value As String)
					_FJ3 = value
				End Set
			End Property

			Public Property FI3 As String
				Get
					If _FI3.NullOrWhiteSpace Then _FI3 = valor

					Return _FI3
				End Get
				Set(value As String)
					_FI3 = value
				End Set
			End Property

			Public Property CF3 As String
				Get
					If _CF3.NullOrWhiteSpace Then _CF3 = valor

					Return _CF3
				End Get
				Set(value As String)
					_CF3 = value
				End Set
			End Property

			Public Property FJ4 As String
				Get
					If _FJ4.NullOrWhiteSpace Then _FJ4 = valor

					Return _FJ4
				End Get
				Set(value As String)
					_FJ4 = value
				End Set
			End Property
			Public Property FI4 As String
				Get
					If _FI4.NullOrWhiteSpace Then _FI4 = valor

					Return _FI4
				End Get
				Set(value As String)
					_FI4 = value
				End Set
			End Property
			Public Property CF4 As String
				Get
					If _CF4.NullOrWhiteSpace Then _CF4 = valor

					Return _CF4
				End Get
				Set(value As String)
					_CF4 = value
				End Set
			End Property
			Public Property FJ5 As String
				Get
					If _FJ5.NullOrWhiteSpace Then _FJ5 = valor

					Return _FJ5
				End Get
				Set(value As String)
					_FJ5 = value
				End Set
			End Property
			Public Property FI5 As String
				Get
					If _FI5.NullOrWhiteSpace Then _FI5 = valor

					Return _FI5
				End Get
				Set(value As String)
					_FI5 = value
				End Set
			End Property
			Public Property CF5 As String
				Get
					If _CF5.NullOrWhiteSpace Then _CF5 = valor

					Return _CF5
				End Get
				Set(value As String)
					_CF5 = value
				End Set
			End Property
			Public Property FJ6 As String
				Get
					If _FJ6.NullOrWhiteSpace Then _FJ6 = valor

					Return _FJ6
				End Get
				Set(value As String)
					_FJ6 = value
				End Set
			End Property

			Public Property FI6 As String
				Get
					If _FI6.NullOrWhiteSpace Then _FI6 = valor

					Return _FI6
				End Get
				Set(value As String)
					_FI6 = value
				End Set
			End Property

			Public Property CF6 As String
				Get
					If _CF6.NullOrWhiteSpace Then _CF6 = valor

					Return _CF6
				End Get
				Set(value As String)
					_CF6 = value
				End Set
			End Property

			Public Property FJ7 As String
				Get
					If _FJ7.NullOrWhiteSpace Then _FJ7 = valor

					Return _FJ7
				End Get
				Set(value As String)
					_FJ7 = value
				End Set
			End Property

			Public Property FI7 As String
				Get
					If _FI7.NullOrWhiteSpace Then _FI7 = valor

					Return _FI7
				End Get
				Set(value As String)
					_FI7 = value
				End Set
			End Property

			Public Property CF7 As String
				Get
					If _CF7.NullOrWhiteSpace Then _CF7 = valor

					Return _CF7
				End Get
				Set(value As String)
					_CF7 = value
				End Set
			End Property

			Public Property FJ8 As String
				Get
					If _FJ8.NullOrWhiteSpace Then _FJ8 = valor

					Return _FJ8
				End Get
				Set(value As String)
					_FJ8 = value
				End Set
			End Property

			Public Property FI8 As String
				Get
					If _FI8.NullOrWhiteSpace Then _FI8 = valor

					Return _FI8
				End Get
				Set(value As String)
					_FI8 = value
				End Set
			End Property

			Public Property CF8 As String
				Get
					If _CF8.NullOrWhiteSpace Then _CF8 = valor

					Return _CF8
				End Get
				Set(value As String)
					_CF8 = value
				End Set
			End Property

			Public Property FJ9 As String
				Get
					If _FJ9.NullOrWhiteSpace Then _FJ9 = valor

					Return _FJ9
				End Get
				Set(value As String)
					_FJ9 = value
				End Set
			End Property

			Public Property FI9 As String
				Get
					If _FI9.NullOrWhiteSpace Then _FI9 = valor

					Return _FI9
				End Get
				Set(value As String)
					_FI9 = value
				End Set
			End Property

			Public Property CF9 As String
				Get
					If _CF9.NullOrWhiteSpace Then _CF9 = valor

					Return _CF9
				End Get
				Set(value As String)
					_CF9 = value
				End Set
			End Property

			Public Property FJ10 As String
				Get
					If _FJ10.NullOrWhiteSpace Then _FJ10 = valor

					Return _FJ10
				End Get
				Set(value As String)
					_FJ10 = value
				End Set
			End Property

			Public Property FI10 As String
				Get
					If _FI10.NullOrWhiteSpace Then _FI10 = valor

					Return _FI10
				End Get
				Set(value As String)
					_FI10 = value
				End Set
			End Property

			Public Property CF10 As String
				Get
					If _CF10.NullOrWhiteSpace Then _CF10 = valor

					Return _CF10
				End Get
				Set(value As String)
					_CF10 = value
				End Set
			End Property

			Public Property FJ11 As String
				Get
					If _FJ11.NullOrWhiteSpace Then _FJ11 = valor

					Return _FJ11
				End Get
				Set(value As String)
					_FJ11 = value
				End Set
			End Property

			Public Property FI11 As String
				Get
					If _FI11.NullOrWhiteSpace Then _FI11 = valor

					Return _FI11
				End Get
				Set(value As String)
					_FI11 = value
				End Set
			End Property

			Public Property CF11 As String
				Get
					If _CF11.NullOrWhiteSpace Then _CF11 = valor

					Return _CF11
				End Get
				Set(value As String)
					_CF11 = value
				End Set
			End Property

			Public Property FJ12 As String
				Get
					If _FJ12.NullOrWhiteSpace Then _FJ12 = valor

					Return _FJ12
				End Get
				Set(value As String)
					_FJ12 = value
				End Set
			End Property

			Public Property FI12 As String
				Get
					If _FI12.NullOrWhiteSpace Then _FI12 = valor

					Return _FI12
				End Get
				Set(value As String)
					_FI12 = value
				End Set
			End Property

			Public Property CF12 As String
				Get
					If _CF12.NullOrWhiteSpace Then _CF12 = valor

					Return _CF12
				End Get
				Set(value As String)
					_CF12 = value
				End Set
			End Property

			Public Property FJ13 As String
				Get
					If _FJ13.NullOrWhiteSpace Then _FJ13 = valor

					Return _FJ13
				End Get
				Set(value As String)
					_FJ13 = value
				End Set
			End Property

			Public Property FI13 As String
				Get
					If _FI13.NullOrWhiteSpace Then _FI13 = valor

					Return _FI13
				End Get
				Set(value As String)
					_FI13 = value
				End Set
			End Property

			Public Property CF13 As String
				Get
					If _CF13.NullOrWhiteSpace Then _CF13 = valor

					Return _CF13
				End Get
				Set(value As String)
					_CF13 = value
				End Set
			End Property

			Public Property FJ14 As String
				Get
					If _FJ14.NullOrWhiteSpace Then _FJ14 = valor

					Return _FJ14
				End Get
				Set(value As String)
					_FJ14 = value
				End Set
			End Property

			Public Property FI14 As String
				Get
					If _FI14.NullOrWhiteSpace Then _FI14 = valor

					Return _FI14
				End Get
				Set(value As String)
					_FI14 = value
				End Set
			End Property

			Public Property CF14 As String
				Get
					If _CF14.NullOrWhiteSpace Then _CF14 = valor

					Return _CF14
				End Get
				Set(value As String)
					_CF14 = value
				End Set
			End Property

			Public Property FJ15 As String
				Get
					If _FJ15.NullOrWhiteSpace Then _FJ15 = valor

					Return _FJ15
				End Get
				Set(value As String)
					_FJ15 = value
				End Set
			End Property

			Public Property FI15 As String
				Get
					If _FI15.NullOrWhiteSpace Then _FI15 = valor

					Return _FI15
				End Get
				Set(value As String)
					_FI15 = value
				End Set
			End Property

			Public Property CF15 As String
				Get
					If _CF15.NullOrWhiteSpace Then _CF15 = valor

					Return _CF15
				End Get
				Set(value As String)
					_CF15 = value
				End Set
			End Property

			Public Property FJ16 As String
				Get
					If _FJ16.NullOrWhiteSpace Then _FJ16 = valor

					Return _FJ16
				End Get
				Set(value As String)
					_FJ16 = value
				End Set
			End Property

			Public Property FI16 As String
				Get
					If _FI16.NullOrWhiteSpace Then _FI16 = valor

					Return _FI16
				End Get
				Set(value As String)
					_FI16 = value
				End Set
			End Property

			Public Property CF16 As String
				Get
					If _CF16.NullOrWhiteSpace Then _CF16 = valor

					Return _CF16
				End Get
				Set(value As String)
					_CF16 = value
				End Set
			End Property

			Public Property GR1 As String
				Get
					If _GR1.NullOrWhiteSpace Then _GR1 = valor

					Return _GR1
				End Get
				Set(value As String)
					_GR1 = value
				End Set
			End Property

			Public Property GR2 As String
				Get
					If _GR2.NullOrWhiteSpace Then _GR2 = valor

					Return _GR2
				End Get
				Set(value As String)
					_GR2 = value
				End Set
			End Property

			Public Property GR3 As String
				Get
					If _GR3.NullOrWhiteSpace Then _GR3 = valor

					Return _GR3
				End Get
				Set(value As String)
					_GR3 = value
				End Set
			End Property

			Public Property GR4 As String
				Get
					If _GR4.NullOrWhiteSpace Then _GR4 = valor

					Return _GR4
				End Get
				Set(value As String)
					_GR4 = value
				End Set
			End Property

			Public Property GR5 As String
				Get
					If _GR5.NullOrWhiteSpace Then _GR5 = valor

					Return _GR5
				End Get
				Set(value As String)
					_GR5 = value
				End Set
			End Property

			Public Property GR6 As String
				Get
					If _GR6.NullOrWhiteSpace Then _GR6 = valor

					Return _GR6
				End Get
				Set(value As String)
					_GR6 = value
				End Set
			End Property

			Public Property GR7 As String
				Get
					If _GR7.NullOrWhiteSpace Then _GR7 = valor

					Return _GR7
				End Get
				Set(value As String)
					_GR7 = value
				End Set
			End Property

			Public Property GR8 As String
				Get
					If _GR8.NullOrWhiteSpace Then _GR8 = valor

					Return _GR8
				End Get
				Set(value As String)
					_GR8 = value
				End Set
			End Property

			Public Property GR9 As String
				Get
					If _GR9.NullOrWhiteSpace Then _GR9 = valor

					Return _GR9
				End Get
				Set(value As String)
					_GR9 = value
				End Set
			End Property

			Public Property GR10 As String
				Get
					If _GR10.NullOrWhiteSpace Then _GR10 = valor

					Return _GR10
				End Get
				Set(value As String)
					_GR10 = value
				End Set
			End Property

			Public Property GR11 As String
				Get
					If _GR11.NullOrWhiteSpace Then _GR11 = valor

					Return _GR11
				End Get
				Set(value As String)
					_GR11 = value
				End Set
			End Property

			Public Property GR12 As String
				Get
					If _GR12.NullOrWhiteSpace Then _GR12 = valor

					Return _GR12
				End Get
				Set(value As String)
					_GR12 = value
				End Set
			End Property
			Public Property GR13 As String
				Get
					If _GR13.NullOrWhiteSpace Then _GR13 = valor

					Return _GR13
				End Get
				Set(value As String)
					_GR13 = value
				End Set
			End Property
			Public Property GR14 As String
				Get
					If _GR14.NullOrWhiteSpace Then _GR14 = valor

					Return _GR14
				End Get
				Set(value As String)
					_GR14 = value
				End Set
			End Property
			Public Property GR15 As String
				Get
					If _GR15.NullOrWhiteSpace Then _GR15 = valor

					Return _GR15
				End Get
				Set(value As String)
					_GR15 = value
				End Set
			End Property
			Public Property GR16 As String
				Get
					If _GR16.NullOrWhiteSpace Then _GR16 = valor

					Return _GR16
				End Get
				Set(value As String)
					_GR16 = value
				End Set
			End Property
			Public Property CD1 As String
				Get
					If _CD1.NullOrWhiteSpace Then _CD1 = valor

					Return _CD1
				End Get
				Set(value As String)
					_CD1 = value
				End Set
			End Property
			Public Property CD2 As String
				Get
					If _CD2.NullOrWhiteSpace Then _CD2 = valor

					Return _CD2
				End Get
				Set(value As String)
					_CD2 = value
				End Set
			End Property
			Public Property CD3 As String
				Get
					If _CD3.NullOrWhiteSpace Then _CD3 = valor

					Return _CD3
				End Get
				Set(value As String)
					_CD3 = value
				End Set
			End Property
			Public Property CD4 As String
				Get
					If _CD4.NullOrWhiteSpace Then _CD4 = valor

					Return _CD4
				End Get
				Set(value As String)
					_CD4 = value
				End Set
			End Property
			Public Property CD5 As String
				Get
					If _CD5.NullOrWhiteSpace Then _CD5 = valor

					Return _CD5
				End Get
				Set(value As String)
					_CD5 = value
				End Set
			End Property
			Public Property CD6 As String
				Get
					If _CD6.NullOrWhiteSpace Then _CD6 = valor

					Return _CD6
				End Get
				Set(value As String)
					_CD6 = value
				End Set
			End Property
			Public Property CD7 As String
				Get
					If _CD7.NullOrWhiteSpace Then _CD7 = valor

					Return _CD7
				End Get
				Set(value As String)
					_CD7 = value
				End Set
			End Property
			Public Property CD8 As String
				Get
					If _CD8.NullOrWhiteSpace Then _CD8 = valor

					Return _CD8
				End Get
				Set(value As String)
					_CD8 = value
				End Set
			End Property
			Public Property CD9 As String
				Get
					If _CD9.NullOrWhiteSpace Then _CD9 = valor

					Return _CD9
				End Get
				Set(value As String)
					_CD9 = value
				End Set
			End Property
			Public Property CD10 As String
				Get
					If _CD10.NullOrWhiteSpace Then _CD10 = valor

					Return _CD10
				End Get
				Set(value As String)
					_CD10 = value
				End Set
			End Property
			Public Property CD11 As String
				Get
					If _CD11.NullOrWhiteSpace Then _CD11 = valor

					Return _CD11
				End Get
				Set(value As String)
					_CD11 = value
				End Set
			End Property
			Public Property CD12 As String
				Get
					If _CD12.NullOrWhiteSpace Then _CD12 = valor

					Return _CD12
				End Get
				Set(value As String)
					_CD12 = value
				End Set
			End Property
			Public Property CD13 As String
				Get
					If _CD13.NullOrWhiteSpace Then _CD13 = valor

					Return _CD13
				End Get
				Set(value As String)
					_CD13 = value
				End Set
			End Property
			Public Property CD14 As String
				Get
					If _CD14.NullOrWhiteSpace Then _CD14 = valor

					Return _CD14
				End Get
				Set(value As String)
					_CD14 = value
				End Set
			End Property
			Public Property CD15 As String
				Get
					If _CD15.NullOrWhiteSpace Then _CD15 = valor

					Return _CD15
				End Get
				Set(value As String)
					_CD15 = value
				End Set
			End Property
			Public Property CD16 As String
				Get
					If _CD16.NullOrWhiteSpace Then _CD16 = valor

					Return _CD16
				End Get
				Set(value As String)
					_CD16 = value
				End Set
			End Property
			Public Property Averbamentos As String
			Public Property Num_Matricula As String
			Public Property Nome As String
#End Region

		End Class

		Public Class Nivel
			Inherits Disciplina

#Region " Propriedades "

			Private _Disc1 As String
			Private _Disc2 As String
			Private _Disc3 As String
			Private _Disc4 As String
			Private _Disc5 As String
			Private _Disc6 As String
			Private _Disc7 As String
			Private _Disc8 As String
			Private _Disc9 As String
			Private _Disc10 As String
			Private _Disc11 As String
			Private _Disc12 As String
			Private _Disc13 As String
			Private _Disc14 As String
			Private _Disc15 As String
			Private _Disc16 As String

			Public Property Disc1 As String
				Get
					If _Disc1.NullOrWhiteSpace Then _Disc1 = "0"

					Return _Disc1
				End Get
				Set(value As String)
					_Disc1 = value
				End Set
			End Property

			Public Property Disc2 As String
				Get
					If _Disc2.NullOrWhiteSpace Then _Disc2 = "0"

					Return _Disc2
				End Get
				Set(value As String)
					_Disc2 = value
				End Set
			End Property
			Public Property Disc3 As String
				Get
					If _Disc3.NullOrWhiteSpace Then _Disc3 = "0"

					Return _Disc3
				End Get
				Set(value As String)
					_Disc3 = value
				End Set
			End Property
			Public Property Disc4 As String
				Get
					If _Disc4.NullOrWhiteSpace Then _Disc4 = "0"

					Return _Disc4
				End Get
				Set(value As String)
					_Disc4 = value
				End Set
			End Property
			Public Property Disc5 As String
				Get
					If _Disc5.NullOrWhiteSpace Then _Disc5 = "0"

					Return _Disc5
				End Get
				Set(value As String)
					_Disc5 = value
				End Set
			End Property
			Public Property Disc6 As String
				Get
					If _Disc6.NullOrWhiteSpace Then _Disc6 = "0"

					Return _Disc6
				End Get
				Set(value As String)
					_Disc6 = value
				End Set
			End Property
			Public Property Disc7 As String
				Get
					If _Disc7.NullOrWhiteSpace Then _Disc7 = "0"

					Return _Disc7
				End Get
				Set(value As String)
					_Disc7 = value
				End Set
			End Property
			Public Property Disc8 As String
				Get
					If _Disc8.NullOrWhiteSpace Then _Disc8 = "0"

					Return _Disc8
				End Get
				Set(value As String)
					_Disc8 = value
				End Set
			End Property
			Public Property Disc9 As String
				Get
					If _Disc9.NullOrWhiteSpace Then _Disc9 = "0"

					Return _Disc9
				End Get
				Set(value As String)
					_Disc9 = value
				End Set
			End Property
			Public Property Disc10 As String
				Get
					If _Disc10.NullOrWhiteSpace Then _Disc10 = "0"

					Return _Disc10
				End Get
				Set(value As String)
					_Disc10 = value
				End Set
			End Property
			Public Property Disc11 As String
				Get
					If _Disc11.NullOrWhiteSpace Then _Disc11 = "0"

					Return _Disc11
				End Get
				Set(value As String)
					_Disc11 = value
				End Set
			End Property
			Public Property Disc12 As String
				Get
					If _Disc12.NullOrWhiteSpace Then _Disc12 = "0"

					Return _Disc12
				End Get
				Set(value As String)
					_Disc12 = value
				End Set
			End Property
			Public Property Disc13 As String
				Get
					If _Disc13.NullOrWhiteSpace Then _Disc13 = "0"

					Return _Disc13
				End Get
				Set(value As String)
					_Disc13 = value
				End Set
			End Property
			Public Property Disc14 As String
				Get
					If _Disc14.NullOrWhiteSpace Then _Disc14 = "0"

					Return _Disc14
				End Get
				Set(value As String)
					_Disc14 = value
				End Set
			End Property
			Public Property Disc15 As String
				Get
					If _Disc15.NullOrWhiteSpace Then _Disc15 = "0"

					Return _Disc15
				End Get
				Set(value As String)
					_Disc15 = value
				End Set
			End Property
			Public Property Disc16 As String
				Get
					If _Disc16.NullOrWhiteSpace Then _Disc16 = "0"

					Return _Disc16
				End Get
				Set(value As String)
					_Disc16 = value
				End Set
			End Property
			Public Property Niveis As String

#End Region

		End Class

		Partial Public Class Percentagem

#Region " Propriedades "
			Private _TN_Disc1 As String
			Private _TN_Disc2 As String
			Private _TN_Disc3 As String
			Private _TN_Disc4 As String
			Private _TN_Disc5 As String
			Private _TN_Disc6 As String
			Private _TN_Disc7 As String
			Private _TN_Disc8 As String
			Private _TN_Disc9 As String
			Private _TN_Disc10 As String
			Private _TN_Disc11 As String
			Private _TN_Disc12 As String
			Private _TN_Disc13 As String
			Private _TN_Disc14 As String
			Private _TN_Disc15 As String
			Private _TN_Disc16 As String
			Private _PN_Disc1 As String
			Private _PN_Disc2 As String
			Private _PN_Disc3 As String
			Private _PN_Disc4 As String
			Private _PN_Disc5 As String
			Private _PN_Disc6 As String
			Private _PN_Disc7 As String
			Private _PN_Disc8 As String
			Private _PN_Disc9 As String
			Private _PN_Disc10 As String
			Private _PN_Disc11 As String
			Private _PN_Disc12 As String
			Private _PN_Disc13 As String
			Private _PN_Disc14 As String
			Private _PN_Disc15 As String
			Private _PN_Disc16 As String
			Private _TP_Disc1 As String
			Private _TP_Disc2 As String
			Private _TP_Disc3 As String
			Private _TP_Disc4 As String
			Private _TP_Disc5 As String
			Private _TP_Disc6 As String
			Private _TP_Disc7 As String
			Private _TP_Disc8 As String
			Private _TP_Disc9 As String
			Private _TP_Disc10 As String
			Private _TP_Disc11 As String
			Private _TP_Disc12 As String
			Private _TP_Disc13 As String
			Private _TP_Disc14 As String
			Private _TP_Disc15 As String
			Private _TP_Disc16 As String
			Private _PP_Disc1 As String
			Private _PP_Disc2 As String
			Private _PP_Disc3 As String
			Private _PP_Disc4 As String
			Private _PP_Disc5 As String
			Private _PP_Disc6 As String
			Private _PP_Disc7 As String
			Private _PP_Disc8 As String
			Private _PP_Disc9 As String
			Private _PP_Disc10 As String
			Private _PP_Disc11 As String
			Private _PP_Disc12 As String
			Private _PP_Disc13 As String
			Private _PP_Disc14 As String
			Private _PP_Disc15 As String
			Private _PP_Disc16 As String

			Public Property TN_Disc1 As String
				Get
					If _TN_Disc1.NullOrWhiteSpace Then _TN_Disc1 = "0"

					Return _TN_Disc1
				End Get
				Set(value As String)
					_TN_Disc1 = value
				End Set
			End Property

			Public Property TN_Disc2 As String
				Get
					If _TN_Disc2.NullOrWhiteSpace Then _TN_Disc2 = "0"

					Return _TN_Disc2
				End Get
				Set(value As String)
					_TN_Disc2 = value
				End Set
			End Property
			Public Property TN_Disc3 As String
				Get
					If _TN_Disc3.NullOrWhiteSpace Then _TN_Disc3 = "0"

					Return _TN_Disc3
				End Get
				Set(value As String)
					_TN_Disc3 = value
				End Set
			End Property
			Public Property TN_Disc4 As String
				Get
					If _TN_Disc4.NullOrWhiteSpace Then _TN_Disc4 = "0"

					Return _TN_Disc4
				End Get
				Set(value As String)
					_TN_Disc4 = value
				End Set
			End Property
			Public Property TN_Disc5 As String
				Get
					If _TN_Disc5.NullOrWhiteSpace Then _TN_Disc5 = "0"

					Return _TN_Disc5
				End Get
				Set(value As String)
					_TN_Disc5 = value
				End Set
			End Property
			Public Property TN_Disc6 As String
				Get
					If _TN_Disc6.NullOrWhiteSpace Then _TN_Disc6 = "0"

					Return _TN_Disc6
				End Get
				Set(value As String)
					_TN_Disc6 = value
				End Set
			End Property
			Public Property TN_Disc7 As String
				Get
					If _TN_Disc7.NullOrWhiteSpace Then _TN_Disc7 = "0"

					Return _TN_Disc7
				End Get
				Set(value As String)
					_TN_Disc7 = value
				End Set
			End Property
			Public Property TN_Disc8 As String
				Get
					If _TN_Disc8.NullOrWhiteSpace Then _TN_Disc8 = "0"

					Return _TN_Disc8
				End Get
				Set(value As String)
					_TN_Disc8 = value
				End Set
			End Property
#End Region

		End Class

	End Class

End Class
End Namespace

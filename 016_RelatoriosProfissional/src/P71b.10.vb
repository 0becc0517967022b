' Sums single columns of Dados rows for report formulas. Each nested helper keeps an Int32 running
' Total, adds one row's column value to it on each Adiciona call, and can be seeded from another
' helper of the same kind through its copy constructor. The helpers share no state with each
' other. A copy takes the other's Total only at construction, and from then on both sum
' independently.
Imports MilaLia.Reporting

Partial Public Class P71b
	Inherits Telerik.Reporting.Report

	Partial Public Class Formula

		Partial Friend Class SomaMR_16
			''' <summary>
			''' Total is the running sum. An Int32 field starts at 0, so a helper that was never
			''' seeded begins empty.
			''' </summary>
			Public Total As Int32

			''' <summary>
			''' Copies only the current Total, so later additions to either instance do not reach
			''' the other. Passing Nothing leaves Total at 0. For example, New(Nothing) followed by
			''' Adiciona on rows whose MR_16 values are 3 and 4 gives a Total of 7.
			''' </summary>
			Sub New(other As SomaMR_16)
				If Not (other Is Nothing) Then
					Total = other.Total
				End If
			End Sub

			''' <summary>
			''' Adds this row's MR_16 to the sum. The argument s must not be Nothing, because
			''' reading its field would throw a NullReferenceException.
			''' </summary>
			Public Sub Adiciona(s As Dados)
				Me.Total += s.MR_16
			End Sub


		End Class

		''' <summary>
		''' This follows the same pattern as SomaMR_16, for MR_17. The helpers below differ only in
		''' name and source column.
		''' </summary>
		Friend Class SomaMR_17
			Public Total As Int32
			Sub New()
			End Sub

			Sub New(other As SomaMR_17)
				If Not (other Is Nothing) Then
					Total = other.Total
				End If
			End Sub

			Public Sub Adiciona(s As Dados)
				Me.Total += s.MR_17
			End Sub


		End Class

		Friend Class SomaMR_18
			Public Total As Int32
			Sub New()
			End Sub

			''' <summary>
			''' The copy constructor lets a caller carry a partial sum forward and keep adding to it
			''' without changing the original helper.
			''' </summary>
			Sub New(other As SomaMR_18)
				If Not (other Is Nothing) Then
					Total = other.Total
				End If
			End Sub

			Public Sub Adiciona(s As Dados)
				Me.Total += s.MR_18
			End Sub


		End Class

		Friend Class SomaMR_19
			Public Total As Int32
			Sub New()
			End Sub

			Sub New(other As SomaMR_19)
				If Not (other Is Nothing) Then
					Total = other.Total
				End If
			End Sub

			Public Sub Adiciona(s As Dados)
				Me.Total += s.MR_19
			End Sub


		End Class

		Friend Class SomaMR_20
			Public Total As Int32
			Sub New()
			End Sub

			Sub New(other As SomaMR_20)
				If Not (other Is Nothing) Then
					Total = other.Total
				End If
			End Sub

			Public Sub Adiciona(s As Dados)
				Me.Total += s.MR_20
			End Sub


		End Class

		Friend Class SomaMR_21
			Public Total As Int32
			Sub New()
			End Sub

			Sub New(other As SomaMR_21)
				If Not (other Is Nothing) Then
					Total = other.Total
				End If
			End Sub

			Public Sub Adiciona(s As Dados)
				Me.Total += s.MR_21
			End Sub


		End Class

		Friend Class SomaMR_22
			Public Total As Int32
			Sub New()
			End Sub

			Sub New(other As SomaMR_22)
				If Not (other Is Nothing) Then
					Total = other.Total
				End If
			End Sub

			Public Sub Adiciona(s As Dados)
				Me.Total += s.MR_22
			End Sub


		End Class

		Friend Class SomaMR_23
			Public Total As Int32
			Sub New()
			End Sub

			Sub New(other As SomaMR_23)
				If Not (other Is Nothing) Then
					Total = other.Total
				End If
			End Sub

			Public Sub Adiciona(s As Dados)
				Me.Total += s.MR_23
			End Sub


		End Class

		Friend Class SomaMR_24
			Public Total As Int32
			Sub New()
			End Sub

			Sub New(other As SomaMR_24)
				If Not (other Is Nothing) Then
					Total = other.Total
				End If
			End Sub

			Public Sub Adiciona(s As Dados)
				Me.Total += s.MR_24
			End Sub


		End Class

		''' <summary>
		''' The T_ helpers from here to the end sum T_FJ, T_FI, T_FT, T_MC and T_MR exactly as the
		''' MR_ helpers sum their columns.
		''' </summary>
		Friend Class SomaT_FJ
			Public Total As Int32
			Sub New()
			End Sub

			Sub New(other As SomaT_FJ)
				If Not (other Is Nothing) Then
					Total = other.Total
				End If
			End Sub

			Public Sub Adiciona(s As Dados)
				Me.Total += s.T_FJ
			End Sub


		End Class

		Friend Class SomaT_FI
			Public Total As Int32
			Sub New()
			End Sub

			Sub New(other As SomaT_FI)
				If Not (other Is Nothing) Then
					Total = other.Total
				End If
			End Sub

			Public Sub Adiciona(s As Dados)
				Me.Total += s.T_FI
			End Sub


		End Class

		Friend Class SomaT_FT
			Public Total As Int32
			Sub New()
			End Sub

			Sub New(other As SomaT_FT)
				If Not (other Is Nothing) Then
					Total = other.Total
				End If
			End Sub

			Public Sub Adiciona(s As Dados)
				Me.Total += s.T_FT
			End Sub


		End Class

		Friend Class SomaT_MC
			Public Total As Int32
			Sub New()
			End Sub

			Sub New(other As SomaT_MC)
				If Not (other Is Nothing) Then
					Total = other.Total
				End If
			End Sub

			Public Sub Adiciona(s As Dados)
				Me.Total += s.T_MC
			End Sub


		End Class

		Friend Class SomaT_MR
			Public Total As Int32
			Sub New()
			End Sub

			Sub New(other As SomaT_MR)
				If Not (other Is Nothing) Then
					Total = other.Total
				End If
			End Sub

			''' <summary>
			''' The order of rows does not matter, because the result is only the sum of T_MR over
			''' every row passed in.
			''' </summary>
			Public Sub Adiciona(s As Dados)
				Me.Total += s.T_MR
			End Sub


		End Class

	End Class


End Class

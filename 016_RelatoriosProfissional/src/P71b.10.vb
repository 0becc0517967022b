Imports MilaLia.Reporting

Partial Public Class P71b
	Inherits Telerik.Reporting.Report

	Partial Public Class Formula

		Partial Friend Class rv
			Public bjx As Int32

			''' <summary>
			''' Copying carries the running total over, so the new helper continues from it. Passing
			''' Nothing starts the total at zero instead of failing.
			''' </summary>
			Sub New(other As rv)
				If Not (other Is Nothing) Then
					bjx = other.bjx
				End If
			End Sub

			''' <summary>
			''' Adds this row's MR_16 to the total. Call it once per row, because a row passed twice
			''' is counted twice.
			''' </summary>
			Public Sub bjy(s As Dados)
				' The total is an Int32. Under VB's default overflow checking, going past
				' Int32.MaxValue throws OverflowException instead of wrapping.
				Me.bjx += s.MR_16
			End Sub


		End Class

		''' <summary>
		''' This follows the same pattern as rv, for MR_17. The helpers below differ only in field
		''' name and source column.
		''' </summary>
		Friend Class rw
			Public bjz As Int32
			''' <summary>
			''' Starts a fresh total at zero.
			''' </summary>
			Sub New()
			End Sub

			Sub New(other As rw)
				If Not (other Is Nothing) Then
					bjz = other.bjz
				End If
			End Sub

			Public Sub bka(s As Dados)
				Me.bjz += s.MR_17
			End Sub


		End Class

		Friend Class rx
			Public bkb As Int32
			Sub New()
			End Sub

			Sub New(other As rx)
				If Not (other Is Nothing) Then
					bkb = other.bkb
				End If
			End Sub

			Public Sub bkc(s As Dados)
				Me.bkb += s.MR_18
			End Sub


		End Class

		Friend Class ry
			Public bkd As Int32
			Sub New()
			End Sub

			Sub New(other As ry)
				If Not (other Is Nothing) Then
					bkd = other.bkd
				End If
			End Sub

			Public Sub bke(s As Dados)
				Me.bkd += s.MR_19
			End Sub


		End Class

		Friend Class rz
			Public bkf As Int32
			Sub New()
			End Sub

			Sub New(other As rz)
				If Not (other Is Nothing) Then
					bkf = other.bkf
				End If
			End Sub

			Public Sub bkg(s As Dados)
				Me.bkf += s.MR_20
			End Sub


		End Class

		Friend Class sa
			Public bkh As Int32
			Sub New()
			End Sub

			Sub New(other As sa)
				If Not (other Is Nothing) Then
					bkh = other.bkh
				End If
			End Sub

			Public Sub bki(s As Dados)
				Me.bkh += s.MR_21
			End Sub


		End Class

		Friend Class sb
			Public bkj As Int32
			Sub New()
			End Sub

			Sub New(other As sb)
				If Not (other Is Nothing) Then
					bkj = other.bkj
				End If
			End Sub

			Public Sub bkk(s As Dados)
				Me.bkj += s.MR_22
			End Sub


		End Class

		Friend Class sc
			Public bkl As Int32
			Sub New()
			End Sub

			Sub New(other As sc)
				If Not (other Is Nothing) Then
					bkl = other.bkl
				End If
			End Sub

			Public Sub bkm(s As Dados)
				Me.bkl += s.MR_23
			End Sub


		End Class

		Friend Class sd
			Public bkn As Int32
			Sub New()
			End Sub

			Sub New(other As sd)
				If Not (other Is Nothing) Then
					bkn = other.bkn
				End If
			End Sub

			Public Sub bko(s As Dados)
				Me.bkn += s.MR_24
			End Sub


		End Class

		Friend Class se
			Public bkp As Int32
			Sub New()
			End Sub

			Sub New(other As se)
				If Not (other Is Nothing) Then
					bkp = other.bkp
				End If
			End Sub

			''' <summary>
			''' From here on, the helpers total the T_ columns rather than the MR_ columns.
			''' </summary>
			Public Sub bkq(s As Dados)
				Me.bkp += s.T_FJ
			End Sub


		End Class

		Friend Class sf
			Public bkr As Int32
			Sub New()
			End Sub

			Sub New(other As sf)
				If Not (other Is Nothing) Then
					bkr = other.bkr
				End If
			End Sub

			Public Sub bks(s As Dados)
				Me.bkr += s.T_FI
			End Sub


		End Class

		Friend Class sg
			Public bkt As Int32
			Sub New()
			End Sub

			Sub New(other As sg)
				If Not (other Is Nothing) Then
					bkt = other.bkt
				End If
			End Sub

			Public Sub bku(s As Dados)
				Me.bkt += s.T_FT
			End Sub


		End Class

		Friend Class sh
			Public bkv As Int32
			Sub New()
			End Sub

			Sub New(other As sh)
				If Not (other Is Nothing) Then
					bkv = other.bkv
				End If
			End Sub

			Public Sub bkw(s As Dados)
				Me.bkv += s.T_MC
			End Sub


		End Class

		Friend Class si
			Public bkx As Int32
			Sub New()
			End Sub

			Sub New(other As si)
				If Not (other Is Nothing) Then
					bkx = other.bkx
				End If
			End Sub

			Public Sub bky(s As Dados)
				Me.bkx += s.T_MR
			End Sub


		End Class

	End Class


End Class

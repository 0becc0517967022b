' Groups the lists a dashboard binds to: rows for two tables, year and string dropdown options,
' and six GraphCashe.Info series for charts. Every property starts as an empty list, so readers
' see Nothing only if a caller assigns it.
Imports Gizmox.WebGUI.Common
Imports Gizmox.WebGUI.Forms
Imports System.Collections.Generic
Imports System.Data.SqlClient
Imports System.Drawing
Imports System.Web
Imports MilaLia.Dal
Imports MilaLia.Core
Imports LorroTix

Public Class Dashboard

	''' <summary>
	''' Every field of PessoalDocenteNaoDocente is a String, so sorting or summing these rows
	''' numerically needs parsing first.
	''' </summary>
	Public Property dataSourceTabelaPessoalDocenteNaoDocente As New List(Of PessoalDocenteNaoDocente)

	''' <summary>
	''' Ordem is a String and sorts as text ("10" before "2"), while Montante is a Double and can be
	''' summed directly.
	''' </summary>
	Public Property dataSourceTabelaRubrica As New List(Of Rubrica)

	Public Property dropdownAno As New List(Of Int32)

	Public Property dropdownDespesaAnalogaPorEscolaSecundaria As New List(Of String)

	Public Property dropdownDespesaAnalogaPorGrupo As New List(Of String)

	Public Property dataSourceDespesaPorGrupoCircular As New List(Of GraphCashe.Info)

	Public Property dataSourceDespesaPorEscolaCircular As New List(Of GraphCashe.Info)

	Public Property dataSourceDespesaPorAlunoEPorEscola As New List(Of GraphCashe.Info)

	Public Property dataSourceDespesaPorGrupoBarras As New List(Of GraphCashe.Info)

	Public Property dataSourceDespesaAnalogaEscola As New List(Of GraphCashe.Info)

	Public Property dataSourceDespesaAnalogaPorGrupoPessoalNaoDocente As New List(Of GraphCashe.Info)

#Region "ViewModel"

#End Region

#Region "Read"

#End Region

End Class

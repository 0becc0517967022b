' Builds a student report that shows one row per evaluation instrument. Construtor carries the
' header values, and the class constructor copies them into the report's text fields. Dados rows,
' each holding one Instrumento, are then bound through SetToReport. The report is therefore
' constructed first and given its data second.
Imports Relatorios.Common
Imports MilaLia.Core.Extensions
Imports System.Collections.Generic

Namespace Relatorios.Alunos
Partial Public Class EB229

#Region "Construtor"
    Public Class Construtor
        Public Property IDRelatorio As String
        Public Property AnoLetivo As String
        Public Property Turma As String
        ''' <summary>
        ''' Defaults to Processo when the caller leaves it unset, and its description becomes the
        ''' student-number column label.
        ''' </summary>
        Public Property NumeroAluno As NumeroAluno = NumeroAluno.Processo
    End Class
#End Region

#Region "DataTransferClasses"
    Public Class Dados
        Public Property NomeAluno As String
        Public Property NumeroAluno As String
        Public Property Disciplina As String
        Public Property Dominio As String

        Public Property Instrumento As Instrumento

        ''' <summary>
        ''' Null and empty Dominio both give False.
        ''' </summary>
        Public ReadOnly Property TemDominio As Boolean
            Get
                Return Not String.IsNullOrEmpty(Dominio)
            End Get
        End Property

        Sub New(nomeAluno As String, numeroAluno As String, disciplina As String,
                dominio As String, instrumento As Instrumento)
            Me.NomeAluno = nomeAluno
            Me.NumeroAluno = numeroAluno
            Me.Disciplina = disciplina
            Me.Dominio = dominio
            Me.Instrumento = instrumento
        End Sub
    End Class

    Public Class Instrumento
        Public Property Descricao As String
        Public Property Data As Date
        ''' <summary>
        ''' Computed on every read, so changing Data changes this text immediately.
        ''' </summary>
        Public ReadOnly Property DataPretty As String
            Get
                Return Data.To_ddmmyyyy_ZeroPadded
            End Get
        End Property
        Public Property Valor As String
        Sub New(data As Date, descricao As String, valor As String)
            Me.Data = data
            Me.Descricao = descricao
            Me.Valor = valor
        End Sub
    End Class
#End Region

#Region "Report"
    Public Sub New(dados As Construtor)
        MyBase.New()
        ' InitializeComponent must run first so the controls exist before SetDadosComuns and the
        ' header assignments touch them.
        Me.InitializeComponent()
        SetDadosComuns(Me)
        Me.txtAnoLetivo.Value = dados.AnoLetivo
        Me.txtTurma.Value = dados.Turma
        Me.txtIDRelatorio.Value = dados.IDRelatorio
        Me.lblNumeroAluno.Value = dados.NumeroAluno.GetDescription
    End Sub
    Public Sub SetToReport(dados As List(Of Dados))
        ' Replaces any earlier data source, and each list item becomes one report row.
        Me.DataSource = dados
    End Sub
#End Region

End Class
End Namespace

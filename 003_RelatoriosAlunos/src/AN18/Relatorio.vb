' Builds the data for a Telerik report whose first row carries the school's details. The
' constructor seeds Source with one Formula filled from DadosComuns.Escola. The first Formula
' passed to AddSource is merged into that row rather than appended, and later ones are appended.
' SetToReport must run after AddSource, since it reads the first row to extend TextBox5 and then
' binds Source as the DataSource.
Imports System.Drawing
Imports Telerik.Reporting
Imports Telerik.Reporting.Processing
Imports MilaLia.Core.Extensions.Data
Imports MilaLia.Core.Classes
Imports MilaLia.Core.helpers.Datas

Namespace Relatorios.Alunos.AN18
Partial Public Class Relatorio

#Region "Varíaveis"
    Private Source As New List(Of Formula)

    Private PropertieInfos As New Dictionary(Of String, System.Reflection.PropertyInfo)
    Private PrimeiroItemCompleto As Boolean
#End Region

#Region "Construtor"
    Public Sub New(ByVal CursoEcoFinanciado As Boolean)
        InitializeComponent()

        SetDadosComuns(Me)

        Source.Add(New Formula() With {
                   .NomeEscola = DadosComuns.Escola.Nome,
                   .ImagemEscola = DadosComuns.Escola.ImagemCentro,
                   .MoradaEscola = DadosComuns.Escola.Morada,
                   .TelfEscola = DadosComuns.Escola.Telefone,
                   .FaxEscola = DadosComuns.Escola.Fax,
                   .EmailEscola = DadosComuns.Escola.Email})

        ' Cached by name so the merge can copy each property by reflection without looking it up
        ' again for every item.
        PropertieInfos = Source.First.GetType().GetProperties.ToDictionary(Function(p) p.Name, Function(p) p)
    End Sub

#End Region


    Public Sub AddSource(ByVal item As Formula)
        'Completa Dados Primeiro Item do report
        If (PrimeiroItemCompleto) Then
            Me.Source.Add(item)
            Return
        End If

        ' The first item fills the seeded row instead of adding a second row, so school data and
        ' student data share row one.
        CompletaDadosPrimeroItem(item)
        PrimeiroItemCompleto = True

    End Sub

    Sub AddSource(item As IEnumerable(Of Formula))
        For Each formula In item
            AddSource(formula)
        Next
    End Sub

    Sub AddSource(ByVal source As DataTable)
        AddSource(source.ToTypedList(Of Formula)())
    End Sub

    ''' <summary>
    ''' O datasource é enviado consoante o separador do agrupamento, inicialmente.
    ''' Este não é modificável
    ''' </summary>
    ''' <remarks></remarks>
    Sub SetToReport()

        If (Source.First.PrintaASE) Then TextBox5.Value += "Escalão ASE: " & Source.First.Ase

        DataSource = Source
    End Sub

#Region "Tratamento dados"

    Private Sub CompletaDadosPrimeroItem(ByVal item As Formula)
        For Each propertie In PropertieInfos
            If (Not propertie.Value.CanRead) Then Continue For
            If (Not propertie.Value.CanWrite) Then Continue For

            Dim value = propertie.Value.GetValue(item, Nothing)

            ' Null values are skipped, so school fields set in the constructor survive unless the
            ' item supplies its own value.
            If (value Is Nothing) Then Continue For

            'Copiar o valor da propertie do 1º item, que acabou de ser criado no construtor!
            propertie.Value.SetValue(Source.First, value, Nothing)
        Next
    End Sub

#End Region


End Class
End Namespace

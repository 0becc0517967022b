' Builds the row list for a certificate report. The constructor seeds one Formula with the
' school's details, and the AddSource overloads feed in further rows. The first row added is
' merged into that seeded row, and later rows are appended. SetToReport binds the list as the
' report's DataSource, so it should follow the AddSource calls. Module rows go to a separate table
' only when the constructor enabled them.
Imports MilaLia.Core.Extensions.Data

Namespace Relatorios.Alunos.CEF003_CertificadoComNotas
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report

    Private Source As List(Of Formula) = New List(Of Formula)
    Private PropertieInfos As New Dictionary(Of String, System.Reflection.PropertyInfo)

    Public Sub New(ByVal idRelatorio As String, ByVal comCabecalho As Boolean, ByVal comModulosUFCD As Boolean)
        InitializeComponent()
        Cabecalho = comCabecalho
        PictureBox2.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        Source.Add(New Formula() With _
           {.NomeEscola = DadosComuns.Escola.Nome _
           , .IDRelatorio = idRelatorio _
           , .TelfEscola = DadosComuns.Escola.Telefone _
           , .FaxEscola = DadosComuns.Escola.Fax _
           , .EmailEscola = DadosComuns.Escola.Email _
           , .MoradaEscola = DadosComuns.Escola.Morada _
            , .ImagemEscola = DadosComuns.Escola.ImagemCentro _
            , .ImagemRodape = DadosComuns.Escola.ImagemFundoSocialEuropeu})
        ' The property lookup is built from the seeded row's type and reused by every merge.
        PropertieInfos = Source.First.GetType.GetProperties.ToDictionary(Function(k) k.Name, Function(v) v)


        Me.comModulosUFCD = comModulosUFCD

        Me.PanelModulos.Visible = comModulosUFCD

    End Sub


    Public Sub AddModulos(ByVal modulos As List(Of Modulo))
        If comModulosUFCD = False Then
            Return
        End If
        Me.TableModulos.DataSource = modulos

    End Sub
    Public Sub AddSource(ByVal item As Formula)

        item.ComCabecalho = Cabecalho
        ' Example: the first AddSource merges into the seeded row, so Source keeps one entry, and
        ' the second AddSource makes it two.
        If PrimeiroItemCompleto Then
            Source.Add(item)
        Else
            CompletaDadosPrimeroItem(item)
            PrimeiroItemCompleto = True
        End If


    End Sub

    Public Sub AddSource(ByVal item As IEnumerable(Of Formula))
        ' The sequence is enumerated twice, once here and once in the loop.
        item.ToList.ForEach(Sub(x) x.ComCabecalho = Cabecalho)
        For Each I In item
            AddSource(I)
        Next
    End Sub

    Public Sub AddSource(ByVal source As DataTable)
        AddSource(source.ToTypedList(Of Formula))
    End Sub


    Public Sub SetToReport()
        Me.DataSource = Me.Source
    End Sub
    Private Sub CompletaDadosPrimeroItem(ByVal item As Formula)

        For Each d In PropertieInfos
            If d.Value.CanRead = False Then
                Continue For
            End If
            If d.Value.CanWrite = False Then
                Continue For
            End If
            Dim l = d.Value.GetValue(item, Nothing)
            ' Null values are skipped, so seeded school fields survive unless the incoming row
            ' supplies its own values.
            If l Is Nothing Then
                Continue For
            End If
            d.Value.SetValue(Source.First, l, Nothing)
        Next


    End Sub

End Class
End Namespace

' Builds a Telerik report whose data source is a list of Formula records. The constructor seeds
' that list with one record holding the school details and fills the header and footer fields from
' a Construtor object. Callers then pass data through the AddSource overloads: the first record
' given is merged into the seeded one, and later records are appended. SetToReport must run last,
' because it appends the ASE text, sets the fax line and binds the list.
Imports System.Data
Imports MilaLia.Core.Extensions.Data
Imports System.Reflection

Partial Public Class EFA010b_Certidao_Matricula
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Carries the header and footer values; the constructor reads only IDRelatorio, Escola and
    ''' ImagemRodape from it.
    ''' </summary>
    Public Class Construtor

        Public Property IDRelatorio As String
        Public Property Turma As String
        Public Property TituloDocente As String
        Public Property DiretorTurma As String
        Public Property CursoEcoFinanciado As Boolean
        Public Property Curso As String
        Public Property DataInicio As String
        Public Property DataFim As String
        Public Property NomeTurma As String
        Public Property Empresa As String
        Public Property EscolaLicenciada As String
        Public Property Escola As String
        Public Property ImagemRodape As Drawing.Image


    End Class


    ''' <summary>
    ''' One data row of the report; Obs starts as "Standard", TeveFrequencia as True and the other
    ''' Booleans as False.
    ''' </summary>
    Public Class Formula
        Public Property ImagemEscola As Drawing.Image
        Public Property IDRelatorio As String
        Public Property MoradaEscola As String
        Public Property TelfEscola As String
        Public Property FaxEscola As String
        Public Property EmailEscola As String
        Public Property NomeEscola As String
       
        Public Property Ano As String
        Public Property AnoLetivoCorrente As String
       
        Public Property Ase As String
       
        Public Property Concelho As String
        Public Property ConcelhoEscola As String
      
        Public Property Curso As String
        
        Public Property SitioNascimento As String
        Public Property DataCertidao As String
        Public Property DataFinalFrequencia As String
        Public Property DataNascimento As String
      
        Public Property Estrangeiro As Boolean = False
       
        Public Property Freguesia As String
      
        Public Property Naturalidade As String
        Public Property NISS As String
        Public Property NomeAluno As String
     
        Public Property NomeChefeSA As String
     
        Public Property NomeMae As String
        Public Property NomePai As String
      
        Public Property Numero As String
        Public Property NumProcesso As String
        Public Property Obs As String = "Standard"
        Public Property PrintaASE As Boolean = False
       
        Public Property ServicoAdmin As String
        Public Property TeveFrequencia As Boolean = True
     
        Public Property TextoFrequencia As String
        Public Property TextoSituacao As String
        Public Property Turma As String
        Public Property Secundario As Boolean = False
    End Class

    ''' <summary>
    ''' Starts with the seeded school record, so Source.First always exists after construction.
    ''' </summary>
    Private Source As New List(Of Formula)
    ''' <summary>
    ''' Formula properties keyed by name, used to copy values into the seeded record.
    ''' </summary>
    Private PropertieInfos As New Dictionary(Of String, PropertyInfo)

    Sub New(ByVal dados As Construtor, ByVal CursoEcoFinanciado As Boolean)

        ' This call is required by the designer.
        InitializeComponent()

        ' Seeding here lets the first AddSource call keep these school fields when the incoming
        ' record leaves them as Nothing.
        Source.Add(New Formula With {
                    .NomeEscola = DadosComuns.Escola.Nome,
                    .ImagemEscola = DadosComuns.Escola.ImagemCentro,
                    .MoradaEscola = DadosComuns.Escola.Morada,
                    .TelfEscola = DadosComuns.Escola.Telefone,
                    .FaxEscola = DadosComuns.Escola.Fax,
                    .EmailEscola = DadosComuns.Escola.Email
                    })

        PropertieInfos = Source.First.GetType().GetProperties.ToDictionary(Of String, PropertyInfo)(Function(x) x.Name, Function(x) x)

        txtNomeMod.Value = dados.IDRelatorio
        txtNomeEscola.Value = dados.Escola
        pbLogoRodape.Value = dados.ImagemRodape

        Utils.SetDadosComuns(Me)

    End Sub

    ''' <summary>
    ''' If the first item has NomeAluno set and NomeEscola as Nothing, the merged record keeps the
    ''' seeded NomeEscola and takes NomeAluno; every later item is appended unchanged.
    ''' </summary>
    Sub AddSource(ByVal item As Formula)
        If PrimeiroItemCompleto Then
            Source.Add(item)
        Else
            CompletaDadosPrimeroItem(item)
            PrimeiroItemCompleto = True
        End If
    End Sub
    ''' <summary>
    ''' Each item goes through the single-item overload, so only the first one is merged.
    ''' </summary>
    Sub AddSource(ByVal item As IEnumerable(Of Formula))
        For Each i In item
            AddSource(i)
        Next
    End Sub

    ''' <summary>
    ''' Rows are converted to Formula objects, then follow the same merge-or-append path.
    ''' </summary>
    Sub AddSource(ByVal source As DataTable)
        AddSource(source.ToTypedList(Of Formula))
    End Sub

    ''' <summary>
    ''' Stays False until the first item has been merged into the seeded record.
    ''' </summary>
    Private PrimeiroItemCompleto As Boolean
    ''' <summary>
    ''' Call this only after all AddSource calls, since it reads the merged first record.
    ''' </summary>
    Sub SetToReport()
        If Source.First.PrintaASE Then
            TextBox5.Value &=
                "Escalão ASE: " & Source.First.Ase
        End If

        If Source.Any Then
            txtFaxEscolaa.Value = "Fax: " & Source.First.FaxEscola
        End If
        
        DataSource = Source
    End Sub

    ''' <summary>
    ''' Boxed Boolean values are never Nothing, so flags such as Estrangeiro and PrintaASE always
    ''' overwrite the seeded values, while string properties left as Nothing keep them.
    ''' </summary>
    Private Sub CompletaDadosPrimeroItem(item As Formula)
        For Each x In PropertieInfos
            If Not x.Value.CanRead Then
                Continue For
            End If
            If Not x.Value.CanWrite Then
                Continue For
            End If
            Dim val = x.Value.GetValue(item, Nothing)
            If val Is Nothing Then
                Continue For
            End If
            x.Value.SetValue(Source.First, val, Nothing)
        Next
    End Sub

End Class

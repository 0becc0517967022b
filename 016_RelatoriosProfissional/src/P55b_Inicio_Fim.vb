Imports MilaLia.Core.Extensions.Data

Partial Public Class P55b_Inicio_Fim

  'Construtor o qual os dados do relatorio devem ser passadas no construtor
  Public Class Construtor
    Public Property AnoLetivo As String
    Public Property Turma As String
    Public Property NomeMod As String
  End Class

  Public Sub New(ByVal dados As Construtor)
    InitializeComponent()
    Utils.SetDadosComuns(Me)
    ' Must run after InitializeComponent, which sets these boxes to empty text and would otherwise
    ' overwrite these values.
    txtAnoLetivo.Value = dados.AnoLetivo
    txtNomeMod.Value = dados.NomeMod
    txtNomeTurma.Value = dados.Turma
  End Sub

  ''' <summary>
  ''' Property names must match the Fields expressions in the designer; renaming one breaks that
  ''' column's binding.
  ''' </summary>
  Public Class Formula
    Public Property DataInicio() As String
    Public Property Nome As String
    Public Property Empresa() As String
    Public Property Monitor() As String
    Public Property Prof_Orientador() As String
    Public Property DataFim() As String
  End Class

  ' adds data to the report
  Public Sub AddSource(ByVal items As IEnumerable(Of Formula))
    Me.DataSource = items
  End Sub

  ' adds raw data to the report
  ' the items would be converted to a list
  Public Sub AddSource(ByVal source As DataTable)
    Me.AddSource(source.ToTypedList(Of Formula)())
  End Sub

End Class

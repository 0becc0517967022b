Imports Microsoft.VisualBasic
Imports MilaLia.Core.Extensions
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Namespace Relatorios.Alunos
Partial Public Class S15
  Inherits Telerik.Reporting.Report

  Partial Public Class Construtor
  End Class

  ''' <summary>
  ''' One report row. Each getter swaps a blank value for a default and writes it back to the field,
  ''' so later reads see the default too. Defaults are "-" for marks and counts, "Standard" for the
  ''' three text settings and an empty string for the domain.
  ''' </summary>
  Public Class Formula
    Inherits Construtor

    Private _Dominio As String = ""
    Public Property Dominio As String
      Get
        ' Domain falls back to an empty string, not "-", so a blank domain prints nothing.
        ' Class_Dominio has no fallback and can return Nothing.
        If _Dominio.NullOrWhiteSpace Then _Dominio = ""
        Return _Dominio
      End Get
      Set
        _Dominio = Value
      End Set
    End Property
    Public Property Class_Dominio As String

    Private _Parametro As String = "Standard"
    Public Property Parametro As String
      Get
        If _Parametro.NullOrWhiteSpace Then _Parametro = "Standard"
        Return _Parametro
      End Get
      Set
        _Parametro = Value
      End Set
    End Property
    Private _Classificacao As String = "Standard"
    Public Property Classificacao As String
      Get
        If _Classificacao.NullOrWhiteSpace Then _Classificacao = "Standard"
        Return _Classificacao
      End Get
      Set
        _Classificacao = Value
      End Set
    End Property
    Private _SinteseDescritiva As String = "Standard"
    Public Property SinteseDescritiva As String
      Get
        If _SinteseDescritiva.NullOrWhiteSpace Then _SinteseDescritiva = "Standard"
        Return _SinteseDescritiva
      End Get
      Set
        _SinteseDescritiva = Value
      End Set
    End Property
    Public ReadOnly Property MedidasDeApoio As Boolean
      Get
        Return Not MedidasApoio.NullOrEmpty
      End Get
    End Property
    Public ReadOnly Property Apreciacao As Boolean
      Get
        Return Not ApreciacaoGlobal.NullOrEmpty
      End Get
    End Property
    Public ReadOnly Property sintese As Boolean
      Get
        ' This goes through the SinteseDescritiva getter, which replaces a blank value with
        ' "Standard", so a blank summary still counts as present.
        Return Not SinteseDescritiva.NullOrEmpty
      End Get
    End Property
    Public Property Disciplina As String
    Private _Nota3P As String = "-"
    Public Property Nota3P As String
      Get
        ' Marks are kept as text. "0" is not blank, so a zero mark is kept rather than shown as
        ' "-".
        If _Nota3P.NullOrWhiteSpace Then _Nota3P = "-"
        Return _Nota3P
      End Get
      Set
        _Nota3P = Value
      End Set
    End Property
    Private _CIF As String = "-"
    Public Property CIF As String
      Get
        If _CIF.NullOrWhiteSpace Then _CIF = "-"
        Return _CIF
      End Get
      Set
        _CIF = Value
      End Set
    End Property
    Private _EX As String = "-"
    Public Property EX As String
      Get
        If _EX.NullOrWhiteSpace Then _EX = "-"
        Return _EX
      End Get
      Set
        _EX = Value
      End Set
    End Property
    Private _CFD As String = "-"
    Public Property CFD As String
      Get
        If _CFD.NullOrWhiteSpace Then _CFD = "-"
        Return _CFD
      End Get
      Set
        _CFD = Value
      End Set
    End Property
    Private _SIT As String = "-"
    Public Property SIT As String
      Get
        If _SIT.NullOrWhiteSpace Then _SIT = "-"
        Return _SIT
      End Get
      Set
        _SIT = Value
      End Set
    End Property
    ''' <summary>
    ''' Lesson and absence counts are independent strings with no arithmetic here.
    ''' </summary>
    Private _A_Previstas As String = "-"
    Public Property A_Previstas As String
      Get
        If _A_Previstas.NullOrWhiteSpace Then _A_Previstas = "-"
        Return _A_Previstas
      End Get
      Set
        _A_Previstas = Value
      End Set
    End Property
    Private _A_Dadas As String = "-"
    Public Property A_Dadas As String
      Get
        If _A_Dadas.NullOrWhiteSpace Then _A_Dadas = "-"
        Return _A_Dadas
      End Get
      Set
        _A_Dadas = Value
      End Set
    End Property
    Private _A_Assistidas As String = "-"
    Public Property A_Assistidas As String
      Get
        If _A_Assistidas.NullOrWhiteSpace Then _A_Assistidas = "-"
        Return _A_Assistidas
      End Get
      Set
        _A_Assistidas = Value
      End Set
    End Property
    Private _F_Justificadas As String = "-"
    Public Property F_Justificadas As String
      Get
        If _F_Justificadas.NullOrWhiteSpace Then _F_Justificadas = "-"
        Return _F_Justificadas
      End Get
      Set
        _F_Justificadas = Value
      End Set
    End Property
    Private _F_Injustificadas As String = "-"
    Public Property F_Injustificadas As String
      Get
        If _F_Injustificadas.NullOrWhiteSpace Then _F_Injustificadas = "-"
        Return _F_Injustificadas
      End Get
      Set
        _F_Injustificadas = Value
      End Set
    End Property
    ''' <summary>
    ''' F_Total is never computed from F_Justificadas and F_Injustificadas. Whoever fills the row
    ''' must set it to match.
    ''' </summary>
    Private _F_Total As String = "-"
    Public Property F_Total As String
      Get
        If _F_Total.NullOrWhiteSpace Then _F_Total = "-"
        Return _F_Total
      End Get
      Set
        _F_Total = Value
      End Set
    End Property
  End Class
End Class
End Namespace

' Holds the values one student report works with, as plain settable properties: school identity
' and contact details with an image, the student's identity, parentage and birth data, and course,
' class, attendance and certificate fields. It has no methods, so callers set whatever the report
' needs before using it.
Namespace Relatorios.Alunos.EB005
    
    ''' <summary>
    ''' No constructor or logic; every member is an auto-implemented property, so unassigned strings
    ''' and the image stay Nothing.
    ''' </summary>
    Public Class Formula
        
        Public Property ImagemEscola() As System.Drawing.Image
        
        Public Property IDRelatorio() As String
        
        Public Property MoradaEscola() As String
        
        Public Property TelfEscola() As String
        
        Public Property FaxEscola() As String
        
        Public Property EmailEscola() As String
        
        Public Property NomeEscola() As String
        
        Public Property Ano() As String
        
        Public Property AnoLetivoCorrente() As String
        
        Public Property Ase() As String
        
        Public Property Concelho() As String
        
        Public Property ConcelhoEscola() As String
        
        Public Property Curso() As String
        
        Public Property DataCertidao() As String
        
        Public Property DataFinalFrequencia() As String
        
        Public Property DataNascimento() As String
        
        ''' <summary>
        ''' Starts False until a caller sets it.
        ''' </summary>
        Public Property Estrangeiro() As Boolean = False
        
        Public Property Freguesia() As String
        
        Public Property Naturalidade() As String
        
        Public Property NISS() As String
        
        Public Property NomeAluno() As String
        
        Public Property NomeChefeSA() As String
        
        Public Property NomeMae() As String
        
        Public Property NomePai() As String
        
        Public Property Numero() As String
        
        Public Property NumProcesso() As String
        
        ''' <summary>
        ''' Defaults to the literal "Standard" rather than Nothing, so readers get that text when no
        ''' caller assigns it.
        ''' </summary>
        Public Property Obs() As String = "Standard"
        
        Public Property PrintaASE() As Boolean = False
        
        Public Property ServicoAdmin() As String
        
        ''' <summary>
        ''' The only Boolean here that starts True; the other three start False.
        ''' </summary>
        Public Property TeveFrequencia() As Boolean = true
        
        Public Property TextoFrequencia() As String
        
        Public Property TextoSituacao() As String
        
        Public Property Turma() As String
        
        Public Property Secundario() As Boolean = false
    End Class
End Namespace

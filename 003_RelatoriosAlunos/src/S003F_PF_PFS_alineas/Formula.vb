Imports MilaLia.Reporting

Namespace Relatorios.Alunos.S003F_PF_PFS_alineas

''' <summary>
''' Carries everything one report run needs: header values shared by all rows, plus one Dados entry
''' per student in ListaDados. Each student holds exactly seven subject slots (TipoFormacao1..7,
''' Disc1..7 and the FJ, FI, CF, CIF, AV and AL groups numbered 1..7). A class with more than seven
''' subjects cannot be represented without adding properties, and unused slots are simply left as
''' Nothing. Every figure, including the absence and assessment ones, is a String. Nothing here
''' checks that a value is numeric, so formatting and empty-value handling are left to whoever fills
''' and renders the object.
''' </summary>
Public Class Formula
    ''' <summary>
    ''' The default is assigned when the object is constructed, and the public setter lets any
    ''' caller replace it. Anything matching on this identifier must use the exact text, including
    ''' the accented character. The value does not follow the namespace spelling, so the two cannot
    ''' be derived from each other.
    ''' </summary>
    Public Property IDRelatorio As String = "SEC003F_alíneas"
    ''' <summary>
    '''Alíneas
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property Alienas As String
    ''' <summary>
    '''Nome do Diretor de Turma
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property DTNome As String
    ''' <summary>
    '''Nome do Secretário
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property Secretario As String
    ''' <summary>
    '''Órgão de gestão
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property OrgaoGestao As String


    ''' <summary>
    ''' Calculated on every read rather than stored, and read-only, so the header count cannot
    ''' disagree with the rows actually supplied. Rows added or removed after an earlier read are
    ''' reflected the next time it is read.
    ''' </summary>
    Public ReadOnly Property NumeroAlunos As Integer
        Get
            ' Counts list entries, not distinct students. The same student added twice counts as
            ' two, and an empty list gives 0. ListaDados starts as an empty list, but its setter
            ' accepts Nothing, and in that case this line throws a NullReferenceException. Callers
            ' must therefore replace it only with a real list.
            Return ListaDados.Count
        End Get
    End Property

    ''' <summary>
    '''Classe com os dados
    ''' </summary>
    ''' <remarks></remarks>
    Public Class Dados
        ''' <summary>
        '''Nome do Aluno
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property Nome As String
        ''' <summary>
        '''Número de Matrícula
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property NMatricula As String
        ''' <summary>
        '''Averbamentos
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property Averbamentos As String
        ''' <summary>
        '''Nrº do Processo
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property NProcesso As String
        ''' <summary>
        '''Tipo de Formação
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property TipoFormacao1 As String
        ''' <summary>
        '''Tipo de Formação
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property TipoFormacao2 As String
        ''' <summary>
        '''Tipo de Formação
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property TipoFormacao3 As String
        ''' <summary>
        '''Tipo de Formação
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property TipoFormacao4 As String
        ''' <summary>
        '''Tipo de Formação
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property TipoFormacao5 As String
        ''' <summary>
        '''Tipo de Formação
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property TipoFormacao6 As String
        ''' <summary>
        '''Tipo de Formação
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property TipoFormacao7 As String
        ''' <summary>
        '''Nome da Disciplina
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property Disc1 As String
        ''' <summary>
        '''Nome da Disciplina
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property Disc2 As String
        ''' <summary>
        '''Nome da Disciplina
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property Disc3 As String
        ''' <summary>
        '''Nome da Disciplina
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property Disc4 As String
        ''' <summary>
        '''Nome da Disciplina
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property Disc5 As String
        ''' <summary>
        '''Nome da Disciplina
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property Disc6 As String
        ''' <summary>
        '''Nome da Disciplina
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property Disc7 As String
        ''' <summary>
        '''FJ
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property FJ1 As String
        ''' <summary>
        '''FI
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property FI1 As String
        ''' <summary>
        '''CF
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property CF1 As String
        ''' <summary>
        '''CIF
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property CIF1 As String
        ''' <summary>
        '''AV
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property AV1 As String
        ''' <summary>
        '''AL
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property AL1 As String
        ''' <summary>
        '''FJ
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property FJ2 As String
        ''' <summary>
        '''FI
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property FI2 As String
        ''' <summary>
        '''CF
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property CF2 As String
        ''' <summary>
        '''CIF
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property CIF2 As String
        ''' <summary>
        '''AV
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property AV2 As String
        ''' <summary>
        '''AL
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property AL2 As String
        ''' <summary>
        '''FJ
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property FJ3 As String
        ''' <summary>
        '''FI
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property FI3 As String
        ''' <summary>
        '''CF
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property CF3 As String
        ''' <summary>
        '''CIF
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property CIF3 As String
        ''' <summary>
        '''AV
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property AV3 As String
        ''' <summary>
        '''AL
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property AL3 As String
        ''' <summary>
        '''FJ
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property FJ4 As String
        ''' <summary>
        '''FI
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property FI4 As String
        ''' <summary>
        '''CF
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property CF4 As String
        ''' <summary>
        '''CIF
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property CIF4 As String
        ''' <summary>
        '''AV
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property AV4 As String
        ''' <summary>
        '''AL
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property AL4 As String
        ''' <summary>
        '''FJ
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property FJ5 As String
        ''' <summary>
        '''FI
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property FI5 As String
        ''' <summary>
        '''CF
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property CF5 As String
        ''' <summary>
        '''CIF
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property CIF5 As String
        ''' <summary>
        '''AV
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property AV5 As String
        ''' <summary>
        '''AL
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property AL5 As String
        ''' <summary>
        '''FJ
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property FJ6 As String
        ''' <summary>
        '''FI
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property FI6 As String
        ''' <summary>
        '''CF
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property CF6 As String
        ''' <summary>
        '''CIF
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property CIF6 As String
        ''' <summary>
        '''AV
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property AV6 As String
        ''' <summary>
        '''AL
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property AL6 As String
        ''' <summary>
        '''FJ
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property FJ7 As String
        ''' <summary>
        '''FI
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property FI7 As String
        ''' <summary>
        '''CF
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property CF7 As String
        ''' <summary>
        '''CIF
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property CIF7 As String
        ''' <summary>
        '''AV
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property AV7 As String
        ''' <summary>
        '''AL
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property AL7 As String
    End Class
    ''' <summary>
    '''Lista com os dados
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property ListaDados As New System.Collections.Generic.List(Of Dados)

    ''' <summary>
    '''Nome do Curso.
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property NomeCurso As String
    ''' <summary>
    '''Ano.
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property Ano As String
    ''' <summary>
    '''Ano letivo a que se refere o mapa.
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property AnoLetivo As String
    ''' <summary>
    '''Nome da Escola.
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property Escola As String
    ''' <summary>
    '''Turma.
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property Turma As String
    ''' <summary>
    '''Período.
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property Periodo As String

    ''' <summary>
    ''' Defaults to False when not set. Nothing in this class reads it, so its effect depends
    ''' entirely on the report that consumes this object.
    ''' </summary>
    Public Property ComSombreado As Boolean

End Class

End Namespace

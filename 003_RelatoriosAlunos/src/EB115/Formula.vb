' Holds the values needed to fill a fixed layout: school identity strings and an image, class and
' subject strings, a Pintar object, and a list of Parametros rows. Each row carries 60 header
' strings, 60 cell strings and three plain strings, and inherits PintarColunas. Callers set the
' top-level properties and add rows to Parametro, then read the four Maisde flags. Each flag is a
' fresh scan of every row's header at column 13, 25, 37 or 49. Cell getters replace a blank value
' with "--" and store it, so reading a cell changes it, while headers and the other strings are
' returned as stored.
Imports MilaLia.Core.Extensions
Imports System.Drawing

Namespace Relatorios.Alunos.EB115
''' <summary>
''' Formula has no constructor or validation, and every member except the four flags can be set by
''' any caller. Its only initialised state is the empty Parametro list, so a new instance reads
''' Nothing for every string, for the image and for Pintar.
''' </summary>
Public Class Formula

    ''' <summary>
    ''' Formula keeps only a reference to this Image and never disposes it. The code that created
    ''' the image stays responsible for its lifetime, and must keep it alive while this instance is
    ''' still being read.
    ''' </summary>
    Public Property ImagemEscola As Image
    ''' <summary>
    ''' These top-level strings are plain auto-properties. Unlike the row cells they get no "--"
    ''' substitution, so a value that was never set reads back as Nothing and must be handled by
    ''' whoever consumes it.
    ''' </summary>
    Public Property NomeEscola As String
    Public Property MoradaEscola As String
    Public Property IDRelatorio As String
    Public Property TelfEscola As String
    Public Property FaxEscola As String
    Public Property EmailEscola As String
    Public Property CicloEnsino As String
    Public Property DL As String
    Public Property Disciplina As String
    Public Property Ano As String
    Public Property AnoLetivo As String
    Public Property Turma As String

    ''' <summary>
    ''' This report-level instance is separate from the PintarColunas state that each Parametros row
    ''' inherits. It has no initialiser, so it stays Nothing until a caller assigns it.
    ''' </summary>
    Public Property Pintar As PintarColunas

    ''' <summary>
    ''' The list is created empty together with the Formula instance, and rows keep the order in
    ''' which they were added. The setter is public, so the list can be replaced. The four flags
    ''' below call Exists on it directly, so a Nothing list, or a Nothing entry inside it, makes
    ''' them throw NullReferenceException when read.
    ''' </summary>
    Public Property Parametro As New List(Of Parametros)

    ''' <summary>
    ''' Returns True only when no row has an empty header at column 13. Not Exists(empty) is the
    ''' same as "all rows filled", so an empty list gives True. For example, with three rows where
    ''' the second has C13doCabecalho unset, Exists finds that row and the flag is False.
    ''' </summary>
    Public ReadOnly Property Maisde12 As Boolean
        Get
            ' The header is tested rather than the C13 cell because the cell getter never hands
            ' back a blank. A blank value would already have been replaced by "--", so testing the
            ' cell could not tell a filled column from an unfilled one.
            Return Not Parametro.Exists(Function(x) x.C13doCabecalho.NullOrEmpty)
        End Get
    End Property
    ''' <summary>
    ''' This flag does not depend on Maisde12. If every row has header 25 filled but one row lacks
    ''' header 13, this flag is True while Maisde12 is False, so callers wanting nested blocks must
    ''' combine the flags themselves.
    ''' </summary>
    Public ReadOnly Property Maisde24 As Boolean
        Get
            ' Worked example: if every row has headers filled through C30doCabecalho and nothing
            ' beyond, then Maisde12 is True because 13 is filled, this flag is True because 25 is
            ' filled, and Maisde36 and Maisde48 are False.
            Return Not Parametro.Exists(Function(x) x.C25doCabecalho.NullOrEmpty)
        End Get
    End Property
    ''' <summary>
    ''' The flags test columns 13, 25, 37 and 49, each the first column after a multiple of 12. That
    ''' splits the 60 columns into five groups of 12: 1-12, 13-24, 25-36, 37-48 and 49-60.
    ''' </summary>
    Public ReadOnly Property Maisde36 As Boolean
        Get
            ' Each read walks the whole list again and caches nothing. A row added after one read
            ' is taken into account by the next read, and reading all four flags costs four passes
            ' over the rows.
            Return Not Parametro.Exists(Function(x) x.C37doCabecalho.NullOrEmpty)
        End Get
    End Property
    ''' <summary>
    ''' This is the last flag. No flag looks at headers 50 to 60, so filling or clearing those never
    ''' changes any flag's result.
    ''' </summary>
    Public ReadOnly Property Maisde48 As Boolean
        Get
            ' A header holding only spaces passes or fails this test according to NullOrEmpty, not
            ' NullOrWhiteSpace. The cell getters use NullOrWhiteSpace, so headers and cells can
            ' disagree on what counts as blank.
            Return Not Parametro.Exists(Function(x) x.C49doCabecalho.NullOrEmpty)
        End Get
    End Property

#Region "Classes"

    ''' <summary>
    ''' One row of the list. It inherits PintarColunas, so each row carries its own copy of that
    ''' base state beside the report-level Pintar. Header number n and cell Cn share the same index,
    ''' but the code links them only by name.
    ''' </summary>
    Public Class Parametros
        Inherits PintarColunas
#Region "Cabecalhos"
        ''' <summary>
        ''' Header strings are plain auto-properties with no "--" default, so an unset header reads
        ''' Nothing. That keeps blank headers detectable, which the Maisde flags in Formula rely on.
        ''' </summary>
        Public Property C1doCabecalho As String
        Public Property C2doCabecalho As String
        Public Property C3doCabecalho As String
        Public Property C4doCabecalho As String
        Public Property C5doCabecalho As String
        Public Property C6doCabecalho As String
        Public Property C7doCabecalho As String
        Public Property C8doCabecalho As String
        Public Property C9doCabecalho As String
        Public Property C10doCabecalho As String
        Public Property C11doCabecalho As String
        Public Property C12doCabecalho As String
        ''' <summary>
        ''' Read by Formula.Maisde12. Leaving it empty in even one row makes that flag False for the
        ''' whole list.
        ''' </summary>
        Public Property C13doCabecalho As String
        Public Property C14doCabecalho As String
        Public Property C15doCabecalho As String
        Public Property C16doCabecalho As String
        Public Property C17doCabecalho As String
        Public Property C18doCabecalho As String
        Public Property C19doCabecalho As String
        Public Property C20doCabecalho As String
        Public Property C21doCabecalho As String
        Public Property C22doCabecalho As String
        Public Property C23doCabecalho As String
        Public Property C24doCabecalho As String
        ''' <summary>
        ''' Read by Formula.Maisde24. Any single row with this header empty makes that flag False.
        ''' </summary>
        Public Property C25doCabecalho As String
        Public Property C26doCabecalho As String
        Public Property C27doCabecalho As String
        Public Property C28doCabecalho As String
        Public Property C29doCabecalho As String
        Public Property C30doCabecalho As String
        Public Property C31doCabecalho As String
        Public Property C32doCabecalho As String
        Public Property C33doCabecalho As String
        Public Property C34doCabecalho As String
        Public Property C35doCabecalho As String
        Public Property C36doCabecalho As String
        ''' <summary>
        ''' Read by Formula.Maisde36, under the same rule that one empty row makes the flag False.
        ''' </summary>
        Public Property C37doCabecalho As String
        Public Property C38doCabecalho As String
        Public Property C39doCabecalho As String
        Public Property C40doCabecalho As String
        Public Property C41doCabecalho As String
        Public Property C42doCabecalho As String
        Public Property C43doCabecalho As String
        Public Property C44doCabecalho As String
        Public Property C45doCabecalho As String
        Public Property C46doCabecalho As String
        Public Property C47doCabecalho As String
        Public Property C48doCabecalho As String
        ''' <summary>
        ''' Read by Formula.Maisde48. This is the highest-numbered header that any flag examines.
        ''' </summary>
        Public Property C49doCabecalho As String
        Public Property C50doCabecalho As String
        Public Property C51doCabecalho As String
        Public Property C52doCabecalho As String
        Public Property C53doCabecalho As String
        Public Property C54doCabecalho As String
        Public Property C55doCabecalho As String
        Public Property C56doCabecalho As String
        Public Property C57doCabecalho As String
        Public Property C58doCabecalho As String
        Public Property C59doCabecalho As String
        ''' <summary>
        ''' The last header. No member of this class or of Formula reads it, so whether it is filled
        ''' is up to the consumer.
        ''' </summary>
        Public Property C60doCabecalho As String
#End Region
        ''' <summary>
        ''' Each cell backing field starts as Nothing. Calling NullOrWhiteSpace on Nothing does not
        ''' throw, because extension methods compile to static calls that receive the field as an
        ''' argument.
        ''' </summary>
        Private _C1 As String
        ''' <summary>
        ''' Every cell property from C1 to C60 uses the same pattern. The setter stores the value
        ''' unchanged, and the getter turns a blank into "--", so a read never returns Nothing or
        ''' only spaces.
        ''' </summary>
        Public Property C1 As String
            Get
                If (_C1.NullOrWhiteSpace) Then
                    ' The getter writes "--" back into the field rather than only returning it, so
                    ' the first read changes the object. Code that reads the private field
                    ' directly sees the raw value until the property has been read once, and a
                    ' debugger watch on the property triggers the same write.
                    _C1 = "--"
                End If
                Return _C1
            End Get
            Set(value As String)
                ' Values are stored verbatim, spaces included. For example, setting C1 to "   "
                ' and then reading C1 returns "--", and the field then holds "--". Setting Nothing
                ' again resets the field, and the next read substitutes once more.
                _C1 = value
            End Set
        End Property
        Private _C2 As String
        Public Property C2 As String
            Get
                If (_C2.NullOrWhiteSpace) Then
                    _C2 = "--"
                End If

                Return _C2
            End Get
            Set(value As String)
                _C2 = value
            End Set
        End Property
        Private _C3 As String
        Public Property C3 As String
            Get
                If (_C3.NullOrWhiteSpace) Then
                    _C3 = "--"
                End If
                Return _C3
            End Get
            Set(value As String)
                _C3 = value
            End Set
        End Property
        Private _C4 As String
        Public Property C4 As String
            Get
                If (_C4.NullOrWhiteSpace) Then
                    _C4 = "--"
                End If
                Return _C4
            End Get
            Set(value As String)
                _C4 = value
            End Set
        End Property
        Private _C5 As String
        Public Property C5 As String
            Get
                If (_C5.NullOrWhiteSpace) Then
                    _C5 = "--"
                End If
                Return _C5
            End Get
            Set(value As String)
                _C5 = value
            End Set
        End Property
        Private _C6 As String
        Public Property C6 As String
            Get
                If (_C6.NullOrWhiteSpace) Then
                    _C6 = "--"
                End If
                Return _C6
            End Get
            Set(value As String)
                _C6 = value
            End Set
        End Property
        Private _C7 As String
        Public Property C7 As String
            Get
                If (_C7.NullOrWhiteSpace) Then
                    _C7 = "--"
                End If
                Return _C7
            End Get
            Set(value As String)
                _C7 = value
            End Set
        End Property
        Private _C8 As String
        Public Property C8 As String
            Get
                If (_C8.NullOrWhiteSpace) Then
                    _C8 = "--"
                End If
                Return _C8
            End Get
            Set(value As String)
                _C8 = value
            End Set
        End Property
        Private _C9 As String
        Public Property C9 As String
            Get
                If (_C9.NullOrWhiteSpace) Then
                    _C9 = "--"
                End If
                Return _C9
            End Get
            Set(value As String)
                _C9 = value
            End Set
        End Property
        Private _C10 As String
        Public Property C10 As String
            Get
                If (_C10.NullOrWhiteSpace) Then
                    _C10 = "--"
                End If
                Return _C10
            End Get
            Set(value As String)
                _C10 = value
            End Set
        End Property
        Private _C11 As String
        Public Property C11 As String
            Get
                If (_C11.NullOrWhiteSpace) Then
                    _C11 = "--"
                End If
                Return _C11
            End Get
            Set(value As String)
                _C11 = value
            End Set
        End Property
        Private _C12 As String
        Public Property C12 As String
            Get
                If (_C12.NullOrWhiteSpace) Then
                    _C12 = "--"
                End If
                Return _C12
            End Get
            Set(value As String)
                _C12 = value
            End Set
        End Property
        ''' <summary>
        ''' This cell shares its number with C13doCabecalho, but Formula.Maisde12 never reads it.
        ''' Filling every C13 cell while leaving the header empty still leaves that flag False.
        ''' </summary>
        Private _C13 As String
        Public Property C13 As String
            Get
                ' After substitution, a cell that was never set and a cell explicitly set to "--"
                ' look the same. Nothing in this class can tell them apart.
                If (_C13.NullOrWhiteSpace) Then
                    _C13 = "--"
                End If
                Return _C13
            End Get
            Set(value As String)
                _C13 = value
            End Set
        End Property
        Private _C14 As String
        Public Property C14 As String
            Get
                If (_C14.NullOrWhiteSpace) Then
                    _C14 = "--"
                End If
                Return _C14
            End Get
            Set(value As String)
                _C14 = value
            End Set
        End Property
        Private _C15 As String
        Public Property C15 As String
            Get
                If (_C15.NullOrWhiteSpace) Then
                    _C15 = "--"
                End If
                Return _C15
            End Get
            Set(value As String)
                _C15 = value
            End Set
        End Property
        Private _C16 As String
        Public Property C16 As String
            Get
                If (_C16.NullOrWhiteSpace) Then
                    _C16 = "--"
                End If
                Return _C16
            End Get
            Set(value As String)
                _C16 = value
            End Set
        End Property
        Private _C17 As String
        Public Property C17 As String
            Get
                If (_C17.NullOrWhiteSpace) Then
                    _C17 = "--"
                End If
                Return _C17
            End Get
            Set(value As String)
                _C17 = value
            End Set
        End Property
        Private _C18 As String
        Public Property C18 As String
            Get
                If (_C18.NullOrWhiteSpace) Then
                    _C18 = "--"
                End If
                Return _C18
            End Get
            Set(value As String)
                _C18 = value
            End Set
        End Property
        Private _C19 As String
        Public Property C19 As String
            Get
                If (_C19.NullOrWhiteSpace) Then
                    _C19 = "--"
                End If
                Return _C19
            End Get
            Set(value As String)
                _C19 = value
            End Set
        End Property
        Private _C20 As String
        Public Property C20 As String
            Get
                If (_C20.NullOrWhiteSpace) Then
                    _C20 = "--"
                End If
                Return _C20
            End Get
            Set(value As String)
                _C20 = value
            End Set
        End Property
        Private _C21 As String
        Public Property C21 As String
            Get
                If (_C21.NullOrWhiteSpace) Then
                    _C21 = "--"
                End If
                Return _C21
            End Get
            Set(value As String)
                _C21 = value
            End Set
        End Property
        Private _C22 As String
        Public Property C22 As String
            Get
                If (_C22.NullOrWhiteSpace) Then
                    _C22 = "--"
                End If
                Return _C22
            End Get
            Set(value As String)
                _C22 = value
            End Set
        End Property
        Private _C23 As String
        Public Property C23 As String
            Get
                If (_C23.NullOrWhiteSpace) Then
                    _C23 = "--"
                End If
                Return _C23
            End Get
            Set(value As String)
                _C23 = value
            End Set
        End Property
        Private _C24 As String
        Public Property C24 As String
            Get
                If (_C24.NullOrWhiteSpace) Then
                    _C24 = "--"
                End If
                Return _C24
            End Get
            Set(value As String)
                _C24 = value
            End Set
        End Property
        ''' <summary>
        ''' Like C13, this cell plays no part in the flag for its column. Only C25doCabecalho
        ''' decides Maisde24.
        ''' </summary>
        Private _C25 As String
        Public Property C25 As String
            Get
                If (_C25.NullOrWhiteSpace) Then
                    _C25 = "--"
                End If
                Return _C25
            End Get
            Set(value As String)
                _C25 = value
            End Set
        End Property
        Private _C26 As String
        Public Property C26 As String
            Get
                If (_C26.NullOrWhiteSpace) Then
                    _C26 = "--"
                End If
                Return _C26
            End Get
            Set(value As String)
                _C26 = value
            End Set
        End Property
        Private _C27 As String
        Public Property C27 As String
            Get
                If (_C27.NullOrWhiteSpace) Then
                    _C27 = "--"
                End If
                Return _C27
            End Get
            Set(value As String)
                _C27 = value
            End Set
        End Property
        Private _C28 As String
        Public Property C28 As String
            Get
                If (_C28.NullOrWhiteSpace) Then
                    _C28 = "--"
                End If
                Return _C28
            End Get
            Set(value As String)
                _C28 = value
            End Set
        End Property
        Private _C29 As String
        Public Property C29 As String
            Get
                If (_C29.NullOrWhiteSpace) Then
                    _C29 = "--"
                End If
                Return _C29
            End Get
            Set(value As String)
                _C29 = value
            End Set
        End Property
        Private _C30 As String
        Public Property C30 As String
            Get
                If (_C30.NullOrWhiteSpace) Then
                    _C30 = "--"
                End If
                Return _C30
            End Get
            Set(value As String)
                _C30 = value
            End Set
        End Property
        Private _C31 As String
        Public Property C31 As String
            Get
                If (_C31.NullOrWhiteSpace) Then
                    _C31 = "--"
                End If
                Return _C31
            End Get
            Set(value As String)
                _C31 = value
            End Set
        End Property
        Private _C32 As String
        Public Property C32 As String
            Get
                If (_C32.NullOrWhiteSpace) Then
                    _C32 = "--"
                End If
                Return _C32
            End Get
            Set(value As String)
                _C32 = value
            End Set
        End Property
        Private _C33 As String
        Public Property C33 As String
            Get
                If (_C33.NullOrWhiteSpace) Then
                    _C33 = "--"
                End If
                Return _C33
            End Get
            Set(value As String)
                _C33 = value
            End Set
        End Property
        Private _C34 As String
        Public Property C34 As String
            Get
                If (_C34.NullOrWhiteSpace) Then
                    _C34 = "--"
                End If
                Return _C34
            End Get
            Set(value As String)
                _C34 = value
            End Set
        End Property
        Private _C35 As String
        Public Property C35 As String
            Get
                If (_C35.NullOrWhiteSpace) Then
                    _C35 = "--"
                End If
                Return _C35
            End Get
            Set(value As String)
                _C35 = value
            End Set
        End Property
        Private _C36 As String
        Public Property C36 As String
            Get
                If (_C36.NullOrWhiteSpace) Then
                    _C36 = "--"
                End If
                Return _C36
            End Get
            Set(value As String)
                _C36 = value
            End Set
        End Property
        ''' <summary>
        ''' The substitution happens per property on each read. Reading only some cells leaves the
        ''' other backing fields holding whatever was last set.
        ''' </summary>
        Private _C37 As String
        Public Property C37 As String
            Get
                If (_C37.NullOrWhiteSpace) Then
                    _C37 = "--"
                End If
                Return _C37
            End Get
            Set(value As String)
                _C37 = value
            End Set
        End Property
        Private _C38 As String
        Public Property C38 As String
            Get
                If (_C38.NullOrWhiteSpace) Then
                    _C38 = "--"
                End If
                Return _C38
            End Get
            Set(value As String)
                _C38 = value
            End Set
        End Property
        Private _C39 As String
        Public Property C39 As String
            Get
                If (_C39.NullOrWhiteSpace) Then
                    _C39 = "--"
                End If
                Return _C39
            End Get
            Set(value As String)
                _C39 = value
            End Set
        End Property
        Private _C40 As String
        Public Property C40 As String
            Get
                If (_C40.NullOrWhiteSpace) Then
                    _C40 = "--"
                End If
                Return _C40
            End Get
            Set(value As String)
                _C40 = value
            End Set
        End Property
        Private _C41 As String
        Public Property C41 As String
            Get
                If (_C41.NullOrWhiteSpace) Then
                    _C41 = "--"
                End If
                Return _C41
            End Get
            Set(value As String)
                _C41 = value
            End Set
        End Property
        Private _C42 As String
        Public Property C42 As String
            Get
                If (_C42.NullOrWhiteSpace) Then
                    _C42 = "--"
                End If
                Return _C42
            End Get
            Set(value As String)
                _C42 = value
            End Set
        End Property
        Private _C43 As String
        Public Property C43 As String
            Get
                If (_C43.NullOrWhiteSpace) Then
                    _C43 = "--"
                End If
                Return _C43
            End Get
            Set(value As String)
                _C43 = value
            End Set
        End Property
        Private _C44 As String
        Public Property C44 As String
            Get
                If (_C44.NullOrWhiteSpace) Then
                    _C44 = "--"
                End If
                Return _C44
            End Get
            Set(value As String)
                _C44 = value
            End Set
        End Property
        Private _C45 As String
        Public Property C45 As String
            Get
                If (_C45.NullOrWhiteSpace) Then
                    _C45 = "--"
                End If
                Return _C45
            End Get
            Set(value As String)
                _C45 = value
            End Set
        End Property
        Private _C46 As String
        Public Property C46 As String
            Get
                If (_C46.NullOrWhiteSpace) Then
                    _C46 = "--"
                End If
                Return _C46
            End Get
            Set(value As String)
                _C46 = value
            End Set
        End Property
        Private _C47 As String
        Public Property C47 As String
            Get
                If (_C47.NullOrWhiteSpace) Then
                    _C47 = "--"
                End If
                Return _C47
            End Get
            Set(value As String)
                _C47 = value
            End Set
        End Property
        Private _C48 As String
        Public Property C48 As String
            Get
                If (_C48.NullOrWhiteSpace) Then
                    _C48 = "--"
                End If
                Return _C48
            End Get
            Set(value As String)
                _C48 = value
            End Set
        End Property
        ''' <summary>
        ''' This column opens the last group of 12 that a flag looks at. Maisde48 decides from
        ''' C49doCabecalho only, whatever this cell holds.
        ''' </summary>
        Private _C49 As String
        Public Property C49 As String
            Get
                If (_C49.NullOrWhiteSpace) Then
                    _C49 = "--"
                End If
                Return _C49
            End Get
            Set(value As String)
                _C49 = value
            End Set
        End Property
        Private _C50 As String
        Public Property C50 As String
            Get
                If (_C50.NullOrWhiteSpace) Then
                    _C50 = "--"
                End If
                Return _C50
            End Get
            Set(value As String)
                _C50 = value
            End Set
        End Property
        Private _C51 As String
        Public Property C51 As String
            Get
                If (_C51.NullOrWhiteSpace) Then
                    _C51 = "--"
                End If
                Return _C51
            End Get
            Set(value As String)
                _C51 = value
            End Set
        End Property
        Private _C52 As String
        Public Property C52 As String
            Get
                If (_C52.NullOrWhiteSpace) Then
                    _C52 = "--"
                End If
                Return _C52
            End Get
            Set(value As String)
                _C52 = value
            End Set
        End Property
        Private _C53 As String
        Public Property C53 As String
            Get
                If (_C53.NullOrWhiteSpace) Then
                    _C53 = "--"
                End If
                Return _C53
            End Get
            Set(value As String)
                _C53 = value
            End Set
        End Property
        Private _C54 As String
        Public Property C54 As String
            Get
                If (_C54.NullOrWhiteSpace) Then
                    _C54 = "--"
                End If
                Return _C54
            End Get
            Set(value As String)
                _C54 = value
            End Set
        End Property
        Private _C55 As String
        Public Property C55 As String
            Get
                If (_C55.NullOrWhiteSpace) Then
                    _C55 = "--"
                End If
                Return _C55
            End Get
            Set(value As String)
                _C55 = value
            End Set
        End Property
        Private _C56 As String
        Public Property C56 As String
            Get
                If (_C56.NullOrWhiteSpace) Then
                    _C56 = "--"
                End If
                Return _C56
            End Get
            Set(value As String)
                _C56 = value
            End Set
        End Property
        Private _C57 As String
        Public Property C57 As String
            Get
                If (_C57.NullOrWhiteSpace) Then
                    _C57 = "--"
                End If
                Return _C57
            End Get
            Set(value As String)
                _C57 = value
            End Set
        End Property
        Private _C58 As String
        Public Property C58 As String
            Get
                If (_C58.NullOrWhiteSpace) Then
                    _C58 = "--"
                End If
                Return _C58
            End Get
            Set(value As String)
                _C58 = value
            End Set
        End Property
        Private _C59 As String
        Public Property C59 As String
            Get
                If (_C59.NullOrWhiteSpace) Then
                    _C59 = "--"
                End If
                Return _C59
            End Get
            Set(value As String)
                _C59 = value
            End Set
        End Property
        Private _C60 As String
        ''' <summary>
        ''' The last cell follows the same get-substitutes, set-stores rule. No flag considers
        ''' columns 50 to 60 at all, whether header or cell.
        ''' </summary>
        Public Property C60 As String
            Get
                If (_C60.NullOrWhiteSpace) Then
                    _C60 = "--"
                End If
                Return _C60
            End Get
            Set(value As String)
                _C60 = value
            End Set
        End Property

        ''' <summary>
        ''' These three row strings are plain auto-properties like the headers. They return Nothing
        ''' when unset, with no "--" substitution.
        ''' </summary>
        Public Property Legenda As String
        ''' <summary>
        ''' NumAluno is held as a String, so nothing checks that it is numeric. Any ordering by it
        ''' is text order, where "10" sorts before "9".
        ''' </summary>
        Public Property NumAluno As String
        ''' <summary>
        ''' Nothing here checks for duplicate rows. Two rows with the same NomeAluno or NumAluno
        ''' both stay in the list, and both are scanned by the flags.
        ''' </summary>
        Public Property NomeAluno As String

    End Class
#End Region

End Class
End Namespace

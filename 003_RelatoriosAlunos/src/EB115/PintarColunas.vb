' Holds sixty independent on/off flags, numbered 1 through 60, with no behaviour of its own. Each
' flag is a read-write auto-property that starts False, so a new instance has every flag off until
' a caller sets one. The flags share no state and need no call order. Any code that reads them
' sees whatever values were last assigned.
Namespace Relatorios.Alunos.EB115
''' <summary>
''' A plain mutable holder: nothing validates, links or resets the flags, and nothing turns a column
''' number into a property. Code that addresses flag n must therefore name the property with that
''' number directly.
''' </summary>
Public Class PintarColunas
    ''' <summary>
    ''' The explicit False initializer matches the Boolean default, so a flag that is never assigned
    ''' reads False.
    ''' </summary>
    Public Property PintarColuna1 As Boolean = False
    Public Property PintarColuna2 As Boolean = False
    Public Property PintarColuna3 As Boolean = False
    Public Property PintarColuna4 As Boolean = False
    Public Property PintarColuna5 As Boolean = False
    Public Property PintarColuna6 As Boolean = False
    Public Property PintarColuna7 As Boolean = False
    Public Property PintarColuna8 As Boolean = False
    Public Property PintarColuna9 As Boolean = False
    Public Property PintarColuna10 As Boolean = False
    Public Property PintarColuna11 As Boolean = False
    Public Property PintarColuna12 As Boolean = False
    Public Property PintarColuna13 As Boolean = False
    Public Property PintarColuna14 As Boolean = False
    Public Property PintarColuna15 As Boolean = False
    Public Property PintarColuna16 As Boolean = False
    Public Property PintarColuna17 As Boolean = False
    Public Property PintarColuna18 As Boolean = False
    Public Property PintarColuna19 As Boolean = False
    Public Property PintarColuna20 As Boolean = False
    Public Property PintarColuna21 As Boolean = False
    Public Property PintarColuna22 As Boolean = False
    Public Property PintarColuna23 As Boolean = False
    Public Property PintarColuna24 As Boolean = False
    Public Property PintarColuna25 As Boolean = False
    Public Property PintarColuna26 As Boolean = False
    Public Property PintarColuna27 As Boolean = False
    Public Property PintarColuna28 As Boolean = False
    Public Property PintarColuna29 As Boolean = False
    ''' <summary>
    ''' The numbering has no gaps, so each index from 1 to 60 maps to exactly one property; index
    ''' 30, for example, is this one.
    ''' </summary>
    Public Property PintarColuna30 As Boolean = False
    Public Property PintarColuna31 As Boolean = False
    Public Property PintarColuna32 As Boolean = False
    Public Property PintarColuna33 As Boolean = False
    Public Property PintarColuna34 As Boolean = False
    Public Property PintarColuna35 As Boolean = False
    Public Property PintarColuna36 As Boolean = False
    Public Property PintarColuna37 As Boolean = False
    Public Property PintarColuna38 As Boolean = False
    Public Property PintarColuna39 As Boolean = False
    Public Property PintarColuna40 As Boolean = False
    Public Property PintarColuna41 As Boolean = False
    Public Property PintarColuna42 As Boolean = False
    Public Property PintarColuna43 As Boolean = False
    Public Property PintarColuna44 As Boolean = False
    Public Property PintarColuna45 As Boolean = False
    Public Property PintarColuna46 As Boolean = False
    Public Property PintarColuna47 As Boolean = False
    Public Property PintarColuna48 As Boolean = False
    Public Property PintarColuna49 As Boolean = False
    Public Property PintarColuna50 As Boolean = False
    Public Property PintarColuna51 As Boolean = False
    Public Property PintarColuna52 As Boolean = False
    Public Property PintarColuna53 As Boolean = False
    Public Property PintarColuna54 As Boolean = False
    Public Property PintarColuna55 As Boolean = False
    Public Property PintarColuna56 As Boolean = False
    Public Property PintarColuna57 As Boolean = False
    Public Property PintarColuna58 As Boolean = False
    Public Property PintarColuna59 As Boolean = False
    ''' <summary>
    ''' The set ends at 60. No property exists for any number above 60, and there is none for index
    ''' 0.
    ''' </summary>
    Public Property PintarColuna60 As Boolean = False
End Class
End Namespace

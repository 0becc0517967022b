' Declares two row types, Disciplina and Nota, nested inside the AN12 report class and its Formula
' class. Disciplina holds four header text properties. Nota inherits them and adds sixty text
' columns in three families, CT, FT and FI, each numbered 1 to 20, plus three plain text
' properties. Each column has a private backing field that starts as Nothing. Its getter replaces
' a blank backing value with the Friend field valor and writes that value back, so the fallback is
' stored on the first read rather than worked out on every read. Code that fills a Nota must
' therefore assign valor before any blank column is read, because later changes to valor do not
' reach columns that were already filled.
Imports System
Imports System.Windows.Forms
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports MilaLia.Core.Extensions.StringExt

Namespace Relatorios.Alunos
Partial Public Class AN12
Inherits Telerik.Reporting.Report

    Partial Public Class Formula


        Partial Public Class Disciplina
            ''' <summary>
            ''' These four are plain auto-properties with no fallback to valor, unlike the columns
            ''' of Nota. A Nota inherits them, and each stays Nothing until something assigns it.
            ''' </summary>
            Public Property Disc17doCabecalho As String
            Public Property Disc18doCabecalho As String
            Public Property Disc19doCabecalho As String
            Public Property Disc20doCabecalho As String
        End Class


        ''' <summary>
        ''' One row of column values. Every CT, FT and FI column is a lazily filled string: whatever
        ''' was set is returned, and a blank is replaced by valor on first read. Because Nota
        ''' inherits Disciplina, the Disc17 to Disc20 header properties travel with each row as
        ''' well.
        ''' </summary>
        Public Class Nota
            Inherits Disciplina

            ''' <summary>
            ''' Without this assignment ComSombreado would start at the Boolean default of False, so
            ''' every new row starts with the flag on unless a caller clears it.
            ''' </summary>
            Public Sub New()
                Me.ComSombreado = True
            End Sub

            ''' <summary>
            ''' The class only sets this flag in its constructor and never reads it; it is carried
            ''' unchanged for whoever consumes the row.
            ''' </summary>
            Public Property ComSombreado As Boolean

            ''' <summary>
            ''' The placeholder of the report the row is given to, which its blank columns read.
            ''' </summary>
            Friend valor As String

            ''' <summary>
            ''' Backing stores for the public columns. All of them start as Nothing, so each
            ''' getter's blank check succeeds on the first read unless the matching setter ran
            ''' before it.
            ''' </summary>
            Private _CT1, _CT2, _CT3, _CT4, _CT5, _CT6, _CT7, _CT8, _CT9, _CT10, _CT11, _CT12, _CT13, _CT14, _CT15, _CT16, _CT17, _CT18 As String
            Private _FT1, _FT2, _FT3, _FT4, _FT5, _FT6, _FT7, _FT8, _FT9, _FT10, _FT11, _FT12, _FT13, _FT14, _FT15, _FT16 As String
            Private _FI1, _FI2, _FI3, _FI4, _FI5, _FI6, _FI7, _FI8, _FI9, _FI10, _FI11, _FI12, _FI13, _FI14, _FI15, _FI16, _FI17, _FI18 As String
            Private _FT17, _FT18 As String

            ''' <summary>
            ''' CT19, CT20, FI19, FI20, FT19 and FT20 are declared here rather than in the lists
            ''' above. They follow exactly the same pattern, and the split has no effect on
            ''' behaviour.
            ''' </summary>
            Private _CT19, _CT20 As String
            Private _FI19, _FI20 As String
            Private _FT19, _FT20 As String


            ''' <summary>
            ''' All sixty column properties share this shape. The getter checks the backing field
            ''' with the NullOrWhiteSpace extension and, on a blank, copies valor into the field
            ''' before returning it. Reading therefore changes the object. A column read while valor
            ''' is "X" keeps "X" even if valor is later changed to "Y".
            ''' </summary>
            Public Property CT1 As String
                Get
                    ' The assignment only happens while the field is blank. If valor is itself
                    ' blank at that moment, the field stays blank, and the next read tries valor
                    ' again. A column read too early is not locked in until valor has a usable
                    ' value.
                    If _CT1.NullOrWhiteSpace Then _CT1 = valor
                    Return _CT1
                End Get
                Set(value As String)
                    ' The setter stores the value as given, with no check. Assigning Nothing or
                    ' whitespace makes the column blank again, so the next read takes the current
                    ' valor. This is the way to make an already filled column pick up a new
                    ' fallback.
                    _CT1 = value
                End Set
            End Property

            Public Property CT2 As String
                Get
                    ' Worked case: _CT2 was never set and valor is "*". The first read finds _CT2
                    ' blank, stores "*" and returns it. If CT2 is then set to "8,5", later reads
                    ' return "8,5", because the setter overwrites the stored fallback.
                    If _CT2.NullOrWhiteSpace Then _CT2 = valor
                    Return _CT2
                End Get
                Set(value As String)
                    ' Setting a column never touches valor or any other column; each of the sixty
                    ' backing fields is independent.
                    _CT2 = value
                End Set
            End Property

            Public Property CT3 As String
                Get
                    If _CT3.NullOrWhiteSpace Then _CT3 = valor
                    Return _CT3
                End Get
                Set(value As String)
                    _CT3 = value
                End Set
            End Property

            Public Property CT4 As String
                Get
                    If _CT4.NullOrWhiteSpace Then _CT4 = valor
                    Return _CT4
                End Get
                Set(value As String)
                    _CT4 = value
                End Set
            End Property

            Public Property CT5 As String
                Get
                    If _CT5.NullOrWhiteSpace Then _CT5 = valor
                    Return _CT5
                End Get
                Set(value As String)
                    _CT5 = value
                End Set
            End Property

            Public Property CT6 As String
                Get
                    If _CT6.NullOrWhiteSpace Then _CT6 = valor
                    Return _CT6
                End Get
                Set(value As String)
                    _CT6 = value
                End Set
            End Property

            Public Property CT7 As String
                Get
                    If _CT7.NullOrWhiteSpace Then _CT7 = valor
                    Return _CT7
                End Get
                Set(value As String)
                    _CT7 = value
                End Set
            End Property

            Public Property CT8 As String
                Get
                    If _CT8.NullOrWhiteSpace Then _CT8 = valor
                    Return _CT8
                End Get
                Set(value As String)
                    _CT8 = value
                End Set
            End Property

            Public Property CT9 As String
                Get
                    If _CT9.NullOrWhiteSpace Then _CT9 = valor
                    Return _CT9
                End Get
                Set(value As String)
                    _CT9 = value
                End Set
            End Property

            Public Property CT10 As String
                Get
                    If _CT10.NullOrWhiteSpace Then _CT10 = valor
                    Return _CT10
                End Get
                Set(value As String)
                    _CT10 = value
                End Set
            End Property

            Public Property CT11 As String
                Get
                    If _CT11.NullOrWhiteSpace Then _CT11 = valor
                    Return _CT11
                End Get
                Set(value As String)
                    _CT11 = value
                End Set
            End Property

            Public Property CT12 As String
                Get
                    If _CT12.NullOrWhiteSpace Then _CT12 = valor
                    Return _CT12
                End Get
                Set(value As String)
                    _CT12 = value
                End Set
            End Property

            Public Property CT13 As String
                Get
                    If _CT13.NullOrWhiteSpace Then _CT13 = valor
                    Return _CT13
                End Get
                Set(value As String)
                    _CT13 = value
                End Set
            End Property

            Public Property CT14 As String
                Get
                    If _CT14.NullOrWhiteSpace Then _CT14 = valor
                    Return _CT14
                End Get
                Set(value As String)
                    _CT14 = value
                End Set
            End Property

            Public Property CT15 As String
                Get
                    If _CT15.NullOrWhiteSpace Then _CT15 = valor
                    Return _CT15
                End Get
                Set(value As String)
                    _CT15 = value
                End Set
            End Property

            Public Property CT16 As String
                Get
                    If _CT16.NullOrWhiteSpace Then _CT16 = valor
                    Return _CT16
                End Get
                Set(value As String)
                    _CT16 = value
                End Set
            End Property

            Public Property CT17 As String
                Get
                    If _CT17.NullOrWhiteSpace Then _CT17 = valor
                    Return _CT17
                End Get
                Set(value As String)
                    _CT17 = value
                End Set
            End Property

            Public Property CT18 As String
                Get
                    If _CT18.NullOrWhiteSpace Then _CT18 = valor
                    Return _CT18
                End Get
                Set(value As String)
                    _CT18 = value
                End Set
            End Property

            ''' <summary>
            ''' The FT family starts here and uses the same fill-on-read rule. A blank FT column and
            ''' a blank CT column read at the same moment both receive the same valor.
            ''' </summary>
            Public Property FT1 As String
                Get
                    ' Because the write-back happens inside the getter, any code that only
                    ' inspects FT1 still fills it. Reading and then changing valor leaves FT1
                    ' holding the old value.
                    If _FT1.NullOrWhiteSpace Then _FT1 = valor
                    Return _FT1
                End Get
                Set(value As String)
                    _FT1 = value
                End Set
            End Property

            Public Property FT2 As String
                Get
                    If _FT2.NullOrWhiteSpace Then _FT2 = valor
                    Return _FT2
                End Get
                Set(value As String)
                    _FT2 = value
                End Set
            End Property

            Public Property FT3 As String
                Get
                    If _FT3.NullOrWhiteSpace Then _FT3 = valor
                    Return _FT3
                End Get
                Set(value As String)
                    _FT3 = value
                End Set
            End Property

            Public Property FT4 As String
                Get
                    If _FT4.NullOrWhiteSpace Then _FT4 = valor
                    Return _FT4
                End Get
                Set(value As String)
                    _FT4 = value
                End Set
            End Property

            Public Property FT5 As String
                Get
                    If _FT5.NullOrWhiteSpace Then _FT5 = valor
                    Return _FT5
                End Get
                Set(value As String)
                    _FT5 = value
                End Set
            End Property

            Public Property FT6 As String
                Get
                    If _FT6.NullOrWhiteSpace Then _FT6 = valor
                    Return _FT6
                End Get
                Set(value As String)
                    _FT6 = value
                End Set
            End Property

            Public Property FT7 As String
                Get
                    If _FT7.NullOrWhiteSpace Then _FT7 = valor
                    Return _FT7
                End Get
                Set(value As String)
                    _FT7 = value
                End Set
            End Property

            Public Property FT8 As String
                Get
                    If _FT8.NullOrWhiteSpace Then _FT8 = valor
                    Return _FT8
                End Get
                Set(value As String)
                    _FT8 = value
                End Set
            End Property

            Public Property FT9 As String
                Get
                    If _FT9.NullOrWhiteSpace Then _FT9 = valor
                    Return _FT9
                End Get
                Set(value As String)
                    _FT9 = value
                End Set
            End Property

            Public Property FT10 As String
                Get
                    If _FT10.NullOrWhiteSpace Then _FT10 = valor
                    Return _FT10
                End Get
                Set(value As String)
                    _FT10 = value
                End Set
            End Property

            Public Property FT11 As String
                Get
                    If _FT11.NullOrWhiteSpace Then _FT11 = valor
                    Return _FT11
                End Get
                Set(value As String)
                    _FT11 = value
                End Set
            End Property

            Public Property FT12 As String
                Get
                    If _FT12.NullOrWhiteSpace Then _FT12 = valor
                    Return _FT12
                End Get
                Set(value As String)
                    _FT12 = value
                End Set
            End Property

            Public Property FT13 As String
                Get
                    If _FT13.NullOrWhiteSpace Then _FT13 = valor
                    Return _FT13
                End Get
                Set(value As String)
                    _FT13 = value
                End Set
            End Property

            Public Property FT14 As String
                Get
                    If _FT14.NullOrWhiteSpace Then _FT14 = valor
                    Return _FT14
                End Get
                Set(value As String)
                    _FT14 = value
                End Set
            End Property

            Public Property FT15 As String
                Get
                    If _FT15.NullOrWhiteSpace Then _FT15 = valor
                    Return _FT15
                End Get
                Set(value As String)
                    _FT15 = value
                End Set
            End Property

            Public Property FT16 As String
                Get
                    If _FT16.NullOrWhiteSpace Then _FT16 = valor
                    Return _FT16
                End Get
                Set(value As String)
                    _FT16 = value
                End Set
            End Property

            ''' <summary>
            ''' The FI columns use the same rule. FI1 to FI20 all read the row's valor, so a blank
            ''' in one column is filled the same way as in any other.
            ''' </summary>
            Public Property FI1 As String
                Get
                    ' The backing field, not the public property, is tested and assigned. This
                    ' avoids re-entering the getter, and a setter call placed here instead would
                    ' behave the same only because the setter stores its input unchanged.
                    If _FI1.NullOrWhiteSpace Then _FI1 = valor
                    Return _FI1
                End Get
                Set(value As String)
                    _FI1 = value
                End Set
            End Property

            Public Property FI2 As String
                Get
                    If _FI2.NullOrWhiteSpace Then _FI2 = valor
                    Return _FI2
                End Get
                Set(value As String)
                    _FI2 = value
                End Set
            End Property

            Public Property FI3 As String
                Get
                    If _FI3.NullOrWhiteSpace Then _FI3 = valor
                    Return _FI3
                End Get
                Set(value As String)
                    _FI3 = value
                End Set
            End Property

            Public Property FI4 As String
                Get
                    If _FI4.NullOrWhiteSpace Then _FI4 = valor
                    Return _FI4
                End Get
                Set(value As String)
                    _FI4 = value
                End Set
            End Property

            Public Property FI5 As String
                Get
                    If _FI5.NullOrWhiteSpace Then _FI5 = valor
                    Return _FI5
                End Get
                Set(value As String)
                    _FI5 = value
                End Set
            End Property

            Public Property FI6 As String
                Get
                    If _FI6.NullOrWhiteSpace Then _FI6 = valor
                    Return _FI6
                End Get
                Set(value As String)
                    _FI6 = value
                End Set
            End Property

            Public Property FI7 As String
                Get
                    ' As in every other column, a value set to whitespace such as "  " counts as
                    ' blank here and is replaced by valor on the next read.
                    If _FI7.NullOrWhiteSpace Then _FI7 = valor
                    Return _FI7
                End Get
                Set(value As String)
                    _FI7 = value
                End Set
            End Property

            Public Property FI8 As String
                Get
                    If _FI8.NullOrWhiteSpace Then _FI8 = valor
                    Return _FI8
                End Get
                Set(value As String)
                    _FI8 = value
                End Set
            End Property

            Public Property FI9 As String
                Get
                    If _FI9.NullOrWhiteSpace Then _FI9 = valor
                    Return _FI9
                End Get
                Set(value As String)
                    _FI9 = value
                End Set
            End Property

            Public Property FI10 As String
                Get
                    If _FI10.NullOrWhiteSpace Then _FI10 = valor
                    Return _FI10
                End Get
                Set(value As String)
                    _FI10 = value
                End Set
            End Property

            Public Property FI11 As String
                Get
                    If _FI11.NullOrWhiteSpace Then _FI11 = valor
                    Return _FI11
                End Get
                Set(value As String)
                    _FI11 = value
                End Set
            End Property

            Public Property FI12 As String
                Get
                    If _FI12.NullOrWhiteSpace Then _FI12 = valor
                    Return _FI12
                End Get
                Set(value As String)
                    _FI12 = value
                End Set
            End Property

            Public Property FI13 As String
                Get
                    If _FI13.NullOrWhiteSpace Then _FI13 = valor
                    Return _FI13
                End Get
                Set(value As String)
                    _FI13 = value
                End Set
            End Property

            Public Property FI14 As String
                Get
                    If _FI14.NullOrWhiteSpace Then _FI14 = valor
                    Return _FI14
                End Get
                Set(value As String)
                    _FI14 = value
                End Set
            End Property

            Public Property FI15 As String
                Get
                    If _FI15.NullOrWhiteSpace Then _FI15 = valor
                    Return _FI15
                End Get
                Set(value As String)
                    _FI15 = value
                End Set
            End Property

            Public Property FI16 As String
                Get
                    If _FI16.NullOrWhiteSpace Then _FI16 = valor
                    Return _FI16
                End Get
                Set(value As String)
                    _FI16 = value
                End Set
            End Property

            Public Property FI17 As String
                Get
                    If _FI17.NullOrWhiteSpace Then _FI17 = valor
                    Return _FI17
                End Get
                Set(value As String)
                    _FI17 = value
                End Set
            End Property

            Public Property FI18 As String
                Get
                    If _FI18.NullOrWhiteSpace Then _FI18 = valor
                    Return _FI18
                End Get
                Set(value As String)
                    _FI18 = value
                End Set
            End Property

            ''' <summary>
            ''' FT17 and FT18 sit after the FI columns in the file but belong to the FT family.
            ''' Their getters and setters are the same as FT1 to FT16.
            ''' </summary>
            Public Property FT17 As String
                Get
                    ' If this getter runs before valor is assigned and valor is blank, _FT17 stays
                    ' blank. A later read after valor is set returns the new valor.
                    If _FT17.NullOrWhiteSpace Then _FT17 = valor
                    Return _FT17
                End Get
                Set(value As String)
                    _FT17 = value
                End Set
            End Property

            Public Property FT18 As String
                Get
                    If _FT18.NullOrWhiteSpace Then _FT18 = valor
                    Return _FT18
                End Get
                Set(value As String)
                    _FT18 = value
                End Set
            End Property

            ''' <summary>
            ''' CT19 and CT20 complete the CT family to twenty columns, matching the FI and FT
            ''' families; they use the same fill-on-read rule.
            ''' </summary>
            Public Property CT19 As String
                Get
                    If _CT19.NullOrWhiteSpace Then _CT19 = valor
                    Return _CT19
                End Get
                Set(value As String)
                    _CT19 = value
                End Set
            End Property

            Public Property CT20 As String
                Get
                    ' Worked case: valor is "-" and CT20 is set to "" before the first read. The
                    ' empty string counts as blank, so the read stores and returns "-".
                    If _CT20.NullOrWhiteSpace Then _CT20 = valor
                    Return _CT20
                End Get
                Set(value As String)
                    _CT20 = value
                End Set
            End Property

            ''' <summary>
            ''' FI19 and FI20 complete the FI family with the same fallback rule. A new column added
            ''' to any family needs its own backing field and this same getter to behave
            ''' consistently.
            ''' </summary>
            Public Property FI19 As String
                Get
                    If _FI19.NullOrWhiteSpace Then _FI19 = valor
                    Return _FI19
                End Get
                Set(value As String)
                    _FI19 = value
                End Set
            End Property

            Public Property FI20 As String
                Get
                    ' Once _FI20 holds a non-blank value, this check stops firing. Only the setter
                    ' can change the column from then on.
                    If _FI20.NullOrWhiteSpace Then _FI20 = valor
                    Return _FI20
                End Get
                Set(value As String)
                    _FI20 = value
                End Set
            End Property

            ''' <summary>
            ''' FT19 and FT20 close the FT family. Like every column, their getter writes back into
            ''' the field, so two reads with a change of valor in between both return the value
            ''' stored by the first read.
            ''' </summary>
            Public Property FT19 As String
                Get
                    If _FT19.NullOrWhiteSpace Then _FT19 = valor
                    Return _FT19
                End Get
                Set(value As String)
                    _FT19 = value
                End Set
            End Property

            Public Property FT20 As String
                Get
                    ' The fill copies the reference held in valor at the time of the read. Later
                    ' assignments to valor replace that reference and leave _FT20 as it was.
                    If _FT20.NullOrWhiteSpace Then _FT20 = valor
                    Return _FT20
                End Get
                Set(value As String)
                    _FT20 = value
                End Set
            End Property

            ''' <summary>
            ''' Averbamentos, Num_Matricula and Nome are plain auto-properties. They never fall back
            ''' to valor, so a blank here stays blank no matter what valor holds.
            ''' </summary>
            Public Property Averbamentos As String
            ''' <summary>
            ''' Stored as a string with no formatting or checks, so any leading zeros or separators
            ''' are kept exactly as assigned.
            ''' </summary>
            Public Property Num_Matricula As String
            ''' <summary>
            ''' Like the other plain properties, Nome starts as Nothing and is never filled by the
            ''' class itself; it holds only what a caller assigns.
            ''' </summary>
            Public Property Nome As String
        End Class


    End Class
End Class
End Namespace

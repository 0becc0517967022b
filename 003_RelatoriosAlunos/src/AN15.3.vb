Option Strict Off
Imports System

Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports MilaLia.Core.Extensions
Imports MilaLia.Reporting

Namespace Relatorios.Alunos
Partial Public Class AN15
    Inherits Telerik.Reporting.Report

    Partial Public Class Formula

        'Herdando Disciplinas
        Partial Public Class Nota
            Inherits Disciplina

#Region "Série/Turma"
            ''' <summary>
            ''' All values in this class are strings, not numbers. Any decimal separator, spacing or
            ''' placeholder text passes through unchanged, and nothing here parses, rounds or
            ''' validates a grade.
            ''' </summary>
            Public Property CT7 As String
                Get
                    ' The getter writes back rather than only substituting. On the first read that
                    ' finds _CT7 empty according to NullOrWhiteSpace, the current valor is stored
                    ' into _CT7. Later reads return that stored copy even if valor has changed
                    ' since. For example, _CT7 is "" and valor is "A" at the first read, so CT7
                    ' returns "A". If valor then becomes "B", CT7 still returns "A". Just reading
                    ' the property fills the field, whether the reader is the report, a debugger
                    ' watch or a serializer. Every property in this class with a backing field
                    ' repeats this step, so the same latch applies to each of them.
                    If _CT7.NullOrWhiteSpace() Then _CT7 = valor
                    ' The Return comes after the check on purpose, so the very first read already
                    ' returns valor. With the two lines in the other order, a blank field would be
                    ' returned once and valor would appear only from the second read on, so a
                    ' report reading each property once would show blanks.
                    Return _CT7
                End Get
                Set(value As String)
                    ' The setter stores the value unchanged and checks nothing. Assigning Nothing,
                    ' "" or "  " does not stick, because the next read replaces it with whatever
                    ' valor holds at that moment. Assigning "8,5" returns "8,5" on every read.
                    ' Assigning a non-blank value is the only way to replace a value latched from
                    ' valor.
                    _CT7 = value
                End Set
            End Property
            ''' <summary>
            ''' From level 8 to 18, each level has three properties, MAC, CPP and CT, all using the
            ''' same fallback. CT7 is the only level-7 member in this region. A further level added
            ''' to this region needs all three properties plus their backing fields, or the series
            ''' goes out of step.
            ''' </summary>
            Public Property MAC8 As String
                Get
                    ' If valor is itself Nothing or blank, the field stays blank after the write,
                    ' and each read assigns valor again. The property then follows valor on every
                    ' read until a non-blank value is set or latched.
                    If _MAC8.NullOrWhiteSpace() Then _MAC8 = valor
                    ' Only a field that is wholly blank takes the fallback, so a stored value
                    ' keeps whatever surrounds it. " 9 " is returned as " 9 ", and a placeholder
                    ' such as "-" is returned as "-" instead of being replaced by valor, because
                    ' neither counts as blank.
                    Return _MAC8
                End Get
                Set(value As String)
                    ' The setter never reads valor. After MAC8 is set to "10", a change to valor
                    ' leaves MAC8 at "10". What decides the result is whether the field is blank
                    ' at the moment of a read, not the order between a set and a change to valor.
                    _MAC8 = value
                End Set
            End Property
            ''' <summary>
            ''' Each property latches on its own first read. If MAC8 is first read while valor is
            ''' "A" and CPP8 only after valor has become "B", MAC8 returns "A" and CPP8 returns "B".
            ''' The order in which properties are first read therefore decides which text each one
            ''' keeps.
            ''' </summary>
            Public Property CPP8 As String
                Get
                    ' The fallback ignores both the level number and the series. Before anything
                    ' is set, MAC8, CPP8 and CT8 all return the same text, as long as valor did
                    ' not change between their first reads.
                    If _CPP8.NullOrWhiteSpace() Then _CPP8 = valor
                    Return _CPP8
                End Get
                Set(value As String)
                    ' A set after a latch replaces the latched text. Reading CPP8 while valor is
                    ' "A" stores "A". Setting CPP8 to "6" afterwards makes every later read return
                    ' "6", whatever valor holds then.
                    _CPP8 = value
                End Set
            End Property
            Public Property CT8 As String
                Get
                    ' A caller cannot learn through the getter whether CT8 was ever set. A blank
                    ' field is replaced before it is returned, so a test such as CT8 = "" succeeds
                    ' only when valor itself is blank at that read.
                    If _CT8.NullOrWhiteSpace() Then _CT8 = valor
                    Return _CT8
                End Get
                Set(value As String)
                    _CT8 = value
                End Set
            End Property
            ''' <summary>
            ''' Level 9 repeats level 8 line for line, with only the field names changed. A block
            ''' copied for a new level must rename every field reference. A name left over from the
            ''' previous level would make two properties share one field, so reading one would latch
            ''' the other.
            ''' </summary>
            Public Property MAC9 As String
                Get
                    ' Because reads write, any code that reads MAC9 early fixes its value from
                    ' valor at that moment, even a read made only to check whether it holds
                    ' something. Later changes to valor then no longer show in MAC9.
                    If _MAC9.NullOrWhiteSpace() Then _MAC9 = valor
                    Return _MAC9
                End Get
                Set(value As String)
                    ' Assigning Nothing resets MAC9 instead of making it return Nothing. The next
                    ' read refills the field from valor, so assigning Nothing and then reading
                    ' makes MAC9 take up the current valor again.
                    _MAC9 = value
                End Set
            End Property
            Public Property CPP9 As String
                Get
                    ' Two reads of CPP9 in a row return the same text as long as the first read
                    ' stored something non-blank. Only a read that finds the field blank writes to
                    ' it.
                    If _CPP9.NullOrWhiteSpace() Then _CPP9 = valor
                    Return _CPP9
                End Get
                Set(value As String)
                    ' No trimming, length limit or format check is applied, so text of any length
                    ' or shape is stored and later returned unchanged.
                    _CPP9 = value
                End Set
            End Property
            Public Property CT9 As String
                Get
                    ' After the write, the field holds the string valor gave at that read. .NET
                    ' strings are immutable, so a later assignment to valor cannot alter the text
                    ' already held in the field.
                    If _CT9.NullOrWhiteSpace() Then _CT9 = valor
                    Return _CT9
                End Get
                Set(value As String)
                    ' Assigning CT9 the same text valor currently holds has the same effect as a
                    ' latch. The field holds that text, and later reads return it however valor
                    ' changes.
                    _CT9 = value
                End Set
            End Property
            Public Property MAC10 As String
                Get
                    ' A read that finds the field Nothing while valor is "" stores "" and returns
                    ' "". The field is still blank, so the next read writes again. If valor is "C"
                    ' by then, that read returns "C" and latches it.
                    If _MAC10.NullOrWhiteSpace() Then _MAC10 = valor
                    Return _MAC10
                End Get
                Set(value As String)
                    _MAC10 = value
                End Set
            End Property
            Public Property CPP10 As String
                Get
                    If _CPP10.NullOrWhiteSpace() Then _CPP10 = valor
                    Return _CPP10
                End Get
                Set(value As String)
                    ' "" and Nothing both count as blank, so assigning either one clears CPP10.
                    ' Its next read takes whatever valor holds at that point.
                    _CPP10 = value
                End Set
            End Property
            Public Property CT10 As String
                Get
                    ' A worked sequence for CT10 runs as follows. A read with valor "7" returns
                    ' and stores "7". Assigning "" and then reading with valor "8" returns "8".
                    ' Assigning "9" then returns "9" on every read, whether valor stays "8" or
                    ' changes.
                    If _CT10.NullOrWhiteSpace() Then _CT10 = valor
                    Return _CT10
                End Get
                Set(value As String)
                    _CT10 = value
                End Set
            End Property
            Public Property MAC11 As String
                Get
                    ' With MAC11 unset, reads made while valor is "", then " ", then "C", then "D"
                    ' return "", " ", "C" and "C". The blank values pass through without sticking,
                    ' and the first non-blank one is kept.
                    If _MAC11.NullOrWhiteSpace() Then _MAC11 = valor
                    Return _MAC11
                End Get
                Set(value As String)
                    _MAC11 = value
                End Set
            End Property
            Public Property CPP11 As String
                Get
                    If _CPP11.NullOrWhiteSpace() Then _CPP11 = valor
                    Return _CPP11
                End Get
                Set(value As String)
                    _CPP11 = value
                End Set
            End Property
            Public Property CT11 As String
                Get
                    If _CT11.NullOrWhiteSpace() Then _CT11 = valor
                    Return _CT11
                End Get
                Set(value As String)
                    _CT11 = value
                End Set
            End Property
            ''' <summary>
            ''' Nothing in a getter or setter depends on the level, so a value behaves the same
            ''' whether it sits in MAC12 or MAC18. Levels differ only in the field they store to.
            ''' </summary>
            Public Property MAC12 As String
                Get
                    If _MAC12.NullOrWhiteSpace() Then _MAC12 = valor
                    Return _MAC12
                End Get
                Set(value As String)
                    _MAC12 = value
                End Set
            End Property
            Public Property CPP12 As String
                Get
                    If _CPP12.NullOrWhiteSpace() Then _CPP12 = valor
                    Return _CPP12
                End Get
                Set(value As String)
                    _CPP12 = value
                End Set
            End Property
            Public Property CT12 As String
                Get
                    If _CT12.NullOrWhiteSpace() Then _CT12 = valor
                    Return _CT12
                End Get
                Set(value As String)
                    _CT12 = value
                End Set
            End Property
            Public Property MAC13 As String
                Get
                    If _MAC13.NullOrWhiteSpace() Then _MAC13 = valor
                    Return _MAC13
                End Get
                Set(value As String)
                    _MAC13 = value
                End Set
            End Property
            Public Property CPP13 As String
                Get
                    If _CPP13.NullOrWhiteSpace() Then _CPP13 = valor
                    Return _CPP13
                End Get
                Set(value As String)
                    _CPP13 = value
                End Set
            End Property
            Public Property CT13 As String
                Get
                    If _CT13.NullOrWhiteSpace() Then _CT13 = valor
                    Return _CT13
                End Get
                Set(value As String)
                    _CT13 = value
                End Set
            End Property
            Public Property MAC14 As String
                Get
                    If _MAC14.NullOrWhiteSpace() Then _MAC14 = valor
                    Return _MAC14
                End Get
                Set(value As String)
                    _MAC14 = value
                End Set
            End Property
            Public Property CPP14 As String
                Get
                    ' The write goes one way only, from valor into the field. Reading CPP14
                    ' assigns nothing to valor.
                    If _CPP14.NullOrWhiteSpace() Then _CPP14 = valor
                    Return _CPP14
                End Get
                Set(value As String)
                    _CPP14 = value
                End Set
            End Property
            Public Property CT14 As String
                Get
                    If _CT14.NullOrWhiteSpace() Then _CT14 = valor
                    Return _CT14
                End Get
                Set(value As String)
                    _CT14 = value
                End Set
            End Property
            Public Property MAC15 As String
                Get
                    If _MAC15.NullOrWhiteSpace() Then _MAC15 = valor
                    Return _MAC15
                End Get
                Set(value As String)
                    _MAC15 = value
                End Set
            End Property
            Public Property CPP15 As String
                Get
                    If _CPP15.NullOrWhiteSpace() Then _CPP15 = valor
                    Return _CPP15
                End Get
                Set(value As String)
                    _CPP15 = value
                End Set
            End Property
            Public Property CT15 As String
                Get
                    If _CT15.NullOrWhiteSpace() Then _CT15 = valor
                    Return _CT15
                End Get
                Set(value As String)
                    _CT15 = value
                End Set
            End Property
            Public Property MAC16 As String
                Get
                    If _MAC16.NullOrWhiteSpace() Then _MAC16 = valor
                    Return _MAC16
                End Get
                Set(value As String)
                    _MAC16 = value
                End Set
            End Property
            Public Property CPP16 As String
                Get
                    If _CPP16.NullOrWhiteSpace() Then _CPP16 = valor
                    Return _CPP16
                End Get
                Set(value As String)
                    _CPP16 = value
                End Set
            End Property
            Public Property CT16 As String
                Get
                    ' Reading CT across all its levels, 7 to 18, in one pass latches twelve fields
                    ' to the valor of that moment. A second pass after valor changes returns the
                    ' old texts unless each field is first cleared with Nothing, "" or blank text.
                    If _CT16.NullOrWhiteSpace() Then _CT16 = valor
                    Return _CT16
                End Get
                Set(value As String)
                    _CT16 = value
                End Set
            End Property
            Public Property MAC17 As String
                Get
                    If _MAC17.NullOrWhiteSpace() Then _MAC17 = valor
                    Return _MAC17
                End Get
                Set(value As String)
                    _MAC17 = value
                End Set
            End Property
            Public Property CPP17 As String
                Get
                    If _CPP17.NullOrWhiteSpace() Then _CPP17 = valor
                    Return _CPP17
                End Get
                Set(value As String)
                    _CPP17 = value
                End Set
            End Property
            Public Property CT17 As String
                Get
                    If _CT17.NullOrWhiteSpace() Then _CT17 = valor
                    Return _CT17
                End Get
                Set(value As String)
                    _CT17 = value
                End Set
            End Property
            ''' <summary>
            ''' Code that builds property names from a series and a number must stay within the
            ''' declared ranges. MAC and CPP exist for 8 to 18 and CT for 7 to 18, so a name such as
            ''' MAC7 or CT19 matches no property.
            ''' </summary>
            Public Property MAC18 As String
                Get
                    If _MAC18.NullOrWhiteSpace() Then _MAC18 = valor
                    Return _MAC18
                End Get
                Set(value As String)
                    _MAC18 = value
                End Set
            End Property
            Public Property CPP18 As String
                Get
                    If _CPP18.NullOrWhiteSpace() Then _CPP18 = valor
                    Return _CPP18
                End Get
                Set(value As String)
                    _CPP18 = value
                End Set
            End Property
            Public Property CT18 As String
                Get
                    ' CT18 closes the Série/Turma series. Together with CT7 at the head, CT covers
                    ' levels 7 to 18, while MAC and CPP start at 8.
                    If _CT18.NullOrWhiteSpace() Then _CT18 = valor
                    Return _CT18
                End Get
                Set(value As String)
                    _CT18 = value
                End Set
            End Property

#End Region

#Region "NF"
            ''' <summary>
            ''' The NF region holds two numbered series, FT and FI, each running from 1 to 18. FT17
            ''' and FT18 are declared after the FI block rather than after FT16, so look there when
            ''' working through the FT series.
            ''' </summary>
            Public Property FT1 As String
                Get
                    ' FT, FI and CAP start at level 1, below the start of the Série/Turma series.
                    ' For levels 1 to 6, these three series are the only ones with properties in
                    ' this class.
                    If _FT1.NullOrWhiteSpace() Then _FT1 = valor
                    Return _FT1
                End Get
                Set(value As String)
                    _FT1 = value
                End Set
            End Property
            Public Property FT2 As String
                Get
                    ' No getter here reads another property's field, because each one consults
                    ' only its own field and valor. FT2 is unaffected by reads or sets of any
                    ' other property.
                    If _FT2.NullOrWhiteSpace() Then _FT2 = valor
                    Return _FT2
                End Get
                Set(value As String)
                    _FT2 = value
                End Set
            End Property
            Public Property FT3 As String
                Get
                    If _FT3.NullOrWhiteSpace() Then _FT3 = valor
                    Return _FT3
                End Get
                Set(value As String)
                    _FT3 = value
                End Set
            End Property
            Public Property FT4 As String
                Get
                    If _FT4.NullOrWhiteSpace() Then _FT4 = valor
                    Return _FT4
                End Get
                Set(value As String)
                    _FT4 = value
                End Set
            End Property
            Public Property FT5 As String
                Get
                    If _FT5.NullOrWhiteSpace() Then _FT5 = valor
                    Return _FT5
                End Get
                Set(value As String)
                    _FT5 = value
                End Set
            End Property
            Public Property FT6 As String
                Get
                    If _FT6.NullOrWhiteSpace() Then _FT6 = valor
                    Return _FT6
                End Get
                Set(value As String)
                    _FT6 = value
                End Set
            End Property
            Public Property FT7 As String
                Get
                    ' FT7 shares its level number with CT7, yet the two have separate fields.
                    ' Reading CT7 latches only _CT7, and _FT7 stays blank until FT7 itself is read
                    ' or set.
                    If _FT7.NullOrWhiteSpace() Then _FT7 = valor
                    Return _FT7
                End Get
                Set(value As String)
                    _FT7 = value
                End Set
            End Property
            Public Property FT8 As String
                Get
                    If _FT8.NullOrWhiteSpace() Then _FT8 = valor
                    Return _FT8
                End Get
                Set(value As String)
                    _FT8 = value
                End Set
            End Property
            Public Property FT9 As String
                Get
                    If _FT9.NullOrWhiteSpace() Then _FT9 = valor
                    Return _FT9
                End Get
                Set(value As String)
                    _FT9 = value
                End Set
            End Property
            Public Property FT10 As String
                Get
                    If _FT10.NullOrWhiteSpace() Then _FT10 = valor
                    Return _FT10
                End Get
                Set(value As String)
                    _FT10 = value
                End Set
            End Property
            Public Property FT11 As String
                Get
                    If _FT11.NullOrWhiteSpace() Then _FT11 = valor
                    Return _FT11
                End Get
                Set(value As String)
                    _FT11 = value
                End Set
            End Property
            Public Property FT12 As String
                Get
                    ' FT12 and FI12 can end up with different texts even if neither was set, when
                    ' valor changed between their first reads. Reading both in the same pass,
                    ' before valor changes, gives them the same text.
                    If _FT12.NullOrWhiteSpace() Then _FT12 = valor
                    Return _FT12
                End Get
                Set(value As String)
                    _FT12 = value
                End Set
            End Property
            Public Property FT13 As String
                Get
                    If _FT13.NullOrWhiteSpace() Then _FT13 = valor
                    Return _FT13
                End Get
                Set(value As String)
                    _FT13 = value
                End Set
            End Property
            Public Property FT14 As String
                Get
                    If _FT14.NullOrWhiteSpace() Then _FT14 = valor
                    Return _FT14
                End Get
                Set(value As String)
                    _FT14 = value
                End Set
            End Property
            Public Property FT15 As String
                Get
                    If _FT15.NullOrWhiteSpace() Then _FT15 = valor
                    Return _FT15
                End Get
                Set(value As String)
                    _FT15 = value
                End Set
            End Property
            Public Property FT16 As String
                Get
                    If _FT16.NullOrWhiteSpace() Then _FT16 = valor
                    Return _FT16
                End Get
                Set(value As String)
                    _FT16 = value
                End Set
            End Property
            ''' <summary>
            ''' FI1 to FI18 start here and follow the same write-back fallback as FT. Each FI
            ''' property has its own backing field, so an FT value and the FI value with the same
            ''' number are stored independently, and setting one never fills the other.
            ''' </summary>
            Public Property FI1 As String
                Get
                    ' FI1 and FT1 fall back to the same valor. Their texts differ only when at
                    ' least one of them was set, or when their first reads saw different values of
                    ' valor.
                    If _FI1.NullOrWhiteSpace() Then _FI1 = valor
                    Return _FI1
                End Get
                Set(value As String)
                    _FI1 = value
                End Set
            End Property
            Public Property FI2 As String
                Get
                    If _FI2.NullOrWhiteSpace() Then _FI2 = valor
                    Return _FI2
                End Get
                Set(value As String)
                    _FI2 = value
                End Set
            End Property
            Public Property FI3 As String
                Get
                    If _FI3.NullOrWhiteSpace() Then _FI3 = valor
                    Return _FI3
                End Get
                Set(value As String)
                    _FI3 = value
                End Set
            End Property
            Public Property FI4 As String
                Get
                    If _FI4.NullOrWhiteSpace() Then _FI4 = valor
                    Return _FI4
                End Get
                Set(value As String)
                    _FI4 = value
                End Set
            End Property
            Public Property FI5 As String
                Get
                    If _FI5.NullOrWhiteSpace() Then _FI5 = valor
                    Return _FI5
                End Get
                Set(value As String)
                    _FI5 = value
                End Set
            End Property
            Public Property FI6 As String
                Get
                    If _FI6.NullOrWhiteSpace() Then _FI6 = valor
                    Return _FI6
                End Get
                Set(value As String)
                    _FI6 = value
                End Set
            End Property
            Public Property FI7 As String
                Get
                    If _FI7.NullOrWhiteSpace() Then _FI7 = valor
                    Return _FI7
                End Get
                Set(value As String)
                    _FI7 = value
                End Set
            End Property
            Public Property FI8 As String
                Get
                    If _FI8.NullOrWhiteSpace() Then _FI8 = valor
                    ' The NF region holds 36 properties, 18 FT and 18 FI. A pass over both series
                    ' at one valor latches every field still blank, while a property set
                    ' beforehand keeps its own text.
                    Return _FI8
                End Get
                Set(value As String)
                    _FI8 = value
                End Set
            End Property
            Public Property FI9 As String
                Get
                    If _FI9.NullOrWhiteSpace() Then _FI9 = valor
                    Return _FI9
                End Get
                Set(value As String)
                    _FI9 = value
                End Set
            End Property
            Public Property FI10 As String
                Get
                    If _FI10.NullOrWhiteSpace() Then _FI10 = valor
                    Return _FI10
                End Get
                Set(value As String)
                    _FI10 = value
                End Set
            End Property
            Public Property FI11 As String
                Get
                    If _FI11.NullOrWhiteSpace() Then _FI11 = valor
                    Return _FI11
                End Get
                Set(value As String)
                    _FI11 = value
                End Set
            End Property
            Public Property FI12 As String
                Get
                    If _FI12.NullOrWhiteSpace() Then _FI12 = valor
                    Return _FI12
                End Get
                Set(value As String)
                    _FI12 = value
                End Set
            End Property
            Public Property FI13 As String
                Get
                    If _FI13.NullOrWhiteSpace() Then _FI13 = valor
                    Return _FI13
                End Get
                Set(value As String)
                    _FI13 = value
                End Set
            End Property
            Public Property FI14 As String
                Get
                    If _FI14.NullOrWhiteSpace() Then _FI14 = valor
                    Return _FI14
                End Get
                Set(value As String)
                    _FI14 = value
                End Set
            End Property
            Public Property FI15 As String
                Get
                    If _FI15.NullOrWhiteSpace() Then _FI15 = valor
                    Return _FI15
                End Get
                Set(value As String)
                    _FI15 = value
                End Set
            End Property
            Public Property FI16 As String
                Get
                    If _FI16.NullOrWhiteSpace() Then _FI16 = valor
                    Return _FI16
                End Get
                Set(value As String)
                    _FI16 = value
                End Set
            End Property
            Public Property FI17 As String
                Get
                    If _FI17.NullOrWhiteSpace() Then _FI17 = valor
                    Return _FI17
                End Get
                Set(value As String)
                    _FI17 = value
                End Set
            End Property
            Public Property FI18 As String
                Get
                    If _FI18.NullOrWhiteSpace() Then _FI18 = valor
                    Return _FI18
                End Get
                Set(value As String)
                    _FI18 = value
                End Set
            End Property
            ''' <summary>
            ''' FT17 and FT18 complete the FT series begun at FT1. They behave exactly like FT1 to
            ''' FT16, even though they are declared after the FI block.
            ''' </summary>
            Public Property FT17 As String
                Get
                    If _FT17.NullOrWhiteSpace() Then _FT17 = valor
                    Return _FT17
                End Get
                Set(value As String)
                    _FT17 = value
                End Set
            End Property
            Public Property FT18 As String
                Get
                    ' With FT18 the FT series is complete, with 18 properties and no gap from 1 to
                    ' 18. It matches FI1 to FI18 one for one.
                    If _FT18.NullOrWhiteSpace() Then _FT18 = valor
                    Return _FT18
                End Get
                Set(value As String)
                    _FT18 = value
                End Set
            End Property
#End Region

#Region "Conselho Campos"
            ''' <summary>
            ''' The council fields CAP1 to CAP18 also fall back to valor. A level with no council
            ''' entry therefore reads the same substitute as an empty grade, not a blank.
            ''' </summary>
            Public Property CAP1 As String
                Get
                    ' An unset CAP1 and an unset FT1 read at the same valor return identical text.
                    ' Nothing in the returned values shows which of them was filled and which fell
                    ' back.
                    If _CAP1.NullOrWhiteSpace() Then _CAP1 = valor
                    Return _CAP1
                End Get
                Set(value As String)
                    _CAP1 = value
                End Set
            End Property
            Public Property CAP2 As String
                Get
                    If _CAP2.NullOrWhiteSpace() Then _CAP2 = valor
                    Return _CAP2
                End Get
                Set(value As String)
                    _CAP2 = value
                End Set
            End Property
            Public Property CAP3 As String
                Get
                    If _CAP3.NullOrWhiteSpace() Then _CAP3 = valor
                    Return _CAP3
                End Get
                Set(value As String)
                    _CAP3 = value
                End Set
            End Property
            Public Property CAP4 As String
                Get
                    If _CAP4.NullOrWhiteSpace() Then _CAP4 = valor
                    Return _CAP4
                End Get
                Set(value As String)
                    _CAP4 = value
                End Set
            End Property
            Public Property CAP5 As String
                Get
                    ' CAP5 and FT5 are stored separately. Setting FT5 to "7" leaves CAP5 blank
                    ' until it is read, and at that read it takes valor, not "7".
                    If _CAP5.NullOrWhiteSpace() Then _CAP5 = valor
                    Return _CAP5
                End Get
                Set(value As String)
                    _CAP5 = value
                End Set
            End Property
            Public Property CAP6 As String
                Get
                    If _CAP6.NullOrWhiteSpace() Then _CAP6 = valor
                    Return _CAP6
                End Get
                Set(value As String)
                    _CAP6 = value
                End Set
            End Property
            Public Property CAP7 As String
                Get
                    If _CAP7.NullOrWhiteSpace() Then _CAP7 = valor
                    Return _CAP7
                End Get
                Set(value As String)
                    _CAP7 = value
                End Set
            End Property
            Public Property CAP8 As String
                Get
                    If _CAP8.NullOrWhiteSpace() Then _CAP8 = valor
                    Return _CAP8
                End Get
                Set(value As String)
                    _CAP8 = value
                End Set
            End Property
            Public Property CAP9 As String
                Get
                    If _CAP9.NullOrWhiteSpace() Then _CAP9 = valor
                    Return _CAP9
                End Get
                Set(value As String)
                    _CAP9 = value
                End Set
            End Property
            Public Property CAP10 As String
                Get
                    ' A council row can mix set and unset levels. With CAP10 set to "X" and CAP11
                    ' left unset, reading both while valor is "Y" returns "X" and "Y", and CAP11
                    ' keeps "Y" afterwards.
                    If _CAP10.NullOrWhiteSpace() Then _CAP10 = valor
                    Return _CAP10
                End Get
                Set(value As String)
                    _CAP10 = value
                End Set
            End Property
            Public Property CAP11 As String
                Get
                    If _CAP11.NullOrWhiteSpace() Then _CAP11 = valor
                    Return _CAP11
                End Get
                Set(value As String)
                    _CAP11 = value
                End Set
            End Property
            Public Property CAP12 As String
                Get
                    If _CAP12.NullOrWhiteSpace() Then _CAP12 = valor
                    Return _CAP12
                End Get
                Set(value As String)
                    _CAP12 = value
                End Set
            End Property
            Public Property CAP13 As String
                Get
                    If _CAP13.NullOrWhiteSpace() Then _CAP13 = valor
                    Return _CAP13
                End Get
                Set(value As String)
                    _CAP13 = value
                End Set
            End Property
            Public Property CAP14 As String
                Get
                    If _CAP14.NullOrWhiteSpace() Then _CAP14 = valor
                    Return _CAP14
                End Get
                Set(value As String)
                    _CAP14 = value
                End Set
            End Property
            Public Property CAP15 As String
                Get
                    If _CAP15.NullOrWhiteSpace() Then _CAP15 = valor
                    Return _CAP15
                End Get
                Set(value As String)
                    _CAP15 = value
                End Set
            End Property
            Public Property CAP16 As String
                Get
                    ' As with the grades, the getter cannot tell a blank CAP16 apart from one
                    ' holding valor's text. A caller that must know whether a council entry was
                    ' given has to record that separately.
                    If _CAP16.NullOrWhiteSpace() Then _CAP16 = valor
                    Return _CAP16
                End Get
                Set(value As String)
                    _CAP16 = value
                End Set
            End Property
            Public Property CAP17 As String
                Get
                    If _CAP17.NullOrWhiteSpace() Then _CAP17 = valor
                    Return _CAP17
                End Get
                Set(value As String)
                    _CAP17 = value
                End Set
            End Property
            ''' <summary>
            ''' CAP18 is the last council field, matching the top level number, 18, used by the FT,
            ''' FI, MAC, CPP and CT series in this class.
            ''' </summary>
            Public Property CAP18 As String
                Get
                    If _CAP18.NullOrWhiteSpace() Then _CAP18 = valor
                    Return _CAP18
                End Get
                Set(value As String)
                    _CAP18 = value
                End Set
            End Property

#End Region


            ''' <summary>
            ''' Averbamentos, Num_Matricula and Nome are auto-properties with no fallback to valor.
            ''' Unlike every property above, they can return Nothing or an empty string, and readers
            ''' get exactly what was assigned.
            ''' </summary>
            Public Property Averbamentos As String
            ''' <summary>
            ''' Num_Matricula is kept as a string, so whatever was assigned is returned character
            ''' for character, including any leading zeros, e.g. "00123" stays "00123".
            ''' </summary>
            Public Property Num_Matricula As String
            ''' <summary>
            ''' Reading Nome, like reading the other two auto-properties, never writes anything. It
            ''' has no side effect and can be read at any time without fixing a value the way the
            ''' numbered properties do.
            ''' </summary>
            Public Property Nome As String

        End Class



    End Class


End Class
End Namespace

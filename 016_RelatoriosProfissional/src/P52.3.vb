' Prepares a Telerik report that lists Formula.Dados rows under a two-block header of numbered
' subject columns. Callers fill the header captions from a NomeDisciplina and a NomeModulo through
' SetCabecalhoDaTabela. They append rows with either AddSource overload, then call SetToReport to
' bind the Source object as the report's DataSource. The DataTable overload converts its rows and
' passes them to the list overload, so both paths add rows to Source.ListaDados. Column numbering
' starts at 3 in both blocks: the first block runs to 36 and the second to 34.
Imports Telerik.Reporting.Expressions
Imports Telerik.Drawing
Imports MilaLia.Core.Extensions.Data
Partial Public Class P52
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Fills every header text box by index, so text box n takes disciplina.DisciplinaN and
    ''' modulo.ModuloN. For example, Disciplina7 lands in both txtDisc7 and txtDisciplina7. Neither
    ''' argument is checked. A Nothing disciplina raises NullReferenceException on the first
    ''' assignment. A Nothing modulo raises it only after the discipline captions of the first block
    ''' are already written.
    ''' </summary>
    Public Sub SetCabecalhoDaTabela(ByVal disciplina As NomeDisciplina, ByVal modulo As NomeModulo)
        ' First header block, columns 3 to 36. Each Disciplina property is copied unchanged, so a
        ' property left unset passes Nothing to that text box's Value.
        Me.txtDisc3.Value = disciplina.Disciplina3 : Me.txtDisc4.Value = disciplina.Disciplina4 : Me.txtDisc5.Value = disciplina.Disciplina5 : Me.txtDisc6.Value = disciplina.Disciplina6 : Me.txtDisc7.Value = disciplina.Disciplina7 : Me.txtDisc8.Value = disciplina.Disciplina8 : Me.txtDisc9.Value = disciplina.Disciplina9 : Me.txtDisc10.Value = disciplina.Disciplina10 : Me.txtDisc11.Value = disciplina.Disciplina11 : Me.txtDisc12.Value = disciplina.Disciplina12 : Me.txtDisc13.Value = disciplina.Disciplina13 : Me.txtDisc14.Value = disciplina.Disciplina14 : Me.txtDisc15.Value = disciplina.Disciplina15 : Me.txtDisc16.Value = disciplina.Disciplina16 : Me.txtDisc17.Value = disciplina.Disciplina17 : Me.txtDisc18.Value = disciplina.Disciplina18 : Me.txtDisc19.Value = disciplina.Disciplina19 : Me.txtDisc20.Value = disciplina.Disciplina20 : Me.txtDisc21.Value = disciplina.Disciplina21 : Me.txtDisc22.Value = disciplina.Disciplina22 : Me.txtDisc23.Value = disciplina.Disciplina23 : Me.txtDisc24.Value = disciplina.Disciplina24 : Me.txtDisc25.Value = disciplina.Disciplina25 : Me.txtDisc26.Value = disciplina.Disciplina26 : Me.txtDisc27.Value = disciplina.Disciplina27 : Me.txtDisc28.Value = disciplina.Disciplina28 : Me.txtDisc29.Value = disciplina.Disciplina29 : Me.txtDisc30.Value = disciplina.Disciplina30 : Me.txtDisc31.Value = disciplina.Disciplina31 : Me.txtDisc32.Value = disciplina.Disciplina32 : Me.txtDisc33.Value = disciplina.Disciplina33 : Me.txtDisc34.Value = disciplina.Disciplina34 : Me.txtDisc35.Value = disciplina.Disciplina35 : Me.txtDisc36.Value = disciplina.Disciplina36
        ' Module captions for the same columns 3 to 36. The shared index keeps each module aligned
        ' under its discipline in the same column.
        Me.txtMod3.Value = modulo.Modulo3 : Me.txtMod4.Value = modulo.Modulo4 : Me.txtMod5.Value = modulo.Modulo5 : Me.txtMod6.Value = modulo.Modulo6 : Me.txtMod7.Value = modulo.Modulo7 : Me.txtMod8.Value = modulo.Modulo8 : Me.txtMod9.Value = modulo.Modulo9 : Me.txtMod10.Value = modulo.Modulo10 : Me.txtMod11.Value = modulo.Modulo11 : Me.txtMod12.Value = modulo.Modulo12 : Me.txtMod13.Value = modulo.Modulo13 : Me.txtMod14.Value = modulo.Modulo14 : Me.txtMod15.Value = modulo.Modulo15 : Me.txtMod16.Value = modulo.Modulo16 : Me.txtMod17.Value = modulo.Modulo17 : Me.txtMod18.Value = modulo.Modulo18 : Me.txtMod19.Value = modulo.Modulo19 : Me.txtMod20.Value = modulo.Modulo20 : Me.txtMod21.Value = modulo.Modulo21 : Me.txtMod22.Value = modulo.Modulo22 : Me.txtMod23.Value = modulo.Modulo23 : Me.txtMod24.Value = modulo.Modulo24 : Me.txtMod25.Value = modulo.Modulo25 : Me.txtMod26.Value = modulo.Modulo26 : Me.txtMod27.Value = modulo.Modulo27 : Me.txtMod28.Value = modulo.Modulo28 : Me.txtMod29.Value = modulo.Modulo29 : Me.txtMod30.Value = modulo.Modulo30 : Me.txtMod31.Value = modulo.Modulo31 : Me.txtMod32.Value = modulo.Modulo32 : Me.txtMod33.Value = modulo.Modulo33 : Me.txtMod34.Value = modulo.Modulo34 : Me.txtMod35.Value = modulo.Modulo35 : Me.txtMod36.Value = modulo.Modulo36

        ' Grade sub-headings are fixed labels. Every column from 3 to 36 shows "N", whether or not
        ' a discipline name was supplied for it.
        Me.txtNota3.Value = "N" : Me.txtNota4.Value = "N" : Me.txtNota5.Value = "N" : Me.txtNota6.Value = "N" : Me.txtNota7.Value = "N" : Me.txtNota8.Value = "N" : Me.txtNota9.Value = "N" : Me.txtNota10.Value = "N" : Me.txtNota11.Value = "N" : Me.txtNota12.Value = "N" : Me.txtNota13.Value = "N" : Me.txtNota14.Value = "N" : Me.txtNota15.Value = "N" : Me.txtNota16.Value = "N" : Me.txtNota17.Value = "N" : Me.txtNota18.Value = "N" : Me.txtNota19.Value = "N" : Me.txtNota20.Value = "N" : Me.txtNota21.Value = "N" : Me.txtNota22.Value = "N" : Me.txtNota23.Value = "N" : Me.txtNota24.Value = "N" : Me.txtNota25.Value = "N" : Me.txtNota26.Value = "N" : Me.txtNota27.Value = "N" : Me.txtNota28.Value = "N" : Me.txtNota29.Value = "N" : Me.txtNota30.Value = "N" : Me.txtNota31.Value = "N" : Me.txtNota32.Value = "N" : Me.txtNota33.Value = "N" : Me.txtNota34.Value = "N" : Me.txtNota35.Value = "N" : Me.txtNota36.Value = "N"
        ' Absence sub-headings also use a constant: "F" in every column 3 to 36, paired with the
        ' "N" label of the same index.
        Me.txtFalta3.Value = "F" : Me.txtFalta4.Value = "F" : Me.txtFalta5.Value = "F" : Me.txtFalta6.Value = "F" : Me.txtFalta7.Value = "F" : Me.txtFalta8.Value = "F" : Me.txtFalta9.Value = "F" : Me.txtFalta10.Value = "F" : Me.txtFalta11.Value = "F" : Me.txtFalta12.Value = "F" : Me.txtFalta13.Value = "F" : Me.txtFalta14.Value = "F" : Me.txtFalta15.Value = "F" : Me.txtFalta16.Value = "F" : Me.txtFalta17.Value = "F" : Me.txtFalta18.Value = "F" : Me.txtFalta19.Value = "F" : Me.txtFalta20.Value = "F" : Me.txtFalta21.Value = "F" : Me.txtFalta22.Value = "F" : Me.txtFalta23.Value = "F" : Me.txtFalta24.Value = "F" : Me.txtFalta25.Value = "F" : Me.txtFalta26.Value = "F" : Me.txtFalta27.Value = "F" : Me.txtFalta28.Value = "F" : Me.txtFalta29.Value = "F" : Me.txtFalta30.Value = "F" : Me.txtFalta31.Value = "F" : Me.txtFalta32.Value = "F" : Me.txtFalta33.Value = "F" : Me.txtFalta34.Value = "F" : Me.txtFalta35.Value = "F" : Me.txtFalta36.Value = "F"

        ' Second header block, fed from the same disciplina object but only for columns 3 to 34.
        ' Disciplina35 and Disciplina36 therefore appear only in the first block's txtDisc35 and
        ' txtDisc36.
        Me.txtDisciplina3.Value = disciplina.Disciplina3 : Me.txtDisciplina4.Value = disciplina.Disciplina4 : Me.txtDisciplina5.Value = disciplina.Disciplina5 : Me.txtDisciplina6.Value = disciplina.Disciplina6 : Me.txtDisciplina7.Value = disciplina.Disciplina7 : Me.txtDisciplina8.Value = disciplina.Disciplina8 : Me.txtDisciplina9.Value = disciplina.Disciplina9 : Me.txtDisciplina10.Value = disciplina.Disciplina10 : Me.txtDisciplina11.Value = disciplina.Disciplina11 : Me.txtDisciplina12.Value = disciplina.Disciplina12 : Me.txtDisciplina13.Value = disciplina.Disciplina13 : Me.txtDisciplina14.Value = disciplina.Disciplina14 : Me.txtDisciplina15.Value = disciplina.Disciplina15 : Me.txtDisciplina16.Value = disciplina.Disciplina16 : Me.txtDisciplina17.Value = disciplina.Disciplina17 : Me.txtDisciplina18.Value = disciplina.Disciplina18 : Me.txtDisciplina19.Value = disciplina.Disciplina19 : Me.txtDisciplina20.Value = disciplina.Disciplina20 : Me.txtDisciplina21.Value = disciplina.Disciplina21 : Me.txtDisciplina22.Value = disciplina.Disciplina22 : Me.txtDisciplina23.Value = disciplina.Disciplina23 : Me.txtDisciplina24.Value = disciplina.Disciplina24 : Me.txtDisciplina25.Value = disciplina.Disciplina25 : Me.txtDisciplina26.Value = disciplina.Disciplina26 : Me.txtDisciplina27.Value = disciplina.Disciplina27 : Me.txtDisciplina28.Value = disciplina.Disciplina28 : Me.txtDisciplina29.Value = disciplina.Disciplina29 : Me.txtDisciplina30.Value = disciplina.Disciplina30 : Me.txtDisciplina31.Value = disciplina.Disciplina31 : Me.txtDisciplina32.Value = disciplina.Disciplina32 : Me.txtDisciplina33.Value = disciplina.Disciplina33 : Me.txtDisciplina34.Value = disciplina.Disciplina34
        ' Module captions for the second block, again 3 to 34. Modulo35 and Modulo36 reach only
        ' txtMod35 and txtMod36.
        Me.txtModulo3.Value = modulo.Modulo3 : Me.txtModulo4.Value = modulo.Modulo4 : Me.txtModulo5.Value = modulo.Modulo5 : Me.txtModulo6.Value = modulo.Modulo6 : Me.txtModulo7.Value = modulo.Modulo7 : Me.txtModulo8.Value = modulo.Modulo8 : Me.txtModulo9.Value = modulo.Modulo9 : Me.txtModulo10.Value = modulo.Modulo10 : Me.txtModulo11.Value = modulo.Modulo11 : Me.txtModulo12.Value = modulo.Modulo12 : Me.txtModulo13.Value = modulo.Modulo13 : Me.txtModulo14.Value = modulo.Modulo14 : Me.txtModulo15.Value = modulo.Modulo15 : Me.txtModulo16.Value = modulo.Modulo16 : Me.txtModulo17.Value = modulo.Modulo17 : Me.txtModulo18.Value = modulo.Modulo18 : Me.txtModulo19.Value = modulo.Modulo19 : Me.txtModulo20.Value = modulo.Modulo20 : Me.txtModulo21.Value = modulo.Modulo21 : Me.txtModulo22.Value = modulo.Modulo22 : Me.txtModulo23.Value = modulo.Modulo23 : Me.txtModulo24.Value = modulo.Modulo24 : Me.txtModulo25.Value = modulo.Modulo25 : Me.txtModulo26.Value = modulo.Modulo26 : Me.txtModulo27.Value = modulo.Modulo27 : Me.txtModulo28.Value = modulo.Modulo28 : Me.txtModulo29.Value = modulo.Modulo29 : Me.txtModulo30.Value = modulo.Modulo30 : Me.txtModulo31.Value = modulo.Modulo31 : Me.txtModulo32.Value = modulo.Modulo32 : Me.txtModulo33.Value = modulo.Modulo33 : Me.txtModulo34.Value = modulo.Modulo34
        ' Fixed "N" labels for the second block's 32 columns (3 through 34).
        Me.txtNotas3.Value = "N" : Me.txtNotas4.Value = "N" : Me.txtNotas5.Value = "N" : Me.txtNotas6.Value = "N" : Me.txtNotas7.Value = "N" : Me.txtNotas8.Value = "N" : Me.txtNotas9.Value = "N" : Me.txtNotas10.Value = "N" : Me.txtNotas11.Value = "N" : Me.txtNotas12.Value = "N" : Me.txtNotas13.Value = "N" : Me.txtNotas14.Value = "N" : Me.txtNotas15.Value = "N" : Me.txtNotas16.Value = "N" : Me.txtNotas17.Value = "N" : Me.txtNotas18.Value = "N" : Me.txtNotas19.Value = "N" : Me.txtNotas20.Value = "N" : Me.txtNotas21.Value = "N" : Me.txtNotas22.Value = "N" : Me.txtNotas23.Value = "N" : Me.txtNotas24.Value = "N" : Me.txtNotas25.Value = "N" : Me.txtNotas26.Value = "N" : Me.txtNotas27.Value = "N" : Me.txtNotas28.Value = "N" : Me.txtNotas29.Value = "N" : Me.txtNotas30.Value = "N" : Me.txtNotas31.Value = "N" : Me.txtNotas32.Value = "N" : Me.txtNotas33.Value = "N" : Me.txtNotas34.Value = "N"
        ' Fixed "F" labels that complete the second block. After this line, each header text box
        ' set here holds either a caption taken from the arguments or its constant label.
        Me.txtFaltas3.Value = "F" : Me.txtFaltas4.Value = "F" : Me.txtFaltas5.Value = "F" : Me.txtFaltas6.Value = "F" : Me.txtFaltas7.Value = "F" : Me.txtFaltas8.Value = "F" : Me.txtFaltas9.Value = "F" : Me.txtFaltas10.Value = "F" : Me.txtFaltas11.Value = "F" : Me.txtFaltas12.Value = "F" : Me.txtFaltas13.Value = "F" : Me.txtFaltas14.Value = "F" : Me.txtFaltas15.Value = "F" : Me.txtFaltas16.Value = "F" : Me.txtFaltas17.Value = "F" : Me.txtFaltas18.Value = "F" : Me.txtFaltas19.Value = "F" : Me.txtFaltas20.Value = "F" : Me.txtFaltas21.Value = "F" : Me.txtFaltas22.Value = "F" : Me.txtFaltas23.Value = "F" : Me.txtFaltas24.Value = "F" : Me.txtFaltas25.Value = "F" : Me.txtFaltas26.Value = "F" : Me.txtFaltas27.Value = "F" : Me.txtFaltas28.Value = "F" : Me.txtFaltas29.Value = "F" : Me.txtFaltas30.Value = "F" : Me.txtFaltas31.Value = "F" : Me.txtFaltas32.Value = "F" : Me.txtFaltas33.Value = "F" : Me.txtFaltas34.Value = "F"
    End Sub

    ''' <summary>
    ''' Appends rows to Source.ListaDados in the order given. Nothing here clears earlier rows, so
    ''' repeated calls accumulate, and passing the same list twice adds its rows twice.
    ''' </summary>
    Public Sub AddSource(ByVal items As List(Of Formula.Dados))
        Me.Source.ListaDados.AddRange(items)
    End Sub
    ''' <summary>
    ''' Overload for tabular input. ToTypedList, from the imported data extensions, turns the
    ''' DataTable into Formula.Dados objects. The result goes through the list overload, so both
    ''' overloads share one destination and the same append behaviour.
    ''' </summary>
    Public Sub AddSource(ByVal source As DataTable)
        Me.AddSource(source.ToTypedList(Of Formula.Dados))
    End Sub
    ''' <summary>
    ''' Binds the Source object as the report's DataSource, together with whatever AddSource has
    ''' placed in its ListaDados. The rows reach the report only through this assignment, so call it
    ''' after the rows have been added.
    ''' </summary>
    Public Sub SetToReport()
        Me.DataSource = Me.Source
    End Sub

    ''' <summary>
    ''' Holds the discipline names for header columns 3 to 36. The property number matches the text
    ''' box suffix, so DisciplinaN fills column N. No properties exist for 1 and 2, which is why
    ''' both header blocks start at column 3.
    ''' </summary>
    Public Class NomeDisciplina
        ''' <summary>
        ''' These are auto-properties with no initializer, so any property the caller leaves unset
        ''' reaches SetCabecalhoDaTabela as Nothing.
        ''' </summary>
        Public Property Disciplina3() As String
        Public Property Disciplina4() As String
        Public Property Disciplina5() As String
        Public Property Disciplina6() As String
        Public Property Disciplina7() As String
        Public Property Disciplina8() As String
        Public Property Disciplina9() As String
        Public Property Disciplina10() As String
        Public Property Disciplina11() As String
        Public Property Disciplina12() As String
        Public Property Disciplina13() As String
        Public Property Disciplina14() As String
        Public Property Disciplina15() As String
        Public Property Disciplina16() As String
        Public Property Disciplina17() As String
        Public Property Disciplina18() As String
        Public Property Disciplina19() As String
        Public Property Disciplina20() As String
        Public Property Disciplina21() As String
        Public Property Disciplina22() As String
        Public Property Disciplina23() As String
        Public Property Disciplina24() As String
        Public Property Disciplina25() As String
        Public Property Disciplina26() As String
        Public Property Disciplina27() As String
        Public Property Disciplina28() As String
        Public Property Disciplina29() As String
        Public Property Disciplina30() As String
        Public Property Disciplina31() As String
        Public Property Disciplina32() As String
        Public Property Disciplina33() As String
        Public Property Disciplina34() As String
        Public Property Disciplina35() As String
        Public Property Disciplina36() As String
    End Class
End Class

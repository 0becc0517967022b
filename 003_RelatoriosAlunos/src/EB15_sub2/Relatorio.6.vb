' Fills the report's header text boxes from the first record of Source and then binds the whole
' Source as the report's data. Eight result boxes receive their values as they are. Eight
' school-year labels and eight "year, class, number" labels are filled through a helper that
' blanks a box when its key value is empty or "--". Source must hold data before SetToReport is
' called.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports MilaLia.Core.Extensions

Namespace Relatorios.Alunos.EB15_sub2
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report

#Region "Relatorio"
    ''' <summary>
    ''' Reads only the first element of Source for the header boxes; any later elements reach the
    ''' report only through DataSource.
    ''' </summary>
    Public Sub SetToReport()
        Dim itm = Source.FirstOrDefault()

        ' When Source yields no first element, no text box is touched and DataSource is left as it
        ' was.
        If itm Is Nothing Then
        Else
            Dim formatAnoEscolar = "Ano Escolar {0}"
            ' For example, Ano1 "5", Turma1 "A" and NumeroOrdem1 "12" give "5, Turma A, N.º 12".
            Dim formatAnoTurmaNumero = "{0}, Turma {1}, N.º {2}"

            ' Result values are assigned directly, with no empty or "--" check, unlike the labels
            ' below.
            txtClass1.Value = itm.ResultadoFinal1
            txtClass2.Value = itm.ResultadoFinal2
            txtClass3.Value = itm.ResultadoFinal3
            txtClass4.Value = itm.ResultadoFinal4
            txtClass5.Value = itm.ResultadoFinal5
            txtClass6.Value = itm.ResultadoFinal6
            txtClass7.Value = itm.ResultadoFinal7
            txtClass8.Value = itm.ResultadoFinal8

            SetValueToTextboxIfNotEmpty(itm.AnoEscolar1, StringExt.FormatWith(formatAnoEscolar, itm.AnoEscolar1), txtAnoEscolar1)
            SetValueToTextboxIfNotEmpty(itm.AnoEscolar2, StringExt.FormatWith(formatAnoEscolar, itm.AnoEscolar2), txtAnoEscolar2)
            SetValueToTextboxIfNotEmpty(itm.AnoEscolar3, StringExt.FormatWith(formatAnoEscolar, itm.AnoEscolar3), txtAnoEscolar3)
            SetValueToTextboxIfNotEmpty(itm.AnoEscolar4, StringExt.FormatWith(formatAnoEscolar, itm.AnoEscolar4), txtAnoEscolar4)
            SetValueToTextboxIfNotEmpty(itm.AnoEscolar5, StringExt.FormatWith(formatAnoEscolar, itm.AnoEscolar5), txtAnoEscolar5)
            SetValueToTextboxIfNotEmpty(itm.AnoEscolar6, StringExt.FormatWith(formatAnoEscolar, itm.AnoEscolar6), txtAnoEscolar6)
            SetValueToTextboxIfNotEmpty(itm.AnoEscolar7, StringExt.FormatWith(formatAnoEscolar, itm.AnoEscolar7), txtAnoEscolar7)
            SetValueToTextboxIfNotEmpty(itm.AnoEscolar8, StringExt.FormatWith(formatAnoEscolar, itm.AnoEscolar8), txtAnoEscolar8)

            ' Only Ano decides whether the label is shown, so an empty Turma still yields text
            ' such as "5, Turma , N.º 12".
            SetValueToTextboxIfNotEmpty(itm.Ano1, StringExt.FormatWith(formatAnoTurmaNumero, itm.Ano1, itm.Turma1, itm.NumeroOrdem1), txtAno1)
            SetValueToTextboxIfNotEmpty(itm.Ano2, StringExt.FormatWith(formatAnoTurmaNumero, itm.Ano2, itm.Turma2, itm.NumeroOrdem2), txtAno2)
            SetValueToTextboxIfNotEmpty(itm.Ano3, StringExt.FormatWith(formatAnoTurmaNumero, itm.Ano3, itm.Turma3, itm.NumeroOrdem3), txtAno3)
            SetValueToTextboxIfNotEmpty(itm.Ano4, StringExt.FormatWith(formatAnoTurmaNumero, itm.Ano4, itm.Turma4, itm.NumeroOrdem4), txtAno4)
            SetValueToTextboxIfNotEmpty(itm.Ano5, StringExt.FormatWith(formatAnoTurmaNumero, itm.Ano5, itm.Turma5, itm.NumeroOrdem5), txtAno5)
            SetValueToTextboxIfNotEmpty(itm.Ano6, StringExt.FormatWith(formatAnoTurmaNumero, itm.Ano6, itm.Turma6, itm.NumeroOrdem6), txtAno6)
            SetValueToTextboxIfNotEmpty(itm.Ano7, StringExt.FormatWith(formatAnoTurmaNumero, itm.Ano7, itm.Turma7, itm.NumeroOrdem7), txtAno7)
            SetValueToTextboxIfNotEmpty(itm.Ano8, StringExt.FormatWith(formatAnoTurmaNumero, itm.Ano8, itm.Turma8, itm.NumeroOrdem8), txtAno8)

            ' Assigned last, after the header boxes have been filled from the first record.
            Me.DataSource = Source
        End If
    End Sub
#End Region

#Region "Helpers"

    Private Sub SetValueToTextboxIfNotEmpty( _
                                            ByVal valueToCheckEmpty As String, _
                                            ByVal texto As String, _
                                            ByVal txt As Telerik.Reporting.TextBox)

        ' The value is trimmed before comparing, so " -- " also blanks the box, while "   " trims
        ' to "" and still shows texto.
        If Not String.IsNullOrEmpty(valueToCheckEmpty) AndAlso valueToCheckEmpty.Trim <> "--" Then
            txt.Value = texto
        Else
            ' Writing an empty string clears any text left in the box from an earlier call.
            txt.Value = ""
        End If

    End Sub

#End Region

End Class
End Namespace

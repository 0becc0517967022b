Imports System.Text

Public Class TextSanitizerHelper

    ' Limite seguro para GDI+ (~32.767 caracteres); usamos 32.000 por segurança
    Private Const GdiPlusSafeLimit As Integer = 32000

    ''' <summary>
    ''' Retorna o valor original se for seguro; caso contrário, retorna o texto dividido em linhas abaixo do limite.
    ''' </summary>
    ''' <param name="value">Valor de entrada.</param>
    Public Shared Function GetTextSanitized(value As String) As String
        If value Is Nothing OrElse value.Length < GdiPlusSafeLimit Then Return value
        Dim ret = New StringBuilder
        For Each v In SplitText(value, GdiPlusSafeLimit)
            If ret.Length > 0 Then
                ' Breaks go only between chunks, so each line stays under the limit even though
                ' the whole string grows longer.
                ret.AppendLine()
            End If
            ret.Append(v)
        Next
        Return ret.ToString()
    End Function

    ''' <summary>
    ''' Every chunk holds at most maxLength characters; a 70,000-character text with no spaces gives
    ''' 32,000, 32,000 and 6,000.
    ''' </summary>
    Private Shared Function SplitText(text As String, Optional maxLength As Integer = GdiPlusSafeLimit) As List(Of String)
        ' If the text is null or empty, return a single empty chunk
        Dim ret = New List(Of String)
        If String.IsNullOrEmpty(text) Then
            ret.Add(If(text, String.Empty))
            Return ret
        End If
        Dim start = 0
        ' Loop to handle splitting into chunks below the limit
        While start < text.Length
            ' Calculate remaining length
            Dim remainingLength As Integer = text.Length - start
            ' If remaining text is less than or equal to the limit, add the final chunk
            If remainingLength <= maxLength Then
                ret.Add(text.Substring(start))
                Exit While
            End If
            ' Try to break at a space before the limit to keep words whole
            Dim breakIndex As Integer = text.LastIndexOf(" "c, start + maxLength, maxLength)
            ' LastIndexOf searches backward from start + maxLength over maxLength characters, so a
            ' hit always lies after start; this test only catches -1, meaning no space in the
            ' window.
            If breakIndex <= start Then
                ' No space found, so just split at the limit
                breakIndex = start + maxLength
            End If
            ' Add the chunk to the result list
            ret.Add(text.Substring(start, breakIndex - start))
            ' Update start to continue after the break
            start = breakIndex
            ' If the next character is a space, skip it to avoid double spaces
            If start < text.Length AndAlso text(start) = " "c Then
                ' The space at the break is dropped because the caller puts a line break in its
                ' place.
                start += 1
            End If
        End While
        Return ret
    End Function

    Private Shared Function Truncate(text As String, Optional maxLength As Integer = GdiPlusSafeLimit) As String
        If String.IsNullOrEmpty(text) OrElse text.Length <= maxLength Then Return If(text, String.Empty)
        ' Trunca para maxLength - 3 para acomodar "..."
        Return text.Substring(0, maxLength - 3) & "..."
    End Function

End Class

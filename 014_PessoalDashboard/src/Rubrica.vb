''' <summary>
''' Record pairing text Ordem and Rubrica fields with a Double Montante amount.
''' </summary>
Public Class Rubrica
Property Ordem As String
Property Rubrica As String
Property Montante As Double
End Class

Module StringModule1
    ''' <summary>
    ''' The n-th field of text, counted from 1, between separators; "" past the last field.
    ''' For example, NthField("255,192,0", ",", 2) is "192".
    ''' </summary>
    Public Function NthField(ByVal text As String, ByVal separator As String, ByVal n As Integer) As String
        Dim fields() As String = Split(text, separator)
        If n < 1 Or n > fields.Length Then Return ""
        Return fields(n - 1)
    End Function

    ''' <summary>
    ''' The number of fields in text: one more than the separators it holds.
    ''' </summary>
    Public Function CountFields(ByVal text As String, ByVal separator As String) As Integer
        Return Split(text, separator).Length
    End Function
End Module

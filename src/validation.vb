Module validation
    Private value As String, type As String, length As Integer
    Public Function validates(ByVal value, ByVal type, ByVal length) As Boolean
        ' -1 accepts any length.
        If length = -1 Then
            If value = "" Then Return False 'blank
            ' Cased letters differ between upper and lower case, so any such letter makes the two
            ' forms unequal; digits, signs and points do not.
            If type = "Number" And value.toupper <> value.tolower Then Return False 'Number but value contains letters
            ' The text is compared as a number here, so "-5" fails and "5" passes; text that is no
            ' number, such as "1/2", fails before it is compared.
            If type = "Number" AndAlso (Not IsNumeric(value) OrElse value < 0) Then Return False 'not a number, or negative
            If type = "String" Then 'composed only of letters; well it check to see if its NOT a letter
                For i As Integer = 0 To Len(value) - 1
                    If Not Char.IsLetter(value.Chars(i)) Then Return False
                Next
            End If
        Else
            ' Even when length is 0, an empty value is still rejected below.
            If length <> Len(value) Then Return False 'proper length
            If value = "" Then Return False 'blank
            If type = "Number" And value.toupper <> value.tolower Then Return False 'Number but value contains letters
            If type = "Number" AndAlso (Not IsNumeric(value) OrElse value < 0) Then Return False 'not a number, or negative
            If type = "String" Then 'composed only of letters; well it check to see if its NOT a letter
                For i As Integer = 0 To Len(value) - 1
                    If Not Char.IsLetter(value.Chars(i)) Then Return False
                Next
            End If
        End If
        Return True
    End Function
End Module
'boolean true if pass/false if not valid
'value, as it is; type, as string, "Number","String" or "Date" (doesn't include dash); length, as number, if -1 then can be any lenght as long as type matches

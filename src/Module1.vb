Public Module Module1

    'HELPER FUNCTIONS

    Public Function StrLeft(ByVal InString As String, ByVal LeftLen As Integer) As String
        'Returns the left characters of a string
        'StrLeft reads from the left side of the InString
        'the number of characters identified in LeftLen

        If Trim(InString) = "" Then
            ' A value of only spaces also counts as blank, so empty is returned, not the spaces.
            StrLeft = ""
            Exit Function
        ElseIf LeftLen > Len(InString) Then
            StrLeft = InString
            Exit Function
        Else
            StrLeft = Mid(InString, 1, LeftLen)
        End If

    End Function

    Public Function StrRight(ByVal InString As String, ByVal RightLen As Integer) As String
        'Returns the right characters of a string
        'StrRight reads from the right side of the InString
        'the number of characters identified in RightLen

        If RightLen > Len(InString) Then
            ' No blank check here, unlike StrLeft, so spaces are returned as given.
            StrRight = InString
            Exit Function
        Else
            ' Mid counts from 1: "abcdef" with 2 starts at 6-2+1=5, giving "ef".
            StrRight = Mid(InString, Len(InString) - RightLen + 1, RightLen)
        End If

    End Function

End Module

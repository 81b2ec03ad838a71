''' <summary>
''' Checks StrLeft and StrRight on fixed inputs, including a length longer than the string, which
''' returns it whole.
''' </summary>
Public Class Module1Tests

    <Theory>
    <InlineData("Apartment", 4, "Apar")>
    <InlineData("Apt", 5, "Apt")>
    <InlineData("   ", 2, "")>
    Public Sub StrLeftTakesLeftCharacters(ByVal InString As String, ByVal LeftLen As Integer, ByVal Expected As String)
        Assert.Equal(Expected, StrLeft(InString, LeftLen))
    End Sub

    ''' <summary>
    ''' Unlike the StrLeft case, the all-space input here expects its spaces kept: two of three.
    ''' </summary>
    <Theory>
    <InlineData("Apartment", 4, "ment")>
    <InlineData("Apt", 5, "Apt")>
    <InlineData("   ", 2, "  ")>
    Public Sub StrRightTakesRightCharacters(ByVal InString As String, ByVal RightLen As Integer, ByVal Expected As String)
        Assert.Equal(Expected, StrRight(InString, RightLen))
    End Sub

End Class

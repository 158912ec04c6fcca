Imports Passwordstate

''' <summary>The business rules of the library that need no database.</summary>
Public Class BllTests

    ''' <summary>
    ''' Fixes every positional argument not named here (False flags, the 6, "Prefix", the 0) so each
    ''' test varies only these; the special-character and pattern switches come from special
    ''' &lt;&gt; "" and pattern &lt;&gt; "", so an empty string turns that option off.
    ''' </summary>
    Private Shared Function Generate(alpha As Boolean, words As Boolean, minLength As Integer, maxLength As Integer, lower As Boolean, upper As Boolean, numbers As Boolean,
                                     special As String, numberOfWords As Integer, separator As String, exclude As String, pattern As String) As String
        Return RandomPassword.Generate(alpha, words, minLength, maxLength, lower, upper, numbers, False, False, special <> "", special, False, "",
                                       numberOfWords, 6, "Prefix", separator, 0, exclude, pattern <> "", pattern)
    End Function

    <Fact>
    Public Sub Generate_UsesLengthAndChosenCharacterSets()
        Dim password As String = Generate(True, False, 10, 14, True, False, True, "#", 0, "", "", "")
        ' Length 10 to 14 and nothing outside lower case, digits and the single special "#".
        Assert.Matches("^[a-z0-9#]{10,14}$", password)
        ' Each chosen set must appear at least once, not merely be allowed.
        Assert.Matches("[a-z]", password)
        Assert.Matches("[0-9]", password)
        Assert.Contains("#", password)
    End Sub

    <Fact>
    Public Sub Generate_LeavesOutExcludedAndAmbiguousCharacters()
        ' A fixed 200-character length gives many draws, so a character that slipped through the
        ' filter would very likely show up.
        Dim password As String = Generate(True, False, 200, 200, True, True, True, "", 0, "", "abcXYZ", "")
        ' I, l, 1, O, 0 and o are not in the exclude list, yet the test expects them absent as
        ' well.
        Assert.DoesNotMatch("[abcXYZIl1O0o]", password)
    End Sub

    <Fact>
    Public Sub Generate_FollowsPattern()
        ' Pattern trace: u gives [A-Z], each l gives [a-z], "-" is kept as is, each n gives [2-9],
        ' s picks from "!?", and "\n" (a backslash and n in VB, not a newline) yields a literal n.
        Assert.Matches("^[A-Z][a-z]{2}-[2-9]{2}[!?]n$", Generate(False, False, 0, 0, False, False, False, "!?", 0, "", "", "ull-nns\n"))
    End Sub

    <Fact>
    Public Sub Generate_PutsWordPhraseBeforeCharacters()
        ' Two words of one to six lower-case letters joined by ".", then another "." and exactly
        ' four digits, since the minimum and maximum lengths are both 4.
        Assert.Matches("^[a-z]{1,6}\.[a-z]{1,6}\.[2-9]{4}$", Generate(True, True, 4, 4, False, False, True, "", 2, ".", "", ""))
    End Sub

    <Fact>
    Public Sub GetPasswordStrength_RatesAgainstPolicy()
        ' Every call rates against one policy: weights "50;15;15;20", length 12, a minimum of 1
        ' for each of the four counts, and the final flag set.
        Dim rate = Function(value As String) Password.getPasswordStrength(value, "50;15;15;20", 12, 1, 1, 1, 1, True)
        ' "Summer#2024x" is 12 characters and has every class, giving 4; dropping the x to 11
        ' characters gives 3.
        Assert.Equal(4, rate("Summer#2024x"))
        Assert.Equal(3, rate("Summer#2024"))
        ' All lower case scores 1; three characters score 0.
        Assert.Equal(1, rate("password"))
        Assert.Equal(0, rate("abc"))
    End Sub

    <Fact>
    Public Sub SpeltOutPassword_NamesEachCharacter()
        ' Letters are named with their case, while digits and symbols are spelled out, a space
        ' included, and the names are joined by ", ".
        Assert.Equal("lower a, CAPITAL B, Three, Hash, Space", Password.SpeltOutPassword("aB3# "))
    End Sub

End Class

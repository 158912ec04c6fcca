Namespace Passwordstate

    ''' <summary>Random passwords built from a generator's options.</summary>
    Public Class RandomPassword

        Private Const LowerCase As String = "abcdefghijklmnopqrstuvwxyz"
        Private Const UpperCase As String = "ABCDEFGHIJKLMNOPQRSTUVWXYZ"
        Private Const Numbers As String = "0123456789"
        ''' <summary>Characters easily mistaken for one another, left out unless AmbiguousChars.</summary>
        Private Const Ambiguous As String = "Il1O0o"

        ''' <summary>Words for word phrases.</summary>
        Private Shared ReadOnly Words As String() = {
            "apple", "anchor", "basket", "bridge", "candle", "castle", "cloud", "copper", "desert", "dragon",
            "eagle", "engine", "falcon", "forest", "garden", "glacier", "harbor", "hammer", "island", "jacket",
            "jungle", "kettle", "ladder", "lemon", "meadow", "mirror", "needle", "ocean", "orange", "paddle",
            "pepper", "planet", "pocket", "quartz", "rabbit", "river", "rocket", "saddle", "silver", "stone",
            "summit", "tiger", "timber", "tunnel", "valley", "velvet", "walnut", "window", "winter", "yellow"}

        ''' <summary>A random number from 0 to below count, from the cryptographic generator.</summary>
        Private Shared Function Pick(ByVal count As Integer) As Integer
            Dim bytes(3) As Byte
            Using rng As Security.Cryptography.RandomNumberGenerator = Security.Cryptography.RandomNumberGenerator.Create()
                rng.GetBytes(bytes)
            End Using
            Return CInt(BitConverter.ToUInt32(bytes, 0) Mod CUInt(count))
        End Function

        ''' <summary>
        ''' Builds a password at random.
        ''' With GeneratePattern and a Pattern, each pattern character gives one character:
        ''' "l" lower case, "u" upper case, "n" number, "s" special (SpecialCharsText), "b" bracket
        ''' (BracketCharsText), "\" takes the next character as it is, any other character stays.
        ''' Otherwise, with IncludeAlphaSpecial, MinLength to MaxLength characters from the chosen
        ''' sets (lower, upper, numbers, SpecialCharsText, BracketCharsText), at least one from each
        ''' set when the length allows; HigherAlphaRatio makes letters three times as likely as the
        ''' other sets; ambiguous characters (Il1O0o) only with AmbiguousChars; ExcludeChars never.
        ''' With IncludeWordPhrases, NumberOfWords words (at most MaximumWordLength letters when that
        ''' is above 0) joined by SeparateWordsWith are put before the characters when
        ''' PrefixAppendWords is "Prefix", after them otherwise. PasswordListID is not used.
        ''' </summary>
        Public Shared Function Generate(ByVal IncludeAlphaSpecial As Boolean, ByVal IncludeWordPhrases As Boolean, ByVal MinLength As Integer, ByVal MaxLength As Integer,
                                        ByVal LowerCaseChars As Boolean, ByVal UpperCaseChars As Boolean, ByVal NumericChars As Boolean, ByVal HigherAlphaRatio As Boolean,
                                        ByVal AmbiguousChars As Boolean, ByVal SpecialChars As Boolean, ByVal SpecialCharsText As String, ByVal BracketChars As Boolean,
                                        ByVal BracketCharsText As String, ByVal NumberOfWords As Integer, ByVal MaximumWordLength As Integer, ByVal PrefixAppendWords As String,
                                        ByVal SeparateWordsWith As String, ByVal PasswordListID As Integer, ByVal ExcludeChars As String, ByVal GeneratePattern As Boolean,
                                        ByVal Pattern As String) As String
            Dim excluded As String = If(ExcludeChars, "") & If(AmbiguousChars, "", Ambiguous)
            Dim clean = Function(chars As String) New String(If(chars, "").Where(Function(c) Not excluded.Contains(c)).ToArray())

            If GeneratePattern And Pattern <> "" Then
                Dim result As New Text.StringBuilder
                Dim i As Integer = 0
                While i < Pattern.Length
                    Dim setForCode As String = Nothing
                    Select Case Pattern(i)
                        Case "l"c : setForCode = clean(LowerCase)
                        Case "u"c : setForCode = clean(UpperCase)
                        Case "n"c : setForCode = clean(Numbers)
                        Case "s"c : setForCode = clean(SpecialCharsText)
                        Case "b"c : setForCode = clean(BracketCharsText)
                    End Select
                    If setForCode Is Nothing Then
                        If Pattern(i) = "\"c AndAlso i + 1 < Pattern.Length Then i += 1
                        result.Append(Pattern(i))
                    ElseIf setForCode <> "" Then
                        result.Append(setForCode(Pick(setForCode.Length)))
                    End If
                    i += 1
                End While
                Return result.ToString()
            End If

            Dim characters As String = ""
            If IncludeAlphaSpecial Then
                Dim sets As New List(Of String)
                Dim letterSets As New List(Of String)
                If LowerCaseChars Then letterSets.Add(clean(LowerCase))
                If UpperCaseChars Then letterSets.Add(clean(UpperCase))
                sets.AddRange(letterSets)
                If NumericChars Then sets.Add(clean(Numbers))
                If SpecialChars Then sets.Add(clean(SpecialCharsText))
                If BracketChars Then sets.Add(clean(BracketCharsText))
                sets.RemoveAll(Function(s) s = "")
                letterSets.RemoveAll(Function(s) s = "")

                If sets.Count > 0 Then
                    Dim length As Integer = MinLength + Pick(Math.Max(MinLength, MaxLength) - MinLength + 1)
                    Dim chosen As New List(Of Char)
                    For Each s As String In sets.Take(length)
                        chosen.Add(s(Pick(s.Length)))
                    Next
                    Dim weighted As New List(Of String)(sets)
                    If HigherAlphaRatio Then
                        weighted.AddRange(letterSets)
                        weighted.AddRange(letterSets)
                    End If
                    While chosen.Count < length
                        Dim s As String = weighted(Pick(weighted.Count))
                        chosen.Add(s(Pick(s.Length)))
                    End While
                    characters = New String(chosen.OrderBy(Function(c) Pick(Integer.MaxValue)).ToArray())
                End If
            End If

            If Not IncludeWordPhrases Or NumberOfWords <= 0 Then Return characters

            Dim candidates As String() = Words.Where(Function(w) (MaximumWordLength <= 0 OrElse w.Length <= MaximumWordLength) AndAlso Not w.Any(Function(c) If(ExcludeChars, "").Contains(c))).ToArray()
            If candidates.Length = 0 Then Return characters
            Dim phrase As String = String.Join(SeparateWordsWith, Enumerable.Range(0, NumberOfWords).Select(Function(n) candidates(Pick(candidates.Length))))

            If characters = "" Then Return phrase
            If PrefixAppendWords = "Prefix" Then Return phrase & SeparateWordsWith & characters
            Return characters & SeparateWordsWith & phrase
        End Function

    End Class

End Namespace

' Generates random passwords from letter, digit and special-character sets, from shuffled
' dictionary words, or from a per-position pattern. Generate is the entry point. Under a lock it
' resets the shared character-set fields, strips excluded characters from them and optionally
' loads words from the WordDictionary table. It then calls GeneratePasswordFromPattern once per
' pattern letter, or GeneratePassword for the whole password. With a password list ID it
' regenerates until the list's policy compliance score is met or the retries run out. NextRandom
' supplies the character indices, while word order and the insert point come from sorting by new
' GUIDs.
Imports System.Security.Cryptography
Imports System.Configuration
Imports System.Data.SqlClient
Imports System.Data
Imports System.Collections.Generic
Imports System.Linq

Public Class RandomPassword

    Private Shared DEFAULT_MIN_PASSWORD_LENGTH As Integer = 8
    Private Shared DEFAULT_MAX_PASSWORD_LENGTH As Integer = 10

    Private Shared PASSWORD_CHARS_LCASE As String = "abcdefghijkmnpqrstuvwxyz"
    Private Shared PASSWORD_CHARS_UCASE As String = "ABCDEFGHJKLMNPQRSTUVWXYZ"
    Private Shared PASSWORD_CHARS_NUMERIC As String = "23456789"
    ''' <summary>
    ''' Filled on each Generate call from specialCharsText, plus bracketCharsText when brackets are
    ''' on; only the pattern picker reads it for "s".
    ''' </summary>
    Private Shared PASSWORD_CHARS_SPECIALCHARS As String = ""
    Private Shared PASSWORD_CHARS_AMBIGUOUS_LCASE As String = "lo"
    Private Shared PASSWORD_CHARS_AMBIGUOUS_UCASE As String = "IO"
    Private Shared PASSWORD_CHARS_AMBIGUOUS_NUMERIC As String = "01"

    ''' <summary>
    ''' Guards the shared character-set fields, which Generate rewrites on every call.
    ''' </summary>
    Private Shared ReadOnly GenerateLock As New Object()

    Public Shared Function Generate(IncludeAlphaSpecial As Boolean, IncludeWordPhrases As Boolean, minLength As Integer, maxLength As Integer, lowerCaseChars As Boolean, upperCaseChars As Boolean, numericChars As Boolean, higherAlphaRatio As Boolean, ambiguousChars As Boolean, specialChars As Boolean, specialCharsText As String, bracketChars As Boolean, bracketCharsText As String, NumberOfWords As Integer, MaxWordLength As Integer, PrefixAppend As String, SeparateWords As String, PasswordListID As Integer, PG_ExcludeChars As String, GeneratePattern As Boolean, Pattern As String) As String
        ' Serialises callers because both generators read the Shared character sets that this
        ' method resets and trims per call. Without it, one caller's exclusions or special set
        ' could show up in another caller's password.
        SyncLock GenerateLock

        ' All sets are restored before exclusions are applied, so characters removed for a
        ' previous call do not stay removed.
        DEFAULT_MIN_PASSWORD_LENGTH = 8
        DEFAULT_MAX_PASSWORD_LENGTH = 10

        PASSWORD_CHARS_LCASE = "abcdefghijkmnpqrstuvwxyz"
        PASSWORD_CHARS_UCASE = "ABCDEFGHJKLMNPQRSTUVWXYZ"
        PASSWORD_CHARS_NUMERIC = "23456789"
        PASSWORD_CHARS_SPECIALCHARS = ""
        PASSWORD_CHARS_AMBIGUOUS_LCASE = "lo"
        PASSWORD_CHARS_AMBIGUOUS_UCASE = "IO"
        PASSWORD_CHARS_AMBIGUOUS_NUMERIC = "01"

        Dim ReturnPassword As String = ""

        Dim SQL As String = ""
        Dim Counter As Integer = 0

        Dim WordDictionaryDataTable As New DataTable
        WordDictionaryDataTable = New DataTable
        WordDictionaryDataTable.Columns.Add("Word")

        'We reset the available characters, incase any where removed during the last password that was generated within this pageload
        PASSWORD_CHARS_LCASE = "abcdefghijkmnpqrstuvwxyz"
        PASSWORD_CHARS_UCASE = "ABCDEFGHJKLMNPQRSTUVWXYZ"

        ' This field only feeds pattern generation; GeneratePassword takes specialCharsText and
        ' bracketCharsText directly from its parameters.
        If bracketChars = True Then
            PASSWORD_CHARS_SPECIALCHARS = specialCharsText & bracketCharsText
        Else
            PASSWORD_CHARS_SPECIALCHARS = specialCharsText
        End If

        'Remove excluded characters 
        For Each c As String In PG_ExcludeChars
            Dim n As Integer

            ' A digit parses as an integer and is removed from the digit set, and an uppercase
            ' letter goes to the uppercase set. Symbols equal their own ToUpper form, so they also
            ' take the uppercase branch, where Replace finds nothing. Exclusions therefore never
            ' touch the special set or the ambiguous sets.
            If Integer.TryParse(c, n) Then
                PASSWORD_CHARS_NUMERIC = PASSWORD_CHARS_NUMERIC.Replace(c, "")
            ElseIf c = c.ToUpper Then
                PASSWORD_CHARS_UCASE = PASSWORD_CHARS_UCASE.Replace(c, "")
            Else
                PASSWORD_CHARS_LCASE = PASSWORD_CHARS_LCASE.Replace(c, "")
            End If
        Next

        If IncludeWordPhrases = True Then

            Using conn As New SqlClient.SqlConnection(ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)

                conn.Open()

                SQL = "SELECT * "

                SQL += "FROM [WordDictionary] "

                ' Only words no longer than MaxWordLength are loaded, so every word in the phrase
                ' respects that cap.
                SQL += "WHERE Len(Word) <= " & MaxWordLength

                Dim cmd As New SqlClient.SqlCommand(SQL, conn)
                Dim dr As SqlDataReader

                dr = cmd.ExecuteReader()

                If dr.HasRows = True Then

                    Do While dr.Read()

                        WordDictionaryDataTable.Rows.Add(dr("Word"))

                    Loop

                End If

                dr.Dispose()

            End Using

        End If

        ' A list ID of 0 means no strength policy applies, so one password is produced with no
        ' scoring.
        If PasswordListID = 0 Then

            If GeneratePattern = True Then

                Dim pg_Password As String = ""

                ' Each l, u, n or s adds one character from the matching set, and any other
                ' character is skipped. "luns" gives four characters, for example. Each call draws
                ' independently, so the same character can repeat across positions.
                For Each pattern_char As Char In Pattern.ToCharArray
                    If pattern_char = "l" Then
                        pg_Password = pg_Password & GeneratePasswordFromPattern("l")
                    End If

                    If pattern_char = "u" Then
                        pg_Password = pg_Password & GeneratePasswordFromPattern("u")
                    End If

                    If pattern_char = "n" Then
                        pg_Password = pg_Password & GeneratePasswordFromPattern("n")
                    End If

                    If pattern_char = "s" Then
                        pg_Password = pg_Password & GeneratePasswordFromPattern("s")
                    End If
                Next

                ReturnPassword = pg_Password

            Else

                ' The word table is passed in already loaded, so GeneratePassword never queries
                ' the database itself.
                ReturnPassword = GeneratePassword(IncludeAlphaSpecial, IncludeWordPhrases, minLength, maxLength, lowerCaseChars, upperCaseChars, numericChars, higherAlphaRatio, ambiguousChars, specialChars, specialCharsText, bracketChars, bracketCharsText, NumberOfWords, MaxWordLength, PrefixAppend, SeparateWords, WordDictionaryDataTable)

            End If

        Else

            'Get the password compliance value and all the strength policy settings, so we can enforce any length, uppercase etc requirments on the generated password
            Counter = 0
            ' Counter starts at 0 and the loop runs while Counter <= retries, so up to retries + 1
            ' passwords are tried.
            Dim retries As Short = SystemSettings.PasswordGenComplianceRetries
            Dim PasswordStrengthPolicy As New List(Of PasswordStrengthPolicy)
            ' Only the first policy row is used below, so the list must return at least one
            ' policy.
            PasswordStrengthPolicy = Common.QueryPasswordStrengthPolicyByPasswordListID(PasswordListID)

            Dim PasswordStrengthPolicyCompliance As Integer = PasswordStrengthPolicy(0).PasswordStrengthCompliance

            ' If no attempt reaches the compliance value, the last generated password is still
            ' returned.
            Do While (Counter <= retries)

                If GeneratePattern = True Then

                    Dim pg_Password As String = ""

                    ' Same pattern expansion as the unscored branch, repeated on each attempt so
                    ' every retry draws fresh characters.
                    For Each pattern_char As Char In Pattern.ToCharArray
                        If pattern_char = "l" Then
                            pg_Password = pg_Password & GeneratePasswordFromPattern("l")
                        End If

                        If pattern_char = "u" Then
                            pg_Password = pg_Password & GeneratePasswordFromPattern("u")
                        End If

                        If pattern_char = "n" Then
                            pg_Password = pg_Password & GeneratePasswordFromPattern("n")
                        End If

                        If pattern_char = "s" Then
                            pg_Password = pg_Password & GeneratePasswordFromPattern("s")
                        End If
                    Next

                    ReturnPassword = pg_Password

                Else

                    ReturnPassword = GeneratePassword(IncludeAlphaSpecial, IncludeWordPhrases, minLength, maxLength, lowerCaseChars, upperCaseChars, numericChars, higherAlphaRatio, ambiguousChars, specialChars, specialCharsText, bracketChars, bracketCharsText, NumberOfWords, MaxWordLength, PrefixAppend, SeparateWords, WordDictionaryDataTable)

                End If

                ' The candidate is scored against the list policy's weightings and minimum counts,
                ' and generation stops as soon as the score reaches the compliance threshold.
                If Common.GetPasswordStrength(ReturnPassword, PasswordStrengthPolicy(0).CalculationWeightings, PasswordStrengthPolicy(0).PreferredPasswordLength, PasswordStrengthPolicy(0).MinimumLowerCaseCharacters, PasswordStrengthPolicy(0).MinimumNumericCharacters, PasswordStrengthPolicy(0).MinimumSymbolCharacters, PasswordStrengthPolicy(0).MinimumUpperCaseCharacters, PasswordStrengthPolicy(0).RequiresUpperAndLowerCase) >= PasswordStrengthPolicyCompliance Then
                    Exit Do
                End If

                Counter = Counter + 1

            Loop

        End If

        WordDictionaryDataTable = Nothing

        Return ReturnPassword
        End SyncLock

    End Function

    ''' <summary>
    ''' Builds an optional random-character part and an optional word phrase, then joins them by
    ''' PrefixAppend: "P" puts words first, "A" puts them after, and "I" inserts them at a random
    ''' point. Leading and trailing dashes and spaces are trimmed from the result. Any other
    ''' PrefixAppend value leaves the result empty. The character sets come from the Shared fields,
    ''' so this relies on Generate having reset and filtered them.
    ''' </summary>
    Public Shared Function GeneratePassword(ByVal IncludeAlphaSpecial As Boolean, ByVal IncludeWordPhrases As Boolean, ByVal minLength As Integer, ByVal maxLength As Integer, ByVal lowerCaseChars As Boolean, ByVal upperCaseChars As Boolean, ByVal numericChars As Boolean, ByVal higherAlphaRatio As Boolean, ByVal ambiguousChars As Boolean, ByVal specialChars As Boolean, specialCharsText As String, bracketChars As Boolean, bracketCharsText As String, ByVal NumberOfWords As Integer, ByVal MaxWordLength As Integer, ByVal PrefixAppend As String, ByVal SeparateWords As String, ByVal WordDictionaryDataTable As DataTable) As String

        Dim ReturnPassword As String = ""
        Dim ReturnPassword_AlphaSpecial As String = ""
        Dim ReturnPassword_WordPhrases As String = ""
        Dim WordPhrases As String = ""

        'First lets generate our password (as long as generating a random password has been selected)
        Dim charsLeft As Char() = Nothing

        If IncludeAlphaSpecial = True Then

            If (minLength <= 0 Or maxLength <= 0 Or minLength > maxLength) Then

                ReturnPassword = Nothing

            End If

            ' Build the character set per options passed in
            Dim allowedChars As String = ""

            ' At least one enabled class must leave a non-empty set; with an empty set the index
            ' lookup further down throws.
            If (lowerCaseChars) Then allowedChars += PASSWORD_CHARS_LCASE
            If (upperCaseChars) Then allowedChars += PASSWORD_CHARS_UCASE
            If (numericChars) Then allowedChars += PASSWORD_CHARS_NUMERIC
            If (ambiguousChars) Then

                If lowerCaseChars Then allowedChars += PASSWORD_CHARS_AMBIGUOUS_LCASE
                If upperCaseChars Then allowedChars += PASSWORD_CHARS_AMBIGUOUS_UCASE
                If numericChars Then allowedChars += PASSWORD_CHARS_AMBIGUOUS_NUMERIC

            End If
            If (specialChars) Then allowedChars += specialCharsText
            If (bracketChars) Then allowedChars += bracketCharsText

            ' Letters and digits are appended a second time, doubling their weight against
            ' specials. With lowercase plus the specials "!@#", a special is drawn 3 times in 27
            ' normally but 3 in 51 here. Duplicates also let the same letter appear twice.
            If higherAlphaRatio = True Then

                If lowerCaseChars Then allowedChars += PASSWORD_CHARS_LCASE
                If upperCaseChars Then allowedChars += PASSWORD_CHARS_UCASE
                If numericChars Then allowedChars += PASSWORD_CHARS_NUMERIC

            End If

            ' Build array of allowed chars for fast access
            Dim chars As Char()() = {allowedChars.ToCharArray()}
            Dim charsSize As Integer() = New Integer(chars.Length - 1) {}

            ' Store number of chars for each character type
            For i As Integer = 0 To charsSize.Length - 1
                charsSize(i) = chars(i).Length
            Next i

            ' Store pool of indices of character types
            Dim poolOfCharTypeIndices As Integer() = New Integer(chars.Length - 1) {}

            For i As Integer = 0 To poolOfCharTypeIndices.Length - 1
                poolOfCharTypeIndices(i) = i
            Next i

            Dim _rng As New Security.Cryptography.RNGCryptoServiceProvider()

            ' The argument is the array's upper bound, so NextRandom(minLength - 1, maxLength)
            ' gives 7 to 9 for a range of 8 to 10, that is, a length of 8 to 10. When minLength
            ' equals maxLength, the length is exactly minLength.
            If minLength < maxLength Then
                charsLeft = New Char(NextRandom(_rng, minLength - 1, maxLength)) {}
            Else
                charsLeft = New Char(minLength - 1) {}
            End If

            Dim poolIndexIndex As Integer = 0
            Dim nextPoolIndex As Integer = 0
            Dim nextIndex As Integer = 0

            Dim lastCharIndex As Integer = 0
            Dim lastPoolIndex As Integer = poolOfCharTypeIndices.Length - 1

            For i As Integer = 0 To charsLeft.Length - 1
                If lastPoolIndex = 0 Then
                    poolIndexIndex = 0
                Else
                    poolIndexIndex = NextRandom(_rng, 0, lastPoolIndex)
                End If

                nextPoolIndex = poolOfCharTypeIndices(poolIndexIndex)
                ' charsSize counts the characters not yet used in this round; the used ones sit at
                ' the end of the row.
                lastCharIndex = charsSize(nextPoolIndex) - 1

                If lastCharIndex = 0 Then
                    nextIndex = 0
                Else
                    ' Picks an index in 0..lastCharIndex among the unused characters at the front
                    ' of the row.
                    nextIndex = NextRandom(_rng, 0, lastCharIndex + 1)
                End If
                charsLeft(i) = chars(nextPoolIndex)(nextIndex)

                ' When the last unused character is taken, the size is reset to the full row,
                ' starting a new round. Within a round each slot of the set is used once, so a
                ' 10-character password from 24 distinct letters has no repeats.
                If lastCharIndex = 0 Then
                    ' Only one char is with current char type, remove char type from the pool
                    charsSize(nextPoolIndex) = chars(nextPoolIndex).Length
                Else

                    ' Move current char to the last position
                    If lastCharIndex <> nextIndex Then
                        ' Swapping the chosen character past the shrinking boundary keeps the
                        ' remaining unused characters at the front of the row, so the next pick
                        ' can never choose it again this round.
                        Dim temp As Char = chars(nextPoolIndex)(lastCharIndex)
                        chars(nextPoolIndex)(lastCharIndex) = chars(nextPoolIndex)(nextIndex)
                        chars(nextPoolIndex)(nextIndex) = temp
                    End If

                    ' Remove char from the list of available chars for the selected char type
                    charsSize(nextPoolIndex) = charsSize(nextPoolIndex) - 1
                End If

                ' Move selected char type to the last position in the pool
                If lastPoolIndex = 0 Then
                    ' Refil the pool once all char types were selected
                    lastPoolIndex = poolOfCharTypeIndices.Length - 1
                Else

                    If lastPoolIndex <> poolIndexIndex Then
                        Dim temp As Integer = poolOfCharTypeIndices(lastPoolIndex)
                        poolOfCharTypeIndices(lastPoolIndex) = poolOfCharTypeIndices(poolIndexIndex)
                        poolOfCharTypeIndices(poolIndexIndex) = temp
                    End If

                    lastPoolIndex = lastPoolIndex - 1
                End If

            Next

            _rng.Dispose()

            ' The character part is complete here; the word phrase is built next and combined
            ' below.
            ReturnPassword_AlphaSpecial = New String(charsLeft)

        End If

        If IncludeWordPhrases = True Then

            ' When words follow the character part, a leading separator is added so a dash or
            ' space ends up between the two parts.
            If PrefixAppend = "A" And IncludeAlphaSpecial = True Then

                If SeparateWords = "D" Then
                    WordPhrases = "-"
                ElseIf SeparateWords = "S" Then
                    WordPhrases = " "
                Else
                    WordPhrases = ""
                End If

            End If

            Dim w As Integer = 1

            ' Sorting by a new GUID per row shuffles the word list, so each call takes a different
            ' random selection.
            Dim randomisedRows = From r In WordDictionaryDataTable Order By Guid.NewGuid()

            For Each Row In randomisedRows

                ' Every word, including the last, gets the separator after it, and the final trim
                ' removes the trailing one.
                WordPhrases = WordPhrases & Row(0).ToString

                If SeparateWords = "D" Then
                    WordPhrases = WordPhrases & "-"
                ElseIf SeparateWords = "S" Then
                    WordPhrases = WordPhrases & " "
                Else
                    WordPhrases = WordPhrases & ""
                End If

                ' w starts at 1, so NumberOfWords of 0 or less never matches and every loaded word
                ' is appended.
                If w = NumberOfWords Then Exit For

                w = w + 1

            Next

        End If

        Select Case PrefixAppend
            Case "P"

                ' With words "cat" and "sun", separator "D" and character part "x7Kp", this gives
                ' "cat-sun-x7Kp".
                ReturnPassword_WordPhrases = WordPhrases & ReturnPassword_AlphaSpecial

            Case "A"

                ' With the same inputs, "x7Kp" & "-cat-sun-" becomes "x7Kp-cat-sun" after
                ' trimming.
                ReturnPassword_WordPhrases = ReturnPassword_AlphaSpecial & WordPhrases

            Case "I"
                'Try and insert word phrases somewhere in the middle, but jsut jump to the next strong letter if we land on a number etc.

                Dim iLeft As Integer = 0
                Dim iSplitPoint As Integer = 0
                Dim strLeft As String = ""
                Dim strRight As String = ""

                iLeft = Len(ReturnPassword_AlphaSpecial)

                If iLeft > 0 Then

                    ' The split point is a random value from 1 to the length, so at least one
                    ' character always stays on the left.
                    iSplitPoint = (From g In Enumerable.Range(1, iLeft) Order By Guid.NewGuid()).First()

                    ' With "x7Kp" and split point 2, strLeft is "x7" and strRight is "Kp". With a
                    ' split point of 4, strRight is empty.
                    strLeft = Left(ReturnPassword_AlphaSpecial, iSplitPoint)
                    strRight = Mid(ReturnPassword_AlphaSpecial, iSplitPoint + 1, iLeft - iSplitPoint)

                    ' Here "N" means no separator, "S" a space, and any other value a dash. With
                    ' "x7Kp", split point 2 and a dash, the result is "x7-cat-sun-Kp".
                    If SeparateWords = "N" Then
                        ReturnPassword_WordPhrases = strLeft & WordPhrases & strRight
                    ElseIf SeparateWords = "S" Then
                        ReturnPassword_WordPhrases = strLeft & " " & WordPhrases & strRight
                    Else
                        ReturnPassword_WordPhrases = strLeft & "-" & WordPhrases & strRight
                    End If

                Else

                    ' Without a character part, only the words are returned.
                    ReturnPassword_WordPhrases = WordPhrases

                End If

        End Select

        ' The trim also removes dashes or spaces that were random special characters at either end
        ' of the character part.
        Dim charsToTrim() As Char = {"-"c, " "c}
        ReturnPassword_WordPhrases = ReturnPassword_WordPhrases.TrimStart(charsToTrim)
        ReturnPassword_WordPhrases = ReturnPassword_WordPhrases.TrimEnd(charsToTrim)

        ReturnPassword = ReturnPassword_WordPhrases

        Return ReturnPassword

    End Function

    ''' <summary>
    ''' Returns exactly one random character from the set chosen by PatternType. A type other than
    ''' l, u, n or s, or an empty set such as a blank special-character text, leaves nothing to
    ''' pick, and the lookup throws.
    ''' </summary>
    Public Shared Function GeneratePasswordFromPattern(ByVal PatternType As String) As String

        Dim availableCharacters As String = ""

        Dim charsLeft As Char() = Nothing

        If PatternType = "l" Then
            availableCharacters = PASSWORD_CHARS_LCASE
        End If

        If PatternType = "u" Then
            availableCharacters = PASSWORD_CHARS_UCASE
        End If

        If PatternType = "n" Then
            availableCharacters = PASSWORD_CHARS_NUMERIC
        End If

        If PatternType = "s" Then
            availableCharacters = PASSWORD_CHARS_SPECIALCHARS
        End If

        ' Build array of allowed chars for fast access
        Dim chars As Char()() = {availableCharacters.ToCharArray()}
        ' Fresh arrays are built on every call, so the without-repeat rounds used in
        ' GeneratePassword do not carry over between pattern positions.
        Dim charsSize As Integer() = New Integer(chars.Length - 1) {}

        ' Store number of chars for each character type
        For i As Integer = 0 To charsSize.Length - 1
            charsSize(i) = chars(i).Length
        Next

        ' Store pool of indices of character types
        Dim poolOfCharTypeIndices As Integer() = New Integer(chars.Length - 1) {}

        For i As Integer = 0 To poolOfCharTypeIndices.Length - 1
            poolOfCharTypeIndices(i) = i
        Next

        Dim _rng As New Security.Cryptography.RNGCryptoServiceProvider()

        ' Sizes the result to exactly one character, so the loop below runs once.
        ReDim charsLeft(0)

        Dim poolIndexIndex As Integer = 0
        Dim nextPoolIndex As Integer = 0
        Dim nextIndex As Integer = 0

        Dim lastCharIndex As Integer = 0
        Dim lastPoolIndex As Integer = poolOfCharTypeIndices.Length - 1

        ' The round and pool bookkeeping mirrors GeneratePassword but has no effect across calls,
        ' since the arrays are discarded after this single pick.
        For i As Integer = 0 To charsLeft.Length - 1

            If lastPoolIndex = 0 Then
                poolIndexIndex = 0
            Else
                poolIndexIndex = NextRandom(_rng, 0, lastPoolIndex)
            End If

            nextPoolIndex = poolOfCharTypeIndices(poolIndexIndex)
            lastCharIndex = charsSize(nextPoolIndex) - 1

            If lastCharIndex = 0 Then
                nextIndex = 0
            Else
                nextIndex = NextRandom(_rng, 0, lastCharIndex + 1)
            End If

            charsLeft(i) = chars(nextPoolIndex)(nextIndex)

            If lastCharIndex = 0 Then

                ' Only one char is with current char type, remove char type from the pool
                charsSize(nextPoolIndex) = chars(nextPoolIndex).Length
            Else

                ' Move current char to the last position
                If lastCharIndex <> nextIndex Then
                    Dim temp As Char = chars(nextPoolIndex)(lastCharIndex)
                    chars(nextPoolIndex)(lastCharIndex) = chars(nextPoolIndex)(nextIndex)
                    chars(nextPoolIndex)(nextIndex) = temp
                End If

                ' Remove char from the list of available chars for the selected char type
                charsSize(nextPoolIndex) = charsSize(nextPoolIndex) - 1
            End If

            ' Move selected char type to the last position in the pool
            If lastPoolIndex = 0 Then

                lastPoolIndex = poolOfCharTypeIndices.Length - 1
            Else

                If lastPoolIndex <> poolIndexIndex Then
                    Dim temp As Integer = poolOfCharTypeIndices(lastPoolIndex)
                    poolOfCharTypeIndices(lastPoolIndex) = poolOfCharTypeIndices(poolIndexIndex)
                    poolOfCharTypeIndices(poolIndexIndex) = temp
                End If

                lastPoolIndex = lastPoolIndex - 1
            End If
        Next

        ' Each call creates and disposes its own random provider.
        _rng.Dispose()

        Return New String(charsLeft)

    End Function

    ' Returns a cryptographically random number from minValue up to but not including maxValue
    Private Shared Function NextRandom(ByVal rng As RNGCryptoServiceProvider, ByVal minValue As Integer, ByVal maxValue As Integer) As Integer

        ' An empty or inverted range returns minValue without drawing any bytes.
        If maxValue <= minValue Then Return minValue

        ' Subtracting in Long means a wide span such as minValue -5 and maxValue 10 cannot
        ' overflow before conversion.
        Dim range As UInteger = CUInt(CLng(maxValue) - CLng(minValue))
        ' The limit is the largest multiple of range that fits in a UInteger. For a range of 10,
        ' 4294967295 Mod 10 is 5, so the limit is 4294967290. The accepted values 0 to 4294967289
        ' split evenly into 10 residues, keeping every result equally likely.
        Dim limit As UInteger = UInteger.MaxValue - (UInteger.MaxValue Mod range)
        Dim randomBytes As Byte() = New Byte(3) {}
        Dim value As UInteger

        ' Draws of limit or more are rejected and redrawn; otherwise the top few values would
        ' favour the low residues.
        Do
            rng.GetBytes(randomBytes)
            value = BitConverter.ToUInt32(randomBytes, 0)
        Loop While value >= limit

        ' Adding back in Long keeps negative minimums correct before narrowing to Integer.
        Return CInt(CLng(minValue) + CLng(value Mod range))

    End Function

End Class

Imports System.Security.Cryptography
Imports System.Data.OleDb

''' <summary>
''' Builds random passwords from the selected character sets, optionally combined with random
''' words from the WordDictionary table.
''' </summary>
Public Class RandomPassword
	' Define default min and max password lengths.
	Private Shared DEFAULT_MIN_PASSWORD_LENGTH As Integer = 8
	Private Shared DEFAULT_MAX_PASSWORD_LENGTH As Integer = 10

	' Define supported password characters divided into groups.
	' You can add (or remove) characters to (from) these groups.
	Private Shared PASSWORD_CHARS_LCASE As String = "abcdefghijkmnopqrstuvwxyz"
	Private Shared PASSWORD_CHARS_UCASE As String = "ABCDEFGHJKLMNPQRSTUVWXYZ"
	Private Shared PASSWORD_CHARS_NUMERIC As String = "23456789"

	' Define characters that might show up ambiguous to a user and allow them to be excluded.  (Specifically for the RPG)
	Private Shared PASSWORD_CHARS_AMBIGUOUS_LCASE As String = "l"
	Private Shared PASSWORD_CHARS_AMBIGUOUS_UCASE As String = "I"
	Private Shared PASSWORD_CHARS_AMBIGUOUS_NUMERIC As String = "1"

	''' <summary>
	''' PrefixAppend "P" puts the words first, "A" puts them after the characters, and "I"
	''' inserts them at a random point. Any other value returns an empty string. Returns Nothing
	''' when characters are requested with an invalid length range.
	''' </summary>
	Public Shared Function Generate(ByVal IncludeAlphaSpecial As Boolean, ByVal IncludeWordPhrases As Boolean, ByVal minLength As Integer, ByVal maxLength As Integer, ByVal lowerCaseChars As Boolean, ByVal upperCaseChars As Boolean, ByVal numericChars As Boolean, ByVal higherAlphaRatio As Boolean, ByVal ambiguousChars As Boolean, ByVal specialChars As Boolean, ByVal specialCharsText As String, ByVal bracketChars As Boolean, ByVal bracketCharsText As String, ByVal NumberOfWords As Integer, ByVal MaxWordLength As Integer, ByVal PrefixAppend As String, ByVal SeparateWords As String) As String

		Dim resultAlphaSpecial As String = ""
		Dim resultWords As String = ""

		Dim saPwdChars As String = ""
		Dim RandReturn As String = ""

		' *************************************************************************************************************
		'    BUILD OUR CHARS TO BUILD OUR PASSWORD FROM
		' *************************************************************************************************************
		If IncludeAlphaSpecial = True Then

			' Checked only when characters are requested, so word-only calls ignore minLength
			' and maxLength.
			If (minLength <= 0 Or maxLength <= 0 Or minLength > maxLength) Then
				Return Nothing
			End If

			If (lowerCaseChars = True) Then
				saPwdChars = saPwdChars & PASSWORD_CHARS_LCASE
			End If

			If (upperCaseChars = True) Then
				saPwdChars = saPwdChars & PASSWORD_CHARS_UCASE
			End If

			If (numericChars = True) Then
				saPwdChars = saPwdChars + PASSWORD_CHARS_NUMERIC
			End If

			' Ambiguous characters are added only for sets already selected, so this flag on
			' its own adds nothing.
			If (ambiguousChars = True) Then
				If (lowerCaseChars = True) Then
					saPwdChars = saPwdChars + PASSWORD_CHARS_AMBIGUOUS_LCASE
				End If
				If (upperCaseChars = True) Then
					saPwdChars = saPwdChars + PASSWORD_CHARS_AMBIGUOUS_UCASE
				End If
				If (numericChars = True) Then
					saPwdChars = saPwdChars + PASSWORD_CHARS_AMBIGUOUS_NUMERIC
				End If
			End If

			If (specialChars = True) Then
				saPwdChars = saPwdChars + specialCharsText
			End If

			If (bracketChars = True) Then
				saPwdChars = saPwdChars + bracketCharsText
			End If

			' Appending the alphanumeric sets again doubles their weight against special and
			' bracket characters. For example, 25 lowercase against 3 specials becomes 50
			' against 3.
			If (higherAlphaRatio = True) Then
				If (lowerCaseChars = True) Then
					saPwdChars = saPwdChars & PASSWORD_CHARS_LCASE
				End If

				If (upperCaseChars = True) Then
					saPwdChars = saPwdChars & PASSWORD_CHARS_UCASE
				End If

				If (numericChars = True) Then
					saPwdChars = saPwdChars + PASSWORD_CHARS_NUMERIC
				End If
			End If

			' *************************************************
			'    BUILD OUR PASSWORD HERE
			' *************************************************
			Dim CharGroups As Char()() = New Char()() {saPwdChars.ToCharArray()}
			' The pool is a single group, so lastLeftGroupsOrderIdx is always 0 below and
			' group 0 is always used. An empty pool makes the character lookup throw
			' IndexOutOfRangeException.
			Dim CharsLeftInGroup() As Integer = New Integer(CharGroups.Length - 1) {}

			' Leave a random number of characters in each group (this var will
			' decrement each time a character is taken from the group).
			For i = 0 To CharsLeftInGroup.Length - 1
				CharsLeftInGroup(i) = CharGroups(i).Length
			Next i

			' Leave a random number of groups unselected (this array holds
			' an index of all unselected groups).
			Dim LeftGroupsOrder() As Integer = New Integer(CharGroups.Length - 1) {}

			For i As Integer = 0 To LeftGroupsOrder.Length - 1
				LeftGroupsOrder(i) = i
			Next i

			' Use a cryptographic random number generator for every random choice.
			Using rng As New RNGCryptoServiceProvider()

			' This array will hold password characters.
			Dim password() As Char

			' Allocate appropriate memory for the password.
			If minLength < maxLength Then
				' NextRandom returns minLength - 1 to maxLength - 1 as the upper bound, so the
				' length is minLength to maxLength inclusive. Min 8 and max 10 give 8, 9 or 10
				' characters.
				password = New Char(NextRandom(rng, minLength - 1, maxLength) + 1 - 1) {}
			Else
				password = New Char(minLength - 1) {}
			End If

			' Index of the next group to be processed.
			Dim nextLeftGroupsOrderIdx As Integer = 0
			' Index of the next character to be processed in a group.
			Dim nextCharIdx As Integer
			' Index of the last non-processed group.
			Dim lastLeftGroupsOrderIdx As Integer = LeftGroupsOrder.Length - 1

			' Generate password characters one at a time.
			For i As Integer = 0 To password.Length - 1
				' If only one character group remained unprocessed, process it;
				' otherwise, pick a random character group from the unprocessed
				' group list. To allow a special character to appear in the
				' first position, increment the second parameter of the Next
				' function call by one, i.e. lastLeftGroupsOrderIdx + 1.
				If lastLeftGroupsOrderIdx = 0 Then
					nextLeftGroupsOrderIdx = 0
				Else
					nextLeftGroupsOrderIdx = NextRandom(rng, 0, lastLeftGroupsOrderIdx)
				End If

				' Get the actual index of the character group, from which we will
				' pick the next character.
				nextCharIdx = LeftGroupsOrder(nextLeftGroupsOrderIdx)

				' Get the index of the last unprocessed characters in this group.
				Dim lastCharIdx As Integer = CharsLeftInGroup(nextCharIdx) - 1

				' If only one unprocessed character is left, pick it; otherwise,
				' get a random character from the unused character list.
				Dim nextCharIdx2 As Integer
				If lastCharIdx = 0 Then
					nextCharIdx2 = 0
				Else
					' The upper bound is exclusive, so this picks from positions 0 to
					' lastCharIdx, the unused part of the pool.
					nextCharIdx2 = NextRandom(rng, 0, lastCharIdx + 1)
				End If

				' Add this character to the password.
				password(i) = CharGroups(nextCharIdx)(nextCharIdx2)

				' If we processed the last character in this group, start over.
				If lastCharIdx = 0 Then
					' No pool position is reused until every position has been used once. A
					' character listed twice in the pool can still appear twice.
					CharsLeftInGroup(nextCharIdx) = CharGroups(nextCharIdx).Length
					' There are more unprocessed characters left.
				Else
					' Swap processed character with the last unprocessed character
					' so that we don't pick it until we process all characters in
					' this group.
					If lastCharIdx <> nextCharIdx2 Then
						' Swapping reorders only the array made by ToCharArray, not the shared
						' strings.
						Dim temp As Char = CharGroups(nextCharIdx)(lastCharIdx)
						CharGroups(nextCharIdx)(lastCharIdx) = CharGroups(nextCharIdx)(nextCharIdx2)
						CharGroups(nextCharIdx)(nextCharIdx2) = temp
					End If
					' Decrement the number of unprocessed characters in
					' this group.
					CharsLeftInGroup(nextCharIdx) = CharsLeftInGroup(nextCharIdx) - 1
				End If

				' If we processed the last group, start all over.
				If lastLeftGroupsOrderIdx = 0 Then
					lastLeftGroupsOrderIdx = LeftGroupsOrder.Length - 1
					' There are more unprocessed groups left.
				Else
					' Swap processed group with the last unprocessed group
					' so that we don't pick it until we process all groups.
					If lastLeftGroupsOrderIdx <> nextLeftGroupsOrderIdx Then
						Dim temp As Integer = LeftGroupsOrder(lastLeftGroupsOrderIdx)
						LeftGroupsOrder(lastLeftGroupsOrderIdx) = LeftGroupsOrder(nextLeftGroupsOrderIdx)
						LeftGroupsOrder(nextLeftGroupsOrderIdx) = temp
					End If
					lastLeftGroupsOrderIdx = lastLeftGroupsOrderIdx - 1
				End If
			Next i

			' Convert password characters into a string and return the result.
			resultAlphaSpecial = New [String](password)
			End Using

		End If

		' *************************************************************************************
		' We need to capture some words from the WordDictionary table as well in this secion
		' *************************************************************************************
		If IncludeWordPhrases = True Then
			Dim SQLWords As String = ""
			Dim WordsReader As OleDbDataReader
			Dim AppendChar As String = ""
			Using conPasswords As New OleDbConnection("Provider=SQLOLEDB;" & Configuration.ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
			conPasswords.Open()

			' Returns up to NumberOfWords random words no longer than MaxWordLength. Fewer
			' matching rows give fewer words.
			SQLWords = "SELECT TOP " & NumberOfWords & " Word "
			SQLWords = SQLWords & "FROM [WordDictionary] "
			SQLWords = SQLWords & "WHERE Len(Word) <= " & MaxWordLength & " "
			SQLWords = SQLWords & "ORDER BY NEWID()"

			Dim cmdGetTerms As New OleDbCommand(SQLWords, conPasswords)
			WordsReader = cmdGetTerms.ExecuteReader()

			' Set whether we want a seperator, and what it is
			If (PrefixAppend = "A" And IncludeAlphaSpecial = True) Then
				' When the words follow the characters, a separator goes before the first word
				' so that it divides the two parts.
				If (SeparateWords = "D") Then
					AppendChar = "-"
				ElseIf (SeparateWords = "S") Then
					AppendChar = " "
				Else
					AppendChar = ""
				End If
			End If

			If (WordsReader.HasRows) Then
				While WordsReader.Read()
					' Every word is followed by the separator. The trailing one either divides
					' the words from the characters ("P") or is removed by the final trim.
					AppendChar = AppendChar + WordsReader("Word")

					' Set whether we want a seperator, and what it is
					If (SeparateWords = "D") Then
						AppendChar = AppendChar + "-"
					ElseIf (SeparateWords = "S") Then
						AppendChar = AppendChar + " "
					Else
						AppendChar = AppendChar + ""
					End If
				End While
			End If

			WordsReader.Dispose()
			cmdGetTerms.Dispose()
			conPasswords.Dispose()
			End Using

			resultWords = AppendChar

		End If

		' *******************************************************************************************************************
		' This is where we put together the words with the password.  prefix or postfix, including just one of each
		' *******************************************************************************************************************
		Select Case PrefixAppend
			Case "P"
				RandReturn = resultWords & resultAlphaSpecial
			Case "A"
				RandReturn = resultAlphaSpecial & resultWords
			Case "I"
				Dim TotalLen As Integer = 0
				Dim SplitPassword As Integer = 0
				Dim FirstSplit As String = ""
				Dim SecondSplit As String = ""

				TotalLen = Len(resultAlphaSpecial)
				If TotalLen > 0 Then
					' The split point is 1 to TotalLen, so FirstSplit is never empty. "abcd"
					' split at 2 gives "ab" + words + "cd", and a split at 4 puts the words
					' last.
					SplitPassword = (From n In Enumerable.Range(1, TotalLen) Order By Guid.NewGuid).First

					FirstSplit = Left(resultAlphaSpecial, SplitPassword)
					SecondSplit = Mid(resultAlphaSpecial, (SplitPassword + 1), TotalLen - SplitPassword)

					' Any value other than "N" or "S", including "D", uses a dash.
					If SeparateWords <> "N" Then
						If (SeparateWords = "S") Then
							RandReturn = (FirstSplit & " " & resultWords & SecondSplit)
						Else
							RandReturn = (FirstSplit & "-" & resultWords & SecondSplit)
						End If
					Else
						RandReturn = (FirstSplit & resultWords & SecondSplit)
					End If
				Else
					RandReturn = resultWords
				End If
		End Select

		' The trim also strips a dash or space drawn from specialCharsText at either end, so
		' the result can be shorter than minLength.
		Dim trimChars As Char() = {"-"c, " "c}
		RandReturn = RandReturn.TrimStart(trimChars)
		RandReturn = RandReturn.TrimEnd(trimChars)

		Return RandReturn
	End Function

	' Returns a cryptographically random number from minValue up to, but not including, maxValue.
	Private Shared Function NextRandom(ByVal rng As RNGCryptoServiceProvider, ByVal minValue As Integer, ByVal maxValue As Integer) As Integer
		' An empty or reversed range returns minValue without drawing.
		If maxValue <= minValue Then
			Return minValue
		End If

		Dim range As Long = CLng(maxValue) - minValue
		' limit is the largest multiple of range not above 2^32. Values at or above it are
		' redrawn so the Mod is unbiased. A range of 10 gives a limit of 4294967290, so only
		' the top 6 values are redrawn.
		Dim limit As Long = (4294967296L \ range) * range
		Dim buffer As Byte() = New Byte(3) {}
		Dim value As Long

		Do
			rng.GetBytes(buffer)
			value = BitConverter.ToUInt32(buffer, 0)
		Loop While value >= limit

		Return CInt(minValue + (value Mod range))
	End Function
End Class

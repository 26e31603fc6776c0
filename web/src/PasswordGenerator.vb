''' <summary>Password generator settings.</summary>
Partial Public Class PasswordGenerator

    ''' <summary>
    ''' Only the first element is read, and Val turns an empty or non-numeric ID into 0, which
    ''' matches every generator. So {"5"} returns generator 5 and {""} returns all of them.
    ''' </summary>
    Public Shared Function QueryPasswordGenerators(ByVal PasswordGeneratorIDs As String()) As DataTable
        Return Database.Query("SELECT * FROM [PasswordGenerators] WHERE (@p0 = 0 OR PasswordGeneratorID = @p0) ORDER BY GeneratorName", CInt(Val(PasswordGeneratorIDs(0))))
    End Function

    ''' <summary>A generator's options; generator 0 is the user's own settings (as the mobile site's Common.QueryPasswordGeneratorOptions).</summary>
    Public Shared Function QueryPasswordGeneratorOptions(ByVal PasswordGeneratorID As String) As DataTable
        ' Both queries below share this column list, so the user and generator tables need the
        ' same PG_ names. The trailing space keeps FROM apart from the last column.
        Const Columns As String = "SELECT PG_IncludeAlphaSpecial, PG_IncludeWordPhrases, PG_MinLength, PG_MaxLength, PG_LowerCaseChars, PG_UpperCaseChars, PG_NumericChars, PG_HigherAlphaRatio, PG_AmbiguousChars, PG_SpecialChars, PG_BracketChars, PG_SpecialCharsText, PG_BracketCharsText, " &
                                  "PG_NumberOfWords, PG_MaximumWordLength, PG_PrefixAppendWords, PG_SeparateWordsWith, PG_GeneratePattern, PG_Pattern, PG_ExcludeChars "
        ' Only the exact string "0" reads the signed-in user's own row, which ForUser binds as
        ' @p0.
        If PasswordGeneratorID = "0" Then Return Database.Query(Columns & "FROM [UserAccounts] WHERE (UserID = @p0)", Database.ForUser())
        Return Database.Query(Columns & "FROM [PasswordGenerators] WHERE (PasswordGeneratorID = @p0)", CInt(PasswordGeneratorID))
    End Function

End Class

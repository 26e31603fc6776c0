Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
    Public Class help_passwordgenerator_aspx
        Inherits Global.help_passwordgenerator

        Private Shared __initialized As Boolean
        Private Shared __stringResource As Object
        Private Shared __fileDependencies As Object

        <DebuggerNonUserCode()>
        Public Sub New()
            MyBase.New()
            Me.AppRelativeVirtualPath = "~/help/passwordgenerator.aspx"
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                Dim dependencies(1) As String
                dependencies(0) = "~/help/passwordgenerator.aspx"
                dependencies(1) = "~/help/passwordgenerator.aspx.vb"
                __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
                __initialized = True
            End If
        End Sub

        Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
            Get
                Return False
            End Get
        End Property

        <DebuggerNonUserCode()>
        Private Function __BuildControlStylesheetLink() As HtmlLink
            Dim __ctrl As HtmlLink = New HtmlLink()
            __ctrl.Href = "~/App_Themes/stylesheet-7721.css"
            CType(__ctrl, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text/css")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlHeadTitle() As HtmlTitle
            Dim __ctrl As HtmlTitle = New HtmlTitle()
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControllitHead() As Literal
            Dim __ctrl As Literal = New Literal()
            Me.litHead = __ctrl
            __ctrl.ID = "litHead"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlHead1() As HtmlHead
            Dim __ctrl As HtmlHead = New HtmlHead("head")
            Me.Head1 = __ctrl
            __ctrl.ID = "Head1"
            Dim stylesheetLink As HtmlLink = Me.__BuildControlStylesheetLink()
            Dim headTitle As HtmlTitle
            Dim headLiteral As Literal
            Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            __parser.AddParsedSubObject(stylesheetLink)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/jquery-1.9.1.min.js""></script>" & vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/cs_library-7623.min.js""></script>" & vbCrLf & "    "))
            headTitle = Me.__BuildControlHeadTitle()
            __parser.AddParsedSubObject(headTitle)
            headLiteral = Me.__BuildControllitHead()
            __parser.AddParsedSubObject(headLiteral)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(0, 1522, True))
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadCodeBlock1() As Telerik.Web.UI.RadCodeBlock
            Dim __ctrl As Telerik.Web.UI.RadCodeBlock = New Telerik.Web.UI.RadCodeBlock()
            Me.RadCodeBlock1 = __ctrl
            __ctrl.ID = "RadCodeBlock1"
            Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(1522, 1524, True))
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadScriptManager1() As Telerik.Web.UI.RadScriptManager
            Dim __ctrl As Telerik.Web.UI.RadScriptManager = New Telerik.Web.UI.RadScriptManager()
            Me.RadScriptManager1 = __ctrl
            __ctrl.ID = "RadScriptManager1"
            __ctrl.AsyncPostBackTimeout = 3600
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlImage2() As Image
            Dim __ctrl As Image = New Image()
            Me.Image2 = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "Image2"
            __ctrl.ImageUrl = "~/images/generatepassword_embedded.png"
            __ctrl.ImageAlign = ImageAlign.Baseline
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlAlphaSpecTab() As Telerik.Web.UI.RadTab
            Dim __ctrl As Telerik.Web.UI.RadTab = New Telerik.Web.UI.RadTab()
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.Text = "Alphanumerics & Special Characters"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlWordPhraseTab() As Telerik.Web.UI.RadTab
            Dim __ctrl As Telerik.Web.UI.RadTab = New Telerik.Web.UI.RadTab()
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.Text = "Word Phrases"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControlTabs(ByVal __ctrl As Telerik.Web.UI.RadTabCollection)
            Dim alphaSpecTab As Telerik.Web.UI.RadTab = Me.__BuildControlAlphaSpecTab()
            __ctrl.Add(alphaSpecTab)
            Dim wordPhraseTab As Telerik.Web.UI.RadTab = Me.__BuildControlWordPhraseTab()
            __ctrl.Add(wordPhraseTab)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadTabStrip1() As Telerik.Web.UI.RadTabStrip
            Dim __ctrl As Telerik.Web.UI.RadTabStrip = New Telerik.Web.UI.RadTabStrip()
            Me.RadTabStrip1 = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "RadTabStrip1"
            __ctrl.Orientation = Telerik.Web.UI.TabStripOrientation.HorizontalTop
            __ctrl.Width = New Unit(582.0, UnitType.Pixel)
            __ctrl.SelectedIndex = 0
            __ctrl.MultiPageID = "RadMultiPage1"
            __ctrl.Skin = "Metro"
            __ctrl.CausesValidation = False
            Me.__BuildControlTabs(__ctrl.Tabs)
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlIncludeAlphaSpecial() As CheckBox
            Dim __ctrl As CheckBox = New CheckBox()
            Me.IncludeAlphaSpecial = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "IncludeAlphaSpecial"
            __ctrl.Text = "Include Alphanumerics & Special Characters"
            __ctrl.AutoPostBack = True
            __ctrl.Enabled = False
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlMinLength() As TextBox
            Dim __ctrl As TextBox = New TextBox()
            Me.MinLength = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "MinLength"
            __ctrl.Width = New Unit(50.0, UnitType.Pixel)
            __ctrl.Enabled = False
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlMaxLength() As TextBox
            Dim __ctrl As TextBox = New TextBox()
            Me.MaxLength = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "MaxLength"
            __ctrl.Width = New Unit(50.0, UnitType.Pixel)
            __ctrl.Enabled = False
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLowerCaseChars() As CheckBox
            Dim __ctrl As CheckBox = New CheckBox()
            Me.LowerCaseChars = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "LowerCaseChars"
            __ctrl.Text = "Lower-case"
            __ctrl.Enabled = False
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlUpperCaseChars() As CheckBox
            Dim __ctrl As CheckBox = New CheckBox()
            Me.UpperCaseChars = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "UpperCaseChars"
            __ctrl.Text = "Upper-case"
            __ctrl.Enabled = False
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlNumberChars() As CheckBox
            Dim __ctrl As CheckBox = New CheckBox()
            Me.NumberChars = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "NumberChars"
            __ctrl.Text = "Numbers"
            __ctrl.Enabled = False
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlIncludeHigherAlphaRatio() As CheckBox
            Dim __ctrl As CheckBox = New CheckBox()
            Me.IncludeHigherAlphaRatio = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "IncludeHigherAlphaRatio"
            __ctrl.Text = "Include higher ratio of alphanumerics vs special characters"
            __ctrl.Enabled = False
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlIncludeAmbiguousChars() As CheckBox
            Dim __ctrl As CheckBox = New CheckBox()
            Me.IncludeAmbiguousChars = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "IncludeAmbiguousChars"
            __ctrl.Text = "Include ambiguous alphanumerics (I, l, and 1)"
            __ctrl.Enabled = False
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlPG_ExcludeChars() As TextBox
            Dim __ctrl As TextBox = New TextBox()
            Me.PG_ExcludeChars = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "PG_ExcludeChars"
            __ctrl.Width = New Unit(250.0, UnitType.Pixel)
            __ctrl.MaxLength = 30
            __ctrl.Enabled = False
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlIncludeSpecialChars() As CheckBox
            Dim __ctrl As CheckBox = New CheckBox()
            Me.IncludeSpecialChars = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "IncludeSpecialChars"
            __ctrl.Text = "Include the following special characters"
            __ctrl.Enabled = False
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlSpecialChars() As TextBox
            Dim __ctrl As TextBox = New TextBox()
            Me.SpecialChars = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "SpecialChars"
            __ctrl.Width = New Unit(250.0, UnitType.Pixel)
            __ctrl.MaxLength = 30
            __ctrl.Enabled = False
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlIncludeBrackets() As CheckBox
            Dim __ctrl As CheckBox = New CheckBox()
            Me.IncludeBrackets = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "IncludeBrackets"
            __ctrl.Text = "Include the following brackets"
            __ctrl.Enabled = False
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlBracketChars() As TextBox
            Dim __ctrl As TextBox = New TextBox()
            Me.BracketChars = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "BracketChars"
            __ctrl.Width = New Unit(250.0, UnitType.Pixel)
            __ctrl.MaxLength = 15
            __ctrl.Enabled = False
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlGeneratePattern() As CheckBox
            Dim __ctrl As CheckBox = New CheckBox()
            Me.GeneratePattern = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "GeneratePattern"
            __ctrl.AutoPostBack = True
            __ctrl.Enabled = False
            __ctrl.Text = "Generate based on a pattern of upper and lowercase letters, and numbers"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlPattern() As TextBox
            Dim __ctrl As TextBox = New TextBox()
            Me.Pattern = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "Pattern"
            __ctrl.Width = New Unit(250.0, UnitType.Pixel)
            __ctrl.MaxLength = 30
            __ctrl.Enabled = False
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlAlphaSpecPage() As Telerik.Web.UI.RadPageView
            Dim __ctrl As Telerik.Web.UI.RadPageView = New Telerik.Web.UI.RadPageView()
            Me.AlphaSpecPage = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "AlphaSpecPage"
            Dim alphaSpecialCheck As CheckBox
            Dim specialCharsCheck As CheckBox
            Dim specialCharsText As TextBox
            Dim bracketsCheck As CheckBox
            Dim bracketCharsText As TextBox
            Dim patternCheck As CheckBox
            Dim patternText As TextBox
            Dim minLengthText As TextBox
            Dim maxLengthText As TextBox
            Dim lowerCaseCheck As CheckBox
            Dim upperCaseCheck As CheckBox
            Dim numberCheck As CheckBox
            Dim higherRatioCheck As CheckBox
            Dim ambiguousCheck As CheckBox
            Dim excludeCharsText As TextBox
            Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                " & vbCrLf & "                <div style=""padding: 15px;"">" & vbCrLf & "                " & vbCrLf & "                    "))
            alphaSpecialCheck = Me.__BuildControlIncludeAlphaSpecial()
            __parser.AddParsedSubObject(alphaSpecialCheck)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(3046, 271, True))
            minLengthText = Me.__BuildControlMinLength()
            __parser.AddParsedSubObject(minLengthText)
            __parser.AddParsedSubObject(New LiteralControl(" Min "))
            maxLengthText = Me.__BuildControlMaxLength()
            __parser.AddParsedSubObject(maxLengthText)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(3317, 314, True))
            lowerCaseCheck = Me.__BuildControlLowerCaseChars()
            __parser.AddParsedSubObject(lowerCaseCheck)
            __parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                <td style=""width: 10px;""></td>" & vbCrLf & "                                <td>"))
            upperCaseCheck = Me.__BuildControlUpperCaseChars()
            __parser.AddParsedSubObject(upperCaseCheck)
            __parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                <td style=""width: 10px;""></td>" & vbCrLf & "                                <td>"))
            numberCheck = Me.__BuildControlNumberChars()
            __parser.AddParsedSubObject(numberCheck)
            __parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                            </tr>" & vbCrLf & "                        </table>" & vbCrLf & vbCrLf & "                         <table>" & vbCrLf & "                            <tr>" & vbCrLf & "                                <td>"))
            higherRatioCheck = Me.__BuildControlIncludeHigherAlphaRatio()
            __parser.AddParsedSubObject(higherRatioCheck)
            __parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                            </tr>" & vbCrLf & "                        </table>" & vbCrLf & "                        <table>" & vbCrLf & "                            <tr>" & vbCrLf & "                                <td>"))
            ambiguousCheck = Me.__BuildControlIncludeAmbiguousChars()
            __parser.AddParsedSubObject(ambiguousCheck)
            __parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                            </tr>" & vbCrLf & "                        </table>" & vbCrLf & "                         <br />" & vbCrLf & "                         Exclude the following characters and numerics<br />" & vbCrLf & "                         "))
            excludeCharsText = Me.__BuildControlPG_ExcludeChars()
            __parser.AddParsedSubObject(excludeCharsText)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(3631, 269, True))
            specialCharsCheck = Me.__BuildControlIncludeSpecialChars()
            __parser.AddParsedSubObject(specialCharsCheck)
            __parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                            </tr>" & vbCrLf & "                            <tr>" & vbCrLf & "                                <td>"))
            specialCharsText = Me.__BuildControlSpecialChars()
            __parser.AddParsedSubObject(specialCharsText)
            __parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                            </tr>" & vbCrLf & "                            <tr>" & vbCrLf & "                                <td><br />"))
            bracketsCheck = Me.__BuildControlIncludeBrackets()
            __parser.AddParsedSubObject(bracketsCheck)
            __parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                            </tr>" & vbCrLf & "                            <tr>" & vbCrLf & "                                <td>"))
            bracketCharsText = Me.__BuildControlBracketChars()
            __parser.AddParsedSubObject(bracketCharsText)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(3900, 337, True))
            patternCheck = Me.__BuildControlGeneratePattern()
            __parser.AddParsedSubObject(patternCheck)
            __parser.AddParsedSubObject(New LiteralControl("<br />" & vbCrLf & "                        "))
            patternText = Me.__BuildControlPattern()
            __parser.AddParsedSubObject(patternText)
            __parser.AddParsedSubObject(New LiteralControl("<br />" & vbCrLf & "                        l for Lowercase, u for uppercase, and n for numbers i.e. ullllnnnnllllnnnn" & vbCrLf & "                    </fieldset>     " & vbCrLf & vbCrLf & "                </div>" & vbCrLf & vbCrLf & "            "))
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlIncludeWordPhrases() As CheckBox
            Dim __ctrl As CheckBox = New CheckBox()
            Me.IncludeWordPhrases = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "IncludeWordPhrases"
            __ctrl.Text = "Include Word Phrases"
            __ctrl.AutoPostBack = True
            __ctrl.Enabled = False
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlNumberOfWords() As TextBox
            Dim __ctrl As TextBox = New TextBox()
            Me.NumberOfWords = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "NumberOfWords"
            __ctrl.Width = New Unit(50.0, UnitType.Pixel)
            __ctrl.Enabled = False
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlMaxWordLength() As TextBox
            Dim __ctrl As TextBox = New TextBox()
            Me.MaxWordLength = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "MaxWordLength"
            __ctrl.Width = New Unit(50.0, UnitType.Pixel)
            __ctrl.Enabled = False
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlPrefixItem() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Value = "P"
            __ctrl.Text = "Prefix Words to Alphanumerics & Special Characters"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlAppendItem() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Value = "A"
            __ctrl.Text = "Append Words to Alphanumerics & Special Characters"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlInsertItem() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Value = "I"
            __ctrl.Text = "Insert Randomly into Alphanumerics & Special Characters"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControlPrefixAppendItems(ByVal __ctrl As ListItemCollection)
            Dim prefixItem As ListItem = Me.__BuildControlPrefixItem()
            __ctrl.Add(prefixItem)
            Dim appendItem As ListItem = Me.__BuildControlAppendItem()
            __ctrl.Add(appendItem)
            Dim insertItem As ListItem = Me.__BuildControlInsertItem()
            __ctrl.Add(insertItem)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlPrefixAppend() As RadioButtonList
            Dim __ctrl As RadioButtonList = New RadioButtonList()
            Me.PrefixAppend = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "PrefixAppend"
            __ctrl.RepeatDirection = RepeatDirection.Vertical
            __ctrl.AutoPostBack = False
            __ctrl.Enabled = False
            Me.__BuildControlPrefixAppendItems(__ctrl.Items)
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlDashesItem() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Value = "D"
            __ctrl.Text = "Separate Words with Dashes"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlSpacesItem() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Value = "S"
            __ctrl.Text = "Separate Words with Spaces"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlNoSeparationItem() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Value = "N"
            __ctrl.Text = "No Separation"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControlSeparatorItems(ByVal __ctrl As ListItemCollection)
            Dim dashesItem As ListItem = Me.__BuildControlDashesItem()
            __ctrl.Add(dashesItem)
            Dim spacesItem As ListItem = Me.__BuildControlSpacesItem()
            __ctrl.Add(spacesItem)
            Dim noSeparationItem As ListItem = Me.__BuildControlNoSeparationItem()
            __ctrl.Add(noSeparationItem)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlSeparateWords() As RadioButtonList
            Dim __ctrl As RadioButtonList = New RadioButtonList()
            Me.SeparateWords = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "SeparateWords"
            __ctrl.RepeatDirection = RepeatDirection.Vertical
            __ctrl.AutoPostBack = False
            __ctrl.Enabled = False
            Me.__BuildControlSeparatorItems(__ctrl.Items)
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlWordPhrasePage() As Telerik.Web.UI.RadPageView
            Dim __ctrl As Telerik.Web.UI.RadPageView = New Telerik.Web.UI.RadPageView()
            Me.WordPhrasePage = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "WordPhrasePage"
            Dim wordPhrasesCheck As CheckBox
            Dim numberOfWordsText As TextBox
            Dim maxWordLengthText As TextBox
            Dim prefixAppendList As RadioButtonList
            Dim separateWordsList As RadioButtonList
            Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            <div style=""padding: 15px;"">" & vbCrLf & "        " & vbCrLf & "                "))
            wordPhrasesCheck = Me.__BuildControlIncludeWordPhrases()
            __parser.AddParsedSubObject(wordPhrasesCheck)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(4237, 466, True))
            numberOfWordsText = Me.__BuildControlNumberOfWords()
            __parser.AddParsedSubObject(numberOfWordsText)
            __parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                            </tr>" & vbCrLf & "                            <tr>" & vbCrLf & "                                <td style=""width: 150px;"">Maximum Word Length : </td>" & vbCrLf & "                                <td>"))
            maxWordLengthText = Me.__BuildControlMaxWordLength()
            __parser.AddParsedSubObject(maxWordLengthText)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(4703, 478, True))
            prefixAppendList = Me.__BuildControlPrefixAppend()
            __parser.AddParsedSubObject(prefixAppendList)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(5181, 418, True))
            separateWordsList = Me.__BuildControlSeparateWords()
            __parser.AddParsedSubObject(separateWordsList)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(5599, 260, True))
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadMultiPage1() As Telerik.Web.UI.RadMultiPage
            Dim __ctrl As Telerik.Web.UI.RadMultiPage = New Telerik.Web.UI.RadMultiPage()
            Me.RadMultiPage1 = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "RadMultiPage1"
            __ctrl.SelectedIndex = 0
            Dim alphaSpecView As Telerik.Web.UI.RadPageView
            Dim wordPhraseView As Telerik.Web.UI.RadPageView
            Dim __parser As IParserAccessor
            __ctrl.Width = New Unit(580.0, UnitType.Pixel)
            __ctrl.CssClass = "multiPage"
            __parser = CType(__ctrl, IParserAccessor)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "        <!-- Beginning of Alphanumerics & Special Characters Tab -->" & vbCrLf & "            "))
            alphaSpecView = Me.__BuildControlAlphaSpecPage()
            __parser.AddParsedSubObject(alphaSpecView)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "        <!-- End of Alphanumerics & Special Characters Tab -->" & vbCrLf & vbCrLf & "        <!-- Beginning of Word Phrases Tab -->" & vbCrLf & "            "))
            wordPhraseView = Me.__BuildControlWordPhrasePage()
            __parser.AddParsedSubObject(wordPhraseView)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "        <!-- End of Word Phrases Tab -->" & vbCrLf & "        "))
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlButton2() As LinkButton
            Dim __ctrl As LinkButton = New LinkButton()
            Me.Button2 = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "Button2"
            __ctrl.CssClass = "stLink2"
            __ctrl.Text = "Close"
            __ctrl.OnClientClick = "CloseWnd();return false;"
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "margin-right: 36px;")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlMainPanel() As Telerik.Web.UI.RadAjaxPanel
            Dim __ctrl As Telerik.Web.UI.RadAjaxPanel = New Telerik.Web.UI.RadAjaxPanel()
            Me.MainPanel = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "MainPanel"
            Dim titleImage As Image
            Dim tabStrip As Telerik.Web.UI.RadTabStrip
            Dim multiPage As Telerik.Web.UI.RadMultiPage
            Dim closeButton As LinkButton
            Dim __parser As IParserAccessor
            __ctrl.Width = New Unit(100.0, UnitType.Percentage)
            __ctrl.Height = New Unit(100.0, UnitType.Percentage)
            __ctrl.CssClass = "mainPanel"
            __parser = CType(__ctrl, IParserAccessor)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        <div id=""innerPageContainer"" class=""innerPageContainer"">" & vbCrLf & "     <div id=""paddingContainer"" class=""paddingContainer"">" & vbCrLf & "         <div class=""title"">"))
            titleImage = Me.__BuildControlImage2()
            __parser.AddParsedSubObject(titleImage)
            __parser.AddParsedSubObject(New LiteralControl("&nbsp;Password Generator Policy Options</div> " & vbCrLf & "    <div class=""line"" style=""width: 310px;""></div>  " & vbCrLf & "        <br />" & vbCrLf & "        Below are the settings applied for the selected Password Generator Policy.<br /><br />" & vbCrLf & vbCrLf & "        "))
            tabStrip = Me.__BuildControlRadTabStrip1()
            __parser.AddParsedSubObject(tabStrip)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        <!-- no spaces between the tabstrip and multipage, in order to remove unnecessary whitespace -->" & vbCrLf & "        "))
            multiPage = Me.__BuildControlRadMultiPage1()
            __parser.AddParsedSubObject(multiPage)
            __parser.AddParsedSubObject(New LiteralControl(" " & vbCrLf & "        </div>" & vbCrLf & "                </div>" & vbCrLf & "        " & vbCrLf & "    <div id=""popupFooter"" class=""popupFooter"">" & vbCrLf & "        "))
            closeButton = Me.__BuildControlButton2()
            __parser.AddParsedSubObject(closeButton)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    </div> " & vbCrLf & vbCrLf & "            "))
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlform1() As HtmlForm
            Dim __ctrl As HtmlForm = New HtmlForm()
            Me.form1 = __ctrl
            __ctrl.ID = "form1"
            Dim scriptManager As Telerik.Web.UI.RadScriptManager
            Dim ajaxPanel As Telerik.Web.UI.RadAjaxPanel
            Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            scriptManager = Me.__BuildControlRadScriptManager1()
            __parser.AddParsedSubObject(scriptManager)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    " & vbCrLf & "<div id=""outerPageContainer"" class=""outerPageContainer"" style=""overflow: auto !important;"">" & vbCrLf & "        "))
            ajaxPanel = Me.__BuildControlMainPanel()
            __parser.AddParsedSubObject(ajaxPanel)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        </div>" & vbCrLf & "    "))
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As help_passwordgenerator_aspx)
            __ctrl.ViewStateEncryptionMode = ViewStateEncryptionMode.Always
            Me.InitializeCulture()
            Dim pageHead As HtmlHead
            Dim codeBlock As Telerik.Web.UI.RadCodeBlock
            Dim pageForm As HtmlForm
            Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html>" & vbCrLf & vbCrLf))
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf))
            pageHead = Me.__BuildControlHead1()
            __parser.AddParsedSubObject(pageHead)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<body>" & vbCrLf))
            codeBlock = Me.__BuildControlRadCodeBlock1()
            __parser.AddParsedSubObject(codeBlock)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            pageForm = Me.__BuildControlform1()
            __parser.AddParsedSubObject(pageForm)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>"))
        End Sub

        <DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            Me.SetStringResourcePointer(__stringResource, 0)
            Me.__BuildControlTree(Me)
            Me.AddWrappedFileDependencies(__fileDependencies)
            Me.Request.ValidateInput()
        End Sub

        <DebuggerNonUserCode()>
        Public Overrides Function GetTypeHashCode() As Integer
            Return -388272523
        End Function

        <DebuggerNonUserCode()>
        Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
            MyBase.ProcessRequest(context)
        End Sub
    End Class
End Namespace

Imports System.Text.RegularExpressions
Imports Xunit

''' <summary>~/passwords/shared/addpassword.aspx: the password-type and reset-script lists, and the privileged accounts per folder.</summary>
<Collection("site")>
Public Class AddPasswordTests

    Private Const Url As String = "/passwords/shared/addpassword.aspx"

    Private Shared Function Id(ByVal sql As String) As Integer
        Return CInt(Database.Scalar(sql))
    End Function

    ''' <summary>The options of one select of the page.</summary>
    Private Shared Function Options(ByVal page As String, ByVal name As String) As String
        Return Regex.Match(page, "<select[^>]*name=""" & Regex.Escape(name) & """[\s\S]*?</select>").Value
    End Function

    <Fact>
    Public Sub TheListsAreFilledFromTheDatabase()
        Dim tag As String = Guid.NewGuid().ToString("N").Substring(0, 8)
        Dim typeId = Id("INSERT INTO accounttypes (accounttype) VALUES ('Type " & tag & "') RETURNING accounttypeid")
        Dim scriptId = Id("INSERT INTO scripts (scriptname) VALUES ('Reset " & tag & "') RETURNING scriptid")
        Dim page As String = New Browser().Get(Url)
        Assert.Matches("value=""" & typeId & """>\s*Type " & tag, Options(page, "ucInfo$PasswordTypes"))
        Assert.Contains("-- Please select password type --", Options(page, "ucInfo$PasswordTypes"))
        Assert.Matches("value=""" & scriptId & """>\s*Reset " & tag, Options(page, "Scripts"))
    End Sub

    <Fact>
    Public Sub ChoosingAFolderListsThePrivilegedAccountsKeptInsideIt()
        Dim tag As String = Guid.NewGuid().ToString("N").Substring(0, 8)
        Dim NewList = Function(name As String, isFolder As Integer, parent As Integer) As Integer
                          Dim listId = Id("INSERT INTO passwordlists (passwordlist, folder, passwordstrengthpolicyid, passwordgeneratorid) VALUES ('" & name & tag & "', " & isFolder & "::boolean, 1, 0) RETURNING passwordlistid")
                          If parent > 0 Then Database.Scalar("INSERT INTO treeviewstate (parentlistid, passwordlistid) VALUES (" & parent & ", " & listId & ")")
                          Return listId
                      End Function
        Dim NewAccount = Sub(name As String, listId As Integer)
                             Dim passwordId = Id("INSERT INTO passwords (passwordlistid, title) VALUES (" & listId & ", 'pw') RETURNING passwordid")
                             Database.Scalar("INSERT INTO privilegedaccounts (description, passwordid) VALUES ('" & name & tag & "', " & passwordId & ")")
                         End Sub
        Dim folder = NewList("Folder ", 1, 0), subFolder = NewList("Sub ", 1, folder), other = NewList("Other ", 1, 0)
        NewAccount("InList ", NewList("List ", 0, folder))
        NewAccount("InSubFolder ", NewList("SubList ", 0, subFolder))
        NewAccount("Elsewhere ", NewList("OtherList ", 0, other))
        Dim browser As New Browser()
        Assert.DoesNotContain("InList " & tag, Options(browser.Get(Url), "PrivilegedAccounts"))
        Dim accounts As String = Options(browser.PostBack(Url, "ucInfo$Folders", "ucInfo$Folders", CStr(folder)), "PrivilegedAccounts")
        Assert.Contains("-- Select Privileged Account --", accounts)
        Assert.Contains("InList " & tag, accounts)
        Assert.Contains("InSubFolder " & tag, accounts)
        Assert.DoesNotContain("Elsewhere " & tag, accounts)
        ' The lists filled on the first load stay filled after the folder postback.
        Assert.Contains("-- Select Password Reset Script --", Options(browser.Page, "Scripts"))
    End Sub

End Class

Imports Telerik.Web.UI

''' <summary>Each user's layout of a grid (page size, 0 = no paging, and hidden columns), per screen resolution.</summary>
Partial Public Class GridSetting

    Public Shared Sub LoadGridSettings(ByVal GridName As String, ByVal ScreenResolution As String, ByVal Grid As RadGrid)
        ' ForUser binds the session UserID to @p0, so GridName and resolution bind to @p1 and @p2.
        ' A Nothing resolution is read and stored as "".
        Dim settings As DataTable = Database.Query("SELECT PageSize, HiddenColumns FROM [GridSettings] WHERE UserID = @p0 AND GridName = @p1 AND ScreenResolution = @p2", Database.ForUser(GridName, If(ScreenResolution, "")))
        ' With no saved row, the grid keeps its own layout.
        If settings.Rows.Count = 0 Then Exit Sub
        Dim pageSize As Integer = CInt(settings.Rows(0)("PageSize"))
        ' A page size of 0 turns paging off and leaves the grid's PageSize as it was.
        Grid.AllowPaging = pageSize <> 0
        If pageSize <> 0 Then Grid.PageSize = pageSize
        Dim hidden As String() = settings.Rows(0)("HiddenColumns").ToString().Split(","c)
        For Each column As GridColumn In Grid.MasterTableView.Columns
            ' Columns without a UniqueName keep their visibility. Every other column is shown
            ' unless it is named in the saved list.
            If column.UniqueName <> "" Then column.Visible = Not hidden.Contains(column.UniqueName)
        Next
    End Sub

    Public Shared Sub SaveGridSettings(ByVal GridName As String, ByVal ScreenResolution As String, ByVal Grid As RadGrid, ByVal PageSize As String)
        Dim hidden As String = String.Join(",", Grid.MasterTableView.Columns.Cast(Of GridColumn)().Where(Function(c) Not c.Visible AndAlso c.UniqueName <> "").Select(Function(c) c.UniqueName))
        ' Deleting then inserting keeps one row per user, grid and resolution. Val turns a blank
        ' or non-numeric page size into 0, meaning no paging.
        Database.Execute("DELETE FROM [GridSettings] WHERE UserID = @p0 AND GridName = @p1 AND ScreenResolution = @p2", Database.ForUser(GridName, If(ScreenResolution, "")))
        Database.Execute("INSERT INTO [GridSettings] (UserID, GridName, ScreenResolution, PageSize, HiddenColumns) VALUES (@p0, @p1, @p2, @p3, @p4)", Database.ForUser(GridName, If(ScreenResolution, ""), CInt(Val(PageSize)), hidden))
    End Sub

End Class

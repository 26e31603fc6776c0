// Stand-in for Telerik.Web.UI: RadGrid with its table view, columns, items, settings and event args.
// The grid asks for data through NeedDataSource (first render, Rebind, its own paging/sorting/filter postbacks),
// binds it into GridDataItem rows (template columns instantiate ItemTemplate per row; bound columns write text),
// raises ItemDataBound and ItemCommand, keeps data keys, row count and selection in view state so rows and their
// controls come back on postback, and renders a plain HTML table with header sort links, a filter row, row
// selection check boxes and a pager. Client-only settings (ClientSettings, FilterMenu, ...) are kept as data.
using System;
using System.Collections;
using System.Collections.Generic;
using System.Collections.ObjectModel;
using System.Collections.Specialized;
using System.ComponentModel;
using System.Data;
using System.Globalization;
using System.Linq;
using System.Web;
using System.Web.UI;
using System.Web.UI.WebControls;

namespace Telerik.Web.UI
{
    /// <summary>
    /// Rows survive a postback in one of two ways: LoadViewState rebuilds them, empty, from the
    /// saved row count when nothing has bound yet, or, when no row count came back, OnLoad binds
    /// again with PostbackViewStateNotPersisted and then reapplies the posted check box selection.
    /// Bind raises NeedDataSource, filters and sorts DataSource through Rows, clamps the page
    /// index, sets Bound and hands one page of rows to CreateItems, which is also where
    /// ItemDataBound fires. Posted filter text and selection are read in LoadPostData only because
    /// OnPreRender registers the grid for it, and a changed filter becomes a DataView LIKE
    /// expression and goes back to the first page. Sort, page, expand and filter links post back
    /// arguments that RaisePostBackEvent handles, and OnPreRender binds once if nothing else did.
    /// </summary>
    public enum GridPagerMode { NextPrev, NumericPages, NextPrevAndNumeric, Advanced, NextPrevNumericAndAdvanced, Slider }
    public enum GridSortOrder { None, Ascending, Descending }
    public enum GridChildLoadMode { ServerBind, ServerOnDemand, Client, Conditional }
    public enum GridRebindReason { InitialLoad, ExplicitRebind, PostBackEvent, PostbackViewStateNotPersisted }
    public enum AnimationType { None, Linear, OutQuint, OutExpo }

    public class AnimationSettings
    {
        public int Duration { get; set; } = 300;
        public AnimationType Type { get; set; }
    }

    // ---- settings objects (client-side behaviour in Telerik: kept as data) ----
    public class GridResizing
    {
        public bool AllowColumnResize { get; set; }
        public bool AllowResizeToFit { get; set; }
        public bool AllowRowResize { get; set; }
        public bool ClipCellContentOnResize { get; set; } = true;
        public bool EnableRealTimeResize { get; set; }
        public bool ResizeGridOnColumnResize { get; set; }
    }
    public class GridSelecting
    {
        /// <summary>When set, each row gets a check box whose posted state fills RadGrid.SelectedItems.</summary>
        public bool AllowRowSelect { get; set; }
        public bool EnableDragToSelectRows { get; set; } = true;
    }
    public class GridScrolling { public bool AllowScroll { get; set; } public bool UseStaticHeaders { get; set; } }
    public class GridClientSettings
    {
        public enum GridColumnsReorderMethod { Swap, Reorder }
        public bool EnableRowHoverStyle { get; set; }
        public bool AllowColumnsReorder { get; set; }
        public bool ReorderColumnsOnClient { get; set; }
        public GridColumnsReorderMethod ColumnsReorderMethod { get; set; }
        public bool AllowRowsDragDrop { get; set; }
        [PersistenceMode(PersistenceMode.InnerProperty)] public GridResizing Resizing { get; } = new GridResizing();
        [PersistenceMode(PersistenceMode.InnerProperty)] public GridSelecting Selecting { get; } = new GridSelecting();
        [PersistenceMode(PersistenceMode.InnerProperty)] public GridScrolling Scrolling { get; } = new GridScrolling();
    }
    /// <summary>
    /// CaseSensitive is stored but never read in this stub, so column filtering ignores it. Telerik
    /// applies this setting to filtering.
    /// </summary>
    public class GridGroupingSettings { public bool CaseSensitive { get; set; } = true; }
    public class GridPagerStyle { public GridPagerMode Mode { get; set; } = GridPagerMode.NextPrevAndNumeric; public bool AlwaysVisible { get; set; } }
    public class GridHeaderStyle : TableItemStyle { }
    /// <summary>The grid's filter menu (client-side in Telerik): a settings holder accepting expando attributes.</summary>
    [ParseChildren(true), PersistChildren(false)]
    public class GridFilterMenu : RadWebControl
    {
        [PersistenceMode(PersistenceMode.InnerProperty)] public AnimationSettings CollapseAnimation { get; } = new AnimationSettings();
        [PersistenceMode(PersistenceMode.InnerProperty)] public AnimationSettings ExpandAnimation { get; } = new AnimationSettings();
        protected override void Render(HtmlTextWriter writer) { }
    }
    public class GridRelationFields { public string MasterKeyField { get; set; } public string DetailKeyField { get; set; } }
    public class GridTableViewRelation : List<GridRelationFields> { }
    public class GridNestedViewSettings
    {
        public string DataSourceID { get; set; }
        [PersistenceMode(PersistenceMode.InnerProperty)] public GridTableViewRelation ParentTableRelation { get; } = new GridTableViewRelation();
    }

    public class GridSortExpression
    {
        public GridSortExpression() { }
        public GridSortExpression(string fieldName, GridSortOrder order) { FieldName = fieldName; SortOrder = order; }
        public string FieldName { get; set; }
        public GridSortOrder SortOrder { get; set; } = GridSortOrder.Ascending;
        public override string ToString() => "[" + FieldName + "]" + (SortOrder == GridSortOrder.Descending ? " DESC" : " ASC");
    }
    public class GridSortExpressionCollection : List<GridSortExpression>
    {
        public void AddSortExpression(GridSortExpression e) { RemoveAll(x => x.FieldName == e.FieldName); if (e.SortOrder != GridSortOrder.None) Add(e); }
        public void AddSortExpression(string expression)
        {
            var p = expression.Trim().Split(' ');
            AddSortExpression(new GridSortExpression(p[0], p.Length > 1 && p[1].Equals("DESC", StringComparison.OrdinalIgnoreCase) ? GridSortOrder.Descending : GridSortOrder.Ascending));
        }
        public GridSortOrder OrderOf(string field) => this.FirstOrDefault(x => x.FieldName == field)?.SortOrder ?? GridSortOrder.None;
        public string GetSortString() => string.Join(", ", this.Select(x => x.ToString()));
    }

    // ---- event args ----
    public class GridNeedDataSourceEventArgs : EventArgs
    {
        public GridNeedDataSourceEventArgs(GridRebindReason reason) { RebindReason = reason; }
        public GridRebindReason RebindReason { get; }
    }
    public delegate void GridNeedDataSourceEventHandler(object sender, GridNeedDataSourceEventArgs e);
    public class GridItemEventArgs : EventArgs
    {
        public GridItemEventArgs(GridItem item) { Item = item; }
        public GridItem Item { get; }
    }
    public delegate void GridItemEventHandler(object sender, GridItemEventArgs e);
    public class GridCommandEventArgs : CommandEventArgs
    {
        public GridCommandEventArgs(GridItem item, object commandSource, CommandEventArgs args) : base(args) { Item = item; CommandSource = commandSource; }
        public GridItem Item { get; }
        public object CommandSource { get; }
        public bool Canceled { get; set; }
    }
    public delegate void GridCommandEventHandler(object sender, GridCommandEventArgs e);
    public class GridDragDropEventArgs : EventArgs
    {
        public IList<GridDataItem> DraggedItems { get; } = new List<GridDataItem>();
        public GridDataItem DestDataItem { get; set; }
        public string DropPosition { get; set; }
    }
    public delegate void GridDragDropEventHandler(object sender, GridDragDropEventArgs e);

    // ---- columns ----
    /// <summary>Reads a System.Type from markup ("System.String").</summary>
    public class GridDataTypeConverter : TypeConverter
    {
        public override bool CanConvertFrom(ITypeDescriptorContext c, Type t) => t == typeof(string) || base.CanConvertFrom(c, t);
        public override object ConvertFrom(ITypeDescriptorContext c, CultureInfo culture, object value) =>
            value is string s ? Type.GetType(s.Trim(), true, true) : base.ConvertFrom(c, culture, value);
    }

    /// <summary>Generated builders cast a column to IParserAccessor; its inner tags stay properties (templates), not parsed children.</summary>
    [ParseChildren(true)]
    public abstract class GridColumn : IParserAccessor
    {
        void IParserAccessor.AddParsedSubObject(object obj) { }
        private TableItemStyle headerStyle, itemStyle;
        public string UniqueName { get; set; } = "";
        public string HeaderText { get; set; } = "";
        public string HeaderTooltip { get; set; }
        public string HeaderImageUrl { get; set; }
        public virtual string DataField { get; set; } = "";
        public string SortExpression { get; set; } = "";
        [TypeConverter(typeof(GridDataTypeConverter))] public Type DataType { get; set; } = typeof(string);
        [PersistenceMode(PersistenceMode.InnerProperty)] public TableItemStyle HeaderStyle => headerStyle ?? (headerStyle = new TableItemStyle());
        [PersistenceMode(PersistenceMode.InnerProperty)] public TableItemStyle ItemStyle => itemStyle ?? (itemStyle = new TableItemStyle());
        public bool Visible { get; set; } = true;
        public bool Display { get; set; } = true;
        public bool Reorderable { get; set; } = true;
        public bool Resizable { get; set; } = true;
        public bool AutoPostBackOnFilter { get; set; }
        public virtual bool AllowFiltering { get; set; } = true;
        public virtual bool AllowSorting { get; set; } = true;
        public Unit FilterControlWidth { get; set; }
        /// <summary>The text typed in this column's filter box (kept by the table view across postbacks).</summary>
        public string CurrentFilterValue { get; set; } = "";
        public GridTableView Owner { get; internal set; }
        internal bool Shown => Visible && Display;
        /// <summary>Fills a data cell when the row is created (templates) and when it is bound (data).</summary>
        public virtual void InitializeCell(TableCell cell, GridItem item) { }
        public virtual void BindCell(TableCell cell, GridItem item) { }
        internal string FilterField => DataField.Length > 0 ? DataField : null;
    }

    public class GridEditableColumn : GridColumn
    {
        public bool ConvertEmptyStringToNull { get; set; } = true;
        public bool ReadOnly { get; set; }
    }

    public class GridBoundColumn : GridEditableColumn
    {
        public string DataFormatString { get; set; } = "";
        private const string EmptyDataText = "&nbsp;";
        public bool HtmlEncode { get; set; } = true;
        public override void BindCell(TableCell cell, GridItem item)
        {
            var v = DataField.Length > 0 && item.DataItem != null ? DataBinder.GetPropertyValue(item.DataItem, DataField) : null;
            if (v == null || v is DBNull || (v is string s && s.Length == 0)) { cell.Text = EmptyDataText; return; }
            var text = DataFormatString.Length > 0 ? string.Format(CultureInfo.CurrentCulture, DataFormatString, v) : Convert.ToString(v, CultureInfo.CurrentCulture);
            cell.Text = HtmlEncode ? HttpUtility.HtmlEncode(text) : text;
        }
    }

    public class GridDateTimeColumn : GridBoundColumn { public GridDateTimeColumn() { DataType = typeof(DateTime); } }

    public class GridTemplateColumn : GridEditableColumn
    {
        [TemplateContainer(typeof(GridItem)), PersistenceMode(PersistenceMode.InnerProperty), Browsable(false)]
        public ITemplate ItemTemplate { get; set; }
        /// <summary>
        /// This stub never instantiates HeaderTemplate, because RenderHeader writes only HeaderText
        /// and an optional image. Telerik instantiates the template in the column's header cell.
        /// </summary>
        [TemplateContainer(typeof(GridItem)), PersistenceMode(PersistenceMode.InnerProperty), Browsable(false)]
        public ITemplate HeaderTemplate { get; set; }
        public override void InitializeCell(TableCell cell, GridItem item) => ItemTemplate?.InstantiateIn(cell);
    }

    /// <summary>Row drag handle column: drag and drop is client-side, so the cell stays empty.</summary>
    public class GridDragDropColumn : GridColumn { }

    public class GridColumnCollection : Collection<GridColumn>
    {
        private readonly GridTableView owner;
        public GridColumnCollection(GridTableView owner) { this.owner = owner; }
        protected override void InsertItem(int index, GridColumn item) { item.Owner = owner; base.InsertItem(index, item); }
        public GridColumn FindByUniqueName(string name) => this.FirstOrDefault(c => string.Equals(c.UniqueName, name, StringComparison.Ordinal)) ?? throw new ArgumentException("Cannot find a column with UniqueName '" + name + "'");
    }

    // ---- items ----
    public class GridDataKeyArray : List<Hashtable> { }

    /// <summary>A grid row: naming container and data item container of the controls its templates create.</summary>
    public class GridItem : TableRow, INamingContainer, IDataItemContainer
    {
        internal GridItem(GridTableView owner, int itemIndex) { OwnerTableView = owner; ItemIndex = itemIndex; }
        public GridTableView OwnerTableView { get; }
        public int ItemIndex { get; }
        public object DataItem { get; set; }
        public int DataItemIndex => ItemIndex;
        public int DisplayIndex => ItemIndex;
        public virtual bool Selected { get => ViewState["Selected"] is bool b && b; set => ViewState["Selected"] = value; }
        public bool Expanded { get => ViewState["Expanded"] is bool b && b; set => ViewState["Expanded"] = value; }
        public RadGrid OwnerGrid => OwnerTableView.OwnerGrid;
        protected override bool OnBubbleEvent(object source, EventArgs args)
        {
            if (args is CommandEventArgs ce && !(args is GridCommandEventArgs)) { RaiseBubbleEvent(this, new GridCommandEventArgs(this, source, ce)); return true; }
            return false;
        }
    }

    public class GridDataItem : GridItem
    {
        internal GridDataItem(GridTableView owner, int itemIndex) : base(owner, itemIndex) { }
        /// <summary>The cell of the column with this UniqueName.</summary>
        public TableCell this[string columnUniqueName] => Cells[OwnerTableView.Columns.IndexOf(OwnerTableView.Columns.FindByUniqueName(columnUniqueName))];
        public TableCell this[GridColumn column] => Cells[OwnerTableView.Columns.IndexOf(column)];
        public object GetDataKeyValue(string keyName) => OwnerTableView.DataKeyValues[ItemIndex][keyName];
        public GridNestedViewItem ChildItem { get; internal set; }
        protected override void RenderContents(HtmlTextWriter w)
        {
            var grid = OwnerGrid;
            if (OwnerTableView.NestedViewTemplate != null)
            {
                w.RenderBeginTag(HtmlTextWriterTag.Td);
                w.AddAttribute(HtmlTextWriterAttribute.Href, Page.ClientScript.GetPostBackClientHyperlink(grid, "Expand$" + ItemIndex));
                w.AddAttribute(HtmlTextWriterAttribute.Class, Expanded ? "rgCollapse" : "rgExpand");
                w.RenderBeginTag(HtmlTextWriterTag.A);
                w.Write(Expanded ? "-" : "+");
                w.RenderEndTag();
                w.RenderEndTag();
            }
            if (grid.SelectionEnabled)
            {
                w.RenderBeginTag(HtmlTextWriterTag.Td);
                w.AddAttribute(HtmlTextWriterAttribute.Type, "checkbox");
                w.AddAttribute(HtmlTextWriterAttribute.Name, grid.UniqueID + "$Select");
                w.AddAttribute(HtmlTextWriterAttribute.Value, ItemIndex.ToString(CultureInfo.InvariantCulture));
                if (Selected) w.AddAttribute(HtmlTextWriterAttribute.Checked, "checked");
                w.RenderBeginTag(HtmlTextWriterTag.Input);
                w.RenderEndTag();
                w.RenderEndTag();
            }
            for (int i = 0; i < Cells.Count && i < OwnerTableView.Columns.Count; i++)
            {
                var col = OwnerTableView.Columns[i];
                if (!col.Shown) continue;
                var cell = Cells[i];
                cell.MergeStyle(col.ItemStyle);
                cell.RenderControl(w);
            }
        }
    }

    /// <summary>The row under a data item holding the table view's NestedViewTemplate (shown when expanded).</summary>
    public class GridNestedViewItem : GridItem
    {
        internal GridNestedViewItem(GridTableView owner, int itemIndex) : base(owner, itemIndex) { }
        public GridDataItem ParentItem { get; internal set; }
        public TableCell NestedViewCell => Cells[0];
        protected override void Render(HtmlTextWriter writer) { if (ParentItem != null && ParentItem.Expanded) base.Render(writer); }
    }

    public class GridNoRecordsItem : GridItem { internal GridNoRecordsItem(GridTableView owner) : base(owner, -1) { } }

    public class GridItemCollection : List<GridItem> { }
    public class GridDataItemCollection : List<GridDataItem> { }

    // ---- table view ----
    [ParseChildren(true), PersistChildren(false)]
    public class GridTableView : WebControl, INamingContainer
    {
        private readonly GridColumnCollection columns;
        private GridPagerStyle pagerStyle = new GridPagerStyle();
        internal readonly GridDataItemCollection items = new GridDataItemCollection();
        public GridTableView(RadGrid owner) : base(HtmlTextWriterTag.Table) { OwnerGrid = owner; columns = new GridColumnCollection(this); }
        public RadGrid OwnerGrid { get; }
        [PersistenceMode(PersistenceMode.InnerProperty)] public GridColumnCollection Columns => columns;
        [TypeConverter(typeof(StringArrayConverter))] public string[] DataKeyNames { get; set; } = new string[0];
        [TypeConverter(typeof(StringArrayConverter))] public string[] ClientDataKeyNames { get; set; } = new string[0];
        public GridDataKeyArray DataKeyValues { get; private set; } = new GridDataKeyArray();
        [PersistenceMode(PersistenceMode.InnerProperty)] public GridPagerStyle PagerStyle { get => pagerStyle; set => pagerStyle = value ?? new GridPagerStyle(); }
        [PersistenceMode(PersistenceMode.InnerProperty)] public GridNestedViewSettings NestedViewSettings { get; } = new GridNestedViewSettings();
        [TemplateContainer(typeof(GridItem)), PersistenceMode(PersistenceMode.InnerProperty), Browsable(false)] public ITemplate NoRecordsTemplate { get; set; }
        [TemplateContainer(typeof(GridNestedViewItem)), PersistenceMode(PersistenceMode.InnerProperty), Browsable(false)] public ITemplate NestedViewTemplate { get; set; }
        private const string NoMasterRecordsText = "No records to display.";
        public bool ShowHeadersWhenNoRecords { get; set; } = true;
        public bool ShowHeader { get; set; } = true;
        /// <summary>
        /// HierarchyLoadMode is never read in this stub. CreateItems creates and binds every nested
        /// view together with its parent row, whatever the mode. In Telerik's ServerOnDemand mode,
        /// a detail is bound only when its row is expanded.
        /// </summary>
        public GridChildLoadMode HierarchyLoadMode { get; set; }
        public bool? AllowFilteringByColumn { get; set; }
        public bool? AllowPaging { get; set; }
        public bool? AllowSorting { get; set; }
        public string Name { get; set; }
        public GridSortExpressionCollection SortExpressions { get; } = new GridSortExpressionCollection();
        public string FilterExpression { get => (string)ViewState["FilterExpression"] ?? ""; set => ViewState["FilterExpression"] = value; }
        public int CurrentPageIndex { get => ViewState["Page"] is int i ? i : 0; set => ViewState["Page"] = value; }
        public int PageSize { get => OwnerGrid.PageSize; set => OwnerGrid.PageSize = value; }
        internal int VirtualItemCount { get => ViewState["Total"] is int i ? i : 0; set => ViewState["Total"] = value; }
        internal int PageCount => PageSize > 0 ? Math.Max(1, (VirtualItemCount + PageSize - 1) / PageSize) : 1;
        public GridDataItemCollection Items => items;
        public GridColumn GetColumn(string uniqueName) => columns.FindByUniqueName(uniqueName);
        public void Rebind() => OwnerGrid.Rebind();
        internal bool Paging => AllowPaging ?? OwnerGrid.AllowPaging;
        internal bool Sorting => AllowSorting ?? OwnerGrid.AllowSorting;
        internal bool Filtering => AllowFilteringByColumn ?? OwnerGrid.AllowFilteringByColumn;
        internal bool HasRows => ViewState["Rows"] is int;

        /// <summary>Builds the rows from data (binding) or, on postback, from the saved row count (the controls then
        /// get their view state back).</summary>
        internal void CreateItems(IList<object> rows, int count, bool binding)
        {
            Controls.Clear();
            items.Clear();
            if (binding) DataKeyValues = new GridDataKeyArray();
            for (int i = 0; i < count; i++)
            {
                var item = new GridDataItem(this, i);
                foreach (var col in columns) { var cell = new TableCell(); col.InitializeCell(cell, item); item.Cells.Add(cell); }
                if (binding) item.DataItem = rows[i];
                Controls.Add(item);
                items.Add(item);
                if (NestedViewTemplate != null)
                {
                    var nested = new GridNestedViewItem(this, i) { ParentItem = item, DataItem = item.DataItem };
                    var cell = new TableCell { ColumnSpan = columns.Count(c => c.Shown) + 2 };
                    NestedViewTemplate.InstantiateIn(cell);
                    nested.Cells.Add(cell);
                    item.ChildItem = nested;
                    Controls.Add(nested);
                }
                if (!binding) continue;
                var keys = new Hashtable();
                foreach (var k in DataKeyNames) keys[k.Trim()] = DataBinder.GetPropertyValue(rows[i], k.Trim());
                DataKeyValues.Add(keys);
                foreach (var col in columns) col.BindCell(item.Cells[columns.IndexOf(col)], item);
                item.DataBind();
                if (item.ChildItem != null) { SetNestedParameters(item); item.ChildItem.DataBind(); }
                OwnerGrid.OnItemDataBound(new GridItemEventArgs(item));
            }
            if (count == 0 && NoRecordsTemplate != null)
            {
                var none = new GridNoRecordsItem(this);
                var cell = new TableCell { ColumnSpan = columns.Count(c => c.Shown) + 2 };
                NoRecordsTemplate.InstantiateIn(cell);
                none.Cells.Add(cell);
                Controls.Add(none);
                if (binding) none.DataBind();
            }
            ViewState["Rows"] = count;
        }

        // NestedViewSettings: the detail data source's parameters take the parent row's key values.
        private void SetNestedParameters(GridDataItem item)
        {
            if (string.IsNullOrEmpty(NestedViewSettings.DataSourceID)) return;
            var ds = (NamingContainer?.FindControl(NestedViewSettings.DataSourceID) ?? Page?.FindControl(NestedViewSettings.DataSourceID)) as SqlDataSource;
            if (ds == null) return;
            foreach (var rel in NestedViewSettings.ParentTableRelation)
            {
                var p = ds.SelectParameters[rel.DetailKeyField];
                if (p != null) p.DefaultValue = Convert.ToString(DataBinder.GetPropertyValue(item.DataItem, rel.MasterKeyField), CultureInfo.InvariantCulture);
            }
        }

        protected override object SaveViewState() => new object[]
        {
            base.SaveViewState(), DataKeyValues.ToArray(), columns.Select(c => c.Visible).ToArray(),
            columns.Select(c => c.CurrentFilterValue).ToArray(), SortExpressions.Select(s => s.FieldName + "\n" + (int)s.SortOrder).ToArray()
        };

        protected override void LoadViewState(object savedState)
        {
            var s = (object[])savedState;
            base.LoadViewState(s[0]);
            DataKeyValues = new GridDataKeyArray();
            DataKeyValues.AddRange((Hashtable[])s[1]);
            var vis = (bool[])s[2]; var flt = (string[])s[3];
            for (int i = 0; i < columns.Count && i < vis.Length; i++) { columns[i].Visible = vis[i]; columns[i].CurrentFilterValue = flt[i]; }
            SortExpressions.Clear();
            foreach (var x in (string[])s[4]) { var p = x.Split('\n'); SortExpressions.Add(new GridSortExpression(p[0], (GridSortOrder)int.Parse(p[1]))); }
            if (HasRows && !OwnerGrid.Bound) CreateItems(null, (int)ViewState["Rows"], false);
        }

        protected override void AddAttributesToRender(HtmlTextWriter w)
        {
            base.AddAttributesToRender(w);
            w.AddAttribute(HtmlTextWriterAttribute.Class, "rgMasterTable");
            w.AddStyleAttribute(HtmlTextWriterStyle.Width, "100%");
        }

        protected override void RenderContents(HtmlTextWriter w)
        {
            var grid = OwnerGrid;
            var shown = columns.Where(c => c.Shown).ToList();
            int extra = (NestedViewTemplate != null ? 1 : 0) + (grid.SelectionEnabled ? 1 : 0);
            w.RenderBeginTag(HtmlTextWriterTag.Thead);
            if (grid.ShowHeader && ShowHeader && (items.Count > 0 || ShowHeadersWhenNoRecords))
            {
                w.RenderBeginTag(HtmlTextWriterTag.Tr);
                for (int i = 0; i < extra; i++) { w.RenderBeginTag(HtmlTextWriterTag.Th); w.RenderEndTag(); }
                foreach (var col in shown) RenderHeader(w, col);
                w.RenderEndTag();
            }
            if (Filtering)
            {
                w.AddAttribute(HtmlTextWriterAttribute.Class, "rgFilterRow");
                w.RenderBeginTag(HtmlTextWriterTag.Tr);
                for (int i = 0; i < extra; i++) { w.RenderBeginTag(HtmlTextWriterTag.Td); w.RenderEndTag(); }
                foreach (var col in shown)
                {
                    w.RenderBeginTag(HtmlTextWriterTag.Td);
                    if (col.AllowFiltering && col.FilterField != null)
                    {
                        w.AddAttribute(HtmlTextWriterAttribute.Type, "text");
                        w.AddAttribute(HtmlTextWriterAttribute.Name, grid.UniqueID + "$Filter$" + col.UniqueName);
                        w.AddAttribute(HtmlTextWriterAttribute.Value, col.CurrentFilterValue);
                        if (!col.FilterControlWidth.IsEmpty) w.AddStyleAttribute(HtmlTextWriterStyle.Width, col.FilterControlWidth.ToString());
                        if (col.AutoPostBackOnFilter) w.AddAttribute(HtmlTextWriterAttribute.Onchange, Page.ClientScript.GetPostBackEventReference(grid, "Filter"));
                        w.RenderBeginTag(HtmlTextWriterTag.Input);
                        w.RenderEndTag();
                    }
                    w.RenderEndTag();
                }
                w.RenderEndTag();
            }
            w.RenderEndTag();
            w.RenderBeginTag(HtmlTextWriterTag.Tbody);
            if (items.Count == 0 && NoRecordsTemplate == null)
            {
                w.AddAttribute(HtmlTextWriterAttribute.Class, "rgNoRecords");
                w.RenderBeginTag(HtmlTextWriterTag.Tr);
                w.AddAttribute(HtmlTextWriterAttribute.Colspan, (shown.Count + extra).ToString(CultureInfo.InvariantCulture));
                w.RenderBeginTag(HtmlTextWriterTag.Td);
                w.WriteEncodedText(NoMasterRecordsText);
                w.RenderEndTag();
                w.RenderEndTag();
            }
            foreach (Control c in Controls) c.RenderControl(w);
            w.RenderEndTag();
            if (Paging && (PageCount > 1 || PagerStyle.AlwaysVisible)) RenderPager(w, shown.Count + extra);
        }

        private void RenderHeader(HtmlTextWriter w, GridColumn col)
        {
            var th = new TableHeaderCell();
            th.ApplyStyle(OwnerGrid.HeaderStyle);
            th.MergeStyle(col.HeaderStyle);
            th.Attributes["scope"] = "col";
            if (!string.IsNullOrEmpty(col.HeaderTooltip)) th.ToolTip = col.HeaderTooltip;
            th.RenderBeginTag(w);
            if (!string.IsNullOrEmpty(col.HeaderImageUrl))
            {
                w.AddAttribute(HtmlTextWriterAttribute.Src, ResolveClientUrl(col.HeaderImageUrl));
                w.AddAttribute(HtmlTextWriterAttribute.Alt, col.HeaderText);
                w.RenderBeginTag(HtmlTextWriterTag.Img);
                w.RenderEndTag();
            }
            if (Sorting && col.AllowSorting && col.SortExpression.Length > 0)
            {
                w.AddAttribute(HtmlTextWriterAttribute.Href, Page.ClientScript.GetPostBackClientHyperlink(OwnerGrid, "Sort$" + col.SortExpression));
                var order = SortExpressions.OrderOf(col.SortExpression);
                if (order != GridSortOrder.None) w.AddAttribute(HtmlTextWriterAttribute.Class, order == GridSortOrder.Ascending ? "rgSortAsc" : "rgSortDesc");
                w.RenderBeginTag(HtmlTextWriterTag.A);
                w.Write(col.HeaderText);
                w.RenderEndTag();
            }
            else w.Write(col.HeaderText);
            th.RenderEndTag(w);
        }

        private void RenderPager(HtmlTextWriter w, int span)
        {
            int page = CurrentPageIndex, count = PageCount, size = PageSize, total = VirtualItemCount;
            w.RenderBeginTag(HtmlTextWriterTag.Tfoot);
            w.AddAttribute(HtmlTextWriterAttribute.Class, "rgPager");
            w.RenderBeginTag(HtmlTextWriterTag.Tr);
            w.AddAttribute(HtmlTextWriterAttribute.Colspan, span.ToString(CultureInfo.InvariantCulture));
            w.RenderBeginTag(HtmlTextWriterTag.Td);
            void Link(string text, string arg, bool enabled)
            {
                if (enabled) w.AddAttribute(HtmlTextWriterAttribute.Href, Page.ClientScript.GetPostBackClientHyperlink(OwnerGrid, "Page$" + arg));
                w.RenderBeginTag(enabled ? HtmlTextWriterTag.A : HtmlTextWriterTag.Span);
                w.WriteEncodedText(text);
                w.RenderEndTag();
                w.Write(" ");
            }
            bool nextPrev = PagerStyle.Mode != GridPagerMode.NumericPages, numbers = PagerStyle.Mode != GridPagerMode.NextPrev;
            if (nextPrev) { Link("First", "First", page > 0); Link("Prev", "Prev", page > 0); }
            if (numbers) for (int i = 0; i < count; i++) Link((i + 1).ToString(CultureInfo.InvariantCulture), (i + 1).ToString(CultureInfo.InvariantCulture), i != page);
            if (nextPrev) { Link("Next", "Next", page < count - 1); Link("Last", "Last", page < count - 1); }
            w.WriteEncodedText(string.Format(CultureInfo.CurrentCulture, "Page {0} of {1}, items {2} to {3} of {4}.",
                page + 1, count, total == 0 ? 0 : page * size + 1, Math.Min(total, (page + 1) * size), total));
            w.RenderEndTag();
            w.RenderEndTag();
            w.RenderEndTag();
        }
    }

    // ---- the grid ----
    [ParseChildren(true), PersistChildren(false)]
    public class RadGrid : RadWebControl, INamingContainer, IPostBackEventHandler, IPostBackDataHandler
    {
        private readonly GridTableView master;
        private bool filterChanged;
        private HashSet<int> postedSelection;
        internal bool Bound;

        public RadGrid() : base(HtmlTextWriterTag.Div) { master = new GridTableView(this); Controls.Add(master); }

        [PersistenceMode(PersistenceMode.InnerProperty)] public GridTableView MasterTableView => master;
        [PersistenceMode(PersistenceMode.InnerProperty)] public GridClientSettings ClientSettings { get; } = new GridClientSettings();
        [PersistenceMode(PersistenceMode.InnerProperty)] public GridGroupingSettings GroupingSettings { get; } = new GridGroupingSettings();
        [PersistenceMode(PersistenceMode.InnerProperty)] public GridFilterMenu FilterMenu { get; } = new GridFilterMenu();
        [PersistenceMode(PersistenceMode.InnerProperty)] public GridHeaderStyle HeaderStyle { get; } = new GridHeaderStyle();
        [PersistenceMode(PersistenceMode.InnerProperty)] public GridPagerStyle PagerStyle { get => master.PagerStyle; set => master.PagerStyle = value; }
        public object DataSource { get; set; }
        /// <summary>
        /// DataSourceID is never read in this stub, because Bind takes rows only from DataSource
        /// after NeedDataSource. Telerik binds a grid with DataSourceID through that data source
        /// control.
        /// </summary>
        public string DataSourceID { get; set; }
        public bool AllowPaging { get; set; }
        public int PageSize { get => ViewState["PageSize"] is int i ? i : 10; set => ViewState["PageSize"] = value; }
        public int CurrentPageIndex { get => master.CurrentPageIndex; set => master.CurrentPageIndex = value; }
        public bool AllowSorting { get; set; }
        public bool AllowFilteringByColumn { get; set; }
        public bool AllowMultiRowSelection { get; set; }
        /// <summary>
        /// AutoGenerateColumns is kept but never read in this stub, so only the declared Columns
        /// are rendered. When it is true, Telerik generates a column for each field of the data.
        /// </summary>
        public bool AutoGenerateColumns { get; set; } = true;
        public bool ShowHeader { get; set; } = true;
        // Visual or client-side settings.
        public bool EnableLinqExpressions { get; set; } = true;
        public bool ShowStatusBar { get; set; }
        public bool AllowColumnResize { get; set; }
        public bool EnableHeaderContextMenu { get; set; }
        public bool ShowGroupPanel { get; set; }
        public bool AllowMultiRowEdit { get; set; }
        public GridLines GridLines { get; set; }
        public GridColumnCollection Columns => master.Columns;
        public GridDataItemCollection Items => master.Items;
        public GridItemCollection SelectedItems { get { var c = new GridItemCollection(); c.AddRange(master.Items.Where(i => i.Selected)); return c; } }
        internal bool SelectionEnabled => ClientSettings.Selecting.AllowRowSelect;

        public event GridNeedDataSourceEventHandler NeedDataSource;
        public event GridItemEventHandler ItemDataBound;
        public event GridCommandEventHandler ItemCommand;
        /// <summary>
        /// RowDrop is declared but never raised in this stub. Telerik raises it on the server after
        /// rows are dragged and dropped with ClientSettings.AllowRowsDragDrop.
        /// </summary>
        public event GridDragDropEventHandler RowDrop;
        internal void OnItemDataBound(GridItemEventArgs e) => ItemDataBound?.Invoke(this, e);

        /// <summary>Asks for data again (NeedDataSource) and rebuilds the rows.</summary>
        public void Rebind() => Bind(GridRebindReason.ExplicitRebind);

        private void Bind(GridRebindReason reason)
        {
            NeedDataSource?.Invoke(this, new GridNeedDataSourceEventArgs(reason));
            var rows = Rows(DataSource);
            int size = PageSize, total = rows.Count;
            master.VirtualItemCount = total;
            if (master.Paging && size > 0)
            {
                int pages = Math.Max(1, (total + size - 1) / size);
                if (master.CurrentPageIndex >= pages) master.CurrentPageIndex = pages - 1;
                if (master.CurrentPageIndex < 0) master.CurrentPageIndex = 0;
                rows = rows.Skip(master.CurrentPageIndex * size).Take(size).ToList();
            }
            Bound = true;
            master.CreateItems(rows, rows.Count, true);
            if (reason == GridRebindReason.PostbackViewStateNotPersisted && postedSelection != null)
                foreach (var i in master.Items) i.Selected = postedSelection.Contains(i.ItemIndex);
        }

        // The data source as rows, filtered (FilterExpression, a DataView row filter) and sorted.
        private IList<object> Rows(object source)
        {
            if (source is DataSet ds) source = ds.Tables.Count > 0 ? ds.Tables[0] : null;
            if (source is DataTable dt) source = new DataView(dt);
            if (source is DataView dv)
            {
                var view = new DataView(dv.Table, dv.RowFilter, dv.Sort, dv.RowStateFilter);
                if (master.FilterExpression.Length > 0) view.RowFilter = string.IsNullOrEmpty(dv.RowFilter) ? master.FilterExpression : "(" + dv.RowFilter + ") AND (" + master.FilterExpression + ")";
                if (master.SortExpressions.Count > 0) view.Sort = master.SortExpressions.GetSortString();
                return view.Cast<object>().ToList();
            }
            // FilterExpression is applied only to DataSet, DataTable and DataView sources in this
            // stub, so other lists are sorted but never filtered. Telerik filters any bound
            // source.
            if (source is IListSource ls) source = ls.GetList();
            var list = source is IEnumerable e && !(source is string) ? e.Cast<object>().ToList() : new List<object>();
            IOrderedEnumerable<object> sorted = null;
            foreach (var s in master.SortExpressions)
            {
                Func<object, object> key = o => DataBinder.GetPropertyValue(o, s.FieldName);
                bool desc = s.SortOrder == GridSortOrder.Descending;
                sorted = sorted == null ? (desc ? list.OrderByDescending(key) : list.OrderBy(key)) : (desc ? sorted.ThenByDescending(key) : sorted.ThenBy(key));
            }
            return sorted?.ToList() ?? list;
        }

        protected override void OnLoad(EventArgs e)
        {
            base.OnLoad(e);
            // Without view state the rows cannot come back: ask for the data again so row controls can raise events.
            if (Page.IsPostBack && !master.HasRows && !Bound) Bind(GridRebindReason.PostbackViewStateNotPersisted);
        }

        protected override void OnPreRender(EventArgs e)
        {
            if (!Bound && !master.HasRows) Bind(GridRebindReason.InitialLoad);
            if (master.Filtering || SelectionEnabled) Page.RegisterRequiresPostBack(this);
            base.OnPreRender(e);
        }

        protected override bool OnBubbleEvent(object source, EventArgs args)
        {
            if (!(args is GridCommandEventArgs ge)) return false;
            ItemCommand?.Invoke(this, ge);
            return true;
        }

        public bool LoadPostData(string postDataKey, NameValueCollection post)
        {
            if (SelectionEnabled)
            {
                postedSelection = new HashSet<int>((post.GetValues(UniqueID + "$Select") ?? new string[0]).Select(v => int.TryParse(v, out var n) ? n : -1));
                foreach (var item in master.Items) item.Selected = postedSelection.Contains(item.ItemIndex);
            }
            if (master.Filtering)
                foreach (var col in master.Columns)
                {
                    var v = post[UniqueID + "$Filter$" + col.UniqueName];
                    if (v == null || v == col.CurrentFilterValue) continue;
                    col.CurrentFilterValue = v;
                    filterChanged = true;
                }
            return filterChanged;
        }

        public void RaisePostDataChangedEvent()
        {
            if (!filterChanged) return;
            // Column filters: each typed value must be contained in the column's text.
            master.FilterExpression = string.Join(" AND ", master.Columns.Where(c => c.CurrentFilterValue.Length > 0 && c.FilterField != null)
                .Select(c => "(Convert([" + c.FilterField + "], 'System.String') LIKE '%" + EscapeLike(c.CurrentFilterValue) + "%')"));
            master.CurrentPageIndex = 0;
            Bind(GridRebindReason.PostBackEvent);
        }

        internal static string EscapeLike(string v) =>
            string.Concat(v.Select(ch => ch == '\'' ? "''" : ch == '[' || ch == ']' || ch == '%' || ch == '*' ? "[" + ch + "]" : ch.ToString()));

        /// <summary>
        /// Page, Sort and Expand arguments change the grid's state directly in this stub, and
        /// ItemCommand is never raised for them. Telerik raises ItemCommand for paging, sorting and
        /// expand or collapse as well, with the matching command names, so code that handles those
        /// commands never runs here.
        /// </summary>
        public void RaisePostBackEvent(string eventArgument)
        {
            var arg = eventArgument ?? "";
            if (arg.StartsWith("Page$"))
            {
                var p = arg.Substring(5);
                int page = master.CurrentPageIndex, last = master.PageCount - 1;
                page = p == "Next" ? page + 1 : p == "Prev" ? page - 1 : p == "First" ? 0 : p == "Last" ? last : int.Parse(p, CultureInfo.InvariantCulture) - 1;
                master.CurrentPageIndex = Math.Max(0, Math.Min(last, page));
            }
            else if (arg.StartsWith("Sort$"))
            {
                var field = arg.Substring(5);
                var next = master.SortExpressions.OrderOf(field) == GridSortOrder.None ? GridSortOrder.Ascending
                    : master.SortExpressions.OrderOf(field) == GridSortOrder.Ascending ? GridSortOrder.Descending : GridSortOrder.None;
                master.SortExpressions.Clear();
                master.SortExpressions.AddSortExpression(new GridSortExpression(field, next));
            }
            else if (arg.StartsWith("Expand$"))
            {
                int i = int.Parse(arg.Substring(7), CultureInfo.InvariantCulture);
                if (i >= 0 && i < master.Items.Count) master.Items[i].Expanded = !master.Items[i].Expanded;
                return;
            }
            else if (arg != "Filter" || Bound) return;
            Bind(GridRebindReason.PostBackEvent);
        }

        protected override void AddAttributesToRender(HtmlTextWriter w)
        {
            base.AddAttributesToRender(w);
            if (CssClass.Length == 0) w.AddAttribute(HtmlTextWriterAttribute.Class, RadWebControl.SkinCss("RadGrid", Skin));
        }
    }
}

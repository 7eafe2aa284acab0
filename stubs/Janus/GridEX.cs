// Stand-in for the Janus Windows controls: Janus.Windows.GridEX, a grid bound to a BindingSource. Its
// columns come from the layout string (one "Key|Caption" a line; the key Selezione is the row's check
// box; a line "Key=Value|Colour" is a format condition: a row whose column Key holds Value gets that back
// colour, a name or #RRGGBB), a text box above it filters the rows, and a hierarchical grid shows the
// current row's child rows (through the data set's relation) below it.
using System;
using System.Collections;
using System.Collections.Generic;
using System.ComponentModel;
using System.Data;
using System.Drawing;
using System.Linq;
using System.Windows.Forms;

namespace Janus.Windows.GridEX
{
    public enum InheritableBoolean { Default, True, False }
    public enum FilterMode { None, Automatic, Manual }
    public enum VisualStyle { Standard, Office2003, Office2007 }
    public enum SelectableCells { None = 0, AllCells = 31 }

    public class GridEXLayout
    {
        public string LayoutString { get; set; }
    }

    public class GridEXColumn
    {
        internal GridEXColumn(string key, DataGridViewColumn column) { Key = key; Column = column; }
        internal DataGridViewColumn Column { get; }
        public string Key { get; }
        public bool Visible { get => Column.Visible; set => Column.Visible = value; }
        public bool Selectable { get; set; }
        public SelectableCells SelectableCells { get; set; }
        public void AutoSize() => Column.AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells;
    }

    public class GridEXTable
    {
        public List<GridEXColumn> Columns { get; } = new List<GridEXColumn>();
    }

    public class GridEXCell
    {
        internal GridEXCell(object value) { Value = value; }
        public object Value { get; }
        public string Text => Value == null || Value is DBNull ? "" : Convert.ToString(Value);
    }

    public class GridEXRow
    {
        readonly GridEX grid;
        readonly DataRowView row;
        internal GridEXRow(GridEX grid, DataRowView row) { this.grid = grid; this.row = row; }
        public CellCollection Cells => new CellCollection(this);
        internal GridEXCell Cell(string key) => new GridEXCell(key == GridEX.CheckKey ? grid.IsChecked(row.Row) : row[key]);

        public class CellCollection
        {
            readonly GridEXRow row;
            internal CellCollection(GridEXRow row) { this.row = row; }
            public GridEXCell this[string key] => row.Cell(key);
        }
    }

    public class GridEX : UserControl, ISupportInitialize
    {
        internal const string CheckKey = "Selezione";
        readonly DataGridView view = new DataGridView { Dock = DockStyle.Fill, AutoGenerateColumns = false, VirtualMode = true, AllowUserToAddRows = false, AllowUserToDeleteRows = false, SelectionMode = DataGridViewSelectionMode.FullRowSelect };
        readonly DataGridView children = new DataGridView { Dock = DockStyle.Bottom, Height = 110, ReadOnly = true, AllowUserToAddRows = false, Visible = false };
        readonly TextBox filter = new TextBox { Dock = DockStyle.Top, Visible = false };
        readonly HashSet<DataRow> checkedRows = new HashSet<DataRow>();
        readonly List<(string Key, string Value, Color Colour)> formatConditions = new List<(string, string, Color)>();

        public GridEX()
        {
            Controls.Add(view);
            Controls.Add(children);
            Controls.Add(filter);
            view.DoubleClick += (s, e) => OnDoubleClick(e);
            view.CellValueNeeded += (s, e) => { if (IsCheckColumn(e.ColumnIndex)) e.Value = IsChecked(RowAt(e.RowIndex)); };
            view.CellValuePushed += (s, e) => { if (IsCheckColumn(e.ColumnIndex)) SetChecked(RowAt(e.RowIndex), Equals(e.Value, true)); };
            view.CellFormatting += (s, e) =>
            {
                var row = e.RowIndex < Source.Count ? (DataRowView)Source[e.RowIndex] : null;
                foreach (var condition in formatConditions)
                    if (row != null && Convert.ToString(row[condition.Key]) == condition.Value) e.CellStyle.BackColor = condition.Colour;
            };
            view.CurrentCellDirtyStateChanged += (s, e) => { if (view.IsCurrentCellDirty) view.CommitEdit(DataGridViewDataErrorContexts.Commit); };
            filter.TextChanged += (s, e) => ApplyFilter();
        }

        public GridEXTable RootTable { get; } = new GridEXTable();
        public object DataSource { get; set; }
        public GridEXLayout DesignTimeLayout { get; set; }
        public InheritableBoolean AllowEdit { get; set; }
        public bool DynamicFiltering { get; set; }
        public bool Hierarchical { get; set; }
        public VisualStyle VisualStyle { get; set; }
        public Common.VisualStyleManager VisualStyleManager { get; set; }
        /// <summary>
        /// Automatic shows one text box that matches all shown columns here, where Janus's GridEX
        /// shows a filter row with a cell for each column.
        /// </summary>
        public FilterMode FilterMode { get => filter.Visible ? FilterMode.Automatic : FilterMode.None; set => filter.Visible = value == FilterMode.Automatic; }

        BindingSource Source => (BindingSource)DataSource;

        public void BeginInit() { }

        /// <summary>Builds the columns of the layout and binds the grid (and its child grid) to the data source.</summary>
        public void EndInit()
        {
            view.Columns.Clear();
            RootTable.Columns.Clear();
            formatConditions.Clear();
            var lines = (DesignTimeLayout?.LayoutString ?? "").Split(new[] { '\r', '\n' }, StringSplitOptions.RemoveEmptyEntries);
            foreach (var line in lines)
            {
                var parts = line.Split('|');
                var condition = parts[0].Split('=');
                if (condition.Length == 2)
                {
                    formatConditions.Add((condition[0], condition[1], ColorTranslator.FromHtml(parts[1])));
                    continue;
                }
                DataGridViewColumn column = parts[0] == CheckKey
                    ? (DataGridViewColumn)new DataGridViewCheckBoxColumn()
                    : new DataGridViewTextBoxColumn { DataPropertyName = parts[0], ReadOnly = AllowEdit == InheritableBoolean.False };
                column.Name = parts[0];
                column.HeaderText = parts.Length > 1 ? parts[1] : parts[0];
                view.Columns.Add(column);
                RootTable.Columns.Add(new GridEXColumn(parts[0], column));
            }
            view.DataSource = DataSource;
            var relation = (Source.List as DataView)?.Table.ChildRelations.Cast<DataRelation>().FirstOrDefault();
            if (Hierarchical && relation != null)
            {
                var childRows = new BindingSource(relation.ChildTable, "");
                children.DataSource = childRows;
                children.Visible = true;
                EventHandler showChildren = (s, e) => childRows.Filter = ChildFilter(relation);
                Source.CurrentChanged += showChildren;
                Source.ListChanged += (s, e) => showChildren(s, e);
                relation.ChildTable.RowChanged += (s, e) => showChildren(s, e);
                showChildren(this, EventArgs.Empty);
            }
        }

        /// <summary>The child rows of the current row: those whose relation columns hold its values.</summary>
        string ChildFilter(DataRelation relation)
        {
            var current = Source.Current as DataRowView;
            if (current == null) return "1 = 0";
            return string.Join(" AND ", relation.ChildColumns.Select((c, i) =>
            {
                var value = current[relation.ParentColumns[i].ColumnName];
                return value is DBNull ? $"[{c.ColumnName}] IS NULL" : $"[{c.ColumnName}] = '{Convert.ToString(value, System.Globalization.CultureInfo.InvariantCulture).Replace("'", "''")}'";
            }));
        }

        bool IsCheckColumn(int index) => index >= 0 && view.Columns[index].Name == CheckKey;
        DataRow RowAt(int index) => index < Source.Count ? ((DataRowView)Source[index]).Row : null;
        internal bool IsChecked(DataRow row) => row != null && checkedRows.Contains(row);

        void SetChecked(DataRow row, bool value)
        {
            if (row == null) return;
            if (value) checkedRows.Add(row); else checkedRows.Remove(row);
        }

        /// <summary>The rows that the grid shows, in its order, after the filter.</summary>
        public GridEXRow[] GetRows() => Source.Cast<DataRowView>().Select(r => new GridEXRow(this, r)).ToArray();

        public GridEXRow[] GetCheckedRows() => Source.Cast<DataRowView>().Where(r => IsChecked(r.Row)).Select(r => new GridEXRow(this, r)).ToArray();

        public void UnCheckAllRecords()
        {
            checkedRows.Clear();
            view.Invalidate();
        }

        public void MoveFirst() => Source.MoveFirst();

        /// <summary>Keeps the rows in which a shown column holds the typed text, in any case.</summary>
        void ApplyFilter()
        {
            var text = filter.Text.Trim();
            var table = (Source.List as DataView)?.Table;
            if (text.Length == 0 || table == null) { Source.RemoveFilter(); return; }
            var escaped = new string(text.SelectMany(c => c == '\'' ? "''" : c == '*' || c == '%' || c == '[' || c == ']' ? "[" + c + "]" : c.ToString()).ToArray());
            var terms = RootTable.Columns.Where(c => c.Visible && table.Columns.Contains(c.Key))
                .Select(c => $"Convert([{c.Key}], 'System.String') LIKE '%{escaped}%'");
            Source.Filter = string.Join(" OR ", terms);
        }
    }
}

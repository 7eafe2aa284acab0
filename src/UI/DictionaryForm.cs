/*
 * A grid form for browsing and editing one database table, described by a DataModel.TableFormat.
 * RefreshDictionary loads every row of the table; MakeColumns builds one column per field, except
 * the field labelled "id", whose value goes into each row's header cell instead. Editing a cell
 * writes at once: a row whose header holds an id gets an UPDATE by that id, while a row without
 * one gets an INSERT once every not-null column has a value, and the new id is then put in its
 * header. Deleting a row with an id asks the user and then runs a DELETE. Fields labelled SHA256
 * take text starting with "--" and hash it before it is written.
 */
using System;
using System.Collections.Generic;
using System.Data;
using System.Linq;
using System.Windows.Forms;
using System.Data.Odbc;

namespace UI
{
    public partial class DictionaryForm : Form
    {
        public DataModel.TableFormat Format
        {
            get { return format_; }
        }
        /// <summary>
        /// Set only by the constructor that takes a format; with the parameterless constructor it
        /// stays null, so RefreshDictionary returns false.
        /// </summary>
        private DataModel.TableFormat format_ = null;
        /// <summary>
        /// The name of the field labelled "id", found by MakeColumns; it keys every UPDATE and
        /// DELETE, and when it is empty no row header is filled.
        /// </summary>
        private string rowHeaderField = "";
        public string RowHeaderField
        {
            get { return rowHeaderField; }
        }

        /// <summary>
        /// The cell value captured when editing began, so CellEndEdit can skip unchanged values and
        /// restore the old one after a failed update.
        /// </summary>
        private object editedValue = null;
        
        public DictionaryForm()
        {
        }
        public DictionaryForm( DataModel.TableFormat format )
        {
            InitializeComponent();
            format_ = format;
            gvTable.SelectionMode = DataGridViewSelectionMode.FullRowSelect;
            Text = format.Title;
        }

        // A value that is not text (a number, a date, null) is written as it is.
        private object Sha256Encode( object value, string name )
        {
            // Only text marked by a leading "--" is hashed: "--secret" has "secret" passed to
            // CommonUtils.Sha256Encode, while text without the prefix, such as a stored hash read
            // back, is written unchanged.
            string str = "";
            try
            {
                str = value as string;
                if (format_.ContainFieldLabel(name, "SHA256") && str.StartsWith("--"))
                {
                    str = str.Substring(2);
                    str = CommonUtils.Sha256Encode(str);
                }
            }
            catch( Exception )
            {}
            // For a non-string value on a SHA256 field, str is null, StartsWith throws, and the
            // catch leaves str null, so the original value is returned.
            return str ?? value;
        }

        public virtual void MakeColumns( IDataReader r, DataModel.TableFormat format )
        {
            gvTable.Columns.Clear();
            List<string> fields = Sql.FieldList( r, format );
            bool fieldIsId = false;
            string colHeader = "";
            DataGridViewMaskedTextBoxColumn mcol = null;
            foreach( string fieldName in fields )
            {

                // The "id" and not-null labels are checked on format_, while titles, masks and the
                // "hidden" label come from the format argument; RefreshDictionary passes the same
                // object for both.
                fieldIsId = format_.ContainFieldLabel(fieldName, "id");
                // For example, a not-null field "name" titled "Name" gets the header "Name*", and
                // a field with no title shows its own name.
                colHeader = format.FieldTitle(fieldName) == null  ? fieldName : format.FieldTitle(fieldName); 
                if( format_.IsNotNull(fieldName) )
                    colHeader += "*";
                if (!fieldIsId)
                {

                    if (format.FieldMasks.ContainsKey(fieldName) )
                    {
                        mcol = new DataGridViewMaskedTextBoxColumn();
                        mcol.Name = fieldName;
                        mcol.HeaderText = colHeader;
                        mcol.Mask = format.FieldMasks[fieldName];
                        gvTable.Columns.Add(mcol);
                    }
                    else
                    {
                        gvTable.Columns.Add(fieldName, colHeader);
                    }
                    if( format.ContainFieldLabel( fieldName, "hidden" ) )
                       gvTable.Columns[fieldName].Visible = false;
                }
                else
                {
                    // The id field gets no column; if several fields carry the label, the last one
                    // wins.
                    rowHeaderField = fieldName;
                }
            }
            gvTable.RowHeadersWidthSizeMode = DataGridViewRowHeadersWidthSizeMode.AutoSizeToDisplayedHeaders;
            for (int i = 0; i < gvTable.ColumnCount; i++)
            {
                // Every column, hidden ones included, shares the grid's width.
                gvTable.Columns[i].AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill;
            }
        }
        /// <summary>
        /// Returns true once all rows are loaded, and false when there is no format or when any
        /// step throws, in which case the error message is shown.
        /// </summary>
        public virtual bool RefreshDictionary()
        {
            IDbConnection conn = null;
            IDbCommand cmd = null;
            IDataReader r = null;
            int row, col;

            if (Format != null)
            {
                conn = DBUtils.OpenConnection;
                try
                {
                    cmd = conn.CreateCommand();
                    cmd.CommandType = CommandType.Text;
                    cmd.CommandText = LoadQuery(Format);
                    r = cmd.ExecuteReader();

                    MakeColumns(r, Format);
                    while (r.Read())
                    {
                        row = gvTable.Rows.Add();
                        if (rowHeaderField.Length > 0)
                        {
                            // The id is kept as text in the header cell; the edit and delete
                            // handlers read it from there to tell saved rows from new ones.
                            gvTable.Rows[row].HeaderCell.Value = string.Format("{0}", r[rowHeaderField]);
                        }
                        for (col = 0; col < gvTable.ColumnCount; col++)
                        {
                            if (format_.ContainFieldLabel(gvTable.Columns[col].Name, "SHA256"))
                            {
                                // Copies the cell style's background colour into its text colour
                                // for SHA256 columns.
                                gvTable.Rows[row].Cells[col].Style.ForeColor = gvTable.Rows[row].Cells[col].Style.BackColor;

                            }
                            // Values are read by column name, so the reader's field order need not
                            // match the grid's column order.
                            gvTable.Rows[row].Cells[col].Value = r[gvTable.Columns[col].Name];
                        }
                    }
                    r.Close();
                    return true;
                }
                catch (Exception ex)
                {
                    MessageBox.Show( ex.Message );
                }
            }
            return false;
        }

        /// <summary>
        /// For example, table "users", column "login" and id 5 give "update users set login=… where
        /// id=…", with both values formatted by SqlMacros.SqlValue.
        /// </summary>
        protected virtual string UpdateCellQuery( int col, int row, object value, string valName, object id )
        {
            string fmt = "update {0} set {1}={2} where {3}={4}";
            string s = string.Format( fmt, Format.Name, valName, SqlMacros.SqlValue( value, valName, Format ), rowHeaderField, 
                SqlMacros.SqlValue( id, rowHeaderField, Format) );
            return s;
        }

        protected virtual string DeleteRowQuery( object id )
        {
            string fmt = "delete from {0} where {1}={2}";
            return string.Format( fmt, Format.Name, rowHeaderField, SqlMacros.SqlValue( id, rowHeaderField, Format ) );
        }
        
        protected virtual string LoadQuery( DataModel.TableFormat format )
        {
            return string.Format( "select * from {0}", format.Name );
        }

        public TableLayoutPanel TableLayout
        {
            get { return layout_; }
        }

        /// <summary>
        /// Every grid column goes into the INSERT, hidden ones included, but not the id field,
        /// which has no column; the appended SELECT LAST_INSERT_ID() makes ExecuteScalar return the
        /// new row's id.
        /// </summary>
        protected virtual string InsertCellQuery( int row )
        {
            List<string> cols = new List<string>();
            List<string> vals = new List<string>();
            int c;

            for (c = 0; c < gvTable.ColumnCount; c++)
            {
                cols.Add(gvTable.Columns[c].Name);
                vals.Add(SqlMacros.SqlValue(Sha256Encode(gvTable.Rows[row].Cells[c].Value, gvTable.Columns[c].Name), gvTable.Columns[c].Name, Format));
            }
            string query = string.Format("INSERT INTO {0} ({1}) VALUES({2});SELECT LAST_INSERT_ID();", 
                Format.Name, string.Join(",", cols.ToArray()), string.Join(",", vals.ToArray()));

            return query;
        }

        /// <summary>
        /// On success, id receives the new key. On failure, error holds the query followed by the
        /// message, and the message is empty when the scalar was not positive but nothing threw.
        /// </summary>
        private bool Insert(string query, int row, ref long id, ref string error)
        {
            error = "";
            // The connection is closed when done: one left open with its command keeps Mono from exiting.
            using (IDbConnection dbcon = DBUtils.OpenConnection)
            {
                IDbTransaction trans = DBUtils.BeginTransaction(dbcon);
                try
                {
                    IDbCommand dbcmd = dbcon.CreateCommand();
                    dbcmd.CommandText = query;
                    dbcmd.CommandType = CommandType.Text;
                    dbcmd.Transaction = trans;
                    // Convert, as the ODBC driver may give the id as a Decimal (MariaDB's under Mono).
                    long result = Convert.ToInt64(dbcmd.ExecuteScalar());
                    if (result > 0)
                    {
                        // Commits only for a positive id; anything else falls through to the
                        // rollback below.
                        trans.Commit();
                        id = result;
                        return true;
                    }
                }
                catch (Exception ex)
                {
                    error = ex.Message;
                }
                trans.Rollback();
                error = query + "\nerror: " + error;
                return false;
            }
        }

        protected DataGridView Grid
        {
            get { return gvTable; }
        }
        
        /// <summary>
        /// Builds "name&lt;=&gt;value" pairs joined by "&lt;;&gt;", using val in place of the named
        /// column's cell, and skipping SHA256 columns and empty cells.
        /// </summary>
        private string[] RowToString(int row, object val, string name )
        {
            DataGridViewRow r = gvTable.Rows[row];
            string res = "";
            for (int i = 0; i < gvTable.ColumnCount; i++)
            {
                if (!format_.ContainFieldLabel(gvTable.Columns[i].Name, "SHA256"))
                {
                    if (name == gvTable.Columns[i].Name)
                    {
                        if (res.Length > 0) res += "<;>";
                        res += name + "<=>" + ( val == null ? "" : val.ToString() );
                    }
                    else if (r.Cells[i].Value != null && r.Cells[i].Value.ToString() != "")
                    {
                        if (res.Length > 0)
                            res += "<;>";
                        res += gvTable.Columns[i].Name + "<=>" + r.Cells[i].Value;
                    }
                }
            }
            // A null separator splits on white space, into at most 1 + length/250 pieces; a
            // 520-character string gives at most 3.
            return res.Split(null, 1 + res.Length / 250);
        }

        private void gvTable_CellEndEdit(object sender, DataGridViewCellEventArgs e)
        {
            int col = e.ColumnIndex;
            int row = e.RowIndex;
            object val = gvTable.Rows[row].Cells[col].Value;
            string valName = gvTable.Columns[col].Name;
            object id = gvTable.Rows[row].HeaderCell.Value;
            // Reference comparison: this return is taken when the cell still holds the same object
            // it held when editing began.
            if( editedValue == val )
                return;
            // update value
            if (id != null)
            {
                string query = UpdateCellQuery( col, row, Sha256Encode( val, valName), valName, id );
                string error = "";
                if (!Sql.ExecuteOnRow(query, ref error))
                {
                    MessageBox.Show(error);
                    // The failed value is put back so the grid keeps matching the database.
                    gvTable.Rows[row].Cells[col].Value = editedValue;
                }
            }
            else
            {
                // Until every not-null column has a value nothing is written; the row keeps no id,
                // and each later edit tries the insert again.
                if (CheckNotNull(row))
                {
                    string query = InsertCellQuery( row );
                    string error = "";
                    long result = 0;
                    if (!Insert(query, row, ref result, ref error))
                    {
                        MessageBox.Show(error);
                        return;
                    }
                    // With the id in the header, later edits of this row take the update path
                    // instead of inserting again.
                    gvTable.Rows[row].HeaderCell.Value = string.Format("{0}", result);
                }
            }
        }

        /// <summary>
        /// Only null counts as missing, so an empty string passes; the id field has no column and
        /// is never checked.
        /// </summary>
        protected virtual bool CheckNotNull( int row )
        {
            for( int col = 0; col < gvTable.ColumnCount; col++ )
            {
                object val = gvTable.Rows[row].Cells[col].Value;
                if( val == null && format_.IsNotNull( gvTable.Columns[col].Name ) )
                {
                    return false;
                }
            }
            return true;
        }

        /// <summary>
        /// Called when editing starts in a row that has no id yet; it does nothing here, and
        /// overrides can fill default values.
        /// </summary>
        public virtual void InitValues(int row)
        {
        }

        private void gvTable_CellBeginEdit(object sender, DataGridViewCellCancelEventArgs e)
        {
            int col = e.ColumnIndex;
            int row = e.RowIndex;
            editedValue = gvTable.Rows[row].Cells[col].Value;
            var id = gvTable.Rows[row].HeaderCell.Value;
            if (id == null)
            {
                InitValues(row);
            }
        }

        // Mono's grid removes a row on the Delete key without raising UserDeletingRow: the key is
        // taken here, so that the user is asked and the record deleted as with .NET's grid.
        protected override bool ProcessCmdKey(ref Message msg, Keys keyData)
        {
            DataGridViewRow current = gvTable.CurrentRow;
            // The key is taken only when the grid itself has focus, so Delete inside a cell editor
            // still edits the text, and the new-row placeholder is never removed.
            if (keyData == Keys.Delete && msg.HWnd == gvTable.Handle && current != null && !current.IsNewRow)
            {
                var args = new DataGridViewRowCancelEventArgs(current);
                gvTable_UserDeletingRow(gvTable, args);
                if (!args.Cancel)
                    gvTable.Rows.Remove(current);
                // Returning true marks the key as handled, so the grid does not act on it again.
                return true;
            }
            return base.ProcessCmdKey(ref msg, keyData);
        }

        private void gvTable_UserDeletingRow(object sender, DataGridViewRowCancelEventArgs e)
        {
            var id = e.Row.HeaderCell.Value;
            // A row with no id was never saved, so it is removed without asking and without a
            // query.
            if (id != null)
            {
                if (MessageBox.Show( string.Format( "Do you want delete record №{0}?", id), "Delete", MessageBoxButtons.YesNo) == DialogResult.Yes)
                {
                    string query = DeleteRowQuery(id);
                    string error = "";
                    if ( !Sql.ExecuteOnRow( query, ref error ) )
                    {
                        MessageBox.Show(error);
                        // Cancelling keeps the row in the grid when the database delete failed, as
                        // answering No does below.
                        e.Cancel = true;
                    }
                }
                else
                {
                    e.Cancel = true;
                }
            }
        }
    }
}

/*
 * Edits a grid column's cells through a MaskedTextBox. When an edit starts, the cell copies its
 * column's Mask and its value into the editing control the grid made from EditType. Each later
 * text change marks the cell dirty, and the grid reads the new value from the control's Text.
 */
using System;
using System.Windows.Forms;

namespace UI
{
    /// <summary>A grid column whose cells are edited through a MaskedTextBox with the column's Mask.</summary>
    public class DataGridViewMaskedTextBoxColumn : DataGridViewColumn
    {
        public DataGridViewMaskedTextBoxColumn() : base(new MaskedTextBoxCell()) { }

        public string Mask { get; set; }

        class MaskedTextBoxCell : DataGridViewTextBoxCell
        {
            public override Type EditType => typeof(MaskedEditingControl);

            public override void InitializeEditingControl(int rowIndex, object initialFormattedValue, DataGridViewCellStyle dataGridViewCellStyle)
            {
                base.InitializeEditingControl(rowIndex, initialFormattedValue, dataGridViewCellStyle);
                // The grid may reuse one editing control for several cells, so the Mask is set on
                // every edit. It is set before the text, so the text is then fitted to this
                // column's mask.
                var control = (MaskedEditingControl)DataGridView.EditingControl;
                control.Mask = ((DataGridViewMaskedTextBoxColumn)OwningColumn).Mask;
                // A null value gives an empty box.
                control.Text = Convert.ToString(initialFormattedValue);
            }
        }

        class MaskedEditingControl : MaskedTextBox, IDataGridViewEditingControl
        {
            public DataGridView EditingControlDataGridView { get; set; }
            public object EditingControlFormattedValue { get => Text; set => Text = Convert.ToString(value); }
            public int EditingControlRowIndex { get; set; }
            public bool EditingControlValueChanged { get; set; }
            public Cursor EditingPanelCursor => Cursor;
            public bool RepositionEditingControlOnValueChange => false;
            public void ApplyCellStyleToEditingControl(DataGridViewCellStyle style) { Font = style.Font; }
            public bool EditingControlWantsInputKey(Keys key, bool dataGridViewWantsInputKey) => !dataGridViewWantsInputKey;
            public object GetEditingControlFormattedValue(DataGridViewDataErrorContexts context) => Text;
            public void PrepareEditingControlForEdit(bool selectAll) { if (selectAll) SelectAll(); }

            protected override void OnTextChanged(EventArgs e)
            {
                base.OnTextChanged(e);
                // Checked with ?. because the grid property may still be null when the text is
                // set.
                EditingControlValueChanged = true;
                EditingControlDataGridView?.NotifyCurrentCellDirty(true);
            }
        }
    }
}

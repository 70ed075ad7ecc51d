// Stand-in for the host's record screens (vendor, check, employee, purchase order): a plain modal
// window that lists the fields of one record.
using System.Data;
using System.Windows.Forms;

namespace NORLETEC
{
    public static class RecordWindow
    {
        public static void Show(string caption, DataRow row)
        {
            using (var form = new Form { Text = caption, Width = 520, Height = 480, StartPosition = FormStartPosition.CenterParent })
            {
                var list = new ListView { Dock = DockStyle.Fill, View = View.Details, FullRowSelect = true };
                list.Columns.Add("Field", 180);
                list.Columns.Add("Value", 300);
                foreach (DataColumn c in row.Table.Columns)
                    list.Items.Add(new ListViewItem(new[] { c.ColumnName, row[c].ToString() }));
                var close = new Button { Text = "Close", Dock = DockStyle.Bottom, DialogResult = DialogResult.OK };
                form.Controls.Add(list);
                form.Controls.Add(close);
                form.AcceptButton = close;
                form.CancelButton = close;
                form.ShowDialog();
            }
        }
    }
}

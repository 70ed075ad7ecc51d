// Stand-in for the host's data objects in general: one row of a HostData table whose fields are read
// and written by field number. A field enum names the columns: field 1 is the table's key, any other
// field is the column named after "_fld_" in its enum member (CHECKS_fld_CHECKDATE -> CHECKDATE).
using System;
using System.Collections;
using System.Collections.Generic;
using System.Data;
using System.Linq;
using System.Runtime.CompilerServices;

namespace NORLETEC
{
    public class HostRecord : IBBDataObject, IHostRecord
    {
        readonly string table, key;
        readonly Type fields;
        DataRow row;

        public HostRecord(string table, string key, Type fields) { this.table = table; this.key = key; this.fields = fields; }

        // A view of another record's row through another field enum (a check's payment options, a
        // contact's name or address).
        public HostRecord(HostRecord owner, Type fields) : this(owner.table, owner.key, fields) { row = owner.Row; }

        internal HostRecord Attach(DataRow row) { this.row = row; return this; }

        // A new record starts as a row of its table that Save adds.
        public void Init(IBBSessionContext oSC) { }

        public void Load(int lID, bool bReadOnly = false)
        {
            row = HostData.Find(table, key, lID) ?? throw new ArgumentException("There is no record " + lID + " in " + table + ".");
        }

        public void Save()
        {
            if (Row.RowState == DataRowState.Detached) HostData.Insert(Row, key);
            HostData.Save();
        }

        public void CloseDown() { }

        // The record's row; before Load, a new row of its table.
        public DataRow Row => row ?? (row = HostData.Table(table).NewRow());

        internal bool Flag(string column) => Row.Table.Columns.Contains(column) && Row[column] is bool b && b;

        internal string Column(int field)
        {
            if (field == 1) return key;
            var name = Enum.GetName(fields, field);
            var at = name?.IndexOf("_fld_", StringComparison.OrdinalIgnoreCase) ?? -1;
            return at < 0 ? null : name.Substring(at + 5);
        }

        [IndexerName("Fields")]
        public object this[int field]
        {
            get
            {
                var c = Column(field);
                return c == null || !Row.Table.Columns.Contains(c) ? null : Read(c);
            }
            set
            {
                var c = Column(field) ?? throw new ArgumentException("Unknown field " + field + " of " + fields.Name + ".");
                if (!Row.Table.Columns.Contains(c)) Row.Table.Columns.Add(c, value?.GetType() ?? typeof(string));
                Write(c, value);
            }
        }

        protected virtual object Read(string column) => Row[column] is DBNull ? null : Row[column];
        protected virtual void Write(string column, object value) => Row[column] = value ?? DBNull.Value;

        // The stored code of a field, where Fields gives its text.
        public StaticEntries StaticEntryField => new StaticEntries(this);

        public class StaticEntries
        {
            readonly HostRecord record;
            internal StaticEntries(HostRecord record) { this.record = record; }

            public int this[int field]
            {
                get { var c = record.Column(field); return c == null || record.Row[c] is DBNull ? 0 : Convert.ToInt32(record.Row[c]); }
                set => record.Row[record.Column(field)] = value;
            }
        }

        public void QuickView(bool bNonModal = false) => RecordWindow.Show(table, Row);

        void IBBDataObject.Validate() => throw new NotSupportedException();
        void IBBDataObject.ValidateField(int lFieldConstant) => throw new NotSupportedException();
        void IBBDataObject.BeginFieldsTransaction() => throw new NotSupportedException();
        void IBBDataObject.CommitFieldsTransaction() => throw new NotSupportedException();
        void IBBDataObject.RollbackFieldsTransaction() => throw new NotSupportedException();
    }

    // Stand-in for the host's record collections: the records of a table that a where clause picks.
    public class HostCollection<T> : IEnumerable where T : HostRecord
    {
        protected readonly List<T> Items = new List<T>();

        protected void Fill(IEnumerable<DataRow> rows, Func<T> create)
        {
            Items.Clear();
            foreach (var row in rows) Items.Add((T)create().Attach(row));
        }

        internal static HostCollection<T> Of(IEnumerable<DataRow> rows, Func<T> create)
        {
            var c = new HostCollection<T>();
            c.Fill(rows, create);
            return c;
        }

        public int Count() => Items.Count;
        public T Item(object vIndex) => Items[Convert.ToInt32(vIndex) - 1];
        public void CloseDown() { }

        // Walks the live list, so removing a record while the caller walks the collection ends the walk with an error.
        public IEnumerator GetEnumerator() => Items.GetEnumerator();
    }
}

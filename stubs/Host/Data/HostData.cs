// Stand-in for the host's database: one plain DataSet XML file, read at start and written back on save.
using System;
using System.Data;
using System.Linq;
using System.Text.RegularExpressions;

namespace NORLETEC
{
    public static class HostData
    {
        public static DataSet Set { get; private set; } = new DataSet("HostData");
        public static string FileName { get; private set; }

        public static void Load(string fileName)
        {
            var set = new DataSet("HostData");
            set.ReadXml(fileName, XmlReadMode.ReadSchema);
            Set = set;
            FileName = fileName;
        }

        public static void Save()
        {
            if (FileName != null) Set.WriteXml(FileName, XmlWriteMode.WriteSchema);
        }

        // The table of that name, added empty when the data has none.
        public static DataTable Table(string name) => Set.Tables[name] ?? Set.Tables.Add(name);

        // The rows a host SQL where clause picks. A clause "col IN(SELECT col2 FROM table WHERE ...)"
        // is first turned into the list of values that its inner clause picks from that table.
        public static DataRow[] Select(string table, string where)
        {
            var t = Set.Tables[table];
            if (t == null) return new DataRow[0];
            if (string.IsNullOrWhiteSpace(where)) return t.Select();
            where = Regex.Replace(where, @"\bIN\s*\(\s*SELECT\s+(\w+)\s+FROM\s+(\w+)\s+WHERE\s+([^()]*)\)", m =>
            {
                var inner = Select(m.Groups[2].Value, m.Groups[3].Value);
                if (inner.Length == 0) return "IN (NULL)";
                return "IN (" + string.Join(", ", inner.Select(r => Literal(r[m.Groups[1].Value]))) + ")";
            }, RegexOptions.IgnoreCase);
            return t.Select(where);
        }

        static string Literal(object value) =>
            value is string s ? "'" + s.Replace("'", "''") + "'" : Convert.ToString(value, System.Globalization.CultureInfo.InvariantCulture);

        public static DataRow Find(string table, string key, object id) => Children(table, key, id).FirstOrDefault();

        // The rows whose column holds the value (compared as text).
        public static DataRow[] Children(string table, string column, object value) =>
            Set.Tables[table] is DataTable t && t.Columns.Contains(column)
                ? t.Rows.Cast<DataRow>().Where(r => Convert.ToString(r[column]) == Convert.ToString(value)).ToArray()
                : new DataRow[0];

        // Adds a new row to its table under the next free key.
        public static void Insert(DataRow row, string key)
        {
            var t = row.Table;
            if (!t.Columns.Contains(key)) t.Columns.Add(key, typeof(int));
            row[key] = t.Rows.Cast<DataRow>().Select(r => r[key] is DBNull ? 0 : Convert.ToInt32(r[key])).DefaultIfEmpty(0).Max() + 1;
            t.Rows.Add(row);
        }
    }
}

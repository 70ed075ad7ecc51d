// Stand-in for the host's database: one plain DataSet XML file, read at start and written back on save.
using System.Data;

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

        public static DataTable Table(string name) => Set.Tables[name] ?? Set.Tables.Add(name);
    }
}

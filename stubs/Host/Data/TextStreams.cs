// Stand-in for the host's named database text streams (the plug-in's settings and e-mail templates),
// backed by HostData's TextStreams table (NAME, TEXT). Writing or deleting a stream saves the file.
using System;
using System.Data;

namespace NORLETEC
{
    public class CDBTextStreams
    {
        public void Init(IBBSessionContext oSC) { }
        public bool Exists(string sName) => HostData.Find("TextStreams", "NAME", sName) != null;
        public CDBTextStream OpenStream(string sName) => new CDBTextStream(sName);

        public void DeleteStream(string sName)
        {
            var row = HostData.Find("TextStreams", "NAME", sName);
            if (row == null) return;
            row.Table.Rows.Remove(row);
            HostData.Save();
        }

        public void CloseDown() { }
    }

    public class CDBTextStreamsClass : CDBTextStreams { }

    public class CDBTextStream
    {
        readonly string name;
        internal CDBTextStream(string name) { this.name = name; }

        public string ReadAll() => Convert.ToString(HostData.Find("TextStreams", "NAME", name)?["TEXT"]) ?? "";

        // Adds the text to the end of the stream, which is made on its first write.
        public void WriteText(string sText)
        {
            var row = HostData.Find("TextStreams", "NAME", name);
            if (row == null)
            {
                var table = HostData.Table("TextStreams");
                if (!table.Columns.Contains("NAME")) table.Columns.Add("NAME", typeof(string));
                if (!table.Columns.Contains("TEXT")) table.Columns.Add("TEXT", typeof(string));
                row = table.Rows.Add();
                row["NAME"] = name;
            }
            row["TEXT"] = Convert.ToString(row["TEXT"]) + sText;
            HostData.Save();
        }

        public void CloseDown() { }
    }
}

// Stand-in for the host's code tables (contact phone types, action types, ...), backed by HostData's
// TableEntries table: one row an entry, CODETABLESID naming its table.
using System;
using System.Linq;

namespace NORLETEC
{
    public class CTableEntry : HostRecord
    {
        public CTableEntry() : base("TableEntries", "TABLEENTRIESID", typeof(ETableEntryFields)) { }
    }

    public class CTableEntries : HostCollection<CTableEntry>
    {
        public void Init(IBBSessionContext oSC, int lCodeTableID, bool bReadOnly = false) =>
            Fill(HostData.Children("TableEntries", "CODETABLESID", lCodeTableID), () => new CTableEntry());
    }

    public class CCodeTablesServer
    {
        public void Init(IBBSessionContext oSC) { }

        // The ID of a table's entry with this description (0 when there is none).
        public int GetTableEntryID(string sDescription, ECodeTableNumbers lCodeTable, bool bShortDescription = false, bool bAddIfMissing = false) =>
            HostData.Children("TableEntries", "CODETABLESID", (int)lCodeTable)
                .Where(r => string.Equals(Convert.ToString(r[bShortDescription ? "SHORTDESCRIPTION" : "LONGDESCRIPTION"]), sDescription, StringComparison.OrdinalIgnoreCase))
                .Select(r => Convert.ToInt32(r["TABLEENTRIESID"])).FirstOrDefault();

        public string GetTableEntryLongDescription(int lTableEntryID) =>
            Convert.ToString(HostData.Find("TableEntries", "TABLEENTRIESID", lTableEntryID)?["LONGDESCRIPTION"]) ?? "";

        public void CloseDown() { }
    }
}

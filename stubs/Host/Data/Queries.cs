// Stand-in for the host's saved queries and their results, backed by HostData's Queries table (one row
// a query, SYSTEMMASK saying whose) and QueryRows table (its records: QUERIES7ID, QRECID).
using System;
using System.Collections.Generic;
using System.Data;
using System.Linq;

namespace NORLETEC
{
    public class CQueryObject : HostRecord
    {
        public CQueryObject() : base("Queries", "QUERIES7ID", typeof(eQUERIESFields)) { }
    }

    public class CQueryObjects : HostCollection<CQueryObject>
    {
        public eQUERIESFields SortField { get; set; }
        public bbSortOrders SortOrder { get; set; }

        // The queries of one system, in the order of SortField.
        public void Init(IBBSessionContext oSC, EEltelixSystems lSystem)
        {
            IEnumerable<DataRow> rows = HostData.Select("Queries", "SYSTEMMASK = " + (int)lSystem);
            var column = new CQueryObject().Column((int)SortField);
            if (column != null)
                rows = SortOrder == bbSortOrders.Descending
                    ? rows.OrderByDescending(r => r[column] is DBNull ? null : r[column], Comparer<object>.Default)
                    : rows.OrderBy(r => r[column] is DBNull ? null : r[column], Comparer<object>.Default);
            Fill(rows, () => new CQueryObject());
        }
    }

    // The records of one query, read one at a time.
    public class CQuerySet
    {
        DataRow[] rows = new DataRow[0];
        int position;

        public int QueryID { get; set; }

        public void Init(IBBSessionContext oSC) { }

        public void OpenQuerySet()
        {
            if (HostData.Find("Queries", "QUERIES7ID", QueryID) == null) throw new ArgumentException("There is no query " + QueryID + ".");
            rows = HostData.Children("QueryRows", "QUERIES7ID", QueryID);
            position = 0;
        }

        public int NumberOfRecords => rows.Length;
        public bool EOF => position >= rows.Length;
        public object FieldValue(string sFieldName) => rows[position][sFieldName] is DBNull ? null : rows[position][sFieldName];
        public void MoveNext() => position++;
        public void CloseDown() { }
    }

    // The host's query screen: opening a query shows its record.
    public class CQueryServer
    {
        public void Init(IBBSessionContext oSC, int lSystem = 0) { }

        public void OpenQuery(int lQueryID, object oForm = null, bool bModal = false)
        {
            var query = new CQueryObject();
            query.Load(lQueryID);
            query.QuickView();
        }

        public void CloseDown() { }
    }
}

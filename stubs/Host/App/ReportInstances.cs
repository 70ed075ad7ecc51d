// Stand-in for the host's saved reports of one report type (1099 forms, purchase orders), read from
// the data file's Reports and ReportParameters tables. Process writes a plain PDF of the record that
// the report's filter names to the export file, or shows the report's parameters.
using System;
using System.Collections;
using System.Collections.Generic;
using System.Data;
using System.Linq;

namespace NORLETEC
{
    public class ReportInstances : IBBReportInstances
    {
        readonly List<ReportInstance> items = new List<ReportInstance>();

        public Ebbrep_ReportTypes ReportTypeID { get; private set; }

        /// <summary>
        /// In this stub, Init ignores the session, QueMode and ShowOnlyMyReports. It keeps every
        /// Reports row whose ReportType equals the given type, in table order, and drops the
        /// instances of any earlier call.
        /// </summary>
        public void Init(ref IBBSessionContext oSessionContext, Ebbrep_ReportTypes ReportTypesID, bool QueMode = false, bool ShowOnlyMyReports = false)
        {
            ReportTypeID = ReportTypesID;
            items.Clear();
            foreach (DataRow row in HostData.Table("Reports").Rows)
                if (Convert.ToInt32(row["ReportType"]) == (int)ReportTypesID) items.Add(new ReportInstance(row));
        }

        public int Count() => items.Count;
        public IEnumerator GetEnumerator() => items.GetEnumerator();

        /// <summary>
        /// Item and ShowOnlyMyReports throw here, so a caller can only count and enumerate the list
        /// that Init filled.
        /// </summary>
        bool IBBReportInstances.ShowOnlyMyReports { get => throw new NotSupportedException(); set => throw new NotSupportedException(); }
        IBBReportInstance IBBReportInstances.Item(object Key) => throw new NotSupportedException();
    }

    public class ReportInstance : IBBReportInstance, IBBReportMetaData
    {
        // Which record a report prints: its table and key column, by report type.
        static readonly Dictionary<Ebbrep_ReportTypes, string[]> RecordTables = new Dictionary<Ebbrep_ReportTypes, string[]>
        {
            [Ebbrep_ReportTypes.gartadex_AP_1099Forms] = new[] { "AP7Vendors", "AP7VENDORSID" },
            [Ebbrep_ReportTypes.gartadex_AP_PurchaseOrders] = new[] { "AP7PurchaseOrders", "AP7PURCHASEORDERSID" },
        };

        readonly DataRow report;
        readonly Dictionary<int, object> parameters = new Dictionary<int, object>();
        FilterDataObject filter;

        /// <summary>
        /// Parameter rows are matched to the report with object Equals, so both ReportID columns
        /// must hold the same value type. If a later row has the same ParameterID, it replaces the
        /// earlier value.
        /// </summary>
        public ReportInstance(DataRow report)
        {
            this.report = report;
            foreach (DataRow p in HostData.Table("ReportParameters").Rows)
                if (Equals(p["ReportID"], report["ReportID"])) parameters[Convert.ToInt32(p["ParameterID"])] = p["Value"];
        }

        public Ebbrep_ReportTypes ReportTypesID => (Ebbrep_ReportTypes)Convert.ToInt32(report["ReportType"]);
        public IBBCrystalExportOptions ExportOptions { get; set; } = new CrystalExportOptions();
        public bool ShowProgressIndicator { get; set; }

        /// <summary>
        /// This stub serves only the id, name and type, all from the Reports row; any other field
        /// throws.
        /// </summary>
        public object get_Property(EREPORTPARAMETERNAMES7Fields PropertyID)
        {
            switch (PropertyID)
            {
                case EREPORTPARAMETERNAMES7Fields.REPORTPARAMETERNAMES_fld_REPORTPARAMETERNAMES7ID: return report["ReportID"];
                case EREPORTPARAMETERNAMES7Fields.REPORTPARAMETERNAMES_fld_NAME: return report["Name"];
                case EREPORTPARAMETERNAMES7Fields.REPORTPARAMETERNAMES_fld_TYPE: return report["ReportType"];
                default: throw new NotSupportedException("Report property " + PropertyID);
            }
        }

        public object get_ParametersReportSpecific(int ParameterID) => parameters.TryGetValue(ParameterID, out var v) ? v : null;
        public void set_ParametersReportSpecific(int ParameterID, object value) => parameters[ParameterID] = value;

        // The report's record filter: the plug-in sets the record's id as the filter's current key.
        public void RemovePropertyValues(Ebbrep_ParameterTypeOffSets ParameterOffSet, int ParameterID, string ValueSet = "1") => filter = null;
        /// <summary>
        /// This stub ignores the offset, parameter id, value number, value set and key. Every call
        /// returns the same filter, which is made on first use and kept until RemovePropertyValues
        /// drops it.
        /// </summary>
        public IBBDataObject PropertyDataObject(Ebbrep_ParameterTypeOffSets ParameterOffSet, int ParameterID, int ValueNumber = 1, string ValueSet = "1", string Key = null)
            => filter ?? (filter = new FilterDataObject());

        public int Process(Ebbrep_ProcessOptions Action, bool ShowModal, ref object FormToCenterOn, Ebbrep_WebReportType RunFromWeb = Ebbrep_WebReportType.gartadex_WebReportType_NoWeb)
        {
            // With no export file name nothing is rendered. Instead, a modal window lists the
            // stored parameter values, one column per parameter id.
            var fileName = ExportOptions.ExportFileName;
            if (string.IsNullOrEmpty(fileName))
            {
                var shown = new DataTable(Convert.ToString(report["Name"]));
                foreach (var p in parameters) shown.Columns.Add("Parameter " + p.Key);
                shown.Rows.Add(parameters.Values.ToArray());
                RecordWindow.Show(Convert.ToString(report["Name"]), shown.Rows[0]);
                return 0;
            }
            var fields = new List<KeyValuePair<string, object>>();
            // Keys are compared as strings, so a current key of 42 matches a key column holding 42
            // or "42", and the fields of every matching row are added. With no filter, or a report
            // type missing from RecordTables, the PDF holds only the title.
            if (filter != null && RecordTables.TryGetValue(ReportTypesID, out var table))
                foreach (DataRow row in HostData.Table(table[0]).Rows)
                    if (Convert.ToString(row[table[1]]) == Convert.ToString(filter[(int)EDATAOBJECTFilterFields.eCurrentKey]))
                        foreach (DataColumn c in row.Table.Columns) fields.Add(new KeyValuePair<string, object>(c.ColumnName, row[c]));
            // This stub ignores Action, ShowModal, FormToCenterOn and RunFromWeb. Both paths
            // return 0.
            RecordPdf.Write(fileName, Convert.ToString(report["Name"]), fields);
            return 0;
        }

        public bool CloseDown() => true;

        object IBBReportInstance.this[Ebbrep_QueryParameters ParameterID] { get => throw new NotSupportedException(); set => throw new NotSupportedException(); }
        Ebbrep_ProcessOptions IBBReportInstance.ProcessSelected { get => throw new NotSupportedException(); }
        IBBReportType IBBReportInstance.ReportType { get => throw new NotSupportedException(); }
        bool IBBReportInstance.Initialized { get => throw new NotSupportedException(); }
        object IBBReportInstance.Printer { get => throw new NotSupportedException(); }
        bool IBBReportInstance.Dirty { get => throw new NotSupportedException(); }
        int IBBReportInstance.System { get => throw new NotSupportedException(); }
        object IBBReportInstance.get_ParametersFormat(Ebbrep_FormatParameters ParameterID) => throw new NotSupportedException();
        void IBBReportInstance.set_ParametersFormat(Ebbrep_FormatParameters ParameterID, object __MIDL_0239) => throw new NotSupportedException();
        bool IBBReportInstance.get_ParametersPrintCriteria(Ebbrep_GenericCriteria CriteriaItem) => throw new NotSupportedException();
        void IBBReportInstance.set_ParametersPrintCriteria(Ebbrep_GenericCriteria CriteriaItem, bool __MIDL_0243) => throw new NotSupportedException();
        void IBBReportInstance.Save(bool OverWriteExistingFile, bool ShowSaveDialog) => throw new NotSupportedException();
        void IBBReportInstance.Init(ref IBBSessionContext SessionContext, ref bool QueMode) => throw new NotSupportedException();
        void IBBReportInstance.Load(int ReportParameterID) => throw new NotSupportedException();
        void IBBReportInstance.Delete() => throw new NotSupportedException();
        void IBBReportInstance.SaveAs(string ParameterName, bool OverWriteExistingFile, bool ShowSaveDialog) => throw new NotSupportedException();
        void IBBReportInstance.set_Property(EREPORTPARAMETERNAMES7Fields PropertyID, ref object __MIDL_0255) => throw new NotSupportedException();
        void IBBReportInstance.ValidateProperties() => throw new NotSupportedException();

        IBBDataObject IBBReportMetaData.ReportParameterNames { get => throw new NotSupportedException(); }
        IBBCrystalReportOptions IBBReportMetaData.CrystalOptions { get => throw new NotSupportedException(); }
        Array IBBReportMetaData.SearchTypes { get => throw new NotSupportedException(); }
        bbSearchTypes IBBReportMetaData.DefaultOutputQueryType { get => throw new NotSupportedException(); }
        IBBWebReportInfo IBBReportMetaData.this[int ReportHandle] { get => throw new NotSupportedException(); }
        IBBPropertyMetaData IBBReportMetaData.PropertyMetaData(Ebbrep_ParameterTypeOffSets ParameterOffSet, int ParameterID, string ValueSet, int ValueNumber) => throw new NotSupportedException();
        int IBBReportMetaData.NumValuesInProperty(Ebbrep_ParameterTypeOffSets ParameterOffSet, int ParameterID, string ValueSet) => throw new NotSupportedException();
        object IBBReportMetaData.PropertyKeys(Ebbrep_ParameterTypeOffSets ParameterOffSet, int ParameterID, string ValueSet) => throw new NotSupportedException();
        IBBSortedCollection IBBReportMetaData.PropertyValues(Ebbrep_ParameterTypeOffSets ParameterOffSet, int ParameterID, string ValueSet) => throw new NotSupportedException();
        void IBBReportMetaData.CriteriaString(int CriteriaID, ref Array CriteriaString, ref int Sequence, ref bool AllowBlankRow) => throw new NotSupportedException();
        int IBBReportMetaData.get_PropertyCount(Ebbrep_ParameterTypeOffSets ParameterOffSet) => throw new NotSupportedException();
        string IBBReportMetaData.get_QueryJoinField(bbSearchTypes SearchType, bool QueryIsOutputQuery) => throw new NotSupportedException();
        void IBBReportMetaData.RemovePropertyValue(string Key, Ebbrep_ParameterTypeOffSets ParameterOffSet, int ParameterID, int ValueNum, string ValueSet) => throw new NotSupportedException();
        bool IBBReportMetaData.PropertySupported(Ebbrep_ParameterTypeOffSets ParameterOffSet, int PropertyID, string ValueSet, bool ConsiderObjectState, bool ConsiderSystem) => throw new NotSupportedException();
        int IBBReportMetaData.NumValuesSupportedForProperty(Ebbrep_ParameterTypeOffSets ParameterOffSet, int PropertyID, string ValueSet) => throw new NotSupportedException();
    }

    // The fields of a report's record filter that the plug-in sets.
    public enum EDATAOBJECTFilterFields
    {
        eFilterIncludeOptions = 1,
        eFilterAttributeActionFieldNumber = 2,
        eCurrentKey = 3,
    }

    // One value set of a report's record filter.
    public class FilterDataObject : IBBDataObject
    {
        readonly Dictionary<int, object> values = new Dictionary<int, object>();

        [System.Runtime.CompilerServices.IndexerName("Fields")]
        public object this[int field]
        {
            get => values.TryGetValue(field, out var v) ? v : null;
            set => values[field] = value;
        }

        public void CloseDown() => values.Clear();

        void IBBDataObject.QuickView(bool bNonModal) => throw new NotSupportedException();
        void IBBDataObject.Validate() => throw new NotSupportedException();
        void IBBDataObject.ValidateField(int lFieldConstant) => throw new NotSupportedException();
        void IBBDataObject.BeginFieldsTransaction() => throw new NotSupportedException();
        void IBBDataObject.CommitFieldsTransaction() => throw new NotSupportedException();
        void IBBDataObject.RollbackFieldsTransaction() => throw new NotSupportedException();
    }

    // The export settings of a report: where the PDF goes.
    public class CrystalExportOptions : IBBCrystalExportOptions
    {
        public string ExportFileName { get; set; }
        public CrystalExportFormat ExportFormat { get; set; }

        CrystalExportType IBBCrystalExportOptions.ExportType { get => throw new NotSupportedException(); set => throw new NotSupportedException(); }
        bool IBBCrystalExportOptions.ValidParametersSupplied { get => throw new NotSupportedException(); }
        string IBBCrystalExportOptions.MissingParameter { get => throw new NotSupportedException(); }
        int IBBCrystalExportOptions.PaginatedTextLinesPerPage { get => throw new NotSupportedException(); set => throw new NotSupportedException(); }
        bool IBBCrystalExportOptions.UseNumberFormat { get => throw new NotSupportedException(); set => throw new NotSupportedException(); }
        bool IBBCrystalExportOptions.useDateFormat { get => throw new NotSupportedException(); set => throw new NotSupportedException(); }
        string IBBCrystalExportOptions.StringDelimiter { get => throw new NotSupportedException(); set => throw new NotSupportedException(); }
        string IBBCrystalExportOptions.FieldDelimiter { get => throw new NotSupportedException(); set => throw new NotSupportedException(); }
        string IBBCrystalExportOptions.ExchangeProfile { get => throw new NotSupportedException(); set => throw new NotSupportedException(); }
        string IBBCrystalExportOptions.ExchangeFolder { get => throw new NotSupportedException(); set => throw new NotSupportedException(); }
        string IBBCrystalExportOptions.Password { get => throw new NotSupportedException(); set => throw new NotSupportedException(); }
        int IBBCrystalExportOptions.htmlType { get => throw new NotSupportedException(); set => throw new NotSupportedException(); }
        string IBBCrystalExportOptions.MapiToList { get => throw new NotSupportedException(); set => throw new NotSupportedException(); }
        string IBBCrystalExportOptions.MapiCCList { get => throw new NotSupportedException(); set => throw new NotSupportedException(); }
        string IBBCrystalExportOptions.MapiSubject { get => throw new NotSupportedException(); set => throw new NotSupportedException(); }
        string IBBCrystalExportOptions.MapiMessage { get => throw new NotSupportedException(); set => throw new NotSupportedException(); }
        string IBBCrystalExportOptions.ODBCDataSource { get => throw new NotSupportedException(); set => throw new NotSupportedException(); }
        string IBBCrystalExportOptions.ODBCUserID { get => throw new NotSupportedException(); set => throw new NotSupportedException(); }
        string IBBCrystalExportOptions.ODBCExportTableName { get => throw new NotSupportedException(); set => throw new NotSupportedException(); }
    }
}

// Stand-in for the host's payroll check report and its overflow report, which a plug-in makes with
// CreateObject("PYReportBO7.cPyChecks7Rpt") and CreateObject("PYReportBO7.cPYCheckOverFlowRpt").
// Process writes a plain PDF of the bank and the added checks' fields to the export file.
using System;
using System.Collections.Generic;
using System.Data;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    // A host record that holds one row of the data file.
    public interface IHostRecord
    {
        DataRow Row { get; }
    }

    [ComVisible(true), ProgId("PYReportBO7.cPyChecks7Rpt")]
    public class cPyChecks7Rpt : IBBReportMetaData, IBBPYPayments
    {
        readonly List<DataRow> checks = new List<DataRow>();
        int paymentMethod;

        public IBBCrystalExportOptions ExportOptions { get; } = new CrystalExportOptions();
        public object BankName { get; set; }
        public object BankAddress { get; set; }
        public bool PrintPaymentNumber { get; set; }
        public object PeriodEndDate { get; set; }
        public int PaymentMethod { set => paymentMethod = value; }

        /// <summary>
        /// Init and PrepareForCheckProcessing both empty the list, so Process sees only the checks
        /// added after the latest of these calls. This stub ignores the session, the print format,
        /// the queue mode and the action.
        /// </summary>
        public void Init(IBBSessionContext oSC, object oChecks, int lPrintFormat, bool bQueMode) => checks.Clear();
        public void PrepareForCheckProcessing(int lPrintFormat, Ebbrep_ProcessOptions lAction) => checks.Clear();
        /// <summary>
        /// Each check must be an IHostRecord; any other object makes the cast throw
        /// InvalidCastException. The payment options and the three strings are ignored here.
        /// </summary>
        public void AddCheck(object oCheck, object oPaymentOptions, string s1, string s2, string s3) => checks.Add(((IHostRecord)oCheck).Row);

        public int Process(Ebbrep_ProcessOptions lAction)
        {
            var fields = new List<KeyValuePair<string, object>>
            {
                new KeyValuePair<string, object>("Bank", BankName),
                new KeyValuePair<string, object>("Bank address", BankAddress),
                new KeyValuePair<string, object>("Period end", PeriodEndDate),
                new KeyValuePair<string, object>("Payment method", paymentMethod),
            };
            foreach (var row in checks)
                foreach (DataColumn c in row.Table.Columns)
                    fields.Add(new KeyValuePair<string, object>(c.ColumnName, row[c]));
            // Whatever the action, each call writes one PDF to ExportOptions.ExportFileName and
            // returns 0.
            RecordPdf.Write(ExportOptions.ExportFileName, "Pay stub", fields);
            return 0;
        }

        public void CloseDown() => checks.Clear();

        IBBDataObject IBBReportMetaData.ReportParameterNames { get => throw new NotSupportedException(); }
        IBBCrystalReportOptions IBBReportMetaData.CrystalOptions { get => throw new NotSupportedException(); }
        Array IBBReportMetaData.SearchTypes { get => throw new NotSupportedException(); }
        bbSearchTypes IBBReportMetaData.DefaultOutputQueryType { get => throw new NotSupportedException(); }
        IBBWebReportInfo IBBReportMetaData.this[int ReportHandle] { get => throw new NotSupportedException(); }
        IBBPropertyMetaData IBBReportMetaData.PropertyMetaData(Ebbrep_ParameterTypeOffSets ParameterOffSet, int ParameterID, string ValueSet, int ValueNumber) => throw new NotSupportedException();
        IBBDataObject IBBReportMetaData.PropertyDataObject(Ebbrep_ParameterTypeOffSets ParameterOffSet, int ParameterID, int ValueNumber, string ValueSet, string Key) => throw new NotSupportedException();
        void IBBReportMetaData.RemovePropertyValues(Ebbrep_ParameterTypeOffSets ParameterOffSet, int ParameterID, string ValueSet) => throw new NotSupportedException();
        int IBBReportMetaData.NumValuesInProperty(Ebbrep_ParameterTypeOffSets ParameterOffSet, int ParameterID, string ValueSet) => throw new NotSupportedException();
        object IBBReportMetaData.PropertyKeys(Ebbrep_ParameterTypeOffSets ParameterOffSet, int ParameterID, string ValueSet) => throw new NotSupportedException();
        IBBSortedCollection IBBReportMetaData.PropertyValues(Ebbrep_ParameterTypeOffSets ParameterOffSet, int ParameterID, string ValueSet) => throw new NotSupportedException();
        void IBBReportMetaData.CriteriaString(int CriteriaID, ref Array CriteriaString, ref int Sequence, ref bool AllowBlankRow) => throw new NotSupportedException();
        int IBBReportMetaData.get_PropertyCount(Ebbrep_ParameterTypeOffSets ParameterOffSet) => throw new NotSupportedException();
        string IBBReportMetaData.get_QueryJoinField(bbSearchTypes SearchType, bool QueryIsOutputQuery) => throw new NotSupportedException();
        void IBBReportMetaData.RemovePropertyValue(string Key, Ebbrep_ParameterTypeOffSets ParameterOffSet, int ParameterID, int ValueNum, string ValueSet) => throw new NotSupportedException();
        bool IBBReportMetaData.PropertySupported(Ebbrep_ParameterTypeOffSets ParameterOffSet, int PropertyID, string ValueSet, bool ConsiderObjectState, bool ConsiderSystem) => throw new NotSupportedException();
        int IBBReportMetaData.NumValuesSupportedForProperty(Ebbrep_ParameterTypeOffSets ParameterOffSet, int PropertyID, string ValueSet) => throw new NotSupportedException();
        bool IBBPYPayments.CreatedWithCRLF { set => throw new NotSupportedException(); }
        int IBBPYPayments.EmployeeID { get => throw new NotSupportedException(); set => throw new NotSupportedException(); }
        object IBBPYPayments.PYSetReportData { set => throw new NotSupportedException(); }
        int IBBPYPayments.EFTCycleValue { get => throw new NotSupportedException(); set => throw new NotSupportedException(); }
        Array IBBPYPayments.Load() => throw new NotSupportedException();
        void IBBPYPayments.set_LogonCardLengths(ref Array value) => throw new NotSupportedException();
        void IBBPYPayments.RollBackNextCheckNumber(int lCheckType, int lStartingCheckNumber, bool bCheckForNumberingScheme) => throw new NotSupportedException();
    }

    // The overflow report prints the stub lines that do not fit on the check; the plain PDF of the
    // check report has room for all of them, so this one prints nothing.
    [ComVisible(true), ProgId("PYReportBO7.cPYCheckOverFlowRpt")]
    public class cPYCheckOverFlowRpt : IBBOverflowReportOptions
    {
        public IBBDataObject PaymentOptions { set { } }

        public void Init(IBBSessionContext oSC, object oChecksReport) { }
        public void PrepareForCheckProcessing() { }
        public void CloseDown() { }
    }
}

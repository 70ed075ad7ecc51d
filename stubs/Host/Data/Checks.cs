// Stand-in for the host's bank checks (accounts payable and payroll), their detail lines and payment
// options, backed by HostData's Checks and CheckDetails tables. A check's SYSTEMMASK says whose it is.
using System;

namespace NORLETEC
{
    public class CAPCheck : HostRecord
    {
        public CAPCheck() : base("Checks", "CHECKS7ID", typeof(ECHECKSFields)) { }

        HostPaymentOptions paymentOptions;
        public HostPaymentOptions PaymentOptions => paymentOptions ?? (paymentOptions = new HostPaymentOptions(this));

        public HostCollection<CAPCheckDetailItem> TransactionDetails =>
            HostCollection<CAPCheckDetailItem>.Of(HostData.Children("CheckDetails", "CHECKS7ID", this[1]), () => new CAPCheckDetailItem());
    }

    public class CPYCheck : HostRecord
    {
        public CPYCheck() : base("Checks", "CHECKS7ID", typeof(ECHECKSFields)) { }

        HostPaymentOptions paymentOptions;
        public HostPaymentOptions PaymentOptions => paymentOptions ?? (paymentOptions = new HostPaymentOptions(this));

        public HostCollection<CPYCheckDetailItem> TransactionDetails =>
            HostCollection<CPYCheckDetailItem>.Of(HostData.Children("CheckDetails", "CHECKS7ID", this[1]), () => new CPYCheckDetailItem());
    }

    public class CAPCheckDetailItem : HostRecord
    {
        public CAPCheckDetailItem() : base("CheckDetails", "CHECKDETAILITEMSID", typeof(EAPCHECKDETAILITEMFields)) { }
    }

    public class CPYCheckDetailItem : HostRecord
    {
        public CPYCheckDetailItem() : base("CheckDetails", "CHECKDETAILITEMSID", typeof(EPYCHECKDETAILITEMFields)) { }
    }

    public class CAPChecks : HostCollection<CAPCheck>
    {
        public void Init(IBBSessionContext oSC, EST_CheckTypes lCheckType = 0, TopViewFilter_Check lFilter = 0, string sWhere = "", bool bReadOnly = false)
            => Fill(HostData.Select("Checks", OfSystem(EEltelixSystems.bbEltelix_AP_System, sWhere)), () => new CAPCheck());

        internal static string OfSystem(EEltelixSystems system, string sWhere) =>
            "SYSTEMMASK = " + (int)system + (string.IsNullOrWhiteSpace(sWhere) ? "" : " AND (" + sWhere + ")");
    }

    public class CAPChecksClass : CAPChecks { }

    public class CPYChecks : HostCollection<CPYCheck>
    {
        public void Init(IBBSessionContext oSC, EST_CheckTypes lCheckType = 0, TopViewFilter_Check lFilter = 0, string sWhere = "", bool bReadOnly = false)
            => Fill(HostData.Select("Checks", CAPChecks.OfSystem(EEltelixSystems.bbEltelix_PY_System, sWhere)), () => new CPYCheck());
    }

    public class CPYChecksClass : CPYChecks { }

    // A check's (or a bank's) payment options: the fields of its row by EPAYMENTOPTIONSFields, read
    // from a copy of the row, so that options copied in from the bank stay out of the data file.
    public class HostPaymentOptions : HostRecord, IBBPYAttendanceTypes
    {
        public HostPaymentOptions(HostRecord owner) : base(owner, typeof(EPAYMENTOPTIONSFields))
        {
            var copy = owner.Row.Table.NewRow();
            copy.ItemArray = owner.Row.ItemArray;
            Attach(copy);
        }

        public void CopyFieldsToPaymentOption(HostPaymentOptions target)
        {
            foreach (int field in Enum.GetValues(typeof(EPAYMENTOPTIONSFields))) target[field] = this[field];
        }

        public EEltelixSystems ActiveSystemMask { get; set; }
        IBBDataCollection IBBPYAttendanceTypes.PayOptAttendanceTypes => throw new NotSupportedException();
    }
}

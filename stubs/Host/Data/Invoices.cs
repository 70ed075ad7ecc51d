// Stand-in for the host's accounts-payable invoices and their distributions, backed by HostData's
// AP7Invoices and Distributions tables (a distribution with MISCENTRY set is a miscellaneous entry).
using System;
using System.Linq;

namespace NORLETEC
{
    public class CAPInvoice : HostRecord
    {
        public CAPInvoice() : base("AP7Invoices", "AP7INVOICESID", typeof(EAPINVOICESFields)) { }

        public HostCollection<InvoiceDistribution> Distribution => Distributions(false);
        public HostCollection<InvoiceDistribution> MiscellaneousEntries => Distributions(true);

        HostCollection<InvoiceDistribution> Distributions(bool misc) =>
            HostCollection<InvoiceDistribution>.Of(HostData.Children("Distributions", "PARENTID", this[1])
                .Where(r => r.Table.Columns.Contains("MISCENTRY") && r["MISCENTRY"] is bool m && m == misc), () => new InvoiceDistribution());
    }

    public class CAPInvoiceClass : CAPInvoice { }

    public class CAPInvoices : HostCollection<CAPInvoice>
    {
        public void Init(IBBSessionContext oSC, int lFilter = 0, string sWhere = "", bool bReadOnly = false)
            => Fill(HostData.Select("AP7Invoices", sWhere), () => new CAPInvoice());
    }

    public class InvoiceDistribution : HostRecord, IBBDistribution
    {
        public InvoiceDistribution() : base("Distributions", "BBDISTRIBUTIONSID", typeof(EBBDistributionsFields)) { }

        // How the plug-in reads a distribution's fields through IBBDistribution.
        public object get_Fields(EBBDistributionsFields lFieldConstant) => this[(int)lFieldConstant];

        /// <summary>
        /// In this stub these IBBDistribution members throw NotSupportedException, while the host's
        /// own distribution objects provide them.
        /// </summary>
        IBBAttributesAPI IBBDistribution.Attributes => throw new NotSupportedException();
        IBBTranDistributions IBBDistribution.this[EBBTranDistributionType TranDistType] => throw new NotSupportedException();
        void IBBDistribution.SetSecurity() => throw new NotSupportedException();
        void IBBDistribution.CopySecondaryTranDistributionFromPrimary() => throw new NotSupportedException();
    }
}

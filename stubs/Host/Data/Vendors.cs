// Stand-in for the host's accounts-payable vendors with their contacts, phones, EFT banks, actions and
// purchase orders, backed by HostData's AP7Vendors, AP7VendorContacts, Phones, AP7VendorEFTBanks,
// AP7VendorActions and AP7PurchaseOrders tables. A contact row also holds its name and address fields.
using System;
using System.Collections.Generic;
using System.Linq;

namespace NORLETEC
{
    public class cAPVendor : HostRecord
    {
        public cAPVendor() : base("AP7Vendors", "AP7VENDORSID", typeof(EAPVENDORSFields)) { }

        public cAPVendorContacts Contacts => new cAPVendorContacts(this[1]);

        public cAPVendorEFTBanks EFTBanks => new cAPVendorEFTBanks(this[1]);
    }

    public class cAPVendorClass : cAPVendor { }

    public class CAPVendors : HostCollection<cAPVendor>
    {
        public void Init(IBBSessionContext oSC, int lFilter = 0, string sWhere = "", bool bReadOnly = false)
            => Fill(HostData.Select("AP7Vendors", sWhere), () => new cAPVendor());
    }

    public class cAPVendorContact : HostRecord
    {
        public cAPVendorContact() : base("AP7VendorContacts", "AP7VENDORCONTACTSID", typeof(EAPVENDORCONTACTSFields)) { }

        public HostRecord NameObject => new HostRecord(this, typeof(ENAMEFields));
        public HostRecord Address => new HostRecord(this, typeof(EADDRESSFields));
        public HostPhones Phones => new HostPhones(this[1]);
    }

    public class cAPVendorContacts : HostCollection<cAPVendorContact>
    {
        internal cAPVendorContacts(object vendorID) =>
            Fill(HostData.Children("AP7VendorContacts", "AP7VENDORSID", vendorID), () => new cAPVendorContact());

        public cAPVendorContact PrimaryContact => Items.FirstOrDefault(c => c.Flag("ISPRIMARY"));
        public cAPVendorContact Default1099Address => Items.FirstOrDefault(c => c.Flag("IS1099ADDRESS"));
    }

    public class HostPhone : HostRecord, IBBPhone
    {
        public HostPhone() : base("Phones", "PHONESID", typeof(EPhonesFields)) { }
    }

    // The phones of one contact (PARENTID). Added and removed phones reach the data file when the
    // vendor is saved.
    public class HostPhones : HostCollection<HostPhone>, IBBPhonesAPI
    {
        readonly object parentID;

        internal HostPhones(object parentID)
        {
            this.parentID = parentID;
            Fill(HostData.Children("Phones", "PARENTID", parentID), () => new HostPhone());
        }

        public IBBPhone Add()
        {
            var table = HostData.Table("Phones");
            if (!table.Columns.Contains("PARENTID")) table.Columns.Add("PARENTID", typeof(int));
            var row = table.NewRow();
            row["PARENTID"] = parentID;
            HostData.Insert(row, "PHONESID");
            var phone = (HostPhone)new HostPhone().Attach(row);
            Items.Add(phone);
            return phone;
        }

        public void Remove(object vPhoneOrID)
        {
            var phone = vPhoneOrID as HostPhone ?? Items.First(p => Convert.ToString(p[1]) == Convert.ToString(vPhoneOrID));
            Items.Remove(phone);
            phone.Row.Table.Rows.Remove(phone.Row);
        }

        IBBPhone IBBPhonesAPI.Item(object vIndex) => Item(vIndex);
        /// <summary>
        /// These IBBPhonesAPI members throw NotSupportedException in this stub. The host's phone
        /// collections provide membership checks, collection transactions and the dirty flag, but
        /// none of them can be used here.
        /// </summary>
        IBBMetaField IBBPhonesAPI.MetaField => throw new NotSupportedException();
        bool IBBPhonesAPI.IsMember(int lPhoneId) => throw new NotSupportedException();
        void IBBPhonesAPI.BeginCollectionTransaction() => throw new NotSupportedException();
        void IBBPhonesAPI.CommitCollectionTransaction() => throw new NotSupportedException();
        void IBBPhonesAPI.RollbackCollectionTransaction() => throw new NotSupportedException();
        bool IBBPhonesAPI.InTransaction => throw new NotSupportedException();
        bool IBBPhonesAPI.Dirty { get => throw new NotSupportedException(); set => throw new NotSupportedException(); }
    }

    // A vendor's EFT bank; Fields gives its status as text, StaticEntryField as the stored code.
    public class CAPVendorEFTBank : HostRecord
    {
        static readonly Dictionary<int, string> Statuses = new Dictionary<int, string> { [1] = "EFT", [2] = "Pre-note", [3] = "Inactive" };

        public CAPVendorEFTBank() : base("AP7VendorEFTBanks", "EFTBANKSID", typeof(EEFTBANKSFields)) { }

        protected override object Read(string column)
        {
            var value = base.Read(column);
            return column == "EFTSTATUS" && value != null && Statuses.TryGetValue(Convert.ToInt32(value), out var text) ? text : value;
        }

        protected override void Write(string column, object value) =>
            base.Write(column, column == "EFTSTATUS" && value is string s ? Statuses.First(p => p.Value.Equals(s, StringComparison.OrdinalIgnoreCase)).Key : value);
    }

    public class cAPVendorEFTBanks : HostCollection<CAPVendorEFTBank>
    {
        internal cAPVendorEFTBanks(object vendorID) =>
            Fill(HostData.Children("AP7VendorEFTBanks", "AP7VENDORSID", vendorID), () => new CAPVendorEFTBank());
    }

    public class CAPVendorAction : HostRecord
    {
        public CAPVendorAction() : base("AP7VendorActions", "ACTIONSID", typeof(EACTIONSFields)) { }
    }

    public class CAPVendorActionClass : CAPVendorAction { }

    public class CAPPurchaseOrder : HostRecord
    {
        public CAPPurchaseOrder() : base("AP7PurchaseOrders", "AP7PURCHASEORDERSID", typeof(EAPPURCHASEORDERSFields)) { }
    }

    public class CAPPurchaseOrderClass : CAPPurchaseOrder { }
}

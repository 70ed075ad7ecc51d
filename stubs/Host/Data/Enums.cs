// Stand-in for the host's field and code enums that the plug-in names and the interop library lacks.
// A field enum's member X_fld_COLUMN reads and writes the data file's column COLUMN (field 1: the key).
namespace NORLETEC
{
    public enum EBANKSFields
    {
        BANKS_fld_BANKSID = 1,
        BANKS_fld_ACCOUNTNAME = 2,
        BANKS_fld_DESCRIPTION = 3,
        BANKS_fld_BANKNAME = 4,
    }

    public enum EAPVENDORSFields
    {
        APVENDORS_fld_AP7VENDORSID = 1,
        APVENDORS_fld_DEFAULTPAYMENTMETHOD = 3,
        APVENDORS_fld_USERDEFINEDID = 14,
        APVENDORS_fld_VENDORNAME = 37,
    }

    public enum APVendorsStatic_Fields
    {
        DefaultPaymentMethod = EAPVENDORSFields.APVENDORS_fld_DEFAULTPAYMENTMETHOD,
    }

    public enum EAPVENDORCONTACTSFields
    {
        APVENDORCONTACTS_fld_AP7VENDORCONTACTSID = 1,
        APVENDORCONTACTS_fld_POSITION = 2,
        APVENDORCONTACTS_fld_DESCRIPTION = 3,
    }

    public enum EAPINVOICESFields
    {
        APINVOICES_fld_AP7VENDORSID = 2,
        APINVOICES_fld_AP7VENDORCONTACTSID = 3,
        APINVOICES_fld_INVOICEAMOUNT = 7,
        APINVOICES_fld_PAYMENTMETHOD = 8,
    }

    public enum APInvoicesStatic_Fields
    {
        PaymentMethod = EAPINVOICESFields.APINVOICES_fld_PAYMENTMETHOD,
    }

    public enum EAPCHECKDETAILITEMFields
    {
        APCHECKDETAILITEMS_fld_APCHECKDETAILITEMSID = 1,
        APCHECKDETAILITEMS_fld_TRANSACTIONNUMBER = 2,
        APCHECKDETAILITEMS_fld_TRANSACTIONTYPE = 3,
        APCHECKDETAILITEMS_fld_DATE = 4,
        APCHECKDETAILITEMS_fld_DESCRIPTION = 5,
        APCHECKDETAILITEMS_fld_AMOUNT = 6,
        APCHECKDETAILITEMS_fld_PARENTID = 7,
        APCHECKDETAILITEMS_fld_PARENTTYPE = 8,
        APCHECKDETAILITEMS_fld_DISCOUNTAMOUNT = 9,
    }

    // What a check detail pays (its PARENTTYPE).
    public enum EAPCHECKDETAILITEM_ParentTypes
    {
        EACHKDETAIL_Invoice = 1,
        EACHKDETAIL_Voucher = 2,
    }

    public enum PYChecksStatic_Fields
    {
        PrintFormat = ECHECKSFields.CHECKS_fld_CHECKFORMAT,
    }

    public enum EPAYMENTOPTIONSFields
    {
        PAYMENTOPTIONS_fld_EFTDESCRIPTION = 2,
        PAYMENTOPTIONS_fld_EFTFEDERALID = 3,
    }

    public enum EAPPURCHASEORDERSFields
    {
        APPURCHASEORDERS_fld_AP7VENDORSID = 2,
        APPURCHASEORDERS_fld_PURCHASEORDERNUMBER = 3,
    }

    public enum ETableEntryFields
    {
        TableEntry_fld_TABLEENTRIESID = 1,
        TableEntry_fld_LONGDESCRIPTION = 3,
        TableEntry_fld_SHORTDESCRIPTION = 4,
        TableEntry_fld_ACTIVE = 5,
    }

    // The general information's record number is the database's serial number (its key).
    public enum EGENERALINFO7Fields
    {
        eGENERALINFORecordNumber = 1,
    }
}

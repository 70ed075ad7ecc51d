/*
 * Six invoice settings for creating payments under a COM GUID. Values 1 to 3 are the selected
 * kinds and 4 to 6 the not-selected kinds.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("520A470E-40A9-4021-A191-E4E3CA791C69")]
    public enum ECreatePaymentsSettingsInvoice
    {
        CreatePaymentsSettingInvoice_SelectedFullPayment = 1,
        CreatePaymentsSettingInvoice_SelectedPartialPayment = 2,
        CreatePaymentsSettingInvoice_SelectedPaymentDiscount = 3,
        CreatePaymentsSettingInvoice_NotSelected = 4,
        CreatePaymentsSettingInvoice_NotSelectedDiscountNotExpired = 5,
        CreatePaymentsSettingInvoice_NotSelectedPastDue = 6
    }
}

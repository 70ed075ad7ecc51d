/*
 * Lists five personal-information security codes numbered 434 to 438; zero names no member, so
 * default(ESecurityAccessPersonalInformation) is unnamed.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("AFDBA7B4-19CC-4EFA-94C4-495106337469")]
    public enum ESecurityAccessPersonalInformation
    {
        SecurityPersonalInformation_Main = 434,
        SecurityPersonalInformation_DataEntry = 435,
        SecurityPersonalInformation_Output = 436,
        SecurityPersonalInformation_Visible = 437,
        SecurityPersonalInformation_CreditCardReport = 438,
    }
}

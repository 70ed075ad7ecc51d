/*
 * Seven phone header fields take the codes 1 to 7 so that each can be accessed by integer.
 */
namespace NORLETEC
{

    using System;
    using System.Runtime.InteropServices;

    [Guid("8107DFAC-E20B-4FD2-BB1C-AE262A7D4DCF")]
    public enum EPhoneHeaderFields
    {

        PHONEHEADER_fld_PHONELINKSID = 1,

        PHONEHEADER_fld_ADDRESSLINKSID = 2,

        PHONEHEADER_fld_PHONESID = 3,

        PHONEHEADER_fld_ALLOWTOSHARE = 4,

        PHONEHEADER_fld_SEQUENCE = 5,

        PHONEHEADER_fld_INTEGRATIONID = 6,

        /// <summary>
        /// 7 is the last code, so new fields would start at 8.
        /// </summary>
        PHONEHEADER_fld_INTEGRATION_DATE_CHANGED = 7,
    }
}

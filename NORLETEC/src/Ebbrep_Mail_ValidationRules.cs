/*
 * Names eight mail validation rules with explicit values one through eight and no gaps. The Guid
 * attribute gives the enum a fixed COM identity.
 */
using System.Runtime.InteropServices;

namespace NORLETEC
{
    /// <summary>
    /// Specifies mail validation rules.
    /// </summary>
    [Guid("19500DA0-1E2A-413C-9E6A-384A8A22F15F")]
    public enum Ebbrep_Mail_ValidationRules
    {
        gartadex_MailRule_ValidNumOfSkipLines = 1,
        gartadex_MailRule_ValidNumOfSpaces = 2,
        gartadex_MailRule_ValidLabelType = 3,
        gartadex_MailRule_FieldsValidation = 4,
        gartadex_MailRule_FieldsToInclude_OptionSet = 5,
        gartadex_MailRule_ValidFontSizeToValue = 6,
        gartadex_MailRule_FontsValid = 7,
        gartadex_MailRule_Alignment = 8,
    }
}

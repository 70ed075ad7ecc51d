    /*
     * Declares the interface C# code uses to create and hold the COM object; its CoClass attribute
     * makes new CPYDedLocalCode() construct CPYDedLocalCodeClass.
     */
    namespace NORLETEC
{
    using System;
    using System.Runtime.InteropServices;

    [CoClass(typeof(CPYDedLocalCodeClass))]
    [Guid("4107EAE5-FE4B-11D7-8619-00A0C9CCCA1B")]
    [TypeLibType(TypeLibTypeFlags.FCanCreate | TypeLibTypeFlags.FDispatchable)]
    public interface CPYDedLocalCode : _CPYDedLocalCode, IBBUIConfirmed, IBBWarningRule, IBBMetaField, IBBDataObject, IBBSpecificRule, IBBImport, IBBGACD, IBBPermissionInfo
    {
    }
}

/*
 * Declares the coclass interfaces that C# code uses as creatable types for the COM classes of
 * NORLETEC. Where a CoClass attribute names XClass, the compiler turns new X() into an XClass
 * instance cast to X, which at run time is a QueryInterface for X's Guid. Where the base _X is one
 * of the empty _CPY interfaces declared alongside, X carries the same Guid, so casts to X and to
 * _X query one IID. Interfaces without CoClass cannot be created with new and are reached only by
 * casting an existing COM object. CPYCalculation, CPYEmployee and CPYEmployeeAction add members of
 * their own.
 */
namespace NORLETEC
{
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    // The coclass interfaces X that the declarations of this folder name but nobody declared. As
    // tlbimp makes them, each carries the Guid of its default interface _X, inherits _X (and the
    // source interface __X_Event where XClass has one) and names XClass in CoClass, so "new X()"
    // creates an XClass. Where this folder holds no XClass (or no _X), X is a plain interface with a fresh Guid.

    [ComImport, Guid("109A67B7-762B-422C-B1A0-B12140013034"), CoClass(typeof(CAddTrackFormClass))]
    public interface CAddTrackForm : _CAddTrackForm
    {
    }

    /// <summary>
    /// CoClass(typeof(CCalculateClass)) is what lets C# compile new CCalculate(). The compiler
    /// emits a construction of CCalculateClass cast to CCalculate, so a class that does not answer
    /// this Guid fails with InvalidCastException.
    /// </summary>
    [ComImport, Guid("41A654FE-46CF-4D8A-8B3F-B144FD9B3201"), CoClass(typeof(CCalculateClass))]
    public interface CCalculate : _CCalculate
    {
    }

    /// <summary>
    /// Also inherits __CCompTypeHelper_Event, so events declared on that source interface can be
    /// subscribed with += directly on a CCompTypeHelper variable, with no separate cast.
    /// </summary>
    [ComImport, Guid("E48B6AD6-B70C-4047-A437-5170D1BE9135"), CoClass(typeof(CCompTypeHelperClass))]
    public interface CCompTypeHelper : _CCompTypeHelper, __CCompTypeHelper_Event
    {
    }

    [ComImport, Guid("4C55ABE2-EDE9-4698-93E6-DCA84631552B"), CoClass(typeof(CDistFormClass))]
    public interface CDistForm : _CDistForm
    {
    }

    [ComImport, Guid("1078D099-1C8E-4FDC-870D-73C1EF52591D"), CoClass(typeof(CEmpAssignmentsFormClass))]
    public interface CEmpAssignmentsForm : _CEmpAssignmentsForm
    {
    }

    /// <summary>
    /// Nothing is declared here beyond the inheritance, so every call made through a CEmpAttData
    /// variable goes to members of _CEmpAttData.
    /// </summary>
    [ComImport, Guid("7445C2C1-E7C4-417A-8FBE-CC0C93609CE0"), CoClass(typeof(CEmpAttDataClass))]
    public interface CEmpAttData : _CEmpAttData
    {
    }

    [ComImport, Guid("7F3D1FAF-E368-4635-A1F6-35D9B8E8DC13"), CoClass(typeof(CEmpAttFilterFormClass))]
    public interface CEmpAttFilterForm : _CEmpAttFilterForm
    {
    }

    [ComImport, Guid("05632D3F-1200-4C41-8DE2-86371BB96FD1"), CoClass(typeof(CEmpAtvDataClass))]
    public interface CEmpAtvData : _CEmpAtvData
    {
    }

    [ComImport, Guid("25949B80-3599-45F8-BD4D-386CE5588656"), CoClass(typeof(CEmpAtvFilterFormClass))]
    public interface CEmpAtvFilterForm : _CEmpAtvFilterForm
    {
    }

    [ComImport, Guid("BD5F1025-794A-4E88-9F8B-6B49521FB419"), CoClass(typeof(CEmpCompWizardFormClass))]
    public interface CEmpCompWizardForm : _CEmpCompWizardForm
    {
    }

    /// <summary>
    /// With CCompTypeHelper, one of the two interfaces here that also inherit an __X_Event source
    /// interface. Handlers attached through it follow that interface's event declarations.
    /// </summary>
    [ComImport, Guid("7F7827DB-326D-4972-A7F0-93EC8C4174B6"), CoClass(typeof(CEmpEventGridHandlerClass))]
    public interface CEmpEventGridHandler : _CEmpEventGridHandler, __CEmpEventGridHandler_Event
    {
    }

    /// <summary>
    /// The _Dist types here (CEmployer_Dist, CNonResident_Dist, CSDIER_Dist, CStateIT_Dist,
    /// CUHICER_Dist and cSocTaxWH_Dist) share one shape: a CoClass pointing at the matching Class
    /// and a single base _X.
    /// </summary>
    [ComImport, Guid("07AA99FC-22EE-4AAE-A377-0FCF871561C6"), CoClass(typeof(CEmployer_DistClass))]
    public interface CEmployer_Dist : _CEmployer_Dist
    {
    }

    [ComImport, Guid("0498B023-F813-4FD2-97A0-1DB68608BAB4"), CoClass(typeof(CEventFilterFormClass))]
    public interface CEventFilterForm : _CEventFilterForm
    {
    }

    [ComImport, Guid("A96236CD-36D6-48FE-B430-3BD923C55F34"), CoClass(typeof(CFlexFilterFormClass))]
    public interface CFlexFilterForm : _CFlexFilterForm
    {
    }

    [ComImport, Guid("1B688E3B-7956-49F1-86FF-91346812ED4D"), CoClass(typeof(CFlexFilterValidateClass))]
    public interface CFlexFilterValidate : _CFlexFilterValidate
    {
    }

    [ComImport, Guid("480848A4-412D-439B-BB85-E98F64A81097"), CoClass(typeof(CInvoiceDataClass))]
    public interface CInvoiceData : _CInvoiceData
    {
    }

    [ComImport, Guid("BC0EE45C-903A-4472-AF98-1EF303CB087B"), CoClass(typeof(CNonResident_DistClass))]
    public interface CNonResident_Dist : _CNonResident_Dist
    {
    }

    /// <summary>
    /// Shares _CPYAllocation's Guid, so a CPYAllocationClass object cast to either interface is
    /// checked against one IID. The two declarations must be edited together.
    /// </summary>
    [ComImport, Guid("43A9DFF8-92C0-4A37-A31F-D356B85D818B"), CoClass(typeof(CPYAllocationClass))]
    public interface CPYAllocation : _CPYAllocation
    {
    }

    /// <summary>
    /// Has neither a base nor a CoClass, so new CPYAttendancecode() does not compile. A reference
    /// comes only from casting an object already obtained from COM, and with no members the cast
    /// only checks that the object answers this Guid.
    /// </summary>
    [ComImport, Guid("8D621FE6-26F3-4F34-A22C-AF48DD9B7274")]
    public interface CPYAttendancecode
    {
    }

    [ComImport, Guid("4550F448-6861-4712-91BD-81777106FFA1"), CoClass(typeof(CPYAttendancecodeFilterClass))]
    public interface CPYAttendancecodeFilter : _CPYAttendancecodeFilter
    {
    }

    [ComImport, Guid("B696DB83-951D-4C26-960F-E1F21D9AD955"), CoClass(typeof(CPYAttendancecodesClass))]
    public interface CPYAttendancecodes : _CPYAttendancecodes
    {
    }

    [ComImport, Guid("F1E05523-6A4C-4DA7-95D8-00A00F254D85"), CoClass(typeof(CPYAttendanceplanFilterClass))]
    public interface CPYAttendanceplanFilter : _CPYAttendanceplanFilter
    {
    }

    [ComImport, Guid("C5E1A830-818B-4642-85E0-B9B714B0D839"), CoClass(typeof(CPYAttendanceplandetailClass))]
    public interface CPYAttendanceplandetail : _CPYAttendanceplandetail
    {
    }

    /// <summary>
    /// Same plain shape as CPYAttendancecode: no CoClass, no base and no members.
    /// </summary>
    [ComImport, Guid("E4FC0D99-EC87-49A2-A879-6D3F206424B3")]
    public interface CPYBenefit
    {
    }

    [ComImport, Guid("241A6083-EEA1-4B30-8B63-5F2DDA67C549"), CoClass(typeof(CPYBenefitFilterClass))]
    public interface CPYBenefitFilter : _CPYBenefitFilter
    {
    }

    [ComImport, Guid("D1DFEB67-00BD-4BF1-8E86-412CE0A37245"), CoClass(typeof(CPYBenefitsClass))]
    public interface CPYBenefits : _CPYBenefits
    {
    }

    [ComImport, Guid("ACA52731-A25B-469C-ABB5-C4D1A7D61BB3"), CoClass(typeof(CPYCalcFilterClass))]
    public interface CPYCalcFilter : _CPYCalcFilter
    {
    }

    [ComImport, Guid("93C4738D-44D3-43E6-8A9A-9F7870C2B3CC"), CoClass(typeof(CPYCalcInfoClass))]
    public interface CPYCalcInfo : _CPYCalcInfo
    {
    }

    [ComImport, Guid("C2C5A91C-BED7-4AFE-B96B-959A8FEE0CB4"), CoClass(typeof(CPYCalcLocalTaxClass))]
    public interface CPYCalcLocalTax : _CPYCalcLocalTax
    {
    }

    /// <summary>
    /// Inherits _CPYCalcLocalTaxRate but has no CoClass. It offers the base's members to C# but
    /// cannot be created with new, so obtain it by casting an existing object, which queries this
    /// Guid.
    /// </summary>
    [ComImport, Guid("76FDB639-0DBA-4D59-8395-9FBEF2B0B16B")]
    public interface CPYCalcLocalTaxRate : _CPYCalcLocalTaxRate
    {
    }

    [ComImport, Guid("5D8EFC0B-F8FD-46D0-B308-6FBEE102CD20"), CoClass(typeof(CPYCalcPaymentHelperClass))]
    public interface CPYCalcPaymentHelper : _CPYCalcPaymentHelper
    {
    }

    [ComImport, Guid("4AFAB4B3-1DC5-47F1-9308-8B89537CF9B2"), CoClass(typeof(CPYCalcResultsClass))]
    public interface CPYCalcResults : _CPYCalcResults
    {
    }

    /// <summary>
    /// Same shape as CPYCalcLocalTaxRate: a base interface and no CoClass.
    /// </summary>
    [ComImport, Guid("DDAC1525-B7B8-4EA6-81A1-4600E4B2D14D")]
    public interface CPYCalcStateTaxRate : _CPYCalcStateTaxRate
    {
    }

    [ComImport, Guid("A02A6244-1E51-4F3B-803B-93946809A676"), CoClass(typeof(CPYCalcbatchClass))]
    public interface CPYCalcbatch : _CPYCalcbatch
    {
    }

    /// <summary>
    /// CPYCalcbatch above has a different Guid, so the singular and plural types are distinct
    /// interfaces and a cast between them is a separate QueryInterface.
    /// </summary>
    [ComImport, Guid("86356107-6773-4E2E-AD0C-86CA5027839B"), CoClass(typeof(CPYCalcbatchesClass))]
    public interface CPYCalcbatches : _CPYCalcbatches
    {
    }

    /// <summary>
    /// Beyond its base, declares a Fields indexer keyed by EPYCALCULATIONSFields, and IndexerName
    /// names the underlying property Fields instead of Item. Values cross as VARIANT (MarshalAs
    /// Struct), so a getter returns a boxed object the caller must cast. A setter converts the
    /// assigned string, number, date or null to the matching VARIANT type, so assigning a value
    /// with no VARIANT form fails at the call.
    /// </summary>
    [ComImport, Guid("56E2D3DE-D035-4C67-A1C9-E748C12F6E76"), CoClass(typeof(CPYCalculationClass))]
    public interface CPYCalculation : _CPYCalculation
    {
        /// <summary>
        /// The record's field values (the plug-in reads and writes them as .Fields(constant)).
        /// </summary>
        [IndexerName("Fields")]
        object this[[In] EPYCALCULATIONSFields lFieldConstant] { [MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.Struct)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In, MarshalAs(UnmanagedType.Struct)] set; }
    }

    [ComImport, Guid("BD765803-3DEB-4817-AAFA-F052CBC4C083"), CoClass(typeof(CPYComptypeslocalcodeClass))]
    public interface CPYComptypeslocalcode : _CPYComptypeslocalcode
    {
    }

    [ComImport, Guid("848E6FEF-4FA5-4710-B331-6D8C68A81FA7"), CoClass(typeof(CPYConfigCompScheduleClass))]
    public interface CPYConfigCompSchedule : _CPYConfigCompSchedule
    {
    }

    [ComImport, Guid("30DCB2CE-5228-45E4-8711-66F163DB22B6"), CoClass(typeof(CPYDedRateMatrixClass))]
    public interface CPYDedRateMatrix : _CPYDedRateMatrix
    {
    }

    /// <summary>
    /// Plain like CPYBenefit. CPYDeductionFilter and CPYDeductions below pair with _CPY bases, but
    /// this singular type has no base.
    /// </summary>
    [ComImport, Guid("E2B2475D-6996-4A23-AD9C-244832E52841")]
    public interface CPYDeduction
    {
    }

    [ComImport, Guid("EFB14F69-DC35-4A4E-84B9-03A38B98A7CB"), CoClass(typeof(CPYDeductionFilterClass))]
    public interface CPYDeductionFilter : _CPYDeductionFilter
    {
    }

    [ComImport, Guid("B2C7A76B-87FA-4E57-9F69-B0FA96D18A18"), CoClass(typeof(CPYDeductionsClass))]
    public interface CPYDeductions : _CPYDeductions
    {
    }

    [ComImport, Guid("3380A363-519B-4065-B24B-8EFEC1B47F1A"), CoClass(typeof(CPYDepartmentClass))]
    public interface CPYDepartment : _CPYDepartment
    {
    }

    [ComImport, Guid("8722B377-4656-4DD6-99D3-08C1D370DF8B"), CoClass(typeof(CPYDistributionClass))]
    public interface CPYDistribution : _CPYDistribution
    {
    }

    [ComImport, Guid("25A7BB73-4A01-4822-AC93-CA537620156F"), CoClass(typeof(CPYEmpAPlanClass))]
    public interface CPYEmpAPlan : _CPYEmpAPlan
    {
    }

    [ComImport, Guid("892E1801-0399-4FBE-9813-73C32D354810"), CoClass(typeof(CPYEmpAPlanDetailClass))]
    public interface CPYEmpAPlanDetail : _CPYEmpAPlanDetail
    {
    }

    [ComImport, Guid("F0EC646B-067F-411A-99ED-CB84765F17E7"), CoClass(typeof(CPYEmpAttendClass))]
    public interface CPYEmpAttend : _CPYEmpAttend
    {
    }

    [ComImport, Guid("75D2FC7D-918F-4481-BC47-251C140AE9C8"), CoClass(typeof(CPYEmpAttendDetailClass))]
    public interface CPYEmpAttendDetail : _CPYEmpAttendDetail
    {
    }

    /// <summary>
    /// CPYEmpAttends has no base and no CoClass. CPYEmpAttend and CPYEmpAttendDetail just above, by
    /// contrast, inherit _CPYEmpAttend and _CPYEmpAttendDetail and share their Guids.
    /// </summary>
    [ComImport, Guid("0BAB822C-C0DD-424E-83BA-3386E9648A95")]
    public interface CPYEmpAttends
    {
    }

    [ComImport, Guid("80651A9C-AB71-4F72-B915-D9AD113B3A6C"), CoClass(typeof(CPYEmpBenefitClass))]
    public interface CPYEmpBenefit : _CPYEmpBenefit
    {
    }

    [ComImport, Guid("CF294482-1ED7-441A-8FCB-614CAE481B7A"), CoClass(typeof(CPYEmpBenefitsClass))]
    public interface CPYEmpBenefits : _CPYEmpBenefits
    {
    }

    [ComImport, Guid("890611C2-7056-46F9-9102-439909E4BE0D"), CoClass(typeof(CPYEmpCompTypeFilterClass))]
    public interface CPYEmpCompTypeFilter : _CPYEmpCompTypeFilter
    {
    }

    [ComImport, Guid("528624B1-9365-43B3-BB14-E710A1C8F475"), CoClass(typeof(CPYEmpCompTypesClass))]
    public interface CPYEmpCompTypes : _CPYEmpCompTypes
    {
    }

    [ComImport, Guid("9BB5488B-25CA-4C73-B369-5DBB299CB94C"), CoClass(typeof(CPYEmpDedClass))]
    public interface CPYEmpDed : _CPYEmpDed
    {
    }

    [ComImport, Guid("39B2FA9D-933D-420B-ACB0-8B4D26DE0A53"), CoClass(typeof(CPYEmpDepPosClass))]
    public interface CPYEmpDepPos : _CPYEmpDepPos
    {
    }

    [ComImport, Guid("2342DC3D-D803-4A24-9C55-5EDF5A56540E"), CoClass(typeof(CPYEmpLocalTaxClass))]
    public interface CPYEmpLocalTax : _CPYEmpLocalTax
    {
    }

    [ComImport, Guid("67EB0A7D-B176-407B-A3A9-91438152A164"), CoClass(typeof(CPYEmpStateIncTaxClass))]
    public interface CPYEmpStateIncTax : _CPYEmpStateIncTax
    {
    }

    [ComImport, Guid("53FCF38C-A2DD-4440-B3BE-E658DF2A977B"), CoClass(typeof(CPYEmpchecklistitemClass))]
    public interface CPYEmpchecklistitem : _CPYEmpchecklistitem
    {
    }

    [ComImport, Guid("4504DBBE-340E-4A90-A727-4E9F6CB3A17A"), CoClass(typeof(CPYEmpi9infoClass))]
    public interface CPYEmpi9info : _CPYEmpi9info
    {
    }

    [ComImport, Guid("2FE4B35E-5BD1-4844-89DD-54E613EF7D0F"), CoClass(typeof(CPYEmpi9infoActionClass))]
    public interface CPYEmpi9infoAction : _CPYEmpi9infoAction
    {
    }

    /// <summary>
    /// Plain like CPYEmpAttends. Of the three CPYEmpi9info types, only the two above it can be
    /// created with new.
    /// </summary>
    [ComImport, Guid("819AEF8A-33E3-4001-910D-25EE44172200")]
    public interface CPYEmpi9infos
    {
    }

    /// <summary>
    /// Adds the same kind of VARIANT Fields indexer, keyed by EPYEMPLOYEESFields, plus a get-only
    /// AddressHeaders property returned as a COM interface pointer and typed IBBAddressHeaders.
    /// With no setter, C# cannot replace the collection through this interface, so any change goes
    /// through the returned object. Each read of the property is a new call into COM, because this
    /// declaration holds no value of its own.
    /// </summary>
    [ComImport, Guid("CD904DC7-E254-4EFB-8E41-D9ED1EBD690E"), CoClass(typeof(CPYEmployeeClass))]
    public interface CPYEmployee : _CPYEmployee
    {
        /// <summary>
        /// The record's field values (the plug-in reads and writes them as .Fields(constant)).
        /// </summary>
        [IndexerName("Fields")]
        object this[[In] EPYEMPLOYEESFields lFieldConstant] { [MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.Struct)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In, MarshalAs(UnmanagedType.Struct)] set; }
        /// <summary>
        /// The employee's addresses, each with its phones (e-mail addresses are phones of an e-mail type).
        /// </summary>
        IBBAddressHeaders AddressHeaders { [MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.Interface)] get; }
    }

    /// <summary>
    /// Inherits Init and Save from _CPYEmployeeAction, shares its Guid, and adds a Fields indexer
    /// keyed by EACTIONSFields with the same VARIANT marshalling as CPYEmployee's. A C# caller can
    /// create the object with new, call Init and Save, and read or write fields all through this
    /// one type.
    /// </summary>
    [ComImport, Guid("6BD91F60-114A-4AEE-AD0D-3DCB96239A72"), CoClass(typeof(CPYEmployeeActionClass))]
    public interface CPYEmployeeAction : _CPYEmployeeAction
    {
        /// <summary>
        /// The record's field values (the plug-in reads and writes them as .Fields(constant)).
        /// </summary>
        [IndexerName("Fields")]
        object this[[In] EACTIONSFields lFieldConstant] { [MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.Struct)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In, MarshalAs(UnmanagedType.Struct)] set; }
    }

    [ComImport, Guid("24C12FE0-D891-4E5C-A216-90E8DCE7B245"), CoClass(typeof(CPYEmployeeContactClass))]
    public interface CPYEmployeeContact : _CPYEmployeeContact
    {
    }

    /// <summary>
    /// CPYEmployeeContacts and CPYEmployeeFilter share their Guids with no other interface declared
    /// here, so no other declaration here ties their IIDs.
    /// </summary>
    [ComImport, Guid("1AB0C493-0BB1-11DF-1584-0000F8033F36"), CoClass(typeof(CPYEmployeeContactsClass))]
    public interface CPYEmployeeContacts : _CPYEmployeeContacts
    {
    }

    [ComImport, Guid("22920923-1ABB-11DF-800B-0000F8033F36"), CoClass(typeof(CPYEmployeeFilterClass))]
    public interface CPYEmployeeFilter : _CPYEmployeeFilter
    {
    }

    [ComImport, Guid("4EBA57F2-7401-404E-8212-C79C73CAA892"), CoClass(typeof(CPYEmployeePayTypeClass))]
    public interface CPYEmployeePayType : _CPYEmployeePayType
    {
    }

    /// <summary>
    /// Plain interface with no base, no CoClass and no members, usable only as a cast target.
    /// </summary>
    [ComImport, Guid("89F30B86-F621-47E1-8910-A8C077B99A5A")]
    public interface CPYEmployeephoto
    {
    }

    [ComImport, Guid("50A7E292-D5A8-48BE-86BB-D78616B75F90"), CoClass(typeof(CPYEmployeeseftbankClass))]
    public interface CPYEmployeeseftbank : _CPYEmployeeseftbank
    {
    }

    [ComImport, Guid("37D9AF9E-5CFB-4388-BC0D-7FE3D3AF88B7"), CoClass(typeof(CPYEventClass))]
    public interface CPYEvent : _CPYEvent
    {
    }

    /// <summary>
    /// CPYFederalTax and CPYFederalTaxDetail are plain. CPYFederalTaxDetails, CPYFederalTaxFilter,
    /// CPYFederalTaxForm and CPYFederalTaxes below each pair with a _CPY base that has the same
    /// Guid.
    /// </summary>
    [ComImport, Guid("6E59DF8D-672F-4082-86BD-5DD2F6260B64")]
    public interface CPYFederalTax
    {
    }

    [ComImport, Guid("63FFEC41-F0B1-4B9E-9512-0417300D87B5")]
    public interface CPYFederalTaxDetail
    {
    }

    [ComImport, Guid("C3C37545-0714-4224-BEF3-E667BF3D22BB"), CoClass(typeof(CPYFederalTaxDetailsClass))]
    public interface CPYFederalTaxDetails : _CPYFederalTaxDetails
    {
    }

    [ComImport, Guid("1B9188DF-CE40-4CC9-897B-5B1E585AC637"), CoClass(typeof(CPYFederalTaxFilterClass))]
    public interface CPYFederalTaxFilter : _CPYFederalTaxFilter
    {
    }

    [ComImport, Guid("08029A0C-F2C5-4C77-9F9F-EF05FCCCB404"), CoClass(typeof(CPYFederalTaxFormClass))]
    public interface CPYFederalTaxForm : _CPYFederalTaxForm
    {
    }

    [ComImport, Guid("68C51B97-D7AF-4040-8D66-C09CBE709DB2"), CoClass(typeof(CPYFederalTaxesClass))]
    public interface CPYFederalTaxes : _CPYFederalTaxes
    {
    }

    [ComImport, Guid("D56AC3D1-40D3-4886-84A6-9B4F6FD0A4FA"), CoClass(typeof(CPYFlexDisbFilterClass))]
    public interface CPYFlexDisbFilter : _CPYFlexDisbFilter
    {
    }

    [ComImport, Guid("66A831E2-B809-4765-A87F-85F72D6C8709"), CoClass(typeof(CPYFlexdisbClass))]
    public interface CPYFlexdisb : _CPYFlexdisb
    {
    }

    [ComImport, Guid("FC4978B0-D4EA-4209-A3B7-1F2501E85D45")]
    public interface CPYInsuranceCode
    {
    }

    [ComImport, Guid("2E605A24-BDF6-4900-8F89-7ACD75765AEE"), CoClass(typeof(CPYLinkdeductionClass))]
    public interface CPYLinkdeduction : _CPYLinkdeduction
    {
    }

    [ComImport, Guid("9FD7E364-874D-4160-BCB7-73B7ACBBB696"), CoClass(typeof(CPYLinkdeductionsClass))]
    public interface CPYLinkdeductions : _CPYLinkdeductions
    {
    }

    [ComImport, Guid("BE24B91C-8DC8-4790-A1E8-202DD58FD6A1"), CoClass(typeof(CPYLoadFormsClass))]
    public interface CPYLoadForms : _CPYLoadForms
    {
    }

    /// <summary>
    /// CPYLocalExemption, CPYLocalTax and CPYLocalTaxRate inherit a base but lack CoClass.
    /// CPYLocalTaxRates and CPYLocalTaxes below can be created with new.
    /// </summary>
    [ComImport, Guid("36025DE4-01A2-40CA-B122-73C63A9F2F08")]
    public interface CPYLocalExemption : _CPYLocalExemption
    {
    }

    [ComImport, Guid("26E39E7F-4C5A-47FC-9549-9A5912DF46D6")]
    public interface CPYLocalTax : _CPYLocalTax
    {
    }

    [ComImport, Guid("440BE042-BEC1-4598-9112-DF42F89EFA49")]
    public interface CPYLocalTaxRate : _CPYLocalTaxRate
    {
    }

    [ComImport, Guid("3BE2FF8F-7D13-4DB5-B09D-7A4233676BFD"), CoClass(typeof(CPYLocalTaxRatesClass))]
    public interface CPYLocalTaxRates : _CPYLocalTaxRates
    {
    }

    [ComImport, Guid("7DC8E17F-B42E-42B5-88BF-D085E8AEA16E"), CoClass(typeof(CPYLocalTaxesClass))]
    public interface CPYLocalTaxes : _CPYLocalTaxes
    {
    }

    [ComImport, Guid("BB4E2EFA-2CB0-4A49-9855-81CE45F9E008"), CoClass(typeof(CPYLocalWizardformClass))]
    public interface CPYLocalWizardform : _CPYLocalWizardform
    {
    }

    /// <summary>
    /// CPYPayType is plain. CPYPayTypeFilter, CPYPayTypes and CPYPayTypesLocalCode below are
    /// creatable and pair with _CPY bases.
    /// </summary>
    [ComImport, Guid("9EA590C4-68F1-4FEE-9866-7FAB246BDF26")]
    public interface CPYPayType
    {
    }

    [ComImport, Guid("E876436F-717F-432F-BF88-A1FED52FEA56"), CoClass(typeof(CPYPayTypeFilterClass))]
    public interface CPYPayTypeFilter : _CPYPayTypeFilter
    {
    }

    [ComImport, Guid("00D23E4E-B784-410F-AFD8-7EC9268D636B"), CoClass(typeof(CPYPayTypesClass))]
    public interface CPYPayTypes : _CPYPayTypes
    {
    }

    [ComImport, Guid("2C4E8367-0F1D-4D8A-AB9B-06311FCF7EBD"), CoClass(typeof(CPYPayTypesLocalCodeClass))]
    public interface CPYPayTypesLocalCode : _CPYPayTypesLocalCode
    {
    }

    [ComImport, Guid("402C6A4E-267E-455F-BAD3-5B4FD4328B82"), CoClass(typeof(CPYPositionClass))]
    public interface CPYPosition : _CPYPosition
    {
    }

    [ComImport, Guid("6ED8EBC9-0DDB-45C6-8422-DB075EB0C221"), CoClass(typeof(CPYPositionFilterClass))]
    public interface CPYPositionFilter : _CPYPositionFilter
    {
    }

    [ComImport, Guid("C59A30B0-CC5B-49CE-A238-969EA688B11B"), CoClass(typeof(CPYPositionsClass))]
    public interface CPYPositions : _CPYPositions
    {
    }

    [ComImport, Guid("EE8FAD3B-6E47-4E38-A551-4080A5F11F86"), CoClass(typeof(CPYScheduleFilterClass))]
    public interface CPYScheduleFilter : _CPYScheduleFilter
    {
    }

    /// <summary>
    /// Adds nothing of its own, and its base _CPYScheduleMoveSrvr is empty, so a
    /// CPYScheduleMoveSrvr variable offers no callable members in C#.
    /// </summary>
    [ComImport, Guid("67773049-564C-4390-9807-FFADED815902"), CoClass(typeof(CPYScheduleMoveSrvrClass))]
    public interface CPYScheduleMoveSrvr : _CPYScheduleMoveSrvr
    {
    }

    [ComImport, Guid("CA5491F8-A8A3-4B42-B596-09E9A33CF7CE"), CoClass(typeof(CPYScheduledetailClass))]
    public interface CPYScheduledetail : _CPYScheduledetail
    {
    }

    [ComImport, Guid("622F2C4A-862E-49BB-B81E-0D27534B82EA"), CoClass(typeof(CPYStateTaxFilterClass))]
    public interface CPYStateTaxFilter : _CPYStateTaxFilter
    {
    }

    [ComImport, Guid("B05A8415-84FE-4038-A43A-388E5F7072CF"), CoClass(typeof(CPYStateTaxRateClass))]
    public interface CPYStateTaxRate : _CPYStateTaxRate
    {
    }

    [ComImport, Guid("069801EC-D61C-47B5-83EE-484774526F79"), CoClass(typeof(CPYStateTaxRatesClass))]
    public interface CPYStateTaxRates : _CPYStateTaxRates
    {
    }

    [ComImport, Guid("7D009C82-1CC4-4997-8DD6-5006468C18D8"), CoClass(typeof(CPYTimebatchClass))]
    public interface CPYTimebatch : _CPYTimebatch
    {
    }

    [ComImport, Guid("C9C682DF-8380-4571-9D24-3D5D9295CD12"), CoClass(typeof(CPYTimebatchFilterClass))]
    public interface CPYTimebatchFilter : _CPYTimebatchFilter
    {
    }

    [ComImport, Guid("09C39E0E-913E-4942-9712-0754ABB05722"), CoClass(typeof(CPYTimebatchentryClass))]
    public interface CPYTimebatchentry : _CPYTimebatchentry
    {
    }

    [ComImport, Guid("C53A88A1-C372-4560-A886-093B2525DBF1"), CoClass(typeof(CPYTrackActionFormClass))]
    public interface CPYTrackActionForm : _CPYTrackActionForm
    {
    }

    [ComImport, Guid("1B05EE11-5249-405C-8DE2-F8BAA862A834"), CoClass(typeof(CPYTrackChecklistFormClass))]
    public interface CPYTrackChecklistForm : _CPYTrackChecklistForm
    {
    }

    [ComImport, Guid("402752E8-0817-4910-938F-7E1757DB574E"), CoClass(typeof(CPYTrackFilterClass))]
    public interface CPYTrackFilter : _CPYTrackFilter
    {
    }

    [ComImport, Guid("75E805D4-F127-4B50-8772-C366FE6238D8"), CoClass(typeof(CPYTrackactionClass))]
    public interface CPYTrackaction : _CPYTrackaction
    {
    }

    /// <summary>
    /// CPYTracksdetail is plain, unlike CPYTracksdetails just below.
    /// </summary>
    [ComImport, Guid("2966A871-7B1C-4E4C-B153-9FAF85D95330")]
    public interface CPYTracksdetail
    {
    }

    [ComImport, Guid("7ABDE3E4-91FF-4F03-BE97-2D29D80B428A"), CoClass(typeof(CPYTracksdetailsClass))]
    public interface CPYTracksdetails : _CPYTracksdetails
    {
    }

    [ComImport, Guid("1BA6A7EA-FC53-4952-992F-6724DA5B8596"), CoClass(typeof(CPYYTDTaxClass))]
    public interface CPYYTDTax : _CPYYTDTax
    {
    }

    [ComImport, Guid("D6318CFD-2E67-4F26-BE61-C5426098E098"), CoClass(typeof(CPYattenddetailClass))]
    public interface CPYattenddetail : _CPYattenddetail
    {
    }

    /// <summary>
    /// Not related by type to cPYWHStatuses further down, which has a base and a CoClass. C# names
    /// are case-sensitive, so each spelling must be kept exactly as it stands.
    /// </summary>
    [ComImport, Guid("74AE3C4E-02FF-458F-A6B4-46BCEA11B3A2")]
    public interface CPywhstatus
    {
    }

    /// <summary>
    /// Counterpart of _CSDIER_Dist with the same Guid; it is the one pair with the empty interfaces
    /// whose name lacks the CPY prefix.
    /// </summary>
    [ComImport, Guid("B5C86802-2F7C-445F-B8FE-99464D24E3C7"), CoClass(typeof(CSDIER_DistClass))]
    public interface CSDIER_Dist : _CSDIER_Dist
    {
    }

    [ComImport, Guid("83F43385-5D0C-4FD4-9403-4FE254F0C0F0"), CoClass(typeof(CStateIT_DistClass))]
    public interface CStateIT_Dist : _CStateIT_Dist
    {
    }

    [ComImport, Guid("BF1E59AA-7CCC-4BC1-9805-F8714F7DBB00"), CoClass(typeof(CTaxAmountCalculatorClass))]
    public interface CTaxAmountCalculator : _CTaxAmountCalculator
    {
    }

    /// <summary>
    /// CTaxBracket is plain, while CTaxBrackets below can be created with new.
    /// </summary>
    [ComImport, Guid("A162412D-5E02-4DB5-8C8B-0357A8D86C5F")]
    public interface CTaxBracket
    {
    }

    [ComImport, Guid("24CEF750-2905-4B9E-87A8-0F3AC77EA899"), CoClass(typeof(CTaxBracketsClass))]
    public interface CTaxBrackets : _CTaxBrackets
    {
    }

    [ComImport, Guid("5BCE4AF4-C2C0-4236-A819-C358669CD564"), CoClass(typeof(CTimebatchDataClass))]
    public interface CTimebatchData : _CTimebatchData
    {
    }

    [ComImport, Guid("FA4012C6-1D79-4335-A4BF-A86836FB23EA"), CoClass(typeof(CTimebatchFilterFormClass))]
    public interface CTimebatchFilterForm : _CTimebatchFilterForm
    {
    }

    [ComImport, Guid("D93555DF-9517-417F-B8EF-70F9947FA840"), CoClass(typeof(CTrackDetailsFormClass))]
    public interface CTrackDetailsForm : _CTrackDetailsForm
    {
    }

    [ComImport, Guid("6FB39184-3933-434D-809E-A7F363713EA5"), CoClass(typeof(CUHICER_DistClass))]
    public interface CUHICER_Dist : _CUHICER_Dist
    {
    }

    [ComImport, Guid("25B19EE8-627F-4F99-8675-9D0365A5E46D"), CoClass(typeof(CValidateFormClass))]
    public interface CValidateForm : _CValidateForm
    {
    }

    /// <summary>
    /// cEmployeeDataHelper has no base and no CoClass, so it serves only as a cast target.
    /// </summary>
    [ComImport, Guid("6B4E3809-CD4C-46FE-8A8E-76C5B5D413FA")]
    public interface cEmployeeDataHelper
    {
    }

    /// <summary>
    /// The names from here on begin with a lowercase c. Because C# type names are case-sensitive,
    /// references must match the spelling exactly, including the matching Class named in each
    /// CoClass attribute.
    /// </summary>
    [ComImport, Guid("A53EF646-B681-4EE8-B6CE-FF9A74CA4583"), CoClass(typeof(cPYCompScheduleDetailClass))]
    public interface cPYCompScheduleDetail : _cPYCompScheduleDetail
    {
    }

    [ComImport, Guid("7B0FF3BF-5204-4078-9172-E0F24B65E865"), CoClass(typeof(cPYPaytypeformClass))]
    public interface cPYPaytypeform : _cPYPaytypeform
    {
    }

    [ComImport, Guid("4EA64C88-D9E5-4E45-B045-5310ACC88F12"), CoClass(typeof(cPYPositionFormClass))]
    public interface cPYPositionForm : _cPYPositionForm
    {
    }

    [ComImport, Guid("2F8D43A3-C815-44F9-98D6-4895024F5B54"), CoClass(typeof(cPYScheduleFormClass))]
    public interface cPYScheduleForm : _cPYScheduleForm
    {
    }

    [ComImport, Guid("DB3BC3C4-09C2-4456-A5F5-BDE7BF34FEB4"), CoClass(typeof(cPYStateTaxFormClass))]
    public interface cPYStateTaxForm : _cPYStateTaxForm
    {
    }

    [ComImport, Guid("D0688232-4E5F-4D13-AB67-BEF55DA34B27"), CoClass(typeof(cPYTrackFormClass))]
    public interface cPYTrackForm : _cPYTrackForm
    {
    }

    [ComImport, Guid("886632DD-7B1C-4A54-A850-33727F42DE95"), CoClass(typeof(cPYWHStatusesClass))]
    public interface cPYWHStatuses : _cPYWHStatuses
    {
    }

    [ComImport, Guid("19A76979-D871-4137-B3CA-255C4ECE4147"), CoClass(typeof(cPhotoFormClass))]
    public interface cPhotoForm : _cPhotoForm
    {
    }

    [ComImport, Guid("64F518EB-43E7-43BE-A7E1-0B08FF51F975"), CoClass(typeof(cSocTaxWH_DistClass))]
    public interface cSocTaxWH_Dist : _cSocTaxWH_Dist
    {
    }

    /// <summary>
    /// new cpyEmpDedForm() creates a cpyEmpDedFormClass and casts it to this Guid. The type is
    /// unrelated to CPYEmpDed above despite the similar name, since the two carry different Guids.
    /// </summary>
    [ComImport, Guid("B6DF2014-A652-41E1-BF29-2241F489A871"), CoClass(typeof(cpyEmpDedFormClass))]
    public interface cpyEmpDedForm : _cpyEmpDedForm
    {
    }
}

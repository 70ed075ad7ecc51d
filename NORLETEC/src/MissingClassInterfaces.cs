/*
 * Declares COM interop interfaces that give each coclass its default dual interface, so the
 * coclass interfaces of the same base name can inherit them and casts can query their IIDs. Each
 * interface is ComImport, so the runtime never builds it. Instead it treats a cast to it as a
 * QueryInterface for its Guid on the underlying COM object, and throws InvalidCastException when
 * the object refuses. Every interface here except _CPYDedLocalCode has a coclass interface of the
 * same base name with the identical Guid, so a cast to either one queries the same IID. Only
 * _CPYEmployeeAction declares members, and their declaration order fixes the vtable slots its
 * calls use.
 */
namespace NORLETEC
{
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    // The default (class) interfaces _X of coclasses whose XClass lists _X but nobody declared it.
    // Each is empty (the classes implement their members publicly) except where the plug-in calls
    // a member through X. Fresh Guids; the coclass interface X carries the same one.

    [ComImport, Guid("43A9DFF8-92C0-4A37-A31F-D356B85D818B"), TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    public interface _CPYAllocation
    {
    }

    /// <summary>
    /// The TypeLibType flags mark the interface as hidden from type browsers and as dual, callable
    /// both through its vtable and through IDispatch. They also mark it non-extensible, so
    /// IDispatch accepts only the members its type info lists, and dispatchable, meaning it derives
    /// from IDispatch. Every interface in this set carries the same four flags.
    /// </summary>
    [ComImport, Guid("4550F448-6861-4712-91BD-81777106FFA1"), TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    public interface _CPYAttendancecodeFilter
    {
    }

    /// <summary>
    /// Shares its Guid with CPYAttendancecodes, so casting a CPYAttendancecodesClass instance to
    /// either type issues the same QueryInterface call.
    /// </summary>
    [ComImport, Guid("B696DB83-951D-4C26-960F-E1F21D9AD955"), TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    public interface _CPYAttendancecodes
    {
    }

    /// <summary>
    /// With no members, a reference of this type can be held, compared, passed, or cast to
    /// CPYAttendanceplanFilter, but it exposes nothing callable from C# on its own.
    /// </summary>
    [ComImport, Guid("F1E05523-6A4C-4DA7-95D8-00A00F254D85"), TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    public interface _CPYAttendanceplanFilter
    {
    }

    /// <summary>
    /// CPYAttendanceplandetail inherits this type, so a reference typed as that coclass interface
    /// converts implicitly to _CPYAttendanceplandetail without a runtime cast.
    /// </summary>
    [ComImport, Guid("C5E1A830-818B-4642-85E0-B9B714B0D839"), TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    public interface _CPYAttendanceplandetail
    {
    }

    /// <summary>
    /// Because the interface is ComImport, adding members to it changes its vtable layout. Each
    /// member takes the next slot after IDispatch's seven, in declaration order, and must match the
    /// order the COM object implements.
    /// </summary>
    [ComImport, Guid("241A6083-EEA1-4B30-8B63-5F2DDA67C549"), TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    public interface _CPYBenefitFilter
    {
    }

    /// <summary>
    /// Pairs with CPYBenefits, whose CoClass attribute routes new CPYBenefits() to
    /// CPYBenefitsClass; the created object is then cast to this Guid.
    /// </summary>
    [ComImport, Guid("D1DFEB67-00BD-4BF1-8E86-412CE0A37245"), TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    public interface _CPYBenefits
    {
    }

    /// <summary>
    /// _CPYCalcbatches and CPYCalcbatches name one IID. Testing obj is _CPYCalcbatches performs a
    /// QueryInterface and yields false, rather than throwing, when the object refuses it.
    /// </summary>
    [ComImport, Guid("86356107-6773-4E2E-AD0C-86CA5027839B"), TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    public interface _CPYCalcbatches
    {
    }

    [ComImport, Guid("BD765803-3DEB-4817-AAFA-F052CBC4C083"), TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    public interface _CPYComptypeslocalcode
    {
    }

    [ComImport, Guid("848E6FEF-4FA5-4710-B331-6D8C68A81FA7"), TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    public interface _CPYConfigCompSchedule
    {
    }

    /// <summary>
    /// No coclass interface in this namespace inherits _CPYDedLocalCode or shares its Guid. It is
    /// reached only by casting a COM object that answers this IID.
    /// </summary>
    [ComImport, Guid("84DD2C5B-388A-4E8A-BF7F-E7A6E3763106"), TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    public interface _CPYDedLocalCode
    {
    }

    [ComImport, Guid("30DCB2CE-5228-45E4-8711-66F163DB22B6"), TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    public interface _CPYDedRateMatrix
    {
    }

    [ComImport, Guid("EFB14F69-DC35-4A4E-84B9-03A38B98A7CB"), TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    public interface _CPYDeductionFilter
    {
    }

    [ComImport, Guid("B2C7A76B-87FA-4E57-9F69-B0FA96D18A18"), TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    public interface _CPYDeductions
    {
    }

    /// <summary>
    /// CPYDepartment inherits this interface and carries the same Guid, so a CPYDepartmentClass
    /// instance that passes one cast also passes the other.
    /// </summary>
    [ComImport, Guid("3380A363-519B-4065-B24B-8EFEC1B47F1A"), TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    public interface _CPYDepartment
    {
    }

    [ComImport, Guid("8722B377-4656-4DD6-99D3-08C1D370DF8B"), TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    public interface _CPYDistribution
    {
    }

    [ComImport, Guid("25A7BB73-4A01-4822-AC93-CA537620156F"), TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    public interface _CPYEmpAPlan
    {
    }

    [ComImport, Guid("892E1801-0399-4FBE-9813-73C32D354810"), TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    public interface _CPYEmpAPlanDetail
    {
    }

    [ComImport, Guid("F0EC646B-067F-411A-99ED-CB84765F17E7"), TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    public interface _CPYEmpAttend
    {
    }

    [ComImport, Guid("75D2FC7D-918F-4481-BC47-251C140AE9C8"), TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    public interface _CPYEmpAttendDetail
    {
    }

    /// <summary>
    /// CPYEmpBenefits inherits this interface. Any member added here becomes callable through
    /// CPYEmpBenefits variables too, in the slots it is declared in here.
    /// </summary>
    [ComImport, Guid("CF294482-1ED7-441A-8FCB-614CAE481B7A"), TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    public interface _CPYEmpBenefits
    {
    }

    [ComImport, Guid("890611C2-7056-46F9-9102-439909E4BE0D"), TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    public interface _CPYEmpCompTypeFilter
    {
    }

    [ComImport, Guid("528624B1-9365-43B3-BB14-E710A1C8F475"), TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    public interface _CPYEmpCompTypes
    {
    }

    [ComImport, Guid("39B2FA9D-933D-420B-ACB0-8B4D26DE0A53"), TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    public interface _CPYEmpDepPos
    {
    }

    [ComImport, Guid("53FCF38C-A2DD-4440-B3BE-E658DF2A977B"), TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    public interface _CPYEmpchecklistitem
    {
    }

    [ComImport, Guid("4504DBBE-340E-4A90-A727-4E9F6CB3A17A"), TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    public interface _CPYEmpi9info
    {
    }

    [ComImport, Guid("2FE4B35E-5BD1-4844-89DD-54E613EF7D0F"), TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    public interface _CPYEmpi9infoAction
    {
    }

    /// <summary>
    /// The only interface in this set with members. CPYEmployeeAction inherits Init and Save from
    /// it and carries the same Guid, so a C# caller holding either type reaches both calls through
    /// this vtable.
    /// </summary>
    [ComImport, Guid("6BD91F60-114A-4AEE-AD0D-3DCB96239A72"), TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    public interface _CPYEmployeeAction
    {
        /// <summary>
        /// Init takes the first slot after IUnknown's three and IDispatch's four methods (slot 7),
        /// and Save takes the next (slot 8), so reordering or inserting members here makes calls
        /// land on the wrong COM method. The context travels [In, Out] by reference as an interface
        /// pointer, so the COM side may replace it, and the caller's variable then refers to
        /// whatever object comes back. Pass a variable, not a property, because ref requires one.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Init([In, Out, MarshalAs(UnmanagedType.Interface)] ref IBBSessionContext oSessionContext);
        /// <summary>
        /// Save has no PreserveSig, so a failure HRESULT from the COM object is thrown as an
        /// exception, usually a COMException, instead of being returned. Callers that must recover
        /// from a failed save have to catch it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Save();
    }

    [ComImport, Guid("24C12FE0-D891-4E5C-A216-90E8DCE7B245"), TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    public interface _CPYEmployeeContact
    {
    }

    [ComImport, Guid("50A7E292-D5A8-48BE-86BB-D78616B75F90"), TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    public interface _CPYEmployeeseftbank
    {
    }

    [ComImport, Guid("37D9AF9E-5CFB-4388-BC0D-7FE3D3AF88B7"), TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    public interface _CPYEvent
    {
    }

    [ComImport, Guid("C3C37545-0714-4224-BEF3-E667BF3D22BB"), TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    public interface _CPYFederalTaxDetails
    {
    }

    [ComImport, Guid("1B9188DF-CE40-4CC9-897B-5B1E585AC637"), TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    public interface _CPYFederalTaxFilter
    {
    }

    [ComImport, Guid("08029A0C-F2C5-4C77-9F9F-EF05FCCCB404"), TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    public interface _CPYFederalTaxForm
    {
    }

    /// <summary>
    /// Pairs with CPYFederalTaxes. The compiler turns new CPYFederalTaxes() into a
    /// CPYFederalTaxesClass instance cast to this shared IID.
    /// </summary>
    [ComImport, Guid("68C51B97-D7AF-4040-8D66-C09CBE709DB2"), TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    public interface _CPYFederalTaxes
    {
    }

    [ComImport, Guid("D56AC3D1-40D3-4886-84A6-9B4F6FD0A4FA"), TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    public interface _CPYFlexDisbFilter
    {
    }

    [ComImport, Guid("66A831E2-B809-4765-A87F-85F72D6C8709"), TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    public interface _CPYFlexdisb
    {
    }

    [ComImport, Guid("2E605A24-BDF6-4900-8F89-7ACD75765AEE"), TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    public interface _CPYLinkdeduction
    {
    }

    [ComImport, Guid("9FD7E364-874D-4160-BCB7-73B7ACBBB696"), TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    public interface _CPYLinkdeductions
    {
    }

    [ComImport, Guid("BE24B91C-8DC8-4790-A1E8-202DD58FD6A1"), TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    public interface _CPYLoadForms
    {
    }

    [ComImport, Guid("E876436F-717F-432F-BF88-A1FED52FEA56"), TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    public interface _CPYPayTypeFilter
    {
    }

    /// <summary>
    /// A value typed _CPYPayTypes accepts any reference typed CPYPayTypes by implicit conversion,
    /// because the coclass interface inherits it. The reverse direction needs an explicit cast,
    /// which again queries the shared Guid.
    /// </summary>
    [ComImport, Guid("00D23E4E-B784-410F-AFD8-7EC9268D636B"), TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    public interface _CPYPayTypes
    {
    }

    [ComImport, Guid("2C4E8367-0F1D-4D8A-AB9B-06311FCF7EBD"), TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    public interface _CPYPayTypesLocalCode
    {
    }

    [ComImport, Guid("402C6A4E-267E-455F-BAD3-5B4FD4328B82"), TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    public interface _CPYPosition
    {
    }

    [ComImport, Guid("6ED8EBC9-0DDB-45C6-8422-DB075EB0C221"), TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    public interface _CPYPositionFilter
    {
    }

    [ComImport, Guid("C59A30B0-CC5B-49CE-A238-969EA688B11B"), TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    public interface _CPYPositions
    {
    }

    [ComImport, Guid("EE8FAD3B-6E47-4E38-A551-4080A5F11F86"), TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    public interface _CPYScheduleFilter
    {
    }

    /// <summary>
    /// The Guid alone gives this empty type its meaning at run time. Editing the Guid here without
    /// editing CPYScheduleMoveSrvr's would make the two types query different IIDs.
    /// </summary>
    [ComImport, Guid("67773049-564C-4390-9807-FFADED815902"), TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    public interface _CPYScheduleMoveSrvr
    {
    }

    [ComImport, Guid("CA5491F8-A8A3-4B42-B596-09E9A33CF7CE"), TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    public interface _CPYScheduledetail
    {
    }

    [ComImport, Guid("622F2C4A-862E-49BB-B81E-0D27534B82EA"), TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    public interface _CPYStateTaxFilter
    {
    }

    [ComImport, Guid("B05A8415-84FE-4038-A43A-388E5F7072CF"), TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    public interface _CPYStateTaxRate
    {
    }

    [ComImport, Guid("069801EC-D61C-47B5-83EE-484774526F79"), TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    public interface _CPYStateTaxRates
    {
    }

    [ComImport, Guid("C53A88A1-C372-4560-A886-093B2525DBF1"), TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    public interface _CPYTrackActionForm
    {
    }

    [ComImport, Guid("7ABDE3E4-91FF-4F03-BE97-2D29D80B428A"), TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    public interface _CPYTracksdetails
    {
    }

    /// <summary>
    /// The only interface in this set not named with the _CPY prefix. CSDIER_Dist inherits it and
    /// carries the same Guid.
    /// </summary>
    [ComImport, Guid("B5C86802-2F7C-445F-B8FE-99464D24E3C7"), TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    public interface _CSDIER_Dist
    {
    }
}

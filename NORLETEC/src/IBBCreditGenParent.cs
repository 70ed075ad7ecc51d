/*
 * Declares the managed view of a COM interface so .NET code can call a credit-generation object
 * that lives outside the runtime. Every call goes to that object: the runtime requests the
 * interface by its Guid, and late-bound callers reach members by their DispId. Mostly read-only
 * properties expose totals, a schedule, distributions and collections; methods read or update
 * amounts by integer ID and create new generated objects. Two write-only properties push mode
 * flags to the object, and no state is kept on the managed side.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    /// <summary>
    /// The Guid is the interface ID sent in QueryInterface, so changing it makes casts of the COM
    /// object to this interface fail. Declaration order sets vtable slot order, with each accessor
    /// taking its own slot, so members must not be reordered, removed or inserted.
    /// </summary>
    [TypeLibType(4304)]
    [ComImport]
    [Guid("2927847E-F272-41CF-8598-9943BB70E328")]
    public interface IBBCreditGenParent
    {
        [DispId(1610809345)]
        string DefaultCreditDistTable
        {
            // InternalCall with ComImport means no managed body exists; the call is forwarded to
            // the COM object, and the BStr marshaling turns its returned BSTR into a managed
            // string.
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.BStr)]
            [DispId(1610809345)]
            get;
        }

        [DispId(1610809347)]
        IBBSchedule Schedule
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.Interface)]
            [DispId(1610809347)]
            get;
        }

        [DispId(1610809348)]
        int CreditParentField
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1610809348)]
            get;
        }

        [DispId(1610809349)]
        IBBDistributions DefaultGLDist
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.Interface)]
            [DispId(1610809349)]
            get;
        }

        /// <summary>
        /// Returned as IDispatch, so callers get a late-bound object rather than a typed interface.
        /// </summary>
        [DispId(1610809350)]
        object DefaultAppliesTo
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.IDispatch)]
            [DispId(1610809350)]
            get;
        }

        [DispId(1610809351)]
        IBBTopCollection GeneratedCredits
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.Interface)]
            [DispId(1610809351)]
            get;
        }

        /// <summary>
        /// Currency marshaling carries the value as a 64-bit integer scaled by 10,000, so returned
        /// amounts have at most four decimal places.
        /// </summary>
        [DispId(1610809352)]
        decimal TotalAmount
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.Currency)]
            [DispId(1610809352)]
            get;
        }

        [DispId(1610809353)]
        decimal AmountGenerated
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.Currency)]
            [DispId(1610809353)]
            get;
        }

        [DispId(1610809360)]
        IBBDataCollection Restrictions
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.Interface)]
            [DispId(1610809360)]
            get;
        }

        /// <summary>
        /// Both ints travel by reference in both directions, so the COM object can read the
        /// caller's values and overwrite either one.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1611137025)]
        void RestrictionSecurityOptions([In][Out] ref int lModule, [In][Out] ref int lOption);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1611137026)]
        void AppliesToSecurityOptions([In][Out] ref int lModule, [In][Out] ref int lOption);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1611137027)]
        void ScheduleSecurityOptions([In][Out] ref int lModule, [In][Out] ref int lOption);

        [DispId(1610809361)]
        bool CanGenerate
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1610809361)]
            get;
        }

        [DispId(1610809362)]
        int OwnerID
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1610809362)]
            get;
        }

        /// <summary>
        /// The decimal is converted to Currency on the way in, so more than four decimal places
        /// cannot be carried and values outside the Currency range cannot be passed.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [TypeLibFunc(64)]
        [DispId(1610809363)]
        void UpdateGenObject([In] int ID, [In][MarshalAs(UnmanagedType.Currency)] decimal Amount);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Currency)]
        [DispId(1610809364)]
        decimal GenObjectAmount([In] int ID);

        /// <summary>
        /// The returned interface pointer is wrapped in a runtime-callable wrapper; a null pointer
        /// from the COM side arrives as null.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        [DispId(1611137028)]
        IBBDataObject CreateGeneratedObject();

        /// <summary>
        /// Only a setter is declared, so reading this property from C# does not compile; the flag
        /// only flows to the COM object.
        /// </summary>
        [DispId(1611137029)]
        bool DeletingGeneratedObject
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1611137029)]
            [param: In]
            set;
        }

        [DispId(1611137030)]
        int BillingItemField
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1611137030)]
            get;
        }

        /// <summary>
        /// Unlike UpdateGenObject, the amount is marshaled as a VARIANT, so any VARIANT-compatible
        /// value can be passed, and null is sent as an empty VARIANT.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [TypeLibFunc(64)]
        [DispId(1610809365)]
        void UpdateGenObjectAmount([In] int ID, [In][MarshalAs(UnmanagedType.Struct)] object Amount);

        [DispId(1611137031)]
        bool SetRestrictionAddMode
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [TypeLibFunc(64)]
            [DispId(1611137031)]
            [param: In]
            set;
        }
    }
}

/*
 * Declares managed views of native COM interfaces so .NET code can call objects that live outside
 * the runtime: an import helper and import object, increase/decrease settings, a change item, a
 * journal reference field collection, and letter export and filter settings. Each interface is
 * marked ComImport with a fixed Guid. The runtime therefore matches it to the native interface by
 * that identifier and forwards every call through a runtime-callable wrapper, and no member has a
 * managed body. Values cross by the MarshalAs rules on each member: strings as BSTR, object as
 * VARIANT and decimal as CURRENCY.
 */
using System;
using System.Reflection;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    /// <summary>
    /// Casting a COM object to this type asks the object for this Guid, so a Guid that does not
    /// match the native interface makes the cast throw InvalidCastException. With no InterfaceType
    /// attribute, the runtime maps members to vtable slots in declaration order, so reordering or
    /// inserting members in any interface here sends early-bound calls to the wrong native method.
    /// </summary>
    [ComImport]
    [Guid("9702527A-3C82-4D48-A0E8-355C2FAC1733")]
    [TypeLibType((short)4304)]
    public interface IBBImportTypeHelper
    {
        /// <summary>
        /// C# callers read this as helper[importType], while the accessor's metadata name becomes
        /// get_System; with no setter, assigning through the indexer does not compile.
        /// </summary>
        [IndexerName("System")]
        [DispId(1610809345)]
        EST_SystemNames this[[In] int lImportType]
        {
            // InternalCall leaves the body to the runtime, which dispatches the call through the
            // COM wrapper.
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1610809345)]
            get;
        }
        /// <summary>
        /// SpecialName marks a parameterized property getter that C# cannot declare as a property,
        /// so callers invoke the method directly, e.g.
        /// helper.get_DataObjectDescription(importType).
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1610809346)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_DataObjectDescription([In] int lImportType);
        /// <summary>
        /// The BSTR result arrives as a managed string, and a null BSTR from the native side
        /// arrives as null.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1610809347)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_Sequence([In] int lImportType, [In] EEltelixSystems lActiveSystem);
    }
    [ComImport]
    [Guid("3AB8CCED-BFFC-11D4-A72D-00C04F5C88E4")]
    [TypeLibType((short)4304)]
    public interface IBBImport
    {
        /// <summary>
        /// It takes no arguments and returns nothing, so any failure it reports surfaces as an
        /// exception raised from its failing HRESULT.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809349)]
        void PrepareForSave();
        /// <summary>
        /// The VARIANT is unwrapped to object, so the managed type depends on which property is
        /// asked for; callers must test or cast the result, and an empty VARIANT arrives as null.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1610809350)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object get_Property([In] EImportProperties lPropertyType);
        /// <summary>
        /// Early-bound calls reach this member by its vtable position, and the DispId is used only
        /// when the object is called late-bound through IDispatch.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027074)]
        bool get_IsImportField([In] int lFieldConstant);
        /// <summary>
        /// Its DispId sorts before IsImportField's even though it is declared after it, which shows
        /// that declaration order, not DispId, decides the vtable slot.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027073)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_ChildOverrideObjDesc([In] int lChildID);
    }
    /// <summary>
    /// Holds one read/write VARIANT value, so whatever the native side stores comes back boxed; a
    /// SAFEARRAY inside the VARIANT, for instance, arrives as a managed array whose element type
    /// the caller must check.
    /// </summary>
    [ComImport]
    [TypeLibType((short)4288)]
    [Guid("A4999015-D907-47CA-9835-12C5EA3664E2")]
    public interface IBBIncreaseDecreasePeriods
    {
        /// <summary>
        /// The getter and setter share one DispId, which is how IDispatch pairs a property get with
        /// its put.
        /// </summary>
        [DispId(1745027073)]
        object Periods
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027073)]
            [return: MarshalAs(UnmanagedType.Struct)]
            get;
            // The assigned object is wrapped in a VARIANT, and assigning null sends an empty
            // VARIANT.
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027073)]
            [param: MarshalAs(UnmanagedType.Struct)]
            [param: In]
            set;
        }
    }

    /// <summary>
    /// ComConversionLoss marks that some type-library information could not be expressed in these
    /// managed signatures.
    /// </summary>
    [ComImport]
    [TypeLibType((short)4288)]
    [ComConversionLoss]
    [Guid("AB846C0D-7035-4B21-9CC1-0A3DECE734D5")]
    public interface IBBIncreaseDecreaseBudget2
    {
        /// <summary>
        /// The session context is passed by reference in both directions, so the caller must supply
        /// a variable, and after the call that variable may hold a different object set by the
        /// native side.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809345)]
        void Init([In, Out, MarshalAs(UnmanagedType.Interface)] 
          ref IBBSessionContext oSessionContext);
        /// <summary>
        /// Nothing in these declarations stops other members from being called after CloseDown, so
        /// any lifetime rule is enforced by the native object alone.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1745027074)]
        void CloseDown();
        [DispId(1745027075)]
        int ScenarioID
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027075)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027075)]
            [param: In]
            set;
        }
        [DispId(1745027076)]
        int FiscalYearID
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027076)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027076)]
            [param: In]
            set;
        }
        /// <summary>
        /// Read-only: with no setter, assignments do not compile.
        /// </summary>
        [DispId(1745027077)]
        string ErrorMessage
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027077)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }
        /// <summary>
        /// A write-only value that the type library passes by reference, which property syntax
        /// cannot express, so it is a plain method. The caller passes a variable, e.g. object f =
        /// types; b.set_FilterTypes(ref f); because of In, changes the callee makes are not copied
        /// back.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027078)]
        void set_FilterTypes(
          [In, MarshalAs(UnmanagedType.Struct)] ref object value);
        [DispId(1745027079)]
        bool ChangeTotal
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027079)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027079)]
            [param: In]
            set;
        }
        /// <summary>
        /// Marshaled as COM CURRENCY, a 64-bit integer scaled by 10,000, so only four decimal
        /// places survive; 12.34567m would need 123456.7 units, which cannot be stored exactly, so
        /// the fifth decimal is lost.
        /// </summary>
        [DispId(1745027080)]
        decimal TotalAmount
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027080)]
            [return: MarshalAs(UnmanagedType.Currency)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027080)]
            [param: MarshalAs(UnmanagedType.Currency)]
            [param: In]
            set;
        }
        /// <summary>
        /// Like Periods, this is a VARIANT both ways, so the caller casts what it reads, and null
        /// sends an empty VARIANT.
        /// </summary>
        [DispId(1745027081)]
        object PeriodAmounts
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027081)]
            [return: MarshalAs(UnmanagedType.Struct)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027081)]
            [param: MarshalAs(UnmanagedType.Struct)]
            [param: In]
            set;
        }
        [DispId(1745027088)]
        bool UsePercent
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027088)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027088)]
            [param: In]
            set;
        }
        /// <summary>
        /// Read-only, so the scenario object can be obtained through this interface but not
        /// replaced.
        /// </summary>
        [DispId(1745027089)]
        IBBDataObject BudgetScenario
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027089)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
        /// <summary>
        /// Besides its bool result, sMsg crosses as a BSTR in both directions, so the callee can
        /// write text into the caller's string variable, which must therefore be assignable.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1745027090)]
        bool ValidScenario(
          [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sMsg);
        /// <summary>
        /// Write-only: with only a setter, reading this property does not compile.
        /// </summary>
        [DispId(1745027091)]
        bool DistributionToProjects
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027091)]
            [param: In]
            set;
        }
        /// <summary>
        /// NumberProcessed and NumberExcept are read-only, so these counts can be read but not
        /// reset through this interface.
        /// </summary>
        [DispId(1745027092)]
        int NumberProcessed
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027092)]
            get;
        }
        [DispId(1745027093)]
        int NumberExcept
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027093)]
            get;
        }
        [DispId(1745027094)]
        bool IncreaseProjects
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027094)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027094)]
            [param: In]
            set;
        }
        [DispId(1745027095)]
        bool IncreaseGrants
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027095)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027095)]
            [param: In]
            set;
        }
    }
    /// <summary>
    /// Every property here has both a getter and a setter sharing one DispId, so the object can be
    /// filled and read back field by field, with strings crossing as BSTR.
    /// </summary>
    [ComImport]
    [TypeLibType((short)4288)]
    [Guid("06FE9D4C-3557-4556-884D-83555A3AA5B6")]
    public interface IBBItemForChangeEx
    {
        [DispId(1745027073)]
        int YearID
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027073)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027073)]
            [param: In]
            set;
        }
        [DispId(1745027074)]
        bool Updatable
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027074)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027074)]
            [param: In]
            set;
        }
        [DispId(1745027075)]
        int ID
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027075)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027075)]
            [param: In]
            set;
        }
        [DispId(1745027076)]
        string Description
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027076)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027076)]
            [param: MarshalAs(UnmanagedType.BStr)]
            [param: In]
            set;
        }
        /// <summary>
        /// Enum-typed, so the value crosses as the enum's underlying integer, and a native value
        /// with no named member still arrives as an unnamed enum value.
        /// </summary>
        [DispId(1745027077)]
        bbDataObjConstants MetaObjectID
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027077)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027077)]
            [param: In]
            set;
        }
        [DispId(1745027078)]
        int SessionID
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027078)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027078)]
            [param: In]
            set;
        }
        [DispId(1745027079)]
        string SchoolName
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027079)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027079)]
            [param: MarshalAs(UnmanagedType.BStr)]
            [param: In]
            set;
        }
        [DispId(1745027080)]
        string YearDescription
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027080)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027080)]
            [param: MarshalAs(UnmanagedType.BStr)]
            [param: In]
            set;
        }
        [DispId(1745027081)]
        int Action
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027081)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027081)]
            [param: In]
            set;
        }
        [DispId(1745027088)]
        string SessionDescription
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027088)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027088)]
            [param: MarshalAs(UnmanagedType.BStr)]
            [param: In]
            set;
        }
        [DispId(1745027089)]
        bool Visible
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027089)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027089)]
            [param: In]
            set;
        }
    }
    /// <summary>
    /// DefaultMember("Item"), together with Item at DispId 0, makes Item the default member for
    /// late-bound callers, and extending IEnumerable lets C# foreach over the collection through
    /// GetEnumerator.
    /// </summary>
    [ComImport]
    [Guid("DBDCC17F-0203-4FC3-82F8-D6820907B43B")]
    [TypeLibType((short)4288)]
    [ComConversionLoss]
    [DefaultMember("Item")]
    public interface IBBJournalRefFields : System.Collections.IEnumerable
    {
        /// <summary>
        /// The new element comes back as an IDispatch pointer typed object, so the caller must cast
        /// it to the element's interface.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809354)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        object Add();
        /// <summary>
        /// Declared as a method, not a property, so it is called as Count().
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809355)]
        int Count();
        [DispId(1745027081)]
        bool Dirty
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027081)]
            get;
        }
        /// <summary>
        /// Both arguments are by reference; lCurrentSystem carries Optional, so late-bound
        /// IDispatch callers may leave it out.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809356)]
        void Init([In, Out, MarshalAs(UnmanagedType.Interface)]
          ref IBBSessionContext oSessionContext, [In, Out, Optional]
          ref int lCurrentSystem);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809357)]
        bool IsMember([In] int lID);
        /// <summary>
        /// vIndex is a VARIANT, so one method accepts whatever index types the native collection
        /// handles, and DispId 0 makes this the value member used for default access.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        object Item(
          [MarshalAs(UnmanagedType.Struct), In] object vIndex);
        /// <summary>
        /// DispId -4 is the standard new-enum member. The custom marshaler turns the native
        /// IEnumVARIANT into a managed IEnumerator, and new hides IEnumerable.GetEnumerator so
        /// foreach uses this declaration.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [TypeLibFunc((short)64)]
        [DispId(-4)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, 
          MarshalType = 
          "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        new System.Collections.IEnumerator GetEnumerator();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809358)]
        void Save();
        /// <summary>
        /// It returns nothing, so any rejection it reports reaches the caller as an exception
        /// raised from its HRESULT.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809359)]
        void Validate();
        /// <summary>
        /// vJROrKey is boxed into whatever VARIANT type matches its managed type, so the same
        /// method can be handed different argument types.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809360)]
        void Remove(
          [In, MarshalAs(UnmanagedType.Struct)] object vJROrKey);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809361)]
        void CloseDown();
        [DispId(1745027080)]
        IBBMetaField MetaField
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027080)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809364)]
        void Refresh();
        /// <summary>
        /// Write-only like CurrentSystem below, so a value set here cannot be read back through
        /// this interface.
        /// </summary>
        [DispId(1745027073)]
        int TranType
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027073)]
            [param: In]
            set;
        }
        [DispId(1745027072)]
        int CurrentSystem
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027072)]
            [param: In]
            set;
        }
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809369)]
        int GetMaxSequence();
        /// <summary>
        /// A write-only by-reference value that property syntax cannot express; callers pass a
        /// variable, e.g. bool f = true; fields.set_ForJournal(ref f). Because of In, nothing is
        /// copied back into f.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027104)]
        void set_ForJournal([In] ref bool value);
    }
    /// <summary>
    /// A single method that maps a field constant to an enum result, and a value with no named
    /// member still arrives as an unnamed enum value.
    /// </summary>
    [ComImport]
    [TypeLibType((short)4288)]
    [Guid("E0647F9C-9775-4210-8062-C02EE0F18656")]
    public interface IBBLettersExport
    {
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1745027074)]
        EFormatDescriptors FormatDescriptor(
          [In] int lFieldConstant);
    }
    /// <summary>
    /// Both properties are write-only, so filter settings can be pushed to the native object but
    /// never read back through this interface.
    /// </summary>
    [ComImport]
    [Guid("B7819E64-7D49-451D-B2A2-BFC56F664900")]
    [TypeLibType((short)4288)]
    public interface IBBLetterFilters
    {
        /// <summary>
        /// Sent as a single BSTR, and a null string crosses as a null BSTR.
        /// </summary>
        [DispId(1745027073)]
        string ExcludeIDs
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027073)]
            [param: MarshalAs(UnmanagedType.BStr)]
            [param: In]
            set;
        }
        [DispId(1745027074)]
        bool ExcludeInactive
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027074)]
            [param: In]
            set;
        }
    }
}

/*
 * Declares two COM-imported dual interfaces: a collection object and the item object its Add and
 * Item calls return. Callers create, look up, count, list keys of and remove items, and can wrap
 * changes in begin, commit and rollback calls. Both interfaces also answer add, load, delete and
 * save checks, and the item adds a field accessor and lookups that turn status numbers into text.
 * The runtime builds its wrappers from these declarations, so member order fixes each vtable slot.
 */
namespace NORLETEC {
  using System;
  using System.Runtime.InteropServices;
  using System.Reflection;
  
  
  /// <summary>
  /// As a dual interface it is called both through IDispatch by DispId and through the vtable in
  /// declaration order, so members must not be reordered.
  /// </summary>
  [TypeLibType(TypeLibTypeFlags.FHidden|TypeLibTypeFlags.FDual|TypeLibTypeFlags.FNonExtensible|TypeLibTypeFlags.FDispatchable)]
  [Guid("B6CCDB46-980E-4A56-B7B3-190FDD26A78B")]
  [DefaultMember("Item")]
  [ComImport]
  public interface _CPYEmpStateIncTaxes : System.Collections.IEnumerable {
/// <summary>
/// TypeLibFunc 1 marks these slots restricted. The slots from Missing7 through Missing18 keep later
/// members on their vtable positions, so removing one shifts every call below. With PreserveSig and
/// a void return, any HRESULT is dropped.
/// </summary>
[DispId(1610743808)]
[TypeLibFunc((short)1)]
[PreserveSig]
void Missing7();
        
[DispId(1610743809)]
[TypeLibFunc((short)1)]
[PreserveSig]
void Missing8();
        
[DispId(1610743810)]
[TypeLibFunc((short)1)]
[PreserveSig]
void Missing9();
        
[DispId(1610743811)]
[TypeLibFunc((short)1)]
[PreserveSig]
void Missing10();
        
[DispId(1610743812)]
[TypeLibFunc((short)1)]
[PreserveSig]
void Missing11();
        
[DispId(1610743813)]
[TypeLibFunc((short)1)]
[PreserveSig]
void Missing12();
        
[DispId(1610743814)]
[TypeLibFunc((short)1)]
[PreserveSig]
void Missing13();
        
[DispId(1610743815)]
[TypeLibFunc((short)1)]
[PreserveSig]
void Missing14();
        
[DispId(1610743816)]
[TypeLibFunc((short)1)]
[PreserveSig]
void Missing15();
        
[DispId(1610743817)]
[TypeLibFunc((short)1)]
[PreserveSig]
void Missing16();
        
[DispId(1610743818)]
[TypeLibFunc((short)1)]
[PreserveSig]
void Missing17();
        
[DispId(1610743819)]
[TypeLibFunc((short)1)]
[PreserveSig]
void Missing18();
        
/// <summary>
/// Returns the new item as an interface pointer, wrapped by the runtime as CPYEmpStateIncTax.
/// </summary>
[DispId(1610809356)]
[return: MarshalAs(UnmanagedType.Interface)]
CPYEmpStateIncTax Add();
                  
[DispId(1610809357)]
int Count();
        
[DispId(1610809360)]
bool IsMember([In] int lID);
        
/// <summary>
/// DispId 0 makes this the default member, matching DefaultMember("Item"). The index travels as a
/// VARIANT, so any type the native side accepts can be passed.
/// </summary>
[DispId(0)]
[return: MarshalAs(UnmanagedType.Interface)]
CPYEmpStateIncTax Item(
[MarshalAs(UnmanagedType.Struct), In] object vIndex);
        
[DispId(1610809362)]
[return: MarshalAs(UnmanagedType.Struct)]
object Keys();
        
/// <summary>
/// DispId -4 is the standard new-enum id and TypeLibFunc 64 hides it. The marshaler wraps the
/// returned IEnumVARIANT as an IEnumerator, which lets foreach work through the IEnumerable base.
/// </summary>
[DispId(-4)]
[TypeLibFunc((short)64)]
[return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalTypeRef=typeof(System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler))]
System.Collections.IEnumerator GetEnumerator();
                                  
/// <summary>
/// Accepts either form named by its parameter, passed as a VARIANT.
/// </summary>
[DispId(1610809367)]
void Remove(
[MarshalAs(UnmanagedType.Struct), In] object vObjectOrKey);
        
/// <summary>
/// These members lack PreserveSig, so a failing HRESULT surfaces as an exception instead of a
/// return value.
/// </summary>
[DispId(1610809370)]
void BeginCollectionTransaction();
        
[DispId(1610809371)]
void CommitCollectionTransaction();
        
[DispId(1610809372)]
void RollbackCollectionTransaction();
        
/// <summary>
/// The bool result is the answer. The optional by-reference reason and BSTR message give the native
/// side a place to write why it refused.
/// </summary>
[DispId(1610809382)]
bool CanAdd(
[In, Out, Optional] ref bbCantSaveReasons lDeniedReason, 
[In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string sDeniedMsg);
        
/// <summary>
/// Unlike the other checks, this one needs the parent id it would load under.
/// </summary>
[DispId(1610809383)]
bool CanLoad(
[In] int lParentID, 
[In, Out, Optional] ref bbCantSaveReasons lDeniedReason, 
[In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string sDeniedMsg);
        
[DispId(1610809384)]
bool CanBeDeleted(
[In, Out, Optional] ref bbCantSaveReasons lDeniedReason, 
[In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string sDeniedMsg);
        
[DispId(1610809385)]
bool CanBeSaved(
[In, Out, Optional] ref bbCantSaveReasons lDeniedReason, 
[In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string sDeniedMsg);
    }
    
    /// <summary>
    /// The single-record interface. Unlike the collection, it has no default member and no
    /// enumerator.
    /// </summary>
    [TypeLibType(TypeLibTypeFlags.FHidden|TypeLibTypeFlags.FDual|TypeLibTypeFlags.FNonExtensible|TypeLibTypeFlags.FDispatchable)]
    [Guid("67EB0A7D-B176-407B-A3A9-91438152A164")]
    [ComImport]
    public interface _CPYEmpStateIncTax {
/// <summary>
/// Thirty restricted slots, Missing7 through Missing36, hold the vtable positions before the real
/// members. They follow the same rules as the collection's slots.
/// </summary>
[DispId(1610743808)]
[TypeLibFunc((short)1)]
[PreserveSig]
void Missing7();
        
[DispId(1610743809)]
[TypeLibFunc((short)1)]
[PreserveSig]
void Missing8();
        
[DispId(1610743810)]
[TypeLibFunc((short)1)]
[PreserveSig]
void Missing9();
        
[DispId(1610743811)]
[TypeLibFunc((short)1)]
[PreserveSig]
void Missing10();
        
[DispId(1610743812)]
[TypeLibFunc((short)1)]
[PreserveSig]
void Missing11();
        
[DispId(1610743813)]
[TypeLibFunc((short)1)]
[PreserveSig]
void Missing12();
        
[DispId(1610743814)]
[TypeLibFunc((short)1)]
[PreserveSig]
void Missing13();
        
[DispId(1610743815)]
[TypeLibFunc((short)1)]
[PreserveSig]
void Missing14();
        
[DispId(1610743816)]
[TypeLibFunc((short)1)]
[PreserveSig]
void Missing15();
        
[DispId(1610743817)]
[TypeLibFunc((short)1)]
[PreserveSig]
void Missing16();
        
[DispId(1610743818)]
[TypeLibFunc((short)1)]
[PreserveSig]
void Missing17();
        
[DispId(1610743819)]
[TypeLibFunc((short)1)]
[PreserveSig]
void Missing18();
        
[DispId(1610743820)]
[TypeLibFunc((short)1)]
[PreserveSig]
void Missing19();
        
[DispId(1610743821)]
[TypeLibFunc((short)1)]
[PreserveSig]
void Missing20();
        
[DispId(1610743822)]
[TypeLibFunc((short)1)]
[PreserveSig]
void Missing21();
        
[DispId(1610743823)]
[TypeLibFunc((short)1)]
[PreserveSig]
void Missing22();
        
[DispId(1610743824)]
[TypeLibFunc((short)1)]
[PreserveSig]
void Missing23();
        
[DispId(1610743825)]
[TypeLibFunc((short)1)]
[PreserveSig]
void Missing24();
        
[DispId(1610743826)]
[TypeLibFunc((short)1)]
[PreserveSig]
void Missing25();
        
[DispId(1610743827)]
[TypeLibFunc((short)1)]
[PreserveSig]
void Missing26();
        
[DispId(1610743828)]
[TypeLibFunc((short)1)]
[PreserveSig]
void Missing27();
        
[DispId(1610743829)]
[TypeLibFunc((short)1)]
[PreserveSig]
void Missing28();
        
[DispId(1610743830)]
[TypeLibFunc((short)1)]
[PreserveSig]
void Missing29();
        
[DispId(1610743831)]
[TypeLibFunc((short)1)]
[PreserveSig]
void Missing30();
        
[DispId(1610743832)]
[TypeLibFunc((short)1)]
[PreserveSig]
void Missing31();
        
[DispId(1610743833)]
[TypeLibFunc((short)1)]
[PreserveSig]
void Missing32();
        
[DispId(1610743834)]
[TypeLibFunc((short)1)]
[PreserveSig]
void Missing33();
        
[DispId(1610743835)]
[TypeLibFunc((short)1)]
[PreserveSig]
void Missing34();
        
[DispId(1610743836)]
[TypeLibFunc((short)1)]
[PreserveSig]
void Missing35();
        
[DispId(1610743837)]
[TypeLibFunc((short)1)]
[PreserveSig]
void Missing36();
        
/// <summary>
/// The getter and setter share one DispId because they form one indexed property. The field enum
/// selects the entry, and the int is read or written.
/// </summary>
[DispId(1745027138)]
int get_StaticEntryField(
[In] EPYEMPLOYEESTATETAXFields lFieldConstant);
        
/// <summary>
/// __MIDL_4282 is the value to store for the chosen field.
/// </summary>
[DispId(1745027138)]
void set_StaticEntryField(
[In] EPYEMPLOYEESTATETAXFields lFieldConstant, 
[In] int __MIDL_4282);
        
[DispId(1610809412)]
bool CanAdd(
[In, Out, Optional] ref bbCantSaveReasons lDeniedReason, 
[In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string sDeniedMsg);
        
[DispId(1610809413)]
bool CanBeDeleted(
[In, Out, Optional] ref bbCantSaveReasons lDeniedReason, 
[In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string sDeniedMsg);
        
[DispId(1610809414)]
bool CanBeSaved(
[In, Out, Optional] ref bbCantSaveReasons lDeniedReason, 
[In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string sDeniedMsg);
        
/// <summary>
/// Here the id passed is the record's own id rather than a parent's.
/// </summary>
[DispId(1610809415)]
bool CanLoad(
[In] int lID, 
[In, Out, Optional] ref bbCantSaveReasons lDeniedReason, 
[In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string sDeniedMsg);
        
/// <summary>
/// Turns a numeric withholding status into a BSTR string.
/// </summary>
[DispId(1610809450)]
[return: MarshalAs(UnmanagedType.BStr)]
string GetWithholdingStatus(
[In] int lWHStatus);
        
[DispId(1610809451)]
bool StateHasLocalTax();
        
/// <summary>
/// Converts a status id into its code as a BSTR.
/// </summary>
[DispId(1610809453)]
[return: MarshalAs(UnmanagedType.BStr)]
string GetStatusCodeFromID(
[In] int lStatusID);
    }
}

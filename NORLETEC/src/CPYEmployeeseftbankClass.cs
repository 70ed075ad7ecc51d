/*
 * Declares the managed binding for one COM record object, and every call on it passes straight
 * into the native component, so the managed side adds no checks of its own. Most per-field members
 * take an int field constant and return one piece of metadata for that field, such as its name,
 * length, numeric range, format or user flags. FieldNumberFromName and get_SpecialFieldNumber
 * produce those constants. The parameterless Validate, PrepareForSave, Save and the three field
 * transaction calls take no arguments, so they act on record state held inside the component.
 * Permission checks report refusals through optional by-reference reason and message slots, and
 * rules are looked up by number against the total that Count reports. Warning 1591, about public
 * members without XML doc comments, is switched off here and switched back on by the restore after
 * the namespace.
 */
#pragma warning disable 1591

namespace NORLETEC {
    using System.Runtime.InteropServices;
    
    
    /// <summary>
    /// COM coclass wrapper for the employee EFT bank record. The GUID is the class ID that the
    /// runtime uses to create the native object, so it must match the registered component exactly.
    /// ClassInterfaceType.None means no class interface is generated. Callers reach the object only
    /// through the listed interfaces. Every member is extern and its body is supplied by the
    /// runtime, so nothing here can hold managed logic.
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.GuidAttribute("BCBD7EB1-F2DD-49FB-BB15-7C4CE2998BDD")]
    [System.Runtime.InteropServices.ClassInterfaceAttribute(ClassInterfaceType.None)]
    public class CPYEmployeeseftbankClass : _CPYEmployeeseftbank, CPYEmployeeseftbank, IBBGACD, IBBDataObject, IBBSpecificRule, IBBUIConfirmed, IBBImport, IBBPermissionInfo, IBBMetaField, IBBBindInfo {
        /// <summary>
        /// This is an explicit IBBDataObject indexer, so it is reachable only through an
        /// IBBDataObject reference and not through the class. DispId 0 is the COM automation
        /// default member, which lets late-bound callers read or write a field value without naming
        /// a property. The int key is a field constant like the ones the metadata getters take.
        /// Values travel as object, so a reader must cast or unbox the result to the field's type.
        /// </summary>
        [System.Runtime.InteropServices.DispId(0)] extern object IBBDataObject.this[int lFieldConstant] { [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] set; }
        
        /// <summary>
        /// Missing7 through Missing42 are placeholder slots with consecutive DispIds starting at
        /// 1610743808. TypeLibFunc value 1 marks them restricted, so scripting clients do not see
        /// them. Deleting, reordering or renumbering them would shift the DispIds or slots that the
        /// remaining members are matched against. Keep them even though they take no arguments and
        /// do nothing callable.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743808)]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(1)))]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        public virtual extern void Missing7();
        
        /// <summary>
        /// Same placeholder pattern. Each DispId is one above the previous slot's, for example
        /// 1610743808 + 1 = 1610743809.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743809)]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(1)))]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        public virtual extern void Missing8();
        
        /// <summary>
        /// Placeholder slot that keeps the DispId sequence unbroken.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743810)]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(1)))]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        public virtual extern void Missing9();
        
        /// <summary>
        /// Placeholder slot that keeps the DispId sequence unbroken.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743811)]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(1)))]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        public virtual extern void Missing10();
        
        /// <summary>
        /// Missing11 is offset 4 in the placeholder run, so its DispId is 1610743808 + 4 =
        /// 1610743812. The number in each Missing name minus 7 gives its offset, here 11 - 7 = 4.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743812)]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(1)))]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        public virtual extern void Missing11();
        
        /// <summary>
        /// Offset 5 gives 1610743808 + 5 = 1610743813. Because of PreserveSig, the runtime does not
        /// turn a failure HRESULT from this slot into an exception, and the void return leaves the
        /// caller nothing to inspect.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743813)]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(1)))]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        public virtual extern void Missing12();
        
        /// <summary>
        /// Offset 6 gives DispId 1610743814. Like the rest of the run it is marked restricted by
        /// TypeLibFunc 1 alone, unlike CloseDown further down, which also carries the hidden bit.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743814)]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(1)))]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        public virtual extern void Missing13();
        
        /// <summary>
        /// Offset 7 gives DispId 1610743815. A new member must not reuse any value from 1610743808
        /// through 1610743843, which is the span this run occupies.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743815)]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(1)))]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        public virtual extern void Missing14();
        
        /// <summary>
        /// Offset 8 gives DispId 1610743816, the ninth slot counting Missing7 as the first.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743816)]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(1)))]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        public virtual extern void Missing15();
        
        /// <summary>
        /// Offset 9 gives DispId 1610743817. The slot takes no parameters, so nothing is marshalled
        /// in either direction.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743817)]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(1)))]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        public virtual extern void Missing16();
        
        /// <summary>
        /// Offset 10 gives DispId 1610743818. Each placeholder is a public virtual class member
        /// rather than an explicit interface implementation, unlike the IBBPermissionInfo slots
        /// further down.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743818)]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(1)))]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        public virtual extern void Missing17();
        
        /// <summary>
        /// Offset 11 gives DispId 1610743819, the twelfth slot of the run.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743819)]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(1)))]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        public virtual extern void Missing18();
        
        /// <summary>
        /// Offset 12 gives DispId 1610743820. The attribute, and not the member's place in the
        /// file, is what fixes this number for dispatch lookups.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743820)]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(1)))]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        public virtual extern void Missing19();
        
        /// <summary>
        /// Offset 13 gives DispId 1610743821.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743821)]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(1)))]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        public virtual extern void Missing20();
        
        /// <summary>
        /// Offset 14 gives DispId 1610743822, the fifteenth slot counting from Missing7.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743822)]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(1)))]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        public virtual extern void Missing21();
        
        /// <summary>
        /// Offset 15 gives DispId 1610743823. These same three attributes repeat on every
        /// placeholder, and only the DispId value changes from one to the next.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743823)]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(1)))]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        public virtual extern void Missing22();
        
        /// <summary>
        /// Offset 16 gives DispId 1610743824.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743824)]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(1)))]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        public virtual extern void Missing23();
        
        /// <summary>
        /// Offset 17 gives DispId 1610743825. Missing24 closes the first half of the run, which
        /// holds 18 slots, offsets 0 through 17.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743825)]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(1)))]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        public virtual extern void Missing24();
        
        /// <summary>
        /// Offset 18 gives DispId 1610743826 and opens the second half of 18 slots, offsets 18
        /// through 35.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743826)]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(1)))]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        public virtual extern void Missing25();
        
        /// <summary>
        /// Offset 19 gives DispId 1610743827.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743827)]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(1)))]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        public virtual extern void Missing26();
        
        /// <summary>
        /// Offset 20 gives DispId 1610743828. The permission checks below use DispIds from
        /// 1610809419 upward, well above the end of this run, so the two groups do not collide.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743828)]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(1)))]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        public virtual extern void Missing27();
        
        /// <summary>
        /// Offset 21 gives DispId 1610743829.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743829)]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(1)))]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        public virtual extern void Missing28();
        
        /// <summary>
        /// Offset 22 gives DispId 1610743830, the twenty-third slot.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743830)]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(1)))]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        public virtual extern void Missing29();
        
        /// <summary>
        /// Offset 23 gives DispId 1610743831.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743831)]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(1)))]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        public virtual extern void Missing30();
        
        /// <summary>
        /// Offset 24 gives DispId 1610743832. The indexer's DispId 0 and StaticEntryField's
        /// 1745027145 also lie outside this run.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743832)]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(1)))]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        public virtual extern void Missing31();
        
        /// <summary>
        /// Offset 25 gives DispId 1610743833.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743833)]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(1)))]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        public virtual extern void Missing32();
        
        /// <summary>
        /// Offset 26 gives DispId 1610743834, the twenty-seventh slot.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743834)]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(1)))]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        public virtual extern void Missing33();
        
        /// <summary>
        /// Offset 27 gives DispId 1610743835.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743835)]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(1)))]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        public virtual extern void Missing34();
        
        /// <summary>
        /// Offset 28 gives DispId 1610743836. Like its neighbours it returns void under
        /// PreserveSig, so any status the native slot produces is dropped.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743836)]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(1)))]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        public virtual extern void Missing35();
        
        /// <summary>
        /// Offset 29 gives DispId 1610743837.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743837)]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(1)))]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        public virtual extern void Missing36();
        
        /// <summary>
        /// Offset 30 gives DispId 1610743838, the thirty-first slot.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743838)]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(1)))]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        public virtual extern void Missing37();
        
        /// <summary>
        /// Offset 31 gives DispId 1610743839.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743839)]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(1)))]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        public virtual extern void Missing38();
        
        /// <summary>
        /// Offset 32 gives DispId 1610743840.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743840)]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(1)))]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        public virtual extern void Missing39();
        
        /// <summary>
        /// Offset 33 gives DispId 1610743841, with two slots still to follow.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743841)]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(1)))]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        public virtual extern void Missing40();
        
        /// <summary>
        /// Offset 34 gives DispId 1610743842.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743842)]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(1)))]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        public virtual extern void Missing41();
        
        /// <summary>
        /// Missing42 closes the run at 1610743808 + 35 = 1610743843, so the run holds 42 - 7 + 1 =
        /// 36 slots.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743843)]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(1)))]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        public virtual extern void Missing42();
        
        /// <summary>
        /// The getter and setter share DispId 1745027145 because they are the get and put halves of
        /// one indexed COM property. C# cannot declare an indexed property with a parameter here,
        /// so it is exposed as two methods.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027145)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        public virtual extern int get_StaticEntryField([In()] EPYEMPLOYEESEFTBANKSFields lFieldConstant);
        
        /// <summary>
        /// The put half of the StaticEntryField pair. The second argument is the new value for the
        /// field selected by lFieldConstant. Its generated name carries no meaning.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027145)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        public virtual extern void set_StaticEntryField([In()] EPYEMPLOYEESEFTBANKSFields lFieldConstant, [In()] int __MIDL_4390);
        
        /// <summary>
        /// Both out-parameters are optional and passed by reference. The component may write a
        /// denial reason and a BStr message into them. A caller that needs the reason must pass
        /// variables, and must not assume the message is filled when the result is true.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809419)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        public virtual extern bool CanAdd(
                            [Optional()] 
                            [In()] 
                            [Out()] ref bbCantSaveReasons lDeniedReason, 
                            [Optional()] 
                            [In()] 
                            [Out()] 
                            [MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);
        
        /// <summary>
        /// Same denial-reporting contract as CanAdd, applied to deleting the loaded record.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809420)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        public virtual extern bool CanBeDeleted(
                              [Optional()] 
                              [In()] 
                              [Out()] ref bbCantSaveReasons lDeniedReason, 
                              [Optional()] 
                              [In()] 
                              [Out()] 
                              [MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);
        
        /// <summary>
        /// Same denial-reporting contract as CanAdd. It reports whether the current field values
        /// may be written by Save.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809421)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        public virtual extern bool CanBeSaved(
                            [Optional()] 
                            [In()] 
                            [Out()] ref bbCantSaveReasons lDeniedReason, 
                            [Optional()] 
                            [In()] 
                            [Out()] 
                            [MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);
        
        /// <summary>
        /// Unlike the other permission checks, this one takes the record ID to test before loading.
        /// The denial reason and message come back through the same optional by-reference pair.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809422)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        public virtual extern bool CanLoad(
                         [In()] int lID, 
                         [Optional()] 
                         [In()] 
                         [Out()] ref bbCantSaveReasons lDeniedReason, 
                         [Optional()] 
                         [In()] 
                         [Out()] 
                         [MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);
        
        /// <summary>
        /// Field constants here are plain ints, while StaticEntryField takes the typed
        /// EPYEMPLOYEESEFTBANKSFields enum. A caller passing the enum to these members must cast
        /// it.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        public virtual extern bool get_IsGACDField([In()] int lFieldConstant);
        
        /// <summary>
        /// The returned BStr is marshalled to a managed string.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string get_ChildOverrideObjDesc([In()] int lChildID);
        
        /// <summary>
        /// Like get_IsGACDField above, it takes a plain int field constant. The result is a bare
        /// int rather than an enum, so the compiler cannot check which values a caller compares it
        /// against.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        public virtual extern int get_GACDAvailableOptions([In()] int lFieldConstant);
        
        /// <summary>
        /// The default of false is a compile-time default. C# callers that omit the argument get a
        /// modal view.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        public virtual extern void QuickView([In()] bool bNonModal = false);
        
        /// <summary>
        /// Validates the whole record. ValidateField below checks a single field constant.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        public virtual extern void Validate();
        
        /// <summary>
        /// TypeLibFunc 0x41 combines restricted (0x1) and hidden (0x40), so this member is kept out
        /// of browsers and scripting clients while remaining callable from C#.
        /// </summary>
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(0x41)))]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        public virtual extern void CloseDown();
        
        /// <summary>
        /// It checks one field, chosen by the same int constant the metadata getters take. The
        /// member is not marked PreserveSig, so a failure HRESULT from the component surfaces in C#
        /// as an exception rather than as a return value.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        public virtual extern void ValidateField([In()] int lFieldConstant);
        
        /// <summary>
        /// BeginFieldsTransaction, CommitFieldsTransaction and RollbackFieldsTransaction are
        /// separate calls. Each Begin is meant to end with exactly one Commit or Rollback.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        public virtual extern void BeginFieldsTransaction();
        
        /// <summary>
        /// It takes no arguments, so it acts on whatever fields transaction the component has open
        /// from BeginFieldsTransaction. No managed code here pairs the calls, so a caller whose
        /// work between Begin and Commit can throw needs its own try/catch that calls
        /// RollbackFieldsTransaction.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        public virtual extern void CommitFieldsTransaction();
        
        /// <summary>
        /// This is the other way to close a Begin. Like Commit it has no managed body, so nothing
        /// on this side tracks whether a transaction is open before it runs.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        public virtual extern void RollbackFieldsTransaction();
        
        /// <summary>
        /// Count, Description and Valid are the IBBSpecificRule members. Count gives the number of
        /// rules, and Description and Valid look rules up by number.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        public virtual extern int Count();
        
        /// <summary>
        /// It takes a rule number of the same kind Valid takes, and the BStr result is marshalled
        /// to a managed string. Count gives how many rules exist. Whether rule numbers start at
        /// zero or one is set by the component, so check that before looping from 0 to Count - 1.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string Description([In()] int lRuleNumber);
        
        /// <summary>
        /// When a rule fails, the optional by-reference lInvalidField can receive the field
        /// constant responsible. Pass a variable to read it.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        public virtual extern bool Valid(
                  [In()] int lRuleNumber, 
                  [Optional()] 
                  [In()] 
                  [Out()] ref int lInvalidField);
        
        /// <summary>
        /// Save is a separate member further down. This one is only the preparation step.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        public virtual extern void PrepareForSave();
        
        /// <summary>
        /// UnmanagedType.Struct marshals a COM VARIANT. The result arrives as a boxed object whose
        /// runtime type depends on the property asked for.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.Struct)]
        public virtual extern object get_Property([In()] EImportProperties lPropertyType);
        
        /// <summary>
        /// It answers per int field constant, unlike get_Property above, which is keyed by the
        /// EImportProperties enum and returns a VARIANT.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        public virtual extern bool get_IsImportField([In()] int lFieldConstant);
        
        /// <summary>
        /// This explicit IBBPermissionInfo implementation is distinct from the public CanBeSaved
        /// above. A call made through an IBBPermissionInfo reference binds here, and a call through
        /// the class binds to the public member.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        extern bool IBBPermissionInfo.CanBeSaved(
                                          [Optional()] 
                                          [In()] 
                                          [Out()] ref bbCantSaveReasons lDeniedReason, 
                                          [Optional()] 
                                          [In()] 
                                          [Out()] 
                                          [MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);
        
        /// <summary>
        /// Explicit IBBPermissionInfo slot for CanBeDeleted. It is reached only through an
        /// interface reference.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        extern bool IBBPermissionInfo.CanBeDeleted(
                                            [Optional()] 
                                            [In()] 
                                            [Out()] ref bbCantSaveReasons lDeniedReason, 
                                            [Optional()] 
                                            [In()] 
                                            [Out()] 
                                            [MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);
        
        /// <summary>
        /// Explicit IBBPermissionInfo slot for CanLoad. It carries the same lID and denial
        /// out-parameters as the public member.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        extern bool IBBPermissionInfo.CanLoad(
                                       [In()] int lID, 
                                       [Optional()] 
                                       [In()] 
                                       [Out()] ref bbCantSaveReasons lDeniedReason, 
                                       [Optional()] 
                                       [In()] 
                                       [Out()] 
                                       [MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);
        
        /// <summary>
        /// Explicit IBBPermissionInfo slot for CanAdd. It is reached only through an interface
        /// reference.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        extern bool IBBPermissionInfo.CanAdd(
                                      [Optional()] 
                                      [In()] 
                                      [Out()] ref bbCantSaveReasons lDeniedReason, 
                                      [Optional()] 
                                      [In()] 
                                      [Out()] 
                                      [MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);
        
        /// <summary>
        /// Returned as a VARIANT, so the caller must unbox it to the type the field expects.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.Struct)]
        public virtual extern object get_DefaultValue([In()] int lFieldConstant);
        
        /// <summary>
        /// This is a read-only per-field flag, and no set_FieldIsForeignKey is declared on this
        /// class.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        public virtual extern bool get_FieldIsForeignKey([In()] int lFieldConstant);
        
        /// <summary>
        /// It returns an EFormatDescriptors value rather than an int, so callers can switch on the
        /// enum. C# does not range-check enums, so a value outside the declared members can still
        /// arrive from native code.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        public virtual extern EFormatDescriptors get_FormatDescriptor([In()] int lFieldConstant);
        
        /// <summary>
        /// It returns an int per field constant, which a caller can use to bound a string before
        /// writing it through the IBBDataObject indexer. What zero or a negative value means is
        /// decided by the component.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        public virtual extern int get_MaxFieldLength([In()] int lFieldConstant);
        
        /// <summary>
        /// This getter works in the opposite direction to most others. It takes an EBBSpecialFields
        /// value and returns an int field constant, which can then be passed to per-field members
        /// such as get_Name or get_Required.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        public virtual extern int get_SpecialFieldNumber([In()] EBBSpecialFields SpecialField);
        
        /// <summary>
        /// It is one of three table-number getters, together with get_StaticTableNumber and
        /// get_UserTableNumber. All three take the same int field constant and return int, so the
        /// compiler will not catch one being used in place of another.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        public virtual extern int get_TableNumber([In()] int lFieldConstant);
        
        /// <summary>
        /// It returns the field's name for an int field constant, as a BStr marshalled to a managed
        /// string.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string get_Name([In()] int lFieldConstant);
        
        /// <summary>
        /// No setter is declared for this flag. The separate get_UserRequired and set_UserRequired
        /// pair is the one a caller can change, so the two flags may disagree for the same field.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        public virtual extern bool get_Required([In()] int lFieldConstant);
        
        /// <summary>
        /// This is a per-field bool with no matching setter, read through the same int constant as
        /// the neighbouring getters.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        public virtual extern bool get_UpdateIfNotDirty([In()] int lFieldConstant);
        
        /// <summary>
        /// This is the reverse lookup of get_Name. It maps a field name to the int constant that
        /// the other per-field members accept.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        public virtual extern int FieldNumberFromName([In()] [MarshalAs(UnmanagedType.BStr)] string sName);
        
        /// <summary>
        /// The Static prefix matches get_StaticEntryField, but this member takes a plain int rather
        /// than the EPYEMPLOYEESEFTBANKSFields enum, so an enum value needs a cast here.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        public virtual extern int get_StaticTableNumber([In()] int lFieldConstant);
        
        /// <summary>
        /// This is the read half of a user-settable flag, and set_UserRequired below writes it for
        /// the same int constant.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        public virtual extern bool get_UserRequired([In()] int lFieldConstant);
        
        /// <summary>
        /// Setter paired with get_UserRequired. The bool is the new flag value for that field.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        public virtual extern void set_UserRequired([In()] int lFieldConstant, [In()] bool __MIDL_0522);
        
        /// <summary>
        /// The getter and setter are split into two methods, like the StaticEntryField pair. Read
        /// the current flag here before changing it through set_UserHidden.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        public virtual extern bool get_UserHidden([In()] int lFieldConstant);
        
        /// <summary>
        /// Setter paired with get_UserHidden. The bool is the new flag value for that field.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        public virtual extern void set_UserHidden([In()] int lFieldConstant, [In()] bool __MIDL_0524);
        
        /// <summary>
        /// This is the third user flag pair, with the same shape as UserRequired and UserHidden: an
        /// int constant in and a bool out, with set_UserLookup writing it.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        public virtual extern bool get_UserLookup([In()] int lFieldConstant);
        
        /// <summary>
        /// Setter paired with get_UserLookup. The bool is the new flag value for that field.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        public virtual extern void set_UserLookup([In()] int lFieldConstant, [In()] bool __MIDL_0526);
        
        /// <summary>
        /// It returns a BStr per field, marshalled to a managed string. With set_DisplayText below,
        /// it is the only string-valued per-field setting on this class that a caller can write.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string get_DisplayText([In()] int lFieldConstant);
        
        /// <summary>
        /// Setter paired with get_DisplayText. The string is marshalled as a BStr.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        public virtual extern void set_DisplayText([In()] int lFieldConstant, [In()] [MarshalAs(UnmanagedType.BStr)] string __MIDL_0528);
        
        /// <summary>
        /// Writes the record. The CanBeSaved and PrepareForSave members are separate calls, and
        /// this member does not show whether it invokes them itself.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        public virtual extern void Save();
        
        /// <summary>
        /// This is the third table-number getter. Like get_TableNumber and get_StaticTableNumber,
        /// it maps an int field constant to an int and has no setter.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        public virtual extern int get_UserTableNumber([In()] int lFieldConstant);
        
        /// <summary>
        /// This flag covers the whole field. get_UserCanEditProperty further down asks the same
        /// kind of question for a single EBBFieldProperties value.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        public virtual extern bool get_UserCanEdit([In()] int lFieldConstant);
        
        /// <summary>
        /// This bool is separate from get_UserCanEdit, so the component can report one without the
        /// other, and the two must be read independently.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        public virtual extern bool get_ReadOnly([In()] int lFieldConstant);
        
        /// <summary>
        /// The minimum and maximum are 32-bit ints, so they cannot describe limits outside the
        /// Int32 range.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        public virtual extern int get_MinNumericValue([In()] int lFieldConstant);
        
        /// <summary>
        /// This is the upper counterpart of get_MinNumericValue and is keyed by the same int
        /// constant. Reading both gives the numeric span the component reports for that field.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        public virtual extern int get_MaxNumericValue([In()] int lFieldConstant);
        
        /// <summary>
        /// The permission is asked per field and per property, so one field can allow editing one
        /// property and not another.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        public virtual extern bool get_UserCanEditProperty(
            [In()] int lFieldConstant, 
            [In()] EBBFieldProperties eFieldProperty);
        
        /// <summary>
        /// It is one of two validity getters. This one and get_ValidForObjectState are separate
        /// per-field bools, so a field can pass one and fail the other.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        public virtual extern bool get_ValidForSystem([In()] int lFieldConstant);
        
        /// <summary>
        /// It takes only the field constant, so the object state it is judged against is the state
        /// held inside the component when the call is made.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        public virtual extern bool get_ValidForObjectState([In()] int lFieldConstant);
        
        /// <summary>
        /// It returns the bbSearchTypes enum for the field. As with the other enums that come from
        /// native code, C# does not reject values outside the declared members.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        public virtual extern bbSearchTypes get_FieldSearchType([In()] int lFieldConstant);
        
        /// <summary>
        /// It returns an int per field constant, like the length and table getters. The declaration
        /// places no range on the value.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        public virtual extern int get_Sequence([In()] int lFieldConstant);
        
        /// <summary>
        /// This is a separate member from get_MaxFieldLength, so the two values may differ for the
        /// same field.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        public virtual extern int get_DBFieldLength([In()] int lFieldConstant);
    }
}
#pragma warning restore 1591

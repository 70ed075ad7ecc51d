/*
 * Declares eight COM dual interfaces so that .NET code can call methods on existing COM objects
 * through runtime callable wrappers. None of the members has a managed body. Each method or getter
 * is marked InternalCall, so the runtime forwards the call to the matching slot of the object's
 * COM vtable, converting each argument according to its MarshalAs attribute. Late-bound callers
 * reach the same members through IDispatch by DispId instead. The interfaces refer to one another:
 * IBBCommands returns an IBBCommandHandler and another IBBCommands, and IBBCompactDistributions
 * takes IBBSessionContext, IBBDataObject and IBBDistributions references. Within each interface,
 * the order in which members are declared has to match the order of the COM vtable identified by
 * its Guid.
 */
namespace NORLETEC {
    using System.Runtime.InteropServices;
    
    
    /// <summary>
    /// BBCodeTablesServer2 Interface
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.InterfaceTypeAttribute(System.Runtime.InteropServices.ComInterfaceType.InterfaceIsDual)]
    [System.Runtime.InteropServices.GuidAttribute("B15EA74F-4B68-4B37-A370-9DB02E6EF35C")]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable | System.Runtime.InteropServices.TypeLibTypeFlags.FNonExtensible | System.Runtime.InteropServices.TypeLibTypeFlags.FDual | System.Runtime.InteropServices.TypeLibTypeFlags.FHidden)]
    public interface IBBCodeTablesServer2 {
        
        /// <summary>
        /// Fills a combo cell with entries from one code table, identified by row and column. The
        /// grid is passed by ref as IDispatch with In and Out, so the COM side can hand back a
        /// different reference, and the caller must supply a variable rather than a value. The
        /// three trailing parameters are ordinary C# optional parameters, and the compiler writes
        /// their defaults into each call site: Long translation, active entries only and clear
        /// first. Calling with just the grid, 2, 3 and a table number therefore sends (Long, true,
        /// true).
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1745027072)]
        void LoadSuperGridComboCellVersatile(
            [System.Runtime.InteropServices.InAttribute()]
            [System.Runtime.InteropServices.OutAttribute()]
            [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)] 
            ref System.Object oSuperGrid, 
            [System.Runtime.InteropServices.InAttribute()] 
            int lRow, 
            [System.Runtime.InteropServices.InAttribute()] 
            int lColumn, 
            [System.Runtime.InteropServices.InAttribute()] 
            ECodeTableNumbers lTableNumber, 
            [System.Runtime.InteropServices.InAttribute()] 
            EBBTableEntryTranslationType lTranslationType = EBBTableEntryTranslationType.TableEntryTranslationType_Long, 
            [System.Runtime.InteropServices.InAttribute()] 
            bool bActiveOnly = true, 
            [System.Runtime.InteropServices.InAttribute()] 
            bool bClearCombo = true);
        
        /// <summary>
        /// Returns the table's data as a VARIANT, which surfaces here as object, so the caller has
        /// to cast or inspect it. bActiveOnly and bAddBlank are ref booleans, so the COM side can
        /// write to them. Because they are marked Optional with DefaultParameterValue on a
        /// ComImport interface, C# lets callers omit them, and then it passes a temporary holding
        /// true. Unlike CodeTableGetDataArrayWithSequence, bAddBlank defaults to true here.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1745027073)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
        object CodeTableGetDataArray2(
            [System.Runtime.InteropServices.InAttribute()] 
            ECodeTableNumbers lTableNumber, 
            [System.Runtime.InteropServices.InAttribute()]
            [System.Runtime.InteropServices.OptionalAttribute()]
            [System.Runtime.InteropServices.DefaultParameterValueAttribute(false)] bool bUseShort, 
            [System.Runtime.InteropServices.InAttribute()]
            [System.Runtime.InteropServices.OptionalAttribute()]
            [System.Runtime.InteropServices.DefaultParameterValueAttribute(true)] ref bool bActiveOnly, 
            [System.Runtime.InteropServices.InAttribute()]
            [System.Runtime.InteropServices.OptionalAttribute()]
            [System.Runtime.InteropServices.DefaultParameterValueAttribute(true)] ref bool bAddBlank);
        
        /// <summary>
        /// Takes only a phone ID and returns a bool. No table number is needed for this query.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1745027075)]
        bool IsPhoneShared(
            [System.Runtime.InteropServices.InAttribute()] 
            int lPhoneId);
        
        /// <summary>
        /// Looks up an entry's sequence from its ID. lTableNumber defaults to the enum's zero
        /// value, so a call with only the ID sends 0 as the table number rather than leaving the
        /// argument out.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1745027076)]
        int GetTableEntrySequenceFromID(
            [System.Runtime.InteropServices.InAttribute()] 
            int lTableEntryID, 
            [System.Runtime.InteropServices.InAttribute()] 
            ECodeTableNumbers lTableNumber = 0);
        
        /// <summary>
        /// Looks up an entry's sequence from its description text. The string is marshaled as a
        /// BSTR, and bUseShort defaults to false, so the lookup is on the long form unless the
        /// caller asks otherwise.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1745027077)]
        int GetTableEntrySequenceFromDesc(
            [System.Runtime.InteropServices.InAttribute()]
            [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] 
            string sDescription, 
            [System.Runtime.InteropServices.InAttribute()] 
            ECodeTableNumbers lTableNumber, 
            [System.Runtime.InteropServices.InAttribute()] 
            bool bUseShort = false);
        
        /// <summary>
        /// Has the same parameters and VARIANT return as CodeTableGetDataArray2, but bAddBlank
        /// defaults to false here, while bActiveOnly still defaults to true. A caller who moves
        /// between the two methods without passing bAddBlank explicitly will get a different
        /// default.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1745027078)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
        object CodeTableGetDataArrayWithSequence(
            [System.Runtime.InteropServices.InAttribute()] 
            ECodeTableNumbers lTableNumber, 
            [System.Runtime.InteropServices.InAttribute()]
            [System.Runtime.InteropServices.OptionalAttribute()]
            [System.Runtime.InteropServices.DefaultParameterValueAttribute(false)] bool bUseShort, 
            [System.Runtime.InteropServices.InAttribute()]
            [System.Runtime.InteropServices.OptionalAttribute()]
            [System.Runtime.InteropServices.DefaultParameterValueAttribute(true)] ref bool bActiveOnly, 
            [System.Runtime.InteropServices.InAttribute()]
            [System.Runtime.InteropServices.OptionalAttribute()]
            [System.Runtime.InteropServices.DefaultParameterValueAttribute(false)] ref bool bAddBlank);
        
        /// <summary>
        /// Returns a VARIANT array for one table, like the other data-array calls. In place of
        /// bUseShort it takes a separator string, which defaults to "-" and is passed as a BSTR.
        /// The two ref flags default to true for bActiveOnly and false for bAddBlank, and the COM
        /// side may overwrite them.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1745027079)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
        object CodeTableGetDataArrayBothShortAndLong(
            [System.Runtime.InteropServices.InAttribute()] 
            ECodeTableNumbers lTableNumber, 
            [System.Runtime.InteropServices.InAttribute()]
            [System.Runtime.InteropServices.OptionalAttribute()]
            [System.Runtime.InteropServices.DefaultParameterValueAttribute("-")]
            [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] 
            string sSeparationCharacter, 
            [System.Runtime.InteropServices.InAttribute()]
            [System.Runtime.InteropServices.OptionalAttribute()]
            [System.Runtime.InteropServices.DefaultParameterValueAttribute(true)] ref bool bActiveOnly, 
            [System.Runtime.InteropServices.InAttribute()]
            [System.Runtime.InteropServices.OptionalAttribute()]
            [System.Runtime.InteropServices.DefaultParameterValueAttribute(false)] ref bool bAddBlank);
        
        /// <summary>
        /// Loads a whole combo column, identified by column only, with no row argument as in
        /// LoadSuperGridComboCellVersatile. The grid is again an in/out IDispatch ref. The defaults
        /// are short form off, Long translation, clear the combo first and include system entries.
        /// Its DispId sits outside the numeric range the neighbouring members use, which does not
        /// matter for vtable calls, since those go by declaration position.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610743815)]
        void LoadSuperGridComboEx(
            [System.Runtime.InteropServices.InAttribute()]
            [System.Runtime.InteropServices.OutAttribute()]
            [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)] 
            ref System.Object oSuperGrid, 
            [System.Runtime.InteropServices.InAttribute()] 
            int lColumn, 
            [System.Runtime.InteropServices.InAttribute()] 
            ECodeTableNumbers lTableNumber, 
            [System.Runtime.InteropServices.InAttribute()] 
            bool bUseShort = false, 
            [System.Runtime.InteropServices.InAttribute()] 
            EBBTableEntryTranslationType lTranslationType = EBBTableEntryTranslationType.TableEntryTranslationType_Long, 
            [System.Runtime.InteropServices.InAttribute()] 
            bool bClearCombo = true, 
            [System.Runtime.InteropServices.InAttribute()] 
            bool bIncludeSystemEntries = true);
        
        /// <summary>
        /// Resolves a description to an integer ID within one table. bUseShort, which defaults to
        /// false, chooses which form of the description is matched.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1745027080)]
        int GetTableEntryStaticEntryID(
            [System.Runtime.InteropServices.InAttribute()]
            [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sDescription, 
            [System.Runtime.InteropServices.InAttribute()] 
            ECodeTableNumbers lTableNumber, 
            [System.Runtime.InteropServices.InAttribute()] 
            bool bUseShort = false);
        
        /// <summary>
        /// Takes no arguments and returns nothing. Any effect it has stays inside the COM object.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1745027081)]
        void ClearCache();
        
        /// <summary>
        /// Asks whether the given table number belongs to the field-characteristic group and
        /// returns the answer as a bool.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1745027088)]
        bool IsFieldCharacteristicTable(
            [System.Runtime.InteropServices.InAttribute()] 
            ECodeTableNumbers lTableNumber);
        
        /// <summary>
        /// Takes a table-entry ID with no table number, so the ID alone has to be enough for the
        /// COM side to find the entry. bUseShort defaults to false.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1745027089)]
        bool FieldCharacteristicTableEntryInUse(
            [System.Runtime.InteropServices.InAttribute()] 
            int lTableEntriesID, 
            [System.Runtime.InteropServices.InAttribute()] 
            bool bUseShort = false);
        
        /// <summary>
        /// Sends a new value as a BSTR for the entry with the given ID. bUseShort defaults to false
        /// and chooses which form the value is matched or written against. It returns nothing, so
        /// the caller gets no count of updated records.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1745027090)]
        void UpdateFieldCharacteristicRecords(
            [System.Runtime.InteropServices.InAttribute()] 
            int lTableEntriesID, 
            [System.Runtime.InteropServices.InAttribute()]
            [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] 
            string sNewVal, 
            [System.Runtime.InteropServices.InAttribute()] 
            bool bUseShort = false);

        /// <summary>
        /// Returns an integer length for a table. A caller can use it to limit input before calling
        /// the update or lookup methods that take descriptions.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1745027091)]
        int MaximumTableFieldLength(
            [System.Runtime.InteropServices.InAttribute()]
            ECodeTableNumbers lTableNumber);
    }
    
    /// <summary>
    /// BBCodeTablesServer3 Interface
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.GuidAttribute("A3537DA0-6D0A-11DB-9FE1-0800200C9A66")]
    [System.Runtime.InteropServices.InterfaceTypeAttribute(System.Runtime.InteropServices.ComInterfaceType.InterfaceIsDual)]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable | System.Runtime.InteropServices.TypeLibTypeFlags.FNonExtensible | System.Runtime.InteropServices.TypeLibTypeFlags.FDual | System.Runtime.InteropServices.TypeLibTypeFlags.FHidden)]
    public interface IBBCodeTablesServer3 {

        /// <summary>
        /// This interface has a single member, which returns the table's flags as a plain int. The
        /// caller has to interpret the bits, because no enum type is declared for them. Its DispId
        /// is the same as the first DispId of IBBCodeTablesServer2, which is allowed because
        /// DispIds only need to be unique within one interface.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1745027072)]
        int GetTableFlags(
            [System.Runtime.InteropServices.InAttribute()] 
            ECodeTableNumbers lTableNumber);
    }

    /// <summary>
    /// BBColTransHandlerEx Interface
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.GuidAttribute("9BBA198F-E12A-4A0E-B80B-B2F093FFA23F")]
    [System.Runtime.InteropServices.InterfaceTypeAttribute(System.Runtime.InteropServices.ComInterfaceType.InterfaceIsDual)]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable | System.Runtime.InteropServices.TypeLibTypeFlags.FNonExtensible | System.Runtime.InteropServices.TypeLibTypeFlags.FDual)]
    public interface IBBColTransHandlerEx {
        
        /// <summary>
        /// A read-only property. C# places the DispId on the property and also on its getter, and
        /// the getter carries InternalCall so the read goes to the COM vtable.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610874890)]
        bool Dirty {
            // The getter carries the same DispId as its property. There is no setter, so the flag
            // can only change through calls on the COM side.
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610874890)]
            get;
        }

        /// <summary>
        /// Begins a transaction on the collection. This and the three methods after it take no
        /// arguments and return nothing except InTransaction, so callers can only learn the state
        /// by asking InTransaction.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610874891)]
        void BeginCollectionTransaction();
        
        /// <summary>
        /// Commits the current collection transaction. Its DispId is not next in sequence after
        /// BeginCollectionTransaction, which is harmless, because DispIds are matched by value and
        /// vtable calls go by declaration position.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610874908)]
        void CommitCollectionTransaction();
        
        /// <summary>
        /// Declared as a method rather than a property, so callers write InTransaction() with
        /// parentheses. It returns a bool.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610874909)]
        bool InTransaction();
        
        /// <summary>
        /// Rolls back the current collection transaction. Like Commit, it takes no arguments and
        /// returns nothing, so the caller must check InTransaction to see the state afterwards.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610874910)]
        void RollbackCollectionTransaction();
        
        /// <summary>
        /// Takes no arguments and returns nothing. It is declared after the three transaction
        /// methods, and it has to stay there to keep its vtable slot.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610874911)]
        void UpdateSortKeys();
    }
    
    /// <summary>
    /// BBCollectionIndexInfo Interface
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.GuidAttribute("09617B49-ED95-4A26-AFD3-962C8ACBD70A")]
    [System.Runtime.InteropServices.InterfaceTypeAttribute(System.Runtime.InteropServices.ComInterfaceType.InterfaceIsDual)]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable | System.Runtime.InteropServices.TypeLibTypeFlags.FNonExtensible | System.Runtime.InteropServices.TypeLibTypeFlags.FDual | System.Runtime.InteropServices.TypeLibTypeFlags.FHidden)]
    public interface IBBCollectionIndexInfo {
        
        /// <summary>
        /// A COM parameterized property, which C# cannot declare as a named property with an
        /// argument. It is therefore exposed as a getter method with SpecialName, and callers
        /// invoke get_IndexFromID(id) directly to map an ID to an index.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(1745027074)]
        int get_IndexFromID(
            [System.Runtime.InteropServices.InAttribute()] 
            int lID);
    }
    
    /// <summary>
    /// BBCollectionWithPrimary Interface
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.GuidAttribute("1C5888BF-DED0-496D-8359-73A78ED3C52F")]
    [System.Runtime.InteropServices.InterfaceTypeAttribute(System.Runtime.InteropServices.ComInterfaceType.InterfaceIsDual)]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable | System.Runtime.InteropServices.TypeLibTypeFlags.FNonExtensible | System.Runtime.InteropServices.TypeLibTypeFlags.FDual)]
    public interface IBBCollectionWithPrimary {
        
        /// <summary>
        /// Returns the primary record as an IBBDataObject interface pointer, so the caller receives
        /// another COM wrapper rather than a copy of the data.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027072)]
        IBBDataObject PrimaryRecord {
            // The return value is marshaled as an interface pointer, not as IDispatch, so the
            // wrapper is typed directly as IBBDataObject.
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1745027072)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }
    }
    
    /// <summary>
    /// BBCommandHandler Interface
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.GuidAttribute("9266DA76-8722-11D3-BE24-00E0290ECEF9")]
    [System.Runtime.InteropServices.InterfaceTypeAttribute(System.Runtime.InteropServices.ComInterfaceType.InterfaceIsDual)]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable | System.Runtime.InteropServices.TypeLibTypeFlags.FNonExtensible | System.Runtime.InteropServices.TypeLibTypeFlags.FDual)]
    public interface IBBCommandHandler {
        
        /// <summary>
        /// Takes a parent command path as a BSTR and returns nothing.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809344)]
        void UpdateCommands(
            [System.Runtime.InteropServices.InAttribute()]
            [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] 
            string sParentCommandPath);
        
        /// <summary>
        /// Takes a parent path and four optional ints and returns a BSTR. PopupFlags, x and y
        /// default to -1 and RelativehWnd defaults to 0, and these values are sent when a caller
        /// omits them. The window handle is declared as a 32-bit int.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809345)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string ShowContextMenu(
            [System.Runtime.InteropServices.InAttribute()]
            [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] 
            string sParentCommandPath, 
            [System.Runtime.InteropServices.InAttribute()]
            [System.Runtime.InteropServices.OptionalAttribute()]
            [System.Runtime.InteropServices.DefaultParameterValueAttribute(-1)] 
            int PopupFlags, 
            [System.Runtime.InteropServices.InAttribute()]
            [System.Runtime.InteropServices.OptionalAttribute()]
            [System.Runtime.InteropServices.DefaultParameterValueAttribute(-1)] 
            int x, 
            [System.Runtime.InteropServices.InAttribute()]
            [System.Runtime.InteropServices.OptionalAttribute()]
            [System.Runtime.InteropServices.DefaultParameterValueAttribute(-1)] 
            int y, 
            [System.Runtime.InteropServices.InAttribute()]
            [System.Runtime.InteropServices.OptionalAttribute()]
            [System.Runtime.InteropServices.DefaultParameterValueAttribute(0)] 
            int RelativehWnd);
    }
    
    /// <summary>
    /// BBCommands Interface
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.GuidAttribute("9266DA77-8722-11D3-BE24-00E0290ECEF9")]
    [System.Runtime.InteropServices.InterfaceTypeAttribute(System.Runtime.InteropServices.ComInterfaceType.InterfaceIsDual)]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable | System.Runtime.InteropServices.TypeLibTypeFlags.FNonExtensible | System.Runtime.InteropServices.TypeLibTypeFlags.FDual)]
    public interface IBBCommands {
        
        /// <summary>
        /// Exposed as a C# indexer renamed to Caption with IndexerName, so COM and reflection see
        /// Caption while C# code writes commands[path] or commands[path, parent, id]. The last two
        /// keys are Optional with no DefaultParameterValue, so an omitted string argument is passed
        /// as null and marshaled as a null BSTR. The same three-key form addresses a command in
        /// every per-command member below.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027079)]
        [System.Runtime.CompilerServices.IndexerName("Caption")]
        string this[
            [System.Runtime.InteropServices.InAttribute()]
            [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] 
            string sFullCommandPath, 
            [System.Runtime.InteropServices.InAttribute()]
            [System.Runtime.InteropServices.OptionalAttribute()]
            [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] 
            string sParentCommandPath, 
            [System.Runtime.InteropServices.InAttribute()]
            [System.Runtime.InteropServices.OptionalAttribute()]
            [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] 
            string sCommandID] {
            // The getter is read-only and returns the caption as a BSTR.
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1745027079)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
        }
        
        /// <summary>
        /// A parameterized COM property exposed as a SpecialName getter method, like
        /// get_IndexFromID. It returns a bool for the command named by the full path, with the same
        /// optional parent path and command ID.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(1745027078)]
        bool get_Enabled(
            [System.Runtime.InteropServices.InAttribute()]
            [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] 
            string sFullCommandPath, 
            [System.Runtime.InteropServices.InAttribute()]
            [System.Runtime.InteropServices.OptionalAttribute()]
            [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] 
            string sParentCommandPath, 
            [System.Runtime.InteropServices.InAttribute()]
            [System.Runtime.InteropServices.OptionalAttribute()]
            [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] 
            string sCommandID);
        
        /// <summary>
        /// Has the same three-key addressing as get_Enabled and returns a bool, under its own
        /// DispId.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(1745027077)]
        bool get_Visible(
            [System.Runtime.InteropServices.InAttribute()]
            [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] 
            string sFullCommandPath, 
            [System.Runtime.InteropServices.InAttribute()]
            [System.Runtime.InteropServices.OptionalAttribute()]
            [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] 
            string sParentCommandPath, 
            [System.Runtime.InteropServices.InAttribute()]
            [System.Runtime.InteropServices.OptionalAttribute()]
            [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] 
            string sCommandID);
        
        /// <summary>
        /// Has the same three-key addressing as get_Enabled and get_Visible and returns a bool.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(1745027076)]
        bool get_Checked(
            [System.Runtime.InteropServices.InAttribute()]
            [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] 
            string sFullCommandPath, 
            [System.Runtime.InteropServices.InAttribute()]
            [System.Runtime.InteropServices.OptionalAttribute()]
            [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] 
            string sParentCommandPath, 
            [System.Runtime.InteropServices.InAttribute()]
            [System.Runtime.InteropServices.OptionalAttribute()]
            [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] 
            string sCommandID);
        
        /// <summary>
        /// An ordinary method rather than a property getter. It takes the same three keys and
        /// returns an int to the caller.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809352)]
        int Clicked(
            [System.Runtime.InteropServices.InAttribute()]
            [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] 
            string sFullCommandPath, 
            [System.Runtime.InteropServices.InAttribute()]
            [System.Runtime.InteropServices.OptionalAttribute()]
            [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] 
            string sParentCommandPath, 
            [System.Runtime.InteropServices.InAttribute()]
            [System.Runtime.InteropServices.OptionalAttribute()]
            [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] 
            string sCommandID);
        
        /// <summary>
        /// Returns a BSTR for the addressed command, using the same optional-key rules as the other
        /// getters.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(1745027075)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string get_CommandGroup(
            [System.Runtime.InteropServices.InAttribute()]
            [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] 
            string sFullCommandPath, 
            [System.Runtime.InteropServices.InAttribute()]
            [System.Runtime.InteropServices.OptionalAttribute()]
            [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] 
            string sParentCommandPath, 
            [System.Runtime.InteropServices.InAttribute()]
            [System.Runtime.InteropServices.OptionalAttribute()]
            [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] 
            string sCommandID);
        
        /// <summary>
        /// Returns another IBBCommands, so command sets can be linked one after another, and a
        /// caller can follow the links through this property.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027074)]
        IBBCommands NextCommandSet {
            // The result is marshaled as a typed interface pointer.
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1745027074)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }
        
        /// <summary>
        /// Returns a Scripting.Dictionary from the Scripting Runtime interop types, so the caller
        /// works with a COM dictionary rather than a .NET collection. The optional parent path is
        /// passed as null when it is omitted.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(1745027073)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
        Scripting.Dictionary get_ImplementedCommands(
            [System.Runtime.InteropServices.InAttribute()]
            [System.Runtime.InteropServices.OptionalAttribute()]
            [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] 
            string sParentCommandPath);
        
        /// <summary>
        /// Returns the IBBCommandHandler that is paired with this command set, typed directly as
        /// that interface.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027072)]
        IBBCommandHandler CommandHandler {
            // Marshaled as a typed interface pointer, like NextCommandSet.
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1745027072)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }
        
        /// <summary>
        /// Returns a VARIANT, so the image arrives as object and the caller has to check its
        /// runtime type. It uses the same three-key addressing as the other per-command getters.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(1745027081)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
        object get_Image(
            [System.Runtime.InteropServices.InAttribute()]
            [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] 
            string sFullCommandPath, 
            [System.Runtime.InteropServices.InAttribute()]
            [System.Runtime.InteropServices.OptionalAttribute()]
            [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] 
            string sParentCommandPath, 
            [System.Runtime.InteropServices.InAttribute()]
            [System.Runtime.InteropServices.OptionalAttribute()]
            [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] 
            string sCommandID);
    }
    
    /// <summary>
    /// BBCompactDistributions Interface
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.GuidAttribute("7CDFC7BA-DFC6-4EEE-A6F0-44A9FD4D46F3")]
    [System.Runtime.InteropServices.InterfaceTypeAttribute(System.Runtime.InteropServices.ComInterfaceType.InterfaceIsDual)]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable | System.Runtime.InteropServices.TypeLibTypeFlags.FNonExtensible | System.Runtime.InteropServices.TypeLibTypeFlags.FDual)]
    public interface IBBCompactDistributions {
        
        /// <summary>
        /// Takes a session context and a parent object as in/out interface refs, so the caller must
        /// pass variables, and the COM side may replace either reference. lDistributionTypes
        /// defaults to the enum's zero value and bMiscEntries defaults to false. The parent type is
        /// required.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1)]
        void Init(
            [System.Runtime.InteropServices.InAttribute()]
            [System.Runtime.InteropServices.OutAttribute()]
            [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] 
            ref IBBSessionContext oSessionContext, 
            [System.Runtime.InteropServices.InAttribute()]
            [System.Runtime.InteropServices.OutAttribute()]
            [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] 
            ref IBBDataObject oParent, 
            [System.Runtime.InteropServices.InAttribute()] 
            bbMetaObjects lBBDistributionParentType, 
            [System.Runtime.InteropServices.InAttribute()] 
            EST_BBDistributionType lDistributionTypes = 0, 
            [System.Runtime.InteropServices.InAttribute()] 
            bool bMiscEntries = false);
        
        /// <summary>
        /// Takes no arguments and returns nothing.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(2)]
        void CloseDown();
        
        /// <summary>
        /// Takes an int and an in/out IBBDistributions reference. After the call, the caller's
        /// variable may point to a different COM object than the one that was passed in.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(3)]
        void CompactDistributions(
            [System.Runtime.InteropServices.InAttribute()] 
            int lTCodeFld, 
            [System.Runtime.InteropServices.InAttribute()]
            [System.Runtime.InteropServices.OutAttribute()]
            [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] 
            ref IBBDistributions oDist);
        
        /// <summary>
        /// Unlike IBBColTransHandlerEx, where Dirty is a property, here Dirty is a method that
        /// takes the distributions object by in/out ref and returns a bool.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(4)]
        bool Dirty(
            [System.Runtime.InteropServices.InAttribute()]
            [System.Runtime.InteropServices.OutAttribute()]
            [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] 
            ref IBBDistributions oDist);
    }
}

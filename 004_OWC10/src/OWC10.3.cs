#pragma warning disable 1591

namespace OWC10 {
    using System.Runtime.InteropServices;
    using System;
    
    
    /// <summary>
    /// The runtime uses this GUID to query the COM object for the interface when a reference is
    /// cast to Name, so changing it makes such casts fail at run time. DefaultMember("Value") makes
    /// Value the default member for late-bound callers, which agrees with the DispId(0) on that
    /// property.
    /// </summary>
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(4288)))]
    [System.Runtime.InteropServices.GuidAttribute("F5B39BAC-1480-11D3-8549-00C04FAC67D7")]
    [System.Reflection.DefaultMemberAttribute("Value")]
    [System.Runtime.InteropServices.ComImport()]
    public interface Name {
        
        /// <summary>
        /// The Delete method deletes the name.
        ///</summary>
        [System.Runtime.InteropServices.DispId(1610743808)]
        void Delete();
        
        /// <summary>
        /// The returned spreadsheet comes back as a COM interface pointer, which the runtime wraps
        /// so that it can be used as the Spreadsheet interface.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610743809)]
        Spreadsheet Application {
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
            [System.Runtime.InteropServices.DispId(1610743809)]
            get;
        }
        
        /// <summary>
        /// Read-only; there is no setter here, so the position of a name can't be changed through
        /// this property.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610743810)]
        int Index {
            [System.Runtime.InteropServices.DispId(1610743810)]
            get;
        }
        
        /// <summary>
        /// The getter and the setter share one dispatch ID. COM tells them apart by the invoke kind
        /// (property get or property put), not by the ID, so both accessors must keep the same
        /// number.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610743811)]
        string Name {
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            [System.Runtime.InteropServices.DispId(1610743811)]
            get;
            // The new name is passed in only, as a BSTR, so nothing the COM side does to the
            // string flows back into the caller's variable.
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            [param: System.Runtime.InteropServices.In()]
            [System.Runtime.InteropServices.DispId(1610743811)]
            set;
        }
        
        /// <summary>
        /// Typed as object and marshaled as IDispatch because the parent's interface isn't fixed by
        /// this declaration. Callers must cast the result or use late binding to reach its members.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610743813)]
        object Parent {
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)]
            [System.Runtime.InteropServices.DispId(1610743813)]
            get;
        }
        
        /// <summary>
        /// Struct marshaling means VARIANT, so any value the runtime can convert to a VARIANT (a
        /// string, a number, a COM object) can be assigned. What the COM side accepts as a
        /// reference is decided there, and a rejected value surfaces as a COMException.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610743814)]
        object RefersTo {
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
            [System.Runtime.InteropServices.DispId(1610743814)]
            get;
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
            [param: System.Runtime.InteropServices.In()]
            [System.Runtime.InteropServices.DispId(1610743814)]
            set;
        }
        
        /// <summary>
        /// Same shape as RefersTo, with its own dispatch ID, so the two properties are separate
        /// entry points on the COM object even though their declarations look alike.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610743816)]
        object RefersToLocal {
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
            [System.Runtime.InteropServices.DispId(1610743816)]
            get;
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
            [param: System.Runtime.InteropServices.In()]
            [System.Runtime.InteropServices.DispId(1610743816)]
            set;
        }
        
        /// <summary>
        /// Unlike RefersTo, this comes back as a typed Range interface and has no setter. Assigning
        /// a reference has to go through RefersTo or RefersToLocal.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610743818)]
        Range RefersToRange {
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
            [System.Runtime.InteropServices.DispId(1610743818)]
            get;
        }
        
        /// <summary>
        /// Dispatch ID 0 is the standard COM value member, so late-bound code that reads the object
        /// without naming a member gets this string.
        /// </summary>
        [System.Runtime.InteropServices.DispId(0)]
        string Value {
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            [System.Runtime.InteropServices.DispId(0)]
            get;
        }
    }
    
    /// <summary>
    /// Inherits IEnumerable so that a foreach over a Names reference works. DefaultMember("Item")
    /// marks Item as the member used when a late-bound caller indexes the collection directly.
    /// </summary>
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(4288)))]
    [System.Runtime.InteropServices.GuidAttribute("F5B39BAD-1480-11D3-8549-00C04FAC67D7")]
    [System.Reflection.DefaultMemberAttribute("Item")]
    [System.Runtime.InteropServices.ComImport()]
    public interface Names : System.Collections.IEnumerable {
        
        /// <summary>
        /// Dispatch ID -4 is the standard COM ID for a new enumerator. The custom marshaler turns
        /// the COM IEnumVARIANT that the object returns into a managed IEnumerator, and each
        /// element comes back as object, to be cast to Name.
        /// </summary>
        [System.Runtime.InteropServices.DispId(-4)]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(1)))]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, Custo" +
            "mMarshalers, Version=1.0.3300.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a" +
            "")]
        System.Collections.IEnumerator GetEnumerator();
        
        /// <summary>
        /// Same dispatch ID as Application on Name, so both interfaces expose the owning
        /// spreadsheet at the same ID.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610743809)]
        Spreadsheet Application {
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
            [System.Runtime.InteropServices.DispId(1610743809)]
            get;
        }
        
        /// <summary>
        /// the Count property returns the number of Names in the collection.
        ///</summary>
        [System.Runtime.InteropServices.DispId(1610743810)]
        int Count {
            // Read-only, so the count changes only through Add and Name.Delete, not by assignment.
            [System.Runtime.InteropServices.DispId(1610743810)]
            get;
        }
        
        /// <summary>
        /// Returned as IDispatch and typed object, the same as Parent on Name, so callers must cast
        /// or use late binding.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610743811)]
        object Parent {
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)]
            [System.Runtime.InteropServices.DispId(1610743811)]
            get;
        }
        
        /// <summary>
        /// Dispatch ID 0 makes Item the default member, matching the DefaultMember attribute on the
        /// interface. The three VARIANT arguments are optional, so a caller can pick one way to
        /// identify the entry and leave the others unset. Which combination the COM side accepts,
        /// and what it does when none matches, is decided there. The result is marshaled as a Name
        /// interface pointer.
        /// </summary>
        [System.Runtime.InteropServices.DispId(0)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
        Name Item([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct), System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.Optional] object Index, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct), System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.Optional] object IndexLocal, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct), System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.Optional] object RefersTo);
        
        /// <summary>
        /// Takes eleven optional VARIANT arguments, bound by position, so a caller that fills a
        /// later one must keep the earlier slots in order. It returns nothing: to work with the new
        /// entry afterwards, fetch it with Item or by enumerating the collection.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610743813)]
        void Add([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct), System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.Optional] object Name, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct), System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.Optional] object RefersTo, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct), System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.Optional] object Visible, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct), System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.Optional] object MacroType, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct), System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.Optional] object ShortcutKey, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct), System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.Optional] object Category, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct), System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.Optional] object NameLocal, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct), System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.Optional] object RefersToLocal, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct), System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.Optional] object CategoryLocal, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct), System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.Optional] object RefersToR1C1, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct), System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.Optional] object RefersToR1C1Local);
        
        /// <summary>
        /// Has the same eleven parameters in the same order as Add, only with a var prefix, and it
        /// also returns nothing. Keeping both lists aligned matters because the COM side binds the
        /// arguments by position, not by name.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610743814)]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(65)))]
        void AddUI([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct), System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.Optional] object varName, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct), System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.Optional] object varRefersTo, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct), System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.Optional] object varVisible, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct), System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.Optional] object varMacroType, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct), System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.Optional] object varShortcutKey, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct), System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.Optional] object varCategory, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct), System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.Optional] object varNameLocal, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct), System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.Optional] object varRefersToLocal, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct), System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.Optional] object varCategoryLocal, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct), System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.Optional] object varRefersToR1C1, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct), System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.Optional] object varRefersToR1C1Local);
    }
    
    /// <summary>
    /// The values run from 0 to 12 with no gaps, so the number of each member is also its position
    /// in the list.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("F5B39B28-1480-11D3-8549-00C04FAC67D7")]
    public enum NavButtonEnum {
        
        /// <summary>
        /// Move to the first record.
        ///</summary>
        navbtnMoveFirst = 0,
        
        /// <summary>
        /// Move to the previous record.
        ///</summary>
        navbtnMovePrev = 1,
        
        /// <summary>
        /// Move to the next record.
        ///</summary>
        navbtnMoveNext = 2,
        
        /// <summary>
        /// Move to the last record.
        ///</summary>
        navbtnMoveLast = 3,
        
        /// <summary>
        /// Create a new record.
        ///</summary>
        navbtnNew = 4,
        
        /// <summary>
        /// Delete the current record.
        ///</summary>
        navbtnDelete = 5,
        
        /// <summary>
        /// Save changes.
        ///</summary>
        navbtnSave = 6,
        
        /// <summary>
        /// Undo changes.
        ///</summary>
        navbtnUndo = 7,
        
        /// <summary>
        /// Sort ascending.
        ///</summary>
        navbtnSortAscending = 8,
        
        /// <summary>
        /// Sort descending.
        ///</summary>
        navbtnSortDescending = 9,
        
        /// <summary>
        /// Apply filter.
        ///</summary>
        navbtnApplyFilter = 10,
        
        /// <summary>
        /// Toggle the filter on and off.
        ///</summary>
        navbtnToggleFilter = 11,
        
        /// <summary>
        /// Call help.
        ///</summary>
        navbtnHelp = 12,
    }
    
    /// <summary>
    /// Has only two members, 0 and 1. The GUID ties the enum to its COM type description.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("679E8311-7AE4-11D3-8D0A-00500486BAD1")]
    public enum NotificationType {
        
        dscConnectionReset = 0,
        
        dscDataReset = 1,
    }
    
    /// <summary>
    /// A ComImport class stands for the COM object itself: constructing it asks COM to create the
    /// object under this GUID, and the extern virtual members forward to that object.
    /// ClassInterfaceType.None means no class interface is generated, so the object is used through
    /// the two interfaces it lists.
    /// </summary>
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(18)))]
    [System.Runtime.InteropServices.GuidAttribute("6A8E5006-3EEB-4505-97F9-F357CA315E91")]
    [System.Runtime.InteropServices.ClassInterfaceAttribute(System.Runtime.InteropServices.ClassInterfaceType.None)]
    [System.Runtime.InteropServices.ComImport()]
    public class NumberFormatClass : _NumberFormat, NumberFormat {
        
        /// <summary>
        /// Receives a device context handle as an int, plus the value as a VARIANT. It returns the
        /// width as a four-byte integer; how the measure is taken is decided by the COM object.
        /// </summary>
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.I4)]
        [System.Runtime.InteropServices.DispId(1610743813)]
        public virtual extern int get_Width([System.Runtime.InteropServices.InAttribute()] int hDC, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object Value);
        
        /// <summary>
        /// Built like get_Width and called the same way. It returns the height for the same device
        /// context and value.
        /// </summary>
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.I4)]
        [System.Runtime.InteropServices.DispId(1610743814)]
        public virtual extern int get_Height([System.Runtime.InteropServices.InAttribute()] int hDC, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object Value);
        
        /// <summary>
        /// Takes thirteen arguments: two device contexts, four int pairs for positions and size,
        /// two alignment ints, and then the value as a VARIANT. All but the last are plain ints, so
        /// swapping two arguments compiles without complaint and only shows up as wrong output.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610743815)]
        public virtual extern void Render([System.Runtime.InteropServices.InAttribute()] int hDC, [System.Runtime.InteropServices.InAttribute()] int hDCInfo, [System.Runtime.InteropServices.InAttribute()] int cx1, [System.Runtime.InteropServices.InAttribute()] int cy1, [System.Runtime.InteropServices.InAttribute()] int cx2, [System.Runtime.InteropServices.InAttribute()] int cy2, [System.Runtime.InteropServices.InAttribute()] int Left, [System.Runtime.InteropServices.InAttribute()] int Top, [System.Runtime.InteropServices.InAttribute()] int Width, [System.Runtime.InteropServices.InAttribute()] int Height, [System.Runtime.InteropServices.InAttribute()] int HorizontalAlignment, [System.Runtime.InteropServices.InAttribute()] int VerticalAlignment, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object Value);
    }
    
    /// <summary>
    /// Exposes a command's state (Enabled, Checked, TipText) as read-only properties, plus Execute
    /// to run it. None of the state can be set through this interface.
    /// </summary>
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(4288)))]
    [System.Runtime.InteropServices.GuidAttribute("B9B7C776-51A7-11D3-BE84-0050041DB15A")]
    [System.Runtime.InteropServices.ComImport()]
    public interface OCCommand {
        
        /// <summary>
        /// The enabled state of the command.
        ///</summary>
        [System.Runtime.InteropServices.DispId(1610743808)]
        bool Enabled {
            // Getter only; the enabled state is read from the COM object on each access.
            [System.Runtime.InteropServices.DispId(1610743808)]
            get;
        }
        
        /// <summary>
        /// The checked state of the command.
        ///</summary>
        [System.Runtime.InteropServices.DispId(1610743809)]
        bool Checked {
            // Getter only, like Enabled, so the checked state can't be set here.
            [System.Runtime.InteropServices.DispId(1610743809)]
            get;
        }
        
        /// <summary>
        /// The tip text for this command.
        ///</summary>
        [System.Runtime.InteropServices.DispId(1610743810)]
        string TipText {
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            [System.Runtime.InteropServices.DispId(1610743810)]
            get;
        }
        
        /// <summary>
        /// Fires the underlying command.
        ///</summary>
        [System.Runtime.InteropServices.DispId(1610743811)]
        void Execute();
    }
    
    /// <summary>
    /// The values are set explicitly and aren't in numeric order; for example, About is 1007 but is
    /// listed first. Reordering the members has no effect, but changing a number changes which
    /// command it stands for. Passing one of them to the object-typed OCCommands indexer boxes it,
    /// and the runtime then marshals it as a VARIANT.
    /// </summary>
    public enum OCCommandId {
        
        /// <summary>
        /// Represent the About command.
        ///</summary>
        ocCommandAbout = 1007,
        
        /// <summary>
        /// Represent the Undo command.
        ///</summary>
        ocCommandUndo = 1000,
        
        /// <summary>
        /// Represent the Cut command.
        ///</summary>
        ocCommandCut = 1001,
        
        /// <summary>
        /// Represent the Copy command.
        ///</summary>
        ocCommandCopy = 1002,
        
        /// <summary>
        /// Represent the Paste command.
        ///</summary>
        ocCommandPaste = 1003,
        
        /// <summary>
        /// Represent the Property command.
        ///</summary>
        ocCommandProperties = 1005,
        
        /// <summary>
        /// Represent the Help command.
        ///</summary>
        ocCommandHelp = 1006,
        
        /// <summary>
        /// Represent the Export command.
        ///</summary>
        ocCommandExport = 1004,
        
        /// <summary>
        /// Represent the Ascending sort command.
        ///</summary>
        ocCommandSortAsc = 2000,
        
        /// <summary>
        /// Represent the Descending sort command.
        ///</summary>
        ocCommandSortDesc = 2031,
        
        /// <summary>
        /// represent the Chooser command.
        ///</summary>
        ocCommandChooser = 1010,
        
        /// <summary>
        /// Represent the AutoFilter command.
        ///</summary>
        ocCommandAutoFilter = 1017,
        
        /// <summary>
        /// Represent the AutoCalc command.
        ///</summary>
        ocCommandAutoCalc = 1016,
        
        /// <summary>
        /// Represent the Collapse command.
        ///</summary>
        ocCommandCollapse = 1013,
        
        /// <summary>
        /// represent the Expand command.
        ///</summary>
        ocCommandExpand = 1012,
        
        /// <summary>
        /// Represent the Refresh command.
        ///</summary>
        ocCommandRefresh = 1014,
    }
    
    /// <summary>
    /// Offers only an indexer: there is no Count and no enumerator, so a caller must already know
    /// an index that the COM object accepts.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("85FE02E2-51A7-11D3-BE84-0050041DB15A")]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(4288)))]
    [System.Runtime.InteropServices.ComImport()]
    public interface OCCommands {
        
        /// <summary>
        /// Dispatch ID 0 makes this the default member. The index is a VARIANT, so the COM side may
        /// accept more than one kind of key; the result is marshaled as an OCCommand interface
        /// pointer.
        /// </summary>
        [System.Runtime.InteropServices.DispId(0)]
        OCCommand this[[System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object Index] {
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
            [System.Runtime.InteropServices.DispId(0)]
            get;
        }
    }
    
    /// <summary>
    /// InterfaceIsIUnknown means calls go through the vtable, not through IDispatch, so no DispId
    /// is needed. A method is bound by its position after the IUnknown methods, so inserting a
    /// member before IsDirty would shift its slot.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("B166E2BE-A46C-49AC-A76C-D0F2D1257C16")]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(16)))]
    [System.Runtime.InteropServices.InterfaceTypeAttribute(System.Runtime.InteropServices.ComInterfaceType.InterfaceIsIUnknown)]
    [System.Runtime.InteropServices.ComImport()]
    public interface OCDirty {
        
        /// <summary>
        /// Takes no arguments and returns nothing, so it carries no data back to the caller.
        /// </summary>
        void IsDirty();
    }
    
    /// <summary>
    /// Its members use MsoAppLanguageID and MsoLanguageID, and Application is handed back as an
    /// untyped IDispatch object.
    /// </summary>
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(4288)))]
    [System.Runtime.InteropServices.GuidAttribute("6F5A76C3-0AC7-4DED-9A6B-A3547FD7B7BB")]
    [System.Runtime.InteropServices.ComImport()]
    public interface OWCLanguageSettings {
        
        [System.Runtime.InteropServices.DispId(1610743808)]
        object Application {
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)]
            [System.Runtime.InteropServices.DispId(1610743808)]
            get;
        }
        
        /// <summary>
        /// IndexerName gives this indexer the name LanguageID in metadata, so other .NET languages
        /// and reflection see LanguageID rather than the default Item. In C# it is still used as
        /// settings[id].
        /// </summary>
        [System.Runtime.CompilerServices.IndexerName("LanguageID")]
        [System.Runtime.InteropServices.DispId(1610743809)]
        int this[[System.Runtime.InteropServices.InAttribute()] MsoAppLanguageID id] {
            [System.Runtime.InteropServices.DispId(1610743809)]
            get;
        }
        
        /// <summary>
        /// Declared as a method with a get_ prefix because C# can't declare a named property that
        /// takes a parameter. It is still called as an ordinary method that takes a language ID and
        /// returns a bool.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610743810)]
        bool get_LanguagePreferredForEditing([System.Runtime.InteropServices.InAttribute()] MsoLanguageID lid);
    }
    
    /// <summary>
    /// Like NumberFormatClass, constructing this class creates the COM object under its GUID.
    /// ClassInterfaceType.None leaves IOfflineInfo and OfflineInfo as the only ways to reach it.
    /// </summary>
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(530)))]
    [System.Runtime.InteropServices.GuidAttribute("E2AC0C6A-7079-11D3-8D01-0050048383A8")]
    [System.Runtime.InteropServices.ClassInterfaceAttribute(System.Runtime.InteropServices.ClassInterfaceType.None)]
    [System.Runtime.InteropServices.ComImport()]
    public class OfflineInfoClass : IOfflineInfo, OfflineInfo {
        
        /// <summary>
        /// Both strings are passed as null-terminated UTF-16 pointers, not BSTRs, to store a server
        /// filter keyed by the given URL.
        /// </summary>
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(65)))]
        public virtual extern void PutServerFilter([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.LPWStr)] string pwzUrl, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.LPWStr)] string pwzServerFilter);
        
        /// <summary>
        /// The URL goes in as a plain string, and the filter comes back through the ref string. The
        /// caller must pass a variable, and its value after the call is whatever the COM side wrote
        /// for that URL.
        /// </summary>
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(65)))]
        public virtual extern void GetServerFilter([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.LPWStr)] string pwzUrl, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.LPWStr)] ref string pwzServerFilter);
        
        /// <summary>
        /// The subscribed state comes back as an int through the ref parameter, not as a bool, so
        /// callers must test it against zero themselves.
        /// </summary>
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(65)))]
        public virtual extern void GetIsPageSubscribed([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.LPWStr)] string pwzUrl, ref int pfSubscribed);
        
        /// <summary>
        /// Unlike the other methods, this one exchanges its path as a BSTR, through a ref parameter
        /// that receives the XML file location.
        /// </summary>
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(65)))]
        public virtual extern void GetOfflineXMLFileLocation([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string pbstrPath);
    }
}

namespace OWC10 {
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// Aggregates all the open workbooks. You can return a single workbook based on name or index.
    /// </summary>
    /// <remarks>Excel name is Workbooks</remarks>
    /// <remarks>C++ Interfaces:  Workbooks</remarks>
    [Guid("F5B39BA5-1480-11D3-8549-00C04FAC67D7")]
    [TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    [ComImport()]
    public interface Workbooks : System.Collections.IEnumerable {
        /// <summary>
        /// DISPID -4 is the standard COM DISPID_NEWENUM member, so foreach over this collection
        /// reaches the component's enumerator through this method.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(-4)]
        [TypeLibFunc((short)(1))]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=1.0.3300.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        new System.Collections.IEnumerator GetEnumerator();
        /// <summary>
        /// Application object（read-only）
        /// </summary>
        /// <remarks>Excel name is Application</remarks>
        [DispId(1610743809)]
        Spreadsheet Application {
            // The accessor repeats the property's DispId because late-bound callers dispatch on
            // the accessor, and a mismatch would reach a different member.
            [DispId(1610743809)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
        /// <summary>
        /// Parent object of the specified object（read-only）
        /// </summary>
        /// <remarks>Excel name is Parent</remarks>
        [DispId(1610743810)]
        Spreadsheet Parent {
            [DispId(1610743810)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
        /// <summary>
        /// Get the number of objects in the collection.（readonly）
        /// </summary>
        /// <remarks>Excel name is Count</remarks>
        [DispId(1610743811)]
        int Count {
            // Count is read live from the component, so it can change between reads if workbooks
            // are opened or closed.
            [DispId(1610743811)]
            get;
        }
        /// <summary>
        /// Get workbook based on name or index
        /// </summary>
        /// <remarks>
        /// Excel name is Item
        /// </remarks>
        [DispId(0)]
        Workbook this[[In, MarshalAs(UnmanagedType.Struct)] object Index] {
            // Index travels as a VARIANT, so a string selects a workbook by name and an integer
            // selects it by position; the component decides the valid range.
            [DispId(0)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
    }

    /// <summary>
    /// Represents one workbook in the Workbooks collection. 
    /// </summary>
    /// <remarks>Excel name is Workbook</remarks>
    [Guid("F5B39BA6-1480-11D3-8549-00C04FAC67D7")]
    [TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    [ComImport()]
    public interface Workbook {
        /// <summary>
        /// Active worksheet in the workbook（read-only）
        /// </summary>
        /// <remarks>Excel name is ActiveSheet</remarks>
        /// <remarks>C++ Interfaces:  _Worksheet</remarks>
        [DispId(1610743808)]
        Worksheet ActiveSheet {
            // Interface marshaling hands back a runtime-callable wrapper; it holds a COM reference
            // until the wrapper is released.
            [DispId(1610743808)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
        /// <summary>
        /// Application object（read-only）
        /// </summary>
        /// <remarks>Excel name is Application</remarks>
        [DispId(1610743809)]
        Spreadsheet Application {
            // Application and Parent use different DispIds even though both return Spreadsheet, so
            // one cannot stand in for the other.
            [DispId(1610743809)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
        /// <summary>
        /// Calculation version of the workbook（read-only）
        /// </summary>
        /// <remarks>Excel name is CalculationVersion</remarks>
        [DispId(1610743810)]
        int CalculationVersion {
            // The getter keeps the property's DispId so that dispatch by id and the vtable slot
            // name the same member.
            [DispId(1610743810)]
            get;
        }
        /// <summary>
        /// Color value at a specified index position in a workbook
        /// </summary>
        /// <remarks>
        /// Excel name is Colors
        /// </remarks>
        [DispId(1610743811)]
        [IndexerName("Colors")]
        object this[[In, MarshalAs(UnmanagedType.Struct), Optional]object Index] {
            // The color comes back as a VARIANT, so callers must convert it to a number themselves
            // before using it.
            [DispId(1610743811)]
            [return: MarshalAs(UnmanagedType.Struct)]
            get;
            // Setting a color passes the index and the new value as VARIANTs; leaving Index out
            // sends it as missing, not as zero.
            [DispId(1610743811)]
            [param: In, MarshalAs(UnmanagedType.Struct)]
            set;
        }
        /// <summary>
        /// Workbook Name（read-only）
        /// </summary>
        /// <remarks>
        /// Excel name is Name
        /// </remarks>
        [DispId(1610743813)]
        string Name {
            // The name is marshaled as a BSTR and arrives as a managed string, so the caller has
            // no native memory to free.
            [DispId(1610743813)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }
        /// <summary>
        /// Names object（read-only）
        /// </summary>
        /// <remarks>Excel name is Names</remarks>
        [DispId(1610743814)]
        Names Names {
            // Each read asks the component again, so keep the returned Names object rather than
            // fetching it repeatedly in a loop.
            [DispId(1610743814)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
        /// <summary>
        /// Parent object（read-only）
        /// </summary>
        /// <remarks>Excel name is Parent</remarks>
        [DispId(1610743815)]
        Spreadsheet Parent {
            [DispId(1610743815)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
        /// <summary>
        /// Whether the structure of the workbook is protected(read-only)
        /// </summary>
        /// <remarks>Excel name is ProtectStructure</remarks>
        [DispId(1610743816)]
        bool ProtectStructure {
            // This only reports the state; change it through Protect or Unprotect.
            [DispId(1610743816)]
            get;
        }
        /// <summary>
        /// Sheets collection object(read-only)
        /// </summary>
        /// <remarks>Excel name is Sheets</remarks>
        [DispId(1610743817)]
        Sheets Sheets {
            // Sheets and Worksheets are separate members with their own DispIds and return
            // different interfaces.
            [DispId(1610743817)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
        /// <summary>
        /// Windows collection object（read-only）
        /// </summary>
        /// <remarks>Excel name is Windows</remarks>
        [DispId(1610743818)]
        Windows Windows {
            [DispId(1610743818)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
        /// <summary>
        /// Collection of the worksheets in the workbook（read-only）
        /// </summary>
        /// <remarks>Excel name is Worksheets</remarks>
        [DispId(1610743819)]
        Worksheets Worksheets {
            [DispId(1610743819)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
        /// <summary>
        /// Protect the workbook from structural changes
        /// </summary>
        /// <remarks>Excel name is Protect</remarks>
        [DispId(1610743820)]
        void Protect([In, MarshalAs(UnmanagedType.Struct), Optional] object Password, [In, MarshalAs(UnmanagedType.Struct), Optional] object Structure, [In, MarshalAs(UnmanagedType.Struct), Optional] object Windows);
        /// <summary>
        /// Reset workbook color to initial default color
        /// </summary>
        /// <remarks>Excel name is ResetColors</remarks>
        [DispId(1610743821)]
        void ResetColors();
        /// <summary>
        /// Remove the protection of the workbook structure
        /// </summary>
        /// <remarks>Excel name is Unprotect</remarks>
        [DispId(1610743822)]
        void Unprotect([In, MarshalAs(UnmanagedType.Struct), Optional] object Password);
    }
}

/*
 * Declares the managed view of a COM interface for one pivot field, so managed code can read and
 * set the field's named properties (caption, sizes, fonts, colors, grouping, sorting, filtering
 * and member lists) on an object that lives on the COM side. None of it runs managed logic. Each
 * accessor and method is bound by the runtime to the COM object, and data goes out and comes back
 * through the marshalling attributes: strings as BSTR, object as VARIANT, interface types as
 * interface pointers. Instances are never built here; they are wrappers obtained from COM calls,
 * such as FilterContext, which returns another instance of this same interface. Early-bound calls
 * use slot order, so member order must stay as declared, and each DispId must stay as written for
 * late-bound callers.
 */
namespace OWC10 {
    using System;
    using System.Runtime.InteropServices;
    using System.Runtime.InteropServices.ComTypes;
    using System.Runtime.CompilerServices;
    
    
    /// <summary>
    /// The flags value is cast to short because that is the parameter type of this attribute's
    /// constructor. With the GUID and ComImport, the attribute marks the interface as a description
    /// of an existing COM interface. Casting a COM object wrapper to PivotField makes the runtime
    /// call QueryInterface with this GUID, so editing the GUID turns such casts into
    /// InvalidCastException. No InterfaceType attribute is present, so the runtime treats the
    /// interface as dual, and early-bound calls use vtable slots in declaration order.
    /// </summary>
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(4288)))]
    [System.Runtime.InteropServices.GuidAttribute("F5B39B2C-1480-11D3-8549-00C04FAC67D7")]
    [System.Runtime.InteropServices.ComImportAttribute()]
    public interface PivotField {
        
        /// <summary>
        /// Read-write string member. The getter's BSTR result is copied into a managed string and
        /// the native BSTR is freed by the marshaller. The setter's string is copied into a
        /// temporary BSTR for the length of the call. A null string goes across as a null BSTR.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743808)]
        string Caption {
            // InternalCall on a ComImport member means the accessor has no managed body; the
            // runtime forwards it to the COM object. The accessor repeats the property's DispId,
            // so late-bound and early-bound access name the same member.
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743808)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
            // The param target applies the In and BStr attributes to the setter's implicit value
            // argument. In means the string is only sent; nothing is copied back after the call.
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743808)]
            [param: System.Runtime.InteropServices.In()]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            set;
        }
        
        /// <summary>
        /// Read-only: only a getter is declared, so assigning BaseName does not compile. The value
        /// arrives as a BSTR converted to a managed string.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743810)]
        string BaseName {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743810)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
        }
        
        /// <summary>
        /// Typed as an ADODB enum, so this file needs the ADODB interop types to be referenced. The
        /// enum is marshalled as its underlying integer. A number the COM side returns that matches
        /// no named member still arrives, as an unnamed value of the enum type.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743811)]
        ADODB.DataTypeEnum DataType {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743811)]
            get;
        }
        
        /// <summary>
        /// Unlike most members here, its DispId is a small explicit number and not one from the
        /// long run used by its neighbours. It must stay exactly this value, because late-bound
        /// callers address the member by it. UniqueName, further down, uses the number just below
        /// it.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(6023)]
        string Name {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(6023)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
            // Same BSTR setter marshalling as Caption; the new name is sent once, and nothing is
            // copied back.
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(6023)]
            [param: System.Runtime.InteropServices.In()]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            set;
        }
        
        /// <summary>
        /// An int needs no MarshalAs: it is passed by value as a 4-byte signed integer. The
        /// interface adds no range check of its own. If the COM object refuses a value by returning
        /// a failing HRESULT, the setter throws.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743814)]
        int DetailWidth {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743814)]
            get;
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743814)]
            [param: System.Runtime.InteropServices.In()]
            set;
        }
        
        /// <summary>
        /// Same int marshalling as DetailWidth, under its own DispId and its own pair of vtable
        /// slots.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743816)]
        int GroupedWidth {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743816)]
            get;
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743816)]
            [param: System.Runtime.InteropServices.In()]
            set;
        }
        
        /// <summary>
        /// IndexerName gives the indexer the name Subtotals, so COM sees a property called
        /// Subtotals with one int argument, while C# code still writes field[i]. For example,
        /// field[1] = true calls the setter with the index 1 and the value true, and field[1] reads
        /// it back through the getter with the same index.
        /// </summary>
        [System.Runtime.CompilerServices.IndexerName("Subtotals")]
        [System.Runtime.InteropServices.DispIdAttribute(1610743818)]
        bool this[[System.Runtime.InteropServices.In()] int Subtotals] {
            // A bool with no MarshalAs is marshalled as a VARIANT_BOOL in COM interop. The getter
            // therefore turns the COM side's VARIANT_FALSE into false and VARIANT_TRUE into true.
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743818)]
            get;
            // On an indexer setter, the param target reaches the implicit value argument. The In
            // attribute here covers the bool being written, while the index has its own In in the
            // declaration above.
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743818)]
            [param: System.Runtime.InteropServices.In()]
            set;
        }
        
        /// <summary>
        /// Read-only interface member: the getter returns a wrapper around whatever object the COM
        /// side returns, typed as PivotFont. There is no setter, so this interface offers no way to
        /// put another font object in its place; only the returned wrapper's own members can be
        /// used. The wrapper keeps the COM object alive until it is collected or released with
        /// Marshal.ReleaseComObject.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743820)]
        PivotFont DetailFont {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743820)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }
        
        /// <summary>
        /// Typed object and marshalled as a VARIANT, so the caller's boxed type decides the VARIANT
        /// type. A boxed int goes out as VT_I4, a string as VT_BSTR, and null as VT_EMPTY. If the
        /// COM object rejects the type with a failing HRESULT, the call throws.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743821)]
        object DetailForeColor {
            // On read, the VARIANT is turned back into a managed object: VT_EMPTY becomes null and
            // VT_NULL becomes DBNull.Value, so callers should test for both before casting.
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743821)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
            get;
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743821)]
            [param: System.Runtime.InteropServices.In()]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
            set;
        }
        
        /// <summary>
        /// Same VARIANT marshalling as DetailForeColor. A value read back can have a different
        /// boxed type than the one written, because its type comes from the VARIANT the COM side
        /// returns.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743823)]
        object DetailBackColor {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743823)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
            get;
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743823)]
            [param: System.Runtime.InteropServices.In()]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
            set;
        }
        
        /// <summary>
        /// Enum marshalled as its underlying integer in both directions. Casting any integer to
        /// PivotHAlignmentEnum compiles, so the only check on an undefined value is whatever the
        /// COM object does with it.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743825)]
        PivotHAlignmentEnum DetailHAlignment {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743825)]
            get;
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743825)]
            [param: System.Runtime.InteropServices.In()]
            set;
        }
        
        /// <summary>
        /// Read-only like DetailFont. Each font member has its own DispId and returns its own
        /// wrapper, so holding DetailFont's wrapper gives no access to this one.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743827)]
        PivotFont SubtotalFont {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743827)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }
        
        /// <summary>
        /// VARIANT in both directions, with the same boxing rules as the detail colors: the boxed
        /// type chosen by the caller becomes the VARIANT type.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743828)]
        object SubtotalForeColor {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743828)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
            get;
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743828)]
            [param: System.Runtime.InteropServices.In()]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
            set;
        }
        
        /// <summary>
        /// Same marshalling as SubtotalForeColor, written in its own separate call.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743830)]
        object SubtotalBackColor {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743830)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
            get;
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743830)]
            [param: System.Runtime.InteropServices.In()]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
            set;
        }
        
        /// <summary>
        /// Read-write enum passed through as its integer value, unchanged by the marshaller.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743832)]
        PivotFieldGroupOnEnum GroupOn {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743832)]
            get;
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743832)]
            [param: System.Runtime.InteropServices.In()]
            set;
        }
        
        /// <summary>
        /// A double travels as an 8-byte floating value with no conversion. A fractional value such
        /// as 2.5 reaches the COM object as 2.5; the interface does not round it.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743834)]
        double GroupInterval {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743834)]
            get;
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743834)]
            [param: System.Runtime.InteropServices.In()]
            set;
        }
        
        /// <summary>
        /// BSTR string in both directions, like Caption. The text is not parsed on the managed
        /// side, so a value the COM object rejects shows up only as an exception from the setter.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743836)]
        string Expression {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743836)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743836)]
            [param: System.Runtime.InteropServices.In()]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            set;
        }
        
        /// <summary>
        /// String carried as a BSTR; the interface does not read or check the format text it passes
        /// along.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743838)]
        string NumberFormat {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743838)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743838)]
            [param: System.Runtime.InteropServices.In()]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            set;
        }
        
        /// <summary>
        /// Getter only. Each read is a new call to the COM object, because the wrapper does not
        /// cache property values; two reads can differ if the COM side has changed in between.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743840)]
        string DataField {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743840)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
        }
        
        /// <summary>
        /// Bool marshalled as a VARIANT_BOOL, as for the Subtotals indexer.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743841)]
        bool IsIncluded {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743841)]
            get;
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743841)]
            [param: System.Runtime.InteropServices.In()]
            set;
        }
        
        /// <summary>
        /// Read-write enum, marshalled as its underlying integer.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743843)]
        PivotFieldSortDirectionEnum SortDirection {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743843)]
            get;
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743843)]
            [param: System.Runtime.InteropServices.In()]
            set;
        }
        
        /// <summary>
        /// As a VARIANT, an array is carried as a SAFEARRAY: a managed object[] written here goes
        /// out as a SAFEARRAY of VARIANTs. A SAFEARRAY the COM side returns arrives as a new
        /// managed array.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743845)]
        object OrderedMembers {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743845)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
            get;
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743845)]
            [param: System.Runtime.InteropServices.In()]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
            set;
        }
        
        /// <summary>
        /// Same VARIANT rules as OrderedMembers. Because the marshaller copies arrays in both
        /// directions, changing an element of an array read earlier does not reach the COM object
        /// until the whole value is assigned back.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743847)]
        object MemberCaptions {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743847)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
            get;
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743847)]
            [param: System.Runtime.InteropServices.In()]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
            set;
        }
        
        /// <summary>
        /// Read-only enum. Inside this interface, the member name Type only shares its spelling
        /// with System.Type; the getter returns PivotFieldTypeEnum.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743849)]
        PivotFieldTypeEnum Type {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743849)]
            get;
        }
        
        /// <summary>
        /// Read-write enum marshalled as an integer. This member and the other Filter-named members
        /// are each a separate COM call. The interface offers no way to set them together, so the
        /// COM object receives them one at a time, in whatever order the caller uses.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743850)]
        PivotFieldFilterFunctionEnum FilterFunction {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743850)]
            get;
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743850)]
            [param: System.Runtime.InteropServices.In()]
            set;
        }
        
        /// <summary>
        /// Bool marshalled as a VARIANT_BOOL. The interface does not link it to DetailWidth; each
        /// is read and written through its own call.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743852)]
        bool DetailAutoFit {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743852)]
            get;
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743852)]
            [param: System.Runtime.InteropServices.In()]
            set;
        }
        
        /// <summary>
        /// Same as DetailAutoFit, for its own DispId.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743854)]
        bool GroupedAutoFit {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743854)]
            get;
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743854)]
            [param: System.Runtime.InteropServices.In()]
            set;
        }
        
        /// <summary>
        /// Read-only interface pointer, returned as a PivotFieldSet wrapper. The runtime keeps one
        /// wrapper per COM object identity, so reads that return the same COM object give the same
        /// wrapper instance.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743856)]
        PivotFieldSet FieldSet {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743856)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }
        
        /// <summary>
        /// Bool marshalled as a VARIANT_BOOL, in both directions.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743857)]
        bool Expanded {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743857)]
            get;
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743857)]
            [param: System.Runtime.InteropServices.In()]
            set;
        }
        
        /// <summary>
        /// Read-write interface property. The setter sends the interface pointer of the PivotTotal
        /// passed in, and null goes out as a null pointer. The getter returns a wrapper around
        /// whatever object the COM side holds.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743859)]
        PivotTotal SortOn {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743859)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743859)]
            [param: System.Runtime.InteropServices.In()]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            set;
        }
        
        /// <summary>
        /// VARIANT in both directions. A SAFEARRAY, a string or a boxed number each keep their own
        /// VARIANT type, depending on what the caller boxes.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743861)]
        object SortOnScope {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743861)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
            get;
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743861)]
            [param: System.Runtime.InteropServices.In()]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
            set;
        }
        
        /// <summary>
        /// Bool marshalled as a VARIANT_BOOL, in both directions.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743863)]
        bool IsHyperlink {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743863)]
            get;
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743863)]
            [param: System.Runtime.InteropServices.In()]
            set;
        }
        
        /// <summary>
        /// Read-only, with the explicit DispId just below Name's. Like DataField, the string is
        /// fetched again on each read.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(6022)]
        string UniqueName {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(6022)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
        }
        
        /// <summary>
        /// The caller's boxed type sets the VARIANT type: a boxed DateTime goes out as VT_DATE and
        /// a boxed double as VT_R8. On read, a VT_DATE comes back as a boxed DateTime.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743866)]
        object GroupStart {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743866)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
            get;
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743866)]
            [param: System.Runtime.InteropServices.In()]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
            set;
        }
        
        /// <summary>
        /// Marshalled the same way as GroupStart. The two are set by separate calls, and the
        /// interface does not check one against the other.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743868)]
        object GroupEnd {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743868)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
            get;
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743868)]
            [param: System.Runtime.InteropServices.In()]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
            set;
        }
        
        /// <summary>
        /// VARIANT in both directions. An object[] written here goes out as a SAFEARRAY, and an
        /// array read back is a fresh managed copy.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743870)]
        object IncludedMembers {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743870)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
            get;
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743870)]
            [param: System.Runtime.InteropServices.In()]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
            set;
        }
        
        /// <summary>
        /// Same marshalling as IncludedMembers, through a separate member and DispId. The interface
        /// does nothing to keep the two consistent.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743872)]
        object ExcludedMembers {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743872)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
            get;
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743872)]
            [param: System.Runtime.InteropServices.In()]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
            set;
        }
        
        /// <summary>
        /// Read-only interface pointer, returned as a PivotMemberProperties wrapper; there is no
        /// setter in this interface.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743874)]
        PivotMemberProperties MemberProperties {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743874)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }
        
        /// <summary>
        /// VARIANT in both directions, with the same array copying as OrderedMembers.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743875)]
        object MemberPropertiesOrder {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743875)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
            get;
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743875)]
            [param: System.Runtime.InteropServices.In()]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
            set;
        }
        
        /// <summary>
        /// Int passed by value as a 4-byte signed integer, with no managed range check.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743877)]
        int PropertyCaptionWidth {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743877)]
            get;
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743877)]
            [param: System.Runtime.InteropServices.In()]
            set;
        }
        
        /// <summary>
        /// Int passed by value, like the widths. A value refused by the COM side surfaces as an
        /// exception from the setter.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743879)]
        int GroupedHeight {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743879)]
            get;
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743879)]
            [param: System.Runtime.InteropServices.In()]
            set;
        }
        
        /// <summary>
        /// Int passed by value, as for PropertyCaptionWidth.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743881)]
        int PropertyValueWidth {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743881)]
            get;
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743881)]
            [param: System.Runtime.InteropServices.In()]
            set;
        }
        
        /// <summary>
        /// Int passed by value; the last of the four size members that share this marshalling.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743883)]
        int PropertyHeight {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743883)]
            get;
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743883)]
            [param: System.Runtime.InteropServices.In()]
            set;
        }
        
        /// <summary>
        /// Returns and accepts this same interface type, so another PivotField wrapper can be
        /// assigned here. The value crosses as an interface pointer and comes back as a PivotField
        /// wrapper; null goes out as a null pointer.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743885)]
        PivotField FilterContext {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743885)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743885)]
            [param: System.Runtime.InteropServices.In()]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            set;
        }
        
        /// <summary>
        /// Interface pointer in both directions, like SortOn. The argument is typed PivotTotal, so
        /// the compiler already requires that type.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743887)]
        PivotTotal FilterOn {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743887)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743887)]
            [param: System.Runtime.InteropServices.In()]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            set;
        }
        
        /// <summary>
        /// VARIANT in both directions, with the same boxing rules as SortOnScope.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743889)]
        object FilterOnScope {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743889)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
            get;
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743889)]
            [param: System.Runtime.InteropServices.In()]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
            set;
        }
        
        /// <summary>
        /// VARIANT in both directions. The caller's boxed type (int, double, string or array) sets
        /// what the COM object receives.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743891)]
        object FilterFunctionValue {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743891)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
            get;
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743891)]
            [param: System.Runtime.InteropServices.In()]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
            set;
        }
        
        /// <summary>
        /// Read-only font wrapper, separate from DetailFont and SubtotalFont.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743893)]
        PivotFont GroupedFont {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743893)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }
        
        /// <summary>
        /// VARIANT, with the same boxing and read-back rules as DetailForeColor.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743894)]
        object GroupedForeColor {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743894)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
            get;
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743894)]
            [param: System.Runtime.InteropServices.In()]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
            set;
        }
        
        /// <summary>
        /// Same VARIANT marshalling as GroupedForeColor, through its own call.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743896)]
        object GroupedBackColor {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743896)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
            get;
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743896)]
            [param: System.Runtime.InteropServices.In()]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
            set;
        }
        
        /// <summary>
        /// Enum marshalled as its underlying integer, as for DetailHAlignment.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743898)]
        PivotHAlignmentEnum GroupedHAlignment {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743898)]
            get;
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743898)]
            [param: System.Runtime.InteropServices.In()]
            set;
        }
        
        /// <summary>
        /// Method, not property. Both object arguments go out as VARIANTs, so an array passed as
        /// varChildMembers becomes a SAFEARRAY, and the caption goes as a BSTR. The result is a
        /// PivotMember wrapper. The caption has a declared default that C# callers may omit. That
        /// default is compiled into each calling assembly, so changing it here takes effect only
        /// after those callers are recompiled.
        /// </summary>
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610743900)]
        PivotMember AddCustomGroupMember([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object Parent, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object varChildMembers, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string bstrCaption= "");
        
        /// <summary>
        /// Returns void in managed code. The COM HRESULT is not returned to the caller but checked
        /// by the runtime, and a failing one becomes an exception, so a delete the COM object
        /// refuses throws instead of returning quietly.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610743901)]
        void DeleteCustomGroupMember([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object CustomGroupMember);
        
        /// <summary>
        /// Read-only interface pointer, returned as a PivotMembers wrapper. Each read is a new call
        /// to the COM object.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743902)]
        PivotMembers CustomGroupMembers {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743902)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }
        
        /// <summary>
        /// VARIANT in both directions. VT_EMPTY reads back as null and VT_NULL as DBNull.Value.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743903)]
        object DefaultValue {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743903)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
            get;
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743903)]
            [param: System.Runtime.InteropServices.In()]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
            set;
        }
        
        /// <summary>
        /// Read-only font wrapper, with no setter, like the other font members.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743905)]
        PivotFont SubtotalLabelFont {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743905)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }
        
        /// <summary>
        /// VARIANT, with the same rules as the other color members.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743906)]
        object SubtotalLabelForeColor {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743906)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
            get;
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743906)]
            [param: System.Runtime.InteropServices.In()]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
            set;
        }
        
        /// <summary>
        /// Same marshalling as SubtotalLabelForeColor, under its own DispId.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743908)]
        object SubtotalLabelBackColor {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743908)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
            get;
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743908)]
            [param: System.Runtime.InteropServices.In()]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
            set;
        }
        
        /// <summary>
        /// Last member. Slots follow declaration order, so moving or inserting a member anywhere
        /// above shifts the slots of every member after it, and early-bound calls would reach the
        /// wrong COM method.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743910)]
        PivotHAlignmentEnum SubtotalLabelHAlignment {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743910)]
            get;
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743910)]
            [param: System.Runtime.InteropServices.In()]
            set;
        }
    }
}

/*
 * Declares the managed shapes of four COM chart interfaces: a title, a surface, a collection of
 * series and a single series. The runtime binds these shapes to COM objects, and the MethodImpl
 * InternalCall marks say the members have no managed body, so each call is routed to the COM
 * object. No state is kept on the managed side; every value read or written lives in the COM
 * object. Navigation runs downward from ChSeriesCollection, by index or foreach, to ChSeries, and
 * from there to formatting and data members. Parent properties lead back up to a chart, a plot
 * area or a plain dispatch object.
 */
namespace OWC10 {
    using System.Runtime.InteropServices;

    /// <summary>
    /// Chart title as exposed over COM. The interface is ComImport and sets no InterfaceType, so
    /// the runtime treats it as dual. Early-bound calls therefore use vtable slots laid out in
    /// declaration order, and a property's get and set each take their own slot. Moving, adding or
    /// removing a member shifts the later slots and sends calls to the wrong COM method. The DispId
    /// values serve late-bound IDispatch callers instead.
    /// </summary>
    [System.Runtime.InteropServices.ComImport()]
    [System.Runtime.InteropServices.TypeLibTypeAttribute((short)(4288))]
    [System.Runtime.InteropServices.GuidAttribute("F5B39ABE-1480-11D3-8549-00C04FAC67D7")]
    public interface ChTitle {
        
        /// <summary>
        /// Read-only border object. MarshalAs Interface makes the runtime wrap the returned COM
        /// interface pointer in a runtime callable wrapper typed as ChBorder. The same DispId 5004
        /// is declared for Border on ChSurface and ChSeries.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(5004)]
        ChBorder Border {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(5004)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }
        
        /// <summary>
        /// Title text, marshaled as a BSTR in both directions. The setter's In attribute passes the
        /// string to COM only, with nothing copied back. A null string crosses as a null BSTR, and
        /// the COM object decides what that means.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743809)]
        string Caption {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743809)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743809)]
            [param: System.Runtime.InteropServices.In()]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            set;
        }
        
        /// <summary>
        /// Font object for the title, returned as an interface wrapper; there is no setter, so
        /// changes go through the returned ChFont rather than by replacing it.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(5200)]
        ChFont Font {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(5200)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }
        
        /// <summary>
        /// Fill object for the title, returned as an interface wrapper; DispId 5007 is shared with
        /// Interior on ChSurface and ChSeries.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(5007)]
        ChInterior Interior {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(5007)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }
        
        /// <summary>
        /// Marshaled as IDispatch into a plain object, so no interface type is fixed here, unlike
        /// the typed Parent members below. Callers must cast the result to a known interface or use
        /// late binding to reach its members.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(5201)]
        object Parent {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(5201)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)]
            get;
        }
        
        /// <summary>
        /// The enum carries no MarshalAs and crosses as its underlying integer. C# lets any int be
        /// cast to the enum, so an out-of-range value reaches the COM object unchecked.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743814)]
        OWC10.ChartTitlePositionEnum Position {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743814)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743814)]
            [param: System.Runtime.InteropServices.In()]
            set;
        }
        
        /// <summary>
        /// Takes no arguments and returns nothing. Because the member is not PreserveSig, a failing
        /// HRESULT from COM is raised as an exception rather than returned. DispId 5036 is reused
        /// for Select on ChSurface and ChSeries.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(5036)]
        void Select();
        
        /// <summary>
        /// Top and Left have setters, while Bottom and Right below are get-only. Position can only
        /// be written through Top and Left; the far edges can only be read.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743817)]
        int Top {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743817)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743817)]
            [param: System.Runtime.InteropServices.In()]
            set;
        }
        
        /// <summary>
        /// Writable counterpart to Top; the int goes to COM as-is with no managed range check.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743819)]
        int Left {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743819)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743819)]
            [param: System.Runtime.InteropServices.In()]
            set;
        }
        
        /// <summary>
        /// Get-only edge of the title; it has no setter, so assigning it does not compile.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743821)]
        int Bottom {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743821)]
            get;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(1610743822)]
        int Right {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743822)]
            get;
        }
        
        /// <summary>
        /// Kind of chart object this is, returned as a 32-bit integer per the I4 marshaling and
        /// typed as ChartSelectionsEnum; ChSeries declares a member of the same name and type.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743823)]
        OWC10.ChartSelectionsEnum ObjectType {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743823)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.I4)]
            get;
        }
    }

    /// <summary>
    /// Chart surface as exposed over COM, with the same vtable-order rule as ChTitle. It shares the
    /// Border, Interior and Select DispIds with the other interfaces here.
    /// </summary>
    [System.Runtime.InteropServices.ComImport()]
    [System.Runtime.InteropServices.TypeLibTypeAttribute((short)(4288))]
    [System.Runtime.InteropServices.GuidAttribute("C592C1D2-448A-11D3-82BA-00C04F4C2A96")]
    public interface ChSurface {
        
        [System.Runtime.InteropServices.DispIdAttribute(5004)]
        ChBorder Border {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(5004)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }
        
        /// <summary>
        /// Settable integer. Its DispId equals ChTitle.Caption's, which is harmless because DispIds
        /// are scoped to one interface.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743809)]
        int Thickness {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743809)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743809)]
            [param: System.Runtime.InteropServices.In()]
            set;
        }
        
        /// <summary>
        /// Fill object of the surface, returned as an interface wrapper and read-only like the
        /// other formatting sub-objects.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(5007)]
        ChInterior Interior {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(5007)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }
        
        /// <summary>
        /// Same contract as ChTitle.Select: no arguments, and failure surfaces as an exception.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(5036)]
        void Select();
        
        /// <summary>
        /// Typed back-reference to a ChPlotArea, unlike ChTitle.Parent, which yields an untyped
        /// dispatch object.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(5201)]
        ChPlotArea Parent {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(5201)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }
    }

    /// <summary>
    /// Collection of series. Inheriting IEnumerable lets foreach run over it, with items arriving
    /// as object for callers to cast. Member order fixes vtable slots here as in the other
    /// interfaces.
    /// </summary>
    [System.Runtime.InteropServices.ComImport()]
    [System.Runtime.InteropServices.TypeLibTypeAttribute((short)(4288))]
    [System.Runtime.InteropServices.GuidAttribute("F5B39ABD-1480-11D3-8549-00C04FAC67D7")]
    public interface ChSeriesCollection : System.Collections.IEnumerable {
        
        /// <summary>
        /// Number of series, read from the COM object on each access.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743808)]
        int Count {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743808)]
            get;
        }
        
        /// <summary>
        /// DispId 0 makes this the default member for late-bound callers. The object key is
        /// marshaled as a VARIANT (UnmanagedType.Struct), so the COM object, not managed code,
        /// decides which key types and values are valid. A rejected key comes back as a failing
        /// HRESULT and is raised as an exception.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0)]
        ChSeries this[[System.Runtime.InteropServices.In()]
        [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
        object Index] {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(0)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }
        
        /// <summary>
        /// Chart that owns the collection; ChSeries.Parent returns the same ChChart type.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(5201)]
        ChChart Parent {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(5201)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }
        
        /// <summary>
        /// Redeclared with new so the method gets its own slot at this point in the interface
        /// instead of relying on the inherited IEnumerable member. DispId -4 is the standard COM id
        /// for producing an enumerator. The custom marshaler turns the IEnumVARIANT the COM object
        /// returns into a managed IEnumerator, which is what makes foreach over the collection
        /// work.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(-4)]
        [System.Runtime.InteropServices.TypeLibFuncAttribute((short)(1))]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, Custo" +
            "mMarshalers, Version=1.0.3300.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a" +
            "")]
        new System.Collections.IEnumerator GetEnumerator();
        
        /// <summary>
        /// Returns the series the COM object creates. Index is optional, with DefaultParameterValue
        /// -1, so a C# call such as Add() passes -1; the meaning of that value is left to the COM
        /// object.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610743812)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
        ChSeries Add([System.Runtime.InteropServices.Optional()]
        [System.Runtime.InteropServices.DefaultParameterValueAttribute(-1)]
        [System.Runtime.InteropServices.In()]
        int Index);
        
        /// <summary>
        /// Takes a VARIANT key, like the indexer, and returns nothing. Any series wrappers already
        /// held by the caller are not updated on the managed side.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(5202)]
        void Delete([System.Runtime.InteropServices.In()]
        [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
        object Index);
        
        /// <summary>
        /// Read-only pivot axis, returned as an interface wrapper typed PivotResultGroupAxis.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743814)]
        OWC10.PivotResultGroupAxis PivotAxis {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743814)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }
    }

    /// <summary>
    /// Single series as exposed over COM. It mixes formatting sub-objects, data binding through
    /// SetData and the GetData family, grouping, and read-only geometry. Member order is vtable
    /// order here too, so new members must not be inserted.
    /// </summary>
    [System.Runtime.InteropServices.ComImport()]
    [System.Runtime.InteropServices.TypeLibTypeAttribute((short)(4288))]
    [System.Runtime.InteropServices.GuidAttribute("F5B39AC1-1480-11D3-8549-00C04FAC67D7")]
    public interface ChSeries {
        
        /// <summary>
        /// Border of the series, read-only wrapper sharing DispId 5004 with the other Border
        /// members.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(5004)]
        ChBorder Border {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(5004)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }
        
        /// <summary>
        /// Sub-collections reached from the series are returned as interface wrappers with no
        /// setter. The OWC10 qualifier names this same namespace.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743809)]
        OWC10.ChDataLabelsCollection DataLabelsCollection {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743809)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }
        
        /// <summary>
        /// Points of the series, read-only wrapper; changes are made through the returned ChPoints.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743810)]
        OWC10.ChPoints Points {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743810)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }
        
        /// <summary>
        /// Settable BSTR text. It is a separate COM member from Name below, with its own DispId and
        /// vtable slots.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743811)]
        string Caption {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743811)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743811)]
            [param: System.Runtime.InteropServices.In()]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            set;
        }
        
        /// <summary>
        /// Settable integer passed to COM unchecked; range rules, if any, are enforced by the COM
        /// object.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743813)]
        int Explosion {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743813)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743813)]
            [param: System.Runtime.InteropServices.In()]
            set;
        }
        
        /// <summary>
        /// Settable integer with the same unchecked pass-through as Explosion. Its DispId differs
        /// from ChSurface.Thickness, which is fine because DispIds belong to one interface.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743815)]
        int Thickness {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743815)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743815)]
            [param: System.Runtime.InteropServices.In()]
            set;
        }
        
        /// <summary>
        /// Error bars of the series, returned as an interface wrapper.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743817)]
        OWC10.ChErrorBarsCollection ErrorBarsCollection {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743817)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }
        
        /// <summary>
        /// Integer position of the series with both get and set. A written value goes straight to
        /// COM as a 32-bit integer; any effect on other series is decided by the COM object.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(5204)]
        int Index {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(5204)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(5204)]
            set;
        }
        
        /// <summary>
        /// Fill object of the series; DispId 5007 matches the Interior members of ChTitle and
        /// ChSurface.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(5007)]
        ChInterior Interior {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(5007)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }
        
        /// <summary>
        /// Line and Marker are read-only wrappers; styling is changed through the returned objects.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(5205)]
        ChLine Line {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(5205)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(1610743821)]
        ChMarker Marker {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743821)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }
        
        /// <summary>
        /// Owning chart, the same ChChart type as ChSeriesCollection.Parent.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(5201)]
        ChChart Parent {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(5201)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }
        
        /// <summary>
        /// BSTR property with get and set, marshaled like Caption.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743823)]
        string Name {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743823)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743823)]
            [param: System.Runtime.InteropServices.In()]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            set;
        }
        
        /// <summary>
        /// C# callers write series[dimension], but IndexerName emits the property as Scalings.
        /// Languages without indexers, and late binders that use names, therefore see get_Scalings.
        /// Dimension crosses as a 32-bit integer per I4, and the indexer is read-only.
        /// </summary>
        [System.Runtime.CompilerServices.IndexerName("Scalings")]
        [System.Runtime.InteropServices.DispIdAttribute(1610743825)]
        ChScaling this[[System.Runtime.InteropServices.In()]
        [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.I4)]
        OWC10.ChartDimensionsEnum Dimension] {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743825)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }
        
        /// <summary>
        /// Trendlines of the series, returned as an interface wrapper.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743826)]
        ChTrendlines Trendlines {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743826)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }
        
        /// <summary>
        /// The getter marshals the enum as I4, and the setter, without MarshalAs, also passes the
        /// underlying int. Both directions therefore carry a 32-bit value, and any int cast to the
        /// enum reaches COM unchecked.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743827)]
        OWC10.ChartChartTypeEnum Type {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743827)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.I4)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743827)]
            [param: System.Runtime.InteropServices.In()]
            set;
        }
        
        /// <summary>
        /// Binds one dimension of the series to a data source chosen by integer index.
        /// DataReference is optional and crosses as a VARIANT. GetDataReference, GetDataSourceIndex
        /// and GetData below read values back per dimension, using the same Dimension argument.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610743829)]
        void SetData([System.Runtime.InteropServices.In()]
        [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.I4)]
        OWC10.ChartDimensionsEnum Dimension, [System.Runtime.InteropServices.In()]
        int DataSourceIndex, [System.Runtime.InteropServices.Optional()]
        [System.Runtime.InteropServices.In()]
        [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
        object DataReference);
        
        /// <summary>
        /// Returns the reference for one dimension as a BSTR string; compare GetData, which returns
        /// it untyped.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610743830)]
        [System.Runtime.InteropServices.TypeLibFuncAttribute((short)(64))]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string GetDataReference([System.Runtime.InteropServices.In()]
        [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.I4)]
        OWC10.ChartDimensionsEnum Dimension);
        
        /// <summary>
        /// Returns the data source index for one dimension as a plain int.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610743831)]
        [System.Runtime.InteropServices.TypeLibFuncAttribute((short)(64))]
        int GetDataSourceIndex([System.Runtime.InteropServices.In()]
        [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.I4)]
        OWC10.ChartDimensionsEnum Dimension);
        
        /// <summary>
        /// Both values come back through out parameters marshaled as VARIANTs. Callers receive
        /// boxed objects and must cast them, unlike the typed results of GetDataReference and
        /// GetDataSourceIndex.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610743832)]
        [System.Runtime.InteropServices.TypeLibFuncAttribute((short)(1))]
        void GetData([System.Runtime.InteropServices.In()]
        [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.I4)]
        OWC10.ChartDimensionsEnum Dimension, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
        out object DataSourceIndex, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
        out object DataReference);
        
        /// <summary>
        /// Same no-argument contract as the other Select members; failure surfaces as an exception.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(5036)]
        void Select();
        
        /// <summary>
        /// UseNewScaling is optional with DefaultParameterValue false, so Ungroup() passes false.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610743835)]
        void Ungroup([System.Runtime.InteropServices.Optional()]
        [System.Runtime.InteropServices.DefaultParameterValueAttribute(false)]
        [System.Runtime.InteropServices.In()]
        bool UseNewScaling);
        
        /// <summary>
        /// The other series is marshaled as a COM interface pointer; nothing is returned, and any
        /// failure surfaces as an exception.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610743836)]
        void Group([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
        OWC10.ChSeries Series);
        
        /// <summary>
        /// Settable integer passed to COM unchecked.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743837)]
        int ZOrder {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743837)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743837)]
            [param: System.Runtime.InteropServices.In()]
            set;
        }
        
        /// <summary>
        /// Marshaled as IDispatch into an untyped object, so callers must cast it or use late
        /// binding.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743839)]
        object PivotObject {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743839)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)]
            get;
        }
        
        /// <summary>
        /// GapWidth and Overlap are settable integers with no managed range check; the COM object
        /// applies any limits.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743840)]
        int GapWidth {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743840)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743840)]
            [param: System.Runtime.InteropServices.In()]
            set;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(1610743842)]
        int Overlap {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743842)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743842)]
            [param: System.Runtime.InteropServices.In()]
            set;
        }
        
        /// <summary>
        /// Format map of the series, returned as an interface wrapper with no setter.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743844)]
        ChFormatMap FormatMap {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743844)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }
        
        /// <summary>
        /// BSTR text with get and set, marshaled the same way as Caption and Name.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743845)]
        string TipText {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743845)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743845)]
            [param: System.Runtime.InteropServices.In()]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            set;
        }
        
        /// <summary>
        /// Top, Left, Bottom and Right are get-only here, unlike ChTitle, where Top and Left can be
        /// set.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743847)]
        int Top {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743847)]
            get;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(1610743848)]
        int Left {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743848)]
            get;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(1610743849)]
        int Bottom {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743849)]
            get;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(1610743850)]
        int Right {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743850)]
            get;
        }
        
        /// <summary>
        /// Get-only integer; its getter carries a TypeLibFunc flag, while the value itself still
        /// comes straight from COM.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743851)]
        int LayerIndex {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743851)]
            [System.Runtime.InteropServices.TypeLibFuncAttribute((short)(64))]
            get;
        }
        
        /// <summary>
        /// Takes x and y as VARIANTs, so numbers, strings or other values that VARIANT marshaling
        /// accepts can be passed. zvalue is optional. The result is returned as a Coordinate
        /// interface wrapper.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610743852)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
        OWC10.Coordinate ValueToPoint([System.Runtime.InteropServices.In()]
        [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
        object xvalue, [System.Runtime.InteropServices.In()]
        [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
        object yvalue, [System.Runtime.InteropServices.Optional()]
        [System.Runtime.InteropServices.In()]
        [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
        object zvalue);
        
        /// <summary>
        /// Get-only integer whose getter also carries a TypeLibFunc flag.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743853)]
        int TypeFlags {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.TypeLibFuncAttribute((short)(1))]
            [System.Runtime.InteropServices.DispIdAttribute(1610743853)]
            get;
        }
        
        /// <summary>
        /// Same member as ChTitle.ObjectType, returned as an I4-marshaled ChartSelectionsEnum under
        /// its own DispId.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743854)]
        OWC10.ChartSelectionsEnum ObjectType {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743854)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.I4)]
            get;
        }
    }
}

#pragma warning disable CS1591
#pragma warning disable CS0108
#pragma warning disable CS0169
#pragma warning disable CS0649

namespace OWC10
{
    /// <summary>
    /// ComImport marks ChAxis as an interface implemented only by the COM object behind a runtime
    /// callable wrapper. Casting that wrapper to ChAxis asks the object for the Guid below, and the
    /// cast throws InvalidCastException if the object refuses. No InterfaceType attribute is given,
    /// so the interface is treated as dual. Its members map to native entries in the order they are
    /// declared, which means reordering, inserting or deleting a member shifts every later call
    /// onto the wrong native entry. The same TypeLibType flags value is placed on all three
    /// interfaces in this file.
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.GuidAttribute("F5B39AE7-1480-11D3-8549-00C04FAC67D7")]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(4288)))]
    public interface ChAxis
    {
        /// <summary>
        /// The getter and setter repeat the property's DispId, so a late-bound caller reaches both
        /// through one dispatch id, and early-bound calls go through the declared order. Reads and
        /// writes use the enum type directly, with no VARIANT in between.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743808)]
        OWC10.ChartAxisCrossesEnum Crosses
        {
            // InternalCall means the body is supplied by the runtime, which forwards the call to
            // the native object. A failing HRESULT from the COM side surfaces as an exception
            // rather than a return code, because no PreserveSig is applied.
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743808)]
            get;

            // The In attribute marks the incoming value as copied to the native side only, so
            // nothing is marshaled back to the caller after the set.
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743808)]
            [param: System.Runtime.InteropServices.InAttribute()]
            set;
        }

        /// <summary>
        /// The value is a double passed by value. Its DispId is two above Crosses because Crosses
        /// has both a getter and a setter. For example, 1610743808 for Crosses followed by
        /// 1610743810 here.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743810)]
        double CrossesAtValue
        {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743810)]
            get;

            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743810)]
            [param: System.Runtime.InteropServices.InAttribute()]
            set;
        }

        /// <summary>
        /// The property both takes and returns another ChAxis, so one axis can be linked to a
        /// second one. MarshalAs Interface passes it as a typed interface pointer rather than as
        /// IDispatch or a VARIANT.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743812)]
        OWC10.ChAxis CrossingAxis
        {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743812)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;

            // The setter also marshals its argument as an interface pointer. The object handed in
            // must therefore be a COM wrapper that supports ChAxis, not a managed class that
            // merely implements the interface.
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743812)]
            [param: System.Runtime.InteropServices.InAttribute()]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            set;
        }

        /// <summary>
        /// Font is read-only, so callers change font settings through the returned object rather
        /// than by assigning a new one. It uses the small DispId 5200, while the surrounding
        /// members use large ids. The large ids still leave room for it: CrossingAxis is 1610743812
        /// and HasAutoMajorUnit is 1610743815.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(5200)]
        OWC10.ChFont Font
        {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(5200)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }

        /// <summary>
        /// Under COM interop a bool in an interface member is marshaled by default as a
        /// VARIANT_BOOL, not as a one-byte or four-byte value. Returned values convert to true or
        /// false without the caller handling that encoding.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743815)]
        bool HasAutoMajorUnit
        {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743815)]
            get;

            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743815)]
            [param: System.Runtime.InteropServices.InAttribute()]
            set;
        }

        /// <summary>
        /// This follows the same read-write bool pattern as HasAutoMajorUnit, with its DispId two
        /// higher because that property has both accessors.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743817)]
        bool HasAutoMinorUnit
        {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743817)]
            get;

            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743817)]
            [param: System.Runtime.InteropServices.InAttribute()]
            set;
        }

        /// <summary>
        /// This is a read-write flag. It is kept separate from MajorGridlines below, which returns
        /// the gridlines object itself and has no setter.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743819)]
        bool HasMajorGridlines
        {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743819)]
            get;

            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743819)]
            [param: System.Runtime.InteropServices.InAttribute()]
            set;
        }

        /// <summary>
        /// This is the minor counterpart of HasMajorGridlines and uses the same bool marshaling.
        /// Its DispId is two above, matching the pattern of read-write neighbours.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743821)]
        bool HasMinorGridlines
        {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743821)]
            get;

            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743821)]
            [param: System.Runtime.InteropServices.InAttribute()]
            set;
        }

        /// <summary>
        /// HasTitle is a read-write flag. The Title object further down is get-only, so the flag
        /// and the object are reached through separate members.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743823)]
        bool HasTitle
        {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743823)]
            get;

            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743823)]
            [param: System.Runtime.InteropServices.InAttribute()]
            set;
        }

        /// <summary>
        /// Line is get-only and uses the small DispId 5205. That id sits between HasTitle at
        /// 1610743823 and MajorGridlines at 1610743826, in the one large id left free there.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(5205)]
        OWC10.ChLine Line
        {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(5205)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }

        /// <summary>
        /// The getter returns the gridlines object as an interface pointer. There is no setter, so
        /// changes are made on the returned object.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743826)]
        OWC10.ChGridlines MajorGridlines
        {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743826)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }

        /// <summary>
        /// The tick mark style is read and written as the enum. MinorTickMarks further down uses
        /// the same enum type for the minor ticks.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743827)]
        OWC10.ChartTickMarkEnum MajorTickMarks
        {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743827)]
            get;

            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743827)]
            [param: System.Runtime.InteropServices.InAttribute()]
            set;
        }

        /// <summary>
        /// MajorUnit is a double. HasAutoMajorUnit is declared separately, and nothing in these
        /// declarations links the two values on the managed side.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743829)]
        double MajorUnit
        {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743829)]
            get;

            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743829)]
            [param: System.Runtime.InteropServices.InAttribute()]
            set;
        }

        /// <summary>
        /// MinorGridlines is get-only and returns a ChGridlines, the same interface type as
        /// MajorGridlines. Its DispId is one above MajorUnit's setter pair.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743831)]
        OWC10.ChGridlines MinorGridlines
        {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743831)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }

        /// <summary>
        /// This reads and writes with the same enum type as MajorTickMarks. Its DispId is one above
        /// MinorGridlines because MinorGridlines has only a getter.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743832)]
        OWC10.ChartTickMarkEnum MinorTickMarks
        {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743832)]
            get;

            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743832)]
            [param: System.Runtime.InteropServices.InAttribute()]
            set;
        }

        /// <summary>
        /// MinorUnit is a double, matching MajorUnit.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743834)]
        double MinorUnit
        {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743834)]
            get;

            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743834)]
            [param: System.Runtime.InteropServices.InAttribute()]
            set;
        }

        /// <summary>
        /// MarshalAs BStr on both the return value and the setter parameter means the text crosses
        /// the boundary as a BSTR in both directions. A managed string is converted on the way out
        /// and a new managed string is built on the way back.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743836)]
        string Name
        {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743836)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;

            // The setter parameter is marshaled as a BSTR input only, so the native side receives
            // a copy of the text.
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743836)]
            [param: System.Runtime.InteropServices.InAttribute()]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            set;
        }

        /// <summary>
        /// Parent here is typed as ChChart and marshaled as an interface pointer. ChBorder's
        /// Parent, by contrast, returns an untyped IDispatch object. Both use DispId 5201, which is
        /// also used by ChCategoryLabel.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(5201)]
        OWC10.ChChart Parent
        {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(5201)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }

        /// <summary>
        /// Position is a read-write enum. Its DispId, 1610743839, is one above the slot taken by
        /// Parent, which keeps the large ids in declaration order.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743839)]
        OWC10.ChartAxisPositionEnum Position
        {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743839)]
            get;

            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743839)]
            [param: System.Runtime.InteropServices.InAttribute()]
            set;
        }

        /// <summary>
        /// Scaling is read-only and returns a ChScaling interface pointer. Callers adjust scaling
        /// through that object.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743841)]
        OWC10.ChScaling Scaling
        {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743841)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }

        /// <summary>
        /// This bool flag is read-write and uses the same VARIANT_BOOL marshaling as the other Has
        /// members.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743842)]
        bool HasTickLabels
        {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743842)]
            get;

            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743842)]
            [param: System.Runtime.InteropServices.InAttribute()]
            set;
        }

        /// <summary>
        /// TickLabelSpacing is a plain int passed by value. Its sibling TickMarkSpacing is declared
        /// the same way.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743844)]
        int TickLabelSpacing
        {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743844)]
            get;

            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743844)]
            [param: System.Runtime.InteropServices.InAttribute()]
            set;
        }

        /// <summary>
        /// This int property is read-write, mirroring TickLabelSpacing, with its DispId two higher.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743846)]
        int TickMarkSpacing
        {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743846)]
            get;

            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743846)]
            [param: System.Runtime.InteropServices.InAttribute()]
            set;
        }

        /// <summary>
        /// Title is get-only and returns the title as an interface pointer. Whether a title is
        /// shown is controlled separately through HasTitle.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743848)]
        OWC10.ChTitle Title
        {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743848)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }

        /// <summary>
        /// Type is read-only, so the axis type cannot be changed through this interface.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743849)]
        OWC10.ChartAxisTypeEnum Type
        {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743849)]
            get;
        }

        /// <summary>
        /// Index is a read-only int with DispId 5204, which ChCategoryLabel also uses for its own
        /// Index.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(5204)]
        int Index
        {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(5204)]
            get;
        }

        /// <summary>
        /// The format string is marshaled as a BSTR in both directions, like Name. Its small
        /// DispId, 5203, sits in declaration order after Index.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(5203)]
        string NumberFormat
        {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(5203)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;

            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(5203)]
            [param: System.Runtime.InteropServices.InAttribute()]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            set;
        }

        /// <summary>
        /// Select is a method with no arguments and no return value. It uses DispId 5036, the same
        /// id ChCategoryLabel gives its Select, so a late-bound call by id reaches either object.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(5036)]
        void Select();

        /// <summary>
        /// GroupingType begins a run of grouping members: type, unit, unit type and total function.
        /// Each is read-write and uses its own enum or int.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743854)]
        OWC10.ChartAxisGroupingEnum GroupingType
        {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743854)]
            get;

            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743854)]
            [param: System.Runtime.InteropServices.InAttribute()]
            set;
        }

        /// <summary>
        /// TickLabelUnitType shares ChartAxisUnitTypeEnum with TickMarkUnitType and
        /// GroupingUnitType, so all three accept values of the same enum.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743856)]
        OWC10.ChartAxisUnitTypeEnum TickLabelUnitType
        {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743856)]
            get;

            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743856)]
            [param: System.Runtime.InteropServices.InAttribute()]
            set;
        }

        /// <summary>
        /// TickMarkUnitType is read-write and takes the same enum as TickLabelUnitType, two DispIds
        /// above it.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743858)]
        OWC10.ChartAxisUnitTypeEnum TickMarkUnitType
        {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743858)]
            get;

            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743858)]
            [param: System.Runtime.InteropServices.InAttribute()]
            set;
        }

        /// <summary>
        /// GroupingUnit is a plain int. Its unit type is set separately through GroupingUnitType
        /// just below.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743860)]
        int GroupingUnit
        {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743860)]
            get;

            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743860)]
            [param: System.Runtime.InteropServices.InAttribute()]
            set;
        }

        /// <summary>
        /// GroupingUnitType is read-write with the shared unit-type enum. Its DispId follows
        /// GroupingUnit's pair.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743862)]
        OWC10.ChartAxisUnitTypeEnum GroupingUnitType
        {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743862)]
            get;

            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743862)]
            [param: System.Runtime.InteropServices.InAttribute()]
            set;
        }

        /// <summary>
        /// GroupingTotalFunction reads and writes a ChartGroupingTotalFunctionEnum. It is the last
        /// grouping member in the block.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743864)]
        OWC10.ChartGroupingTotalFunctionEnum GroupingTotalFunction
        {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743864)]
            get;

            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743864)]
            [param: System.Runtime.InteropServices.InAttribute()]
            set;
        }

        /// <summary>
        /// Orientation is declared as an int rather than an enum. Any int can be passed from
        /// managed code, and the native object decides which values it accepts.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743866)]
        int Orientation
        {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743866)]
            get;

            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743866)]
            [param: System.Runtime.InteropServices.InAttribute()]
            set;
        }

        /// <summary>
        /// Top is read-write here, while Bottom and Right below are get-only. The interface
        /// therefore allows moving the axis by its top and left edges only.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743868)]
        int Top
        {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743868)]
            get;

            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743868)]
            [param: System.Runtime.InteropServices.InAttribute()]
            set;
        }

        /// <summary>
        /// Left is read-write like Top, with its DispId two above Top's.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743870)]
        int Left
        {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743870)]
            get;

            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743870)]
            [param: System.Runtime.InteropServices.InAttribute()]
            set;
        }

        /// <summary>
        /// Bottom has only a getter, so its DispId is one below Right's. It cannot be set through
        /// this interface.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743872)]
        int Bottom
        {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743872)]
            get;
        }

        /// <summary>
        /// Right is get-only. Its DispId, 1610743873, is one above Bottom's because Bottom has no
        /// setter.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743873)]
        int Right
        {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743873)]
            get;
        }

        /// <summary>
        /// CategoryLabels is read-only and returns a ChCategoryLabels interface pointer.
        /// ChCategoryLabel's Parent returns a ChAxis.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743874)]
        OWC10.ChCategoryLabels CategoryLabels
        {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743874)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }

        /// <summary>
        /// The argument is declared as object and marshaled as a VARIANT, so a boxed number, string
        /// or other VARIANT-compatible value can be passed. Which values are accepted is decided on
        /// the COM side. The result comes back as a Coordinate interface pointer.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610743875)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
        OWC10.Coordinate ValueToPoint([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object Value);

        /// <summary>
        /// ObjectType is read-only and reports a ChartSelectionsEnum value. ChCategoryLabel
        /// declares a matching member.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743876)]
        OWC10.ChartSelectionsEnum ObjectType
        {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743876)]
            get;
        }
    }

    /// <summary>
    /// ChBorder is another imported dual interface with its own Guid. As with ChAxis, the order of
    /// its five members fixes the native entries they call, so they must stay in place.
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.GuidAttribute("F5B39A72-1480-11D3-8549-00C04FAC67D7")]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(4288)))]
    public interface ChBorder
    {
        /// <summary>
        /// Color is an object marshaled as a VARIANT in both directions. Any value a VARIANT can
        /// hold may be passed through, and the native object decides which forms it accepts.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743808)]
        object Color
        {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743808)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
            get;

            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743808)]
            [param: System.Runtime.InteropServices.InAttribute()]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
            set;
        }

        /// <summary>
        /// DashStyle is read-write as a ChartLineDashStyleEnum. Its DispId is two above Color's,
        /// following the read-write pattern.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743810)]
        OWC10.ChartLineDashStyleEnum DashStyle
        {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743810)]
            get;

            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743810)]
            [param: System.Runtime.InteropServices.InAttribute()]
            set;
        }

        /// <summary>
        /// Parent is returned as an untyped IDispatch object. Unlike ChAxis.Parent, callers must
        /// cast it to a known interface or use late binding to reach its members.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(5201)]
        object Parent
        {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(5201)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)]
            get;
        }

        /// <summary>
        /// Weight is exposed as two special-name methods rather than a C# property because the two
        /// sides use different types. The getter returns a VARIANT as object, while the setter
        /// takes LineWeightEnum, and a C# property cannot have a different type for get and set.
        /// Callers call get_Weight and set_Weight directly, and they must convert the returned
        /// object themselves.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(1610743813)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
        object get_Weight();

        /// <summary>
        /// The setter shares DispId 1610743813 with get_Weight, so late binding still sees a single
        /// Weight property. Early-bound calls rely on this method being declared directly after
        /// get_Weight.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(1610743813)]
        void set_Weight([System.Runtime.InteropServices.InAttribute()] OWC10.LineWeightEnum LineWeight);
    }

    /// <summary>
    /// ChCategoryLabel is an imported dual interface. Except for Select, every member is get-only,
    /// so a label is read and selected through it but never changed.
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.GuidAttribute("D4765783-5F64-4A53-BD65-66839B65B4C9")]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(4288)))]
    public interface ChCategoryLabel
    {
        /// <summary>
        /// Caption is read-only text marshaled from a BSTR into a new managed string on each read.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743808)]
        string Caption
        {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743808)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
        }

        /// <summary>
        /// PivotObject returns an untyped IDispatch object, which callers must cast or late-bind
        /// before using.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743809)]
        object PivotObject
        {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743809)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)]
            get;
        }

        /// <summary>
        /// Level is a read-only int. Its DispId is the third in the label's sequence because the
        /// two members before it are get-only.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743810)]
        int Level
        {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743810)]
            get;
        }

        /// <summary>
        /// Index shares DispId 5204 with ChAxis.Index, so a late-bound caller can use the same id
        /// on both objects.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(5204)]
        int Index
        {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(5204)]
            get;
        }

        /// <summary>
        /// Parent is typed as ChAxis, which links a label back to an axis. It uses the shared
        /// DispId 5201, the same one ChAxis and ChBorder use for their Parent.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(5201)]
        OWC10.ChAxis Parent
        {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(5201)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }

        /// <summary>
        /// ParentLabel returns another ChCategoryLabel, so labels can be walked upward from one to
        /// the next. Its DispId, 1610743813, comes right after the two ids left free for Index and
        /// Parent.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743813)]
        OWC10.ChCategoryLabel ParentLabel
        {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743813)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }

        /// <summary>
        /// Select uses the same DispId 5036 as ChAxis.Select and takes no arguments.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(5036)]
        void Select();

        /// <summary>
        /// Top, Left, Bottom and Right are all get-only here, unlike ChAxis, where Top and Left can
        /// be set. Their DispIds run one apart, from 1610743815 to 1610743818.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743815)]
        int Top
        {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743815)]
            get;
        }

        [System.Runtime.InteropServices.DispIdAttribute(1610743816)]
        int Left
        {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743816)]
            get;
        }

        [System.Runtime.InteropServices.DispIdAttribute(1610743817)]
        int Bottom
        {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743817)]
            get;
        }

        [System.Runtime.InteropServices.DispIdAttribute(1610743818)]
        int Right
        {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743818)]
            get;
        }

        /// <summary>
        /// ObjectType is read-only and returns the same enum type as ChAxis.ObjectType. It is the
        /// last member, so new members belong after it to keep the earlier native entries in place.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743819)]
        OWC10.ChartSelectionsEnum ObjectType
        {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1610743819)]
            get;
        }
    }
}

/*
 * Declares COM interop types for the OWC10 type library: enumerations whose integer values cross
 * the COM boundary unchanged, the ChartSpaceClass coclass, and the Coordinate, Criteria and
 * DSCEventInfo interfaces. Each ChartSpaceClass method and each interface accessor is extern with
 * InternalCall, so none has a managed body. Because of ComImport, the runtime sends every call to
 * the underlying COM object, matched by its DispId. Callers and the COM side agree only on
 * numbers, so the explicit enum values, Guids and DispIds must stay as written. Warning 1591, for
 * missing XML comments on public members, is disabled here and restored after the namespace.
 */
#pragma warning disable 1591

namespace OWC10
{
    using System.Runtime.InteropServices;
    
    
    /// <summary>
    /// The ChartPivotDataReferenceEnum enumeration.
    /// </summary>
    [Guid("F5B39B3E-1480-11D3-8549-00C04FAC67D7")]
    public enum ChartPivotDataReferenceEnum
    {
        
        /// <summary>
        /// All four members are negative, running from -1 down to -4, and the enum has no 0 member.
        /// So default(ChartPivotDataReferenceEnum) is 0, which matches none of the named
        /// references.
        /// </summary>
        chPivotColumns = -1,
        
        chPivotRows = -2,
        
        chPivotColAggregates = -3,
        
        chPivotRowAggregates = -4,
    }
    
    /// <summary>
    /// The ChartPlotAggregatesEnum enumeration.
    /// </summary>
    [Guid("DA3A3EAC-4E96-11D3-A182-00C04F612970")]
    public enum ChartPlotAggregatesEnum
    {
        
        /// <summary>
        /// Values run from 0 to 4 with no gaps. Because 0 is the None member, an uninitialized
        /// field of this type reads as chPlotAggregatesNone.
        /// </summary>
        chPlotAggregatesNone = 0,
        
        chPlotAggregatesSeries = 1,
        
        chPlotAggregatesCategories = 2,
        
        chPlotAggregatesCharts = 3,
        
        /// <summary>
        /// This is the highest value, 4. A cast such as (ChartPlotAggregatesEnum)5 still compiles
        /// and yields an unnamed value, because C# does not check casts against the member list.
        /// </summary>
        chPlotAggregatesFromTotalOrientation = 4,
    }
    
    /// <summary>
    /// The ChartPresetGradientTypeEnum enumeration.
    /// </summary>
    [Guid("5149883A-3E1C-11D3-831A-00C04F991C70")]
    public enum ChartPresetGradientTypeEnum
    {
        
        /// <summary>
        /// Presets are numbered 1 to 24 in a row, with no 0 member. So
        /// default(ChartPresetGradientTypeEnum) is 0, and Enum.IsDefined returns false for it.
        /// </summary>
        chGradientEarlySunset = 1,
        
        chGradientLateSunset = 2,
        
        chGradientNightfall = 3,
        
        chGradientDaybreak = 4,
        
        chGradientHorizon = 5,
        
        chGradientDesert = 6,
        
        chGradientOcean = 7,
        
        chGradientCalmWater = 8,
        
        chGradientFire = 9,
        
        chGradientFog = 10,
        
        chGradientMoss = 11,
        
        chGradientPeacock = 12,
        
        chGradientWheat = 13,
        
        chGradientParchment = 14,
        
        chGradientMahogany = 15,
        
        chGradientRainbow = 16,
        
        chGradientRainbowII = 17,
        
        chGradientGold = 18,
        
        chGradientGoldII = 19,
        
        chGradientBrass = 20,
        
        chGradientChrome = 21,
        
        chGradientChromeII = 22,
        
        chGradientSilver = 23,
        
        /// <summary>
        /// The largest preset is 24. For example, (ChartPresetGradientTypeEnum)25 has no name, and
        /// its ToString() returns "25" instead of a member name.
        /// </summary>
        chGradientSapphire = 24,
    }
    
    /// <summary>
    /// The ChartPresetTextureEnum enumeration.
    /// </summary>
    [Guid("4B265A8C-3E1C-11D3-831A-00C04F991C70")]
    public enum ChartPresetTextureEnum
    {
        
        /// <summary>
        /// Textures are numbered 1 to 24 in a row, and again there is no 0 member. An uninitialized
        /// field of this type therefore holds an unnamed value until it is assigned.
        /// </summary>
        chTexturePapyrus = 1,
        
        chTextureCanvas = 2,
        
        chTextureDenim = 3,
        
        chTextureWovenMat = 4,
        
        chTextureWaterDroplets = 5,
        
        chTexturePaperBag = 6,
        
        chTextureFishFossil = 7,
        
        chTextureSand = 8,
        
        chTextureGreenMarble = 9,
        
        chTextureWhiteMarble = 10,
        
        chTextureBrownMarble = 11,
        
        chTextureGranite = 12,
        
        chTextureNewsprint = 13,
        
        chTextureRecycledPaper = 14,
        
        chTextureParchment = 15,
        
        chTextureStationery = 16,
        
        chTextureBlueTissuePaper = 17,
        
        chTexturePinkTissuePaper = 18,
        
        chTexturePurpleMesh = 19,
        
        chTextureBouquet = 20,
        
        chTextureCork = 21,
        
        chTextureWalnut = 22,
        
        chTextureOak = 23,
        
        /// <summary>
        /// This is the largest texture value, 24, the same count as the gradient presets. The two
        /// enums are separate types, so a value of one needs an explicit cast to become the other.
        /// </summary>
        chTextureMediumWood = 24,
    }
    
    /// <summary>
    /// The ChartProjectionModeEnum enumeration.
    /// </summary>
    [Guid("31D46402-4141-11D3-82B7-00C04F4C2A96")]
    public enum ChartProjectionModeEnum
    {
        
        /// <summary>
        /// There are only two modes, 0 and 1, so the default value 0 is the perspective member.
        /// </summary>
        chProjectionModePerspective = 0,
        
        chProjectionModeOrthographic = 1,
    }
    
    /// <summary>
    /// The ChartScaleOrientationEnum enumeration.
    /// </summary>
    [Guid("F5B39B23-1480-11D3-8549-00C04FAC67D7")]
    public enum ChartScaleOrientationEnum
    {
        
        /// <summary>
        /// MinMax is 0 and so it is the default for an uninitialized field; MaxMin is 1.
        /// </summary>
        chScaleOrientationMinMax = 0,
        
        chScaleOrientationMaxMin = 1,
    }
    
    /// <summary>
    /// The ChartScaleTypeEnum enumeration.
    /// </summary>
    [Guid("F5B39B24-1480-11D3-8549-00C04FAC67D7")]
    public enum ChartScaleTypeEnum
    {
        
        /// <summary>
        /// Linear is 0 and therefore the default; Logarithmic is 1.
        /// </summary>
        chScaleTypeLinear = 0,
        
        chScaleTypeLogarithmic = 1,
    }
    
    /// <summary>
    /// The ChartSelectionMarksEnum enumeration.
    /// </summary>
    [Guid("3A1470E7-49FF-408A-9A4B-3B12F1EE9408")]
    public enum ChartSelectionMarksEnum
    {
        
        /// <summary>
        /// Values run from 0 to 2. The None member is 0, which is also what
        /// default(ChartSelectionMarksEnum) yields.
        /// </summary>
        chSelectionMarksNone = 0,
        
        chSelectionMarksAll = 1,
        
        chSelectionMarksPivot = 2,
    }
    
    /// <summary>
    /// The ChartSelectionsEnum enumeration.
    /// </summary>
    [Guid("F5B39AE0-1480-11D3-8549-00C04FAC67D7")]
    public enum ChartSelectionsEnum
    {
        
        /// <summary>
        /// None is -1, not 0, so the default value 0 of this enum is chSelectionAxis rather than
        /// chSelectionNone. A check for the None member has to compare against -1.
        /// </summary>
        chSelectionNone = -1,
        
        chSelectionAxis = 0,
        
        chSelectionChart = 1,
        
        chSelectionPlotArea = 2,
        
        chSelectionDataLabels = 3,
        
        chSelectionErrorbars = 4,
        
        chSelectionGridlines = 5,
        
        chSelectionLegend = 6,
        
        chSelectionLegendEntry = 7,
        
        chSelectionPoint = 8,
        
        chSelectionSeries = 9,
        
        chSelectionTitle = 10,
        
        chSelectionTrendline = 11,
        
        chSelectionChartSpace = 12,
        
        chSelectionSurface = 13,
        
        chSelectionField = 14,
        
        /// <summary>
        /// UserDefined is -2 but is declared between 14 and 16; only its value is sent, not its
        /// position. No member has the value 15, so (ChartSelectionsEnum)15 is unnamed.
        /// </summary>
        chSelectionUserDefined = -2,
        
        chSelectionCategoryLabel = 16,
        
        chSelectionDropZone = 17,
        
        /// <summary>
        /// DataLabel, at 18, is a separate member from chSelectionDataLabels at 3. The two names
        /// differ only by the final s, so mixing them up sends a different number.
        /// </summary>
        chSelectionDataLabel = 18,
    }
    
    /// <summary>
    /// The ChartSeriesByEnum enumeration.
    /// </summary>
    [Guid("F5B39B1F-1480-11D3-8549-00C04FAC67D7")]
    public enum ChartSeriesByEnum
    {
        
        /// <summary>
        /// Rows is 0 and therefore the default; Columns is 1. ChartSpaceClass.SetSpreadsheetData
        /// takes a bool SeriesByRows rather than this enum, so a value of this type cannot be
        /// passed to it directly.
        /// </summary>
        chSeriesByRows = 0,
        
        chSeriesByColumns = 1,
    }
    
    /// <summary>
    /// The ChartSizeRepresentsEnum enumeration.
    /// </summary>
    [Guid("F5B39B1D-1480-11D3-8549-00C04FAC67D7")]
    public enum ChartSizeRepresentsEnum
    {
        
        /// <summary>
        /// Width is 0 and therefore the default; Area is 1.
        /// </summary>
        chSizeIsWidth = 0,
        
        chSizeIsArea = 1,
    }
    
    /// <summary>
    /// The ChartSpace class.
    /// </summary>
    [ClassInterface(ClassInterfaceType.None)]
    [Guid("0002E556-0000-0000-C000-000000000046")]
    [ComSourceInterfaces("OWC10.IChartEvents\0\0")]
    [TypeLibType(TypeLibTypeFlags.FCanCreate | TypeLibTypeFlags.FControl)]
    [ComImport()]
    public class ChartSpaceClass : ChChartSpace, ChartSpace, IChartEvents_Event
    {
        
        /// <remarks />
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName]
        [DispId(5020)]
        [TypeLibFunc(((short)(4)))]
        public virtual extern void let_DataSource([In] [MarshalAs(UnmanagedType.Interface)] msdatasrc.DataSource ppidatasource);
        
        /// <remarks />
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(5019)]
        [TypeLibFunc(((short)(64)))]
        public virtual extern void BuildLitChart();
        
        /// <remarks />
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(5018)]
        public virtual extern void Load([In] [MarshalAs(UnmanagedType.BStr)] string Filename);
        
        /// <remarks />
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(5012)]
        public virtual extern void Clear();
        
        /// <remarks />
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(5034)]
        public virtual extern void ShowHelp([In] int iTopic);
        
        /// <remarks />
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(5035)]
        public virtual extern void ExportPicture([In] [MarshalAs(UnmanagedType.BStr)] string Filename = "chart.gif", [In] [MarshalAs(UnmanagedType.BStr)] string FilterName = "gif", [In] int Width = -1, [In] int Height = -1);
        
        /// <remarks />
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(5014)]
        public virtual extern void Refresh();
        
        /// <remarks />
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(5036)]
        public virtual extern void Select();
        
        /// <remarks />
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(5037)]
        public virtual extern void BeginUndo();
        
        /// <remarks />
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(5038)]
        public virtual extern void EndUndo();
        
        /// <remarks />
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(5039)]
        public virtual extern void Undo();
        
        /// <remarks />
        [return: MarshalAs(UnmanagedType.IDispatch)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(5025)]
        public virtual extern object RangeFromPoint([In] int x, [In] int y);
        
        /// <remarks />
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(5047)]
        public virtual extern void SetData([In] ChartDimensionsEnum Dimension, [In] int DataSourceIndex, [In] [Optional] [MarshalAs(UnmanagedType.Struct)] object DataReference);
        
        /// <remarks />
        [return: MarshalAs(UnmanagedType.Interface)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(5054)]
        public virtual extern ChDropZone DropZones([In] ChartDropZonesEnum dz);
        
        /// <remarks />
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [TypeLibFunc(((short)(65)))]
        [DispId(5059)]
        public virtual extern void FieldListAddTo([In] [MarshalAs(UnmanagedType.IUnknown)] object punk, int lPos);
        
        /// <remarks />
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(5073)]
        [TypeLibFunc(((short)(64)))]
        public virtual extern void LocateDataSource();
        
        /// <remarks />
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(5074)]
        public virtual extern void ShowContextMenu([In] int x, [In] int y, [In] [MarshalAs(UnmanagedType.Struct)] object Menu);
        
        /// <remarks />
        [return: MarshalAs(UnmanagedType.Struct)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(5075)]
        public virtual extern object GetPicture([In] [MarshalAs(UnmanagedType.BStr)] string FilterName = "gif", [In] int Width = -1, [In] int Height = -1);
        
        /// <remarks />
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610743916)]
        public virtual extern void SetSpreadsheetData([In] [MarshalAs(UnmanagedType.BStr)] string DataReference, [In] bool SeriesByRows = false);
        
        /// <remarks />
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(5077)]
        public virtual extern void Repaint();
        
        /// <remarks />
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [TypeLibFunc(((short)(1)))]
        [DispId(1610743923)]
        public virtual extern int GetDataSourceIndex([In] ChartDimensionsEnum Dimension);
        
        /// <remarks />
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [TypeLibFunc(((short)(64)))]
        [DispId(1610743926)]
        public virtual extern void ClearUndo();
        
        /// <remarks />
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [TypeLibFunc(((short)(1)))]
        [DispId(1610743931)]
        public virtual extern void OkToBindToControlByName();
    }
    
    /// <summary>
    /// The ChartSpecialDataSourcesEnum enumeration.
    /// </summary>
    [Guid("F5B39AA0-1480-11D3-8549-00C04FAC67D7")]
    public enum ChartSpecialDataSourcesEnum
    {
        
        /// <summary>
        /// The special data source values run from 0 down to -3. chDataBound is the only one that
        /// is not negative, and it is also the default value.
        /// </summary>
        chDataBound = 0,
        
        chDataLiteral = -1,
        
        chDataNone = -2,
        
        chDataLinked = -3,
    }
    
    /// <summary>
    /// The ChartTextureFormatEnum enumeration.
    /// </summary>
    [Guid("37D58D68-3E1C-11D3-831A-00C04F991C70")]
    public enum ChartTextureFormatEnum
    {
        
        /// <summary>
        /// Texture formats run from 1 to 5 with no 0 member, so the default value 0 has no name.
        /// </summary>
        chStack = 1,
        
        chStackScale = 2,
        
        chStretch = 3,
        
        chTile = 4,
        
        chStretchPlot = 5,
    }
    
    /// <summary>
    /// The ChartTexturePlacementEnum enumeration.
    /// </summary>
    [Guid("1BB08AFC-3E1C-11D3-831A-00C04F991C70")]
    public enum ChartTexturePlacementEnum
    {
        
        /// <summary>
        /// Face placements combine like bits: chFront is 1, chEnd is 2 and chSides is 4. chAllFaces
        /// is 7, which is 1|2|4, and the paired members follow the same rule: chFrontEnd 3 = 1|2,
        /// chFrontSides 5 = 1|4, chEndSides 6 = 2|4.
        /// </summary>
        chAllFaces = 7,
        
        chEnd = 2,
        
        chEndSides = 6,
        
        chFront = 1,
        
        chFrontEnd = 3,
        
        chFrontSides = 5,
        
        chSides = 4,
        
        /// <summary>
        /// chProjectFront is 8, outside the 1|2|4 bits, so OR-ing it with a face value gives a
        /// number no member names. The enum has no Flags attribute, so ToString() prints such a
        /// combination, for example 9, as a plain number.
        /// </summary>
        chProjectFront = 8,
    }
    
    /// <summary>
    /// The ChartTickMarkEnum enumeration.
    /// </summary>
    [Guid("F5B39B12-1480-11D3-8549-00C04FAC67D7")]
    public enum ChartTickMarkEnum
    {
        
        /// <summary>
        /// Automatic is 0 and therefore the default; the other tick mark styles run from 1 to 4.
        /// </summary>
        chTickMarkAutomatic = 0,
        
        chTickMarkNone = 1,
        
        chTickMarkInside = 2,
        
        chTickMarkOutside = 3,
        
        chTickMarkCross = 4,
    }
    
    /// <summary>
    /// The ChartTitlePositionEnum enumeration.
    /// </summary>
    [Guid("F5B39B25-1480-11D3-8549-00C04FAC67D7")]
    public enum ChartTitlePositionEnum
    {
        
        /// <summary>
        /// Automatic is 0 and therefore the default; Top, Bottom, Left and Right are 1 to 4 in that
        /// order.
        /// </summary>
        chTitlePositionAutomatic = 0,
        
        chTitlePositionTop = 1,
        
        chTitlePositionBottom = 2,
        
        chTitlePositionLeft = 3,
        
        chTitlePositionRight = 4,
    }
    
    /// <summary>
    /// The ChartTrendlineTypeEnum enumeration.
    /// </summary>
    [Guid("F5B39B26-1480-11D3-8549-00C04FAC67D7")]
    public enum ChartTrendlineTypeEnum
    {
        
        /// <summary>
        /// Exponential is 0, so it, not Linear, is the default value of this enum.
        /// </summary>
        chTrendlineTypeExponential = 0,
        
        chTrendlineTypeLinear = 1,
        
        chTrendlineTypeLogarithmic = 2,
        
        chTrendlineTypePolynomial = 3,
        
        chTrendlineTypePower = 4,
        
        /// <summary>
        /// MovingAverage is the last trend line type, 5. Values run from 0 to 5 with no gaps.
        /// </summary>
        chTrendlineTypeMovingAverage = 5,
    }
    
    /// <summary>
    /// The Coordinate interface.
    /// </summary>
    /// <remarks />
    [Guid("08801567-AFB8-45B0-A076-CC91579EC10E")]
    [TypeLibType(((short)(4288)))]
    [ComImport()]
    public interface Coordinate
    {
        
        /// <remarks />
        [DispId(1610743808)]
        int x
        {
            // There is a getter only, so Coordinate is read-only from managed code. Each read of x
            // is a COM call through DispId 1610743808, not a read of a managed field.
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(1610743808)]
            get;
        }
        
        /// <remarks />
        [DispId(1610743809)]
        int y
        {
            // This works the same way as x. Reading x and then y makes two separate COM calls.
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(1610743809)]
            get;
        }
    }
    
    /// <summary>
    /// The Criteria interface.
    /// </summary>
    [Guid("F5B39B02-1480-11D3-8549-00C04FAC67D7")]
    [TypeLibType(((short)(4288)))]
    [ComImport()]
    public interface Criteria : System.Collections.IEnumerable
    {
        
        /// <summary>
        /// DispId -4 is the standard COM id for a new enumerator. EnumeratorToEnumVariantMarshaler
        /// wraps the returned IEnumVARIANT as an IEnumerator. The new modifier replaces
        /// IEnumerable.GetEnumerator, so a foreach over Criteria enumerates through the COM object.
        /// </summary>
        [DispId(-4)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalTypeRef = typeof(System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler))]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [TypeLibFunc(((short)(1)))]
        new System.Collections.IEnumerator GetEnumerator();
        
        /// <remarks />
        [DispId(1610743809)]
        Spreadsheet Application
        {
            // This returns a Spreadsheet as an interface pointer, which the runtime wraps in a
            // managed object on each call.
            [return: MarshalAs(UnmanagedType.Interface)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(1610743809)]
            get;
        }
        
        /// <remarks />
        [DispId(1610743810)]
        int Count
        {
            // Count is read-only and is fetched from the COM object on every access, so its value
            // can differ between two reads.
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(1610743810)]
            get;
        }
        
        /// <remarks />
        [DispId(1610743811)]
        SheetFilterFunction FilterFunction
        {
            // The getter and setter share DispId 1610743811, as in a COM property pair: one id,
            // called as either a get or a put.
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(1610743811)]
            get;
            // The setter is marked In, so the SheetFilterFunction value is only passed to the COM
            // object, not copied back.
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(1610743811)]
            [param: In]
            set;
        }
        
        /// <remarks />
        [DispId(0)]
        object this[[In] int Index]
        {
            // DispId 0 makes this indexer the COM default member. The item is marshaled as a
            // VARIANT and arrives as object, so callers must cast it to the type they expect.
            [return: MarshalAs(UnmanagedType.Struct)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(0)]
            get;
        }
        
        /// <remarks />
        [DispId(1610743814)]
        Filter Parent
        {
            // This returns a Filter as an interface pointer; like the other interface-typed
            // getters, it makes a COM call on each read.
            [return: MarshalAs(UnmanagedType.Interface)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(1610743814)]
            get;
        }
        
        /// <remarks />
        [DispId(1610743815)]
        bool ShowAll
        {
            // ShowAll is one of the two read-write properties of Criteria, with FilterFunction;
            // both accessors use DispId 1610743815.
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(1610743815)]
            get;
            // The bool is only passed in; the setter returns nothing, so any effect can only be
            // seen by reading ShowAll again.
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(1610743815)]
            [param: In]
            set;
        }
        
        /// <remarks />
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610743817)]
        void Add([In] [MarshalAs(UnmanagedType.BStr)] string Criterion);
    }
    
    /// <summary>
    /// The DSCEventInfo interface.
    /// </summary>
    [Guid("F5B39B06-1480-11D3-8549-00C04FAC67D7")]
    [TypeLibType(((short)(4288)))]
    [ComImport()]
    public interface DSCEventInfo
    {
        
        /// <remarks />
        [DispId(1610743808)]
        DataPage DataPage
        {
            // Only ReturnValue and DisplayAlert can be set on DSCEventInfo; every other member is
            // get-only. DataPage, Section, Error and Connection come back as interface pointers
            // that the runtime wraps in managed objects.
            [return: MarshalAs(UnmanagedType.Interface)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(1610743808)]
            get;
        }
        
        /// <remarks />
        [DispId(1610743809)]
        Section Section
        {
            // This returns a Section as an interface pointer, through a COM call on each read.
            [return: MarshalAs(UnmanagedType.Interface)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(1610743809)]
            get;
        }
        
        /// <remarks />
        [DispId(1610743810)]
        ADODB.Error Error
        {
            // ADODB.Error is an ADO type. Reading Error makes a COM call that returns it as an
            // interface pointer.
            [return: MarshalAs(UnmanagedType.Interface)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(1610743810)]
            get;
        }
        
        /// <remarks />
        [DispId(1610743811)]
        bool ReturnValue
        {
            // ReturnValue is one of the two writable members of DSCEventInfo. Its getter and
            // setter share DispId 1610743811.
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(1610743811)]
            get;
            // The setter passes the bool to the COM object; it is marked In, so nothing is copied
            // back.
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(1610743811)]
            [param: In]
            set;
        }
        
        /// <remarks />
        [DispId(1610743813)]
        int PercentComplete
        {
            // PercentComplete is a read-only int fetched through DispId 1610743813. Its range is
            // decided by the COM side, not by this declaration.
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(1610743813)]
            get;
        }
        
        /// <remarks />
        [DispId(1610743814)]
        DscStatusEnum Status
        {
            // Status is read-only and returns a DscStatusEnum value as the COM side reports it.
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(1610743814)]
            get;
        }
        
        /// <remarks />
        [DispId(1610743815)]
        DscDisplayAlert DisplayAlert
        {
            // DisplayAlert is the second writable member. Its getter and setter share DispId
            // 1610743815.
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(1610743815)]
            get;
            // The setter passes the DscDisplayAlert value to the COM object; it is marked In, so
            // nothing is copied back.
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(1610743815)]
            [param: In]
            set;
        }
        
        /// <remarks />
        [DispId(1610743817)]
        ADODB.Connection Connection
        {
            // This returns an ADODB.Connection as an interface pointer, through DispId 1610743817.
            [return: MarshalAs(UnmanagedType.Interface)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(1610743817)]
            get;
        }
    }
    
    /// <summary>
    /// The DaAttrEnum enumeration.
    /// </summary>
    [Guid("F5B39A83-1480-11D3-8549-00C04FAC67D7")]
    [TypeLibType(((short)(16)))]
    public enum DaAttrEnum
    {
        
        /// <summary>
        /// Values run from 1 to 3 with no 0 member, so default(DaAttrEnum) is unnamed.
        /// </summary>
        daLength = 1,
        
        daPrecision = 2,
        
        daScale = 3,
    }
}

#pragma warning restore 1591

/*
 * Declares the COM-imported dual interface for one chart. It exposes the chart's sub-objects
 * (axes, legend, title, plot area, series), its layout, its 3-D view and lighting settings, and
 * its chart type. It also binds each chart dimension to a data source by index and optional
 * reference. Each member forwards to the underlying COM object through its DispId, and no state is
 * kept on the .NET side.
 */
namespace OWC10 {
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    
    /// <summary>
    /// Because the interface is dual, member declaration order must match the COM vtable, so
    /// members cannot be reordered or inserted freely.
    /// </summary>
    [TypeLibType(4288)]
    [ComImport()]
    [Guid("F5B39AE5-1480-11D3-8549-00C04FAC67D7")]
    public interface ChChart {
        [DispId(1610743808)]
        ChAxes Axes { get; }
        
        [DispId(5004)]
        ChBorder Border { [return: MarshalAs(UnmanagedType.Interface)] get; }
        
        [DispId(1610743810)]
        bool HasLegend { get; set; }
        
        [DispId(1610743812)]
        bool HasTitle { get; set; }
        
        [DispId(1610743814)]
        int WidthRatio { get; set; }
        
        [DispId(1610743816)]
        int HeightRatio { get; set; }
        
        [DispId(5204)]
        int Index { get; }
        
        [DispId(5007)]
        ChInterior Interior { [return: MarshalAs(UnmanagedType.Interface)] get; }
        
        [DispId(1610743820)]
        ChLegend Legend { [return: MarshalAs(UnmanagedType.Interface)] get; }
        
        /// <summary>
        /// The name crosses as a BSTR in both directions, so the COM side receives and returns
        /// length-prefixed wide strings.
        /// </summary>
        [DispId(1610743821)]
        string Name { [return: MarshalAs(UnmanagedType.BStr)] get; [param: MarshalAs(UnmanagedType.BStr)] set; }
        
        /// <summary>
        /// This returns a late-bound IDispatch object rather than a typed interface, so callers
        /// must cast it or use dynamic to reach its members.
        /// </summary>
        [DispId(5201)]
        object Parent { [return: MarshalAs(UnmanagedType.IDispatch)] get; }
        
        [DispId(1610743824)]
        ChPlotArea PlotArea { [return: MarshalAs(UnmanagedType.Interface)] get; }
        
        [DispId(1610743825)]
        ChTitle Title { [return: MarshalAs(UnmanagedType.Interface)] get; }
        
        [DispId(1610743826)]
        double ExtrudeAngle { get; set; }
        
        [DispId(1610743828)]
        double DirectionalLightRotation { get; set; }
        
        [DispId(1610743830)]
        double DirectionalLightInclination { get; set; }
        
        [DispId(1610743832)]
        double DirectionalLightIntensity { get; set; }
        
        [DispId(1610743834)]
        double AmbientLightIntensity { get; set; }
        
        [DispId(1610743836)]
        double LightNormal { get; set; }
        
        [DispId(1610743838)]
        ChartProjectionModeEnum ProjectionMode { get; set; }
        
        [DispId(1610743840)]
        double Inclination { get; set; }
        
        [DispId(1610743842)]
        double Rotation { get; set; }
        
        [DispId(1610743844)]
        int Perspective { get; set; }
        
        [DispId(1610743846)]
        int GapDepth { get; set; }
        
        [DispId(1610743848)]
        bool HasAutoChartDepth { get; set; }
        
        [DispId(1610743850)]
        bool HasAutoAspectRatio { get; set; }
        
        [DispId(1610743852)]
        int ChartDepth { get; set; }
        
        [DispId(1610743854)]
        int AspectRatio { get; set; }
        
        [DispId(5036)]
        void Select();
        
        [DispId(1610743857)]
        double BubbleScale { get; set; }
        
        [DispId(1610743859)]
        int FirstSliceAngle { get; set; }
        
        [DispId(1610743861)]
        int GapWidth { get; set; }
        
        [DispId(1610743863)]
        int HoleSize { get; set; }
        
        [DispId(1610743865)]
        int Overlap { get; set; }
        
        [DispId(1610743867)]
        ChSeriesCollection SeriesCollection { get; }
        
        [DispId(1610743868)]
        ChartSizeRepresentsEnum SizeRepresents { get; set; }
        
        /// <summary>
        /// C# code reaches this as chart[dimension], while IndexerName publishes it to other
        /// languages as Scalings. It is read-only.
        /// </summary>
        [IndexerName("Scalings")]
        [DispId(1610743870)]
        ChScaling this[[In()] ChartDimensionsEnum Dimension] { [return: MarshalAs(UnmanagedType.Interface)] get; }
        
        [DispId(1610743871)]
        ChartChartTypeEnum Type { get; set; }
        
        /// <summary>
        /// DataReference is Optional and marshaled as a VARIANT. When a C# caller leaves it out,
        /// Type.Missing is passed, which reaches COM as a missing argument.
        /// </summary>
        [DispId(1610743873)]
        void SetData([In()] ChartDimensionsEnum Dimension, [In()] int DataSourceIndex, [Optional()] [In()] [MarshalAs(UnmanagedType.Struct)] object DataReference);
        
        /// <summary>
        /// Flag 1 marks this and the next two members as restricted in the type library, but they
        /// remain callable from .NET through this interface.
        /// </summary>
        [TypeLibFunc(1)]
        [DispId(1610743874)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        string GetDataReference([In()] ChartDimensionsEnum Dimension);
        
        [TypeLibFunc(1)]
        [DispId(1610743875)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int GetDataSourceIndex([In()] ChartDimensionsEnum Dimension);
        
        /// <summary>
        /// Both outputs come back as VARIANTs boxed into object, so DataSourceIndex must be
        /// converted before it can be used as a number.
        /// </summary>
        [TypeLibFunc(1)]
        [DispId(1610743876)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void GetData([In()] ChartDimensionsEnum Dimension, [MarshalAs(UnmanagedType.Struct)] out object DataSourceIndex, [MarshalAs(UnmanagedType.Struct)] out object DataReference);
        
        /// <summary>
        /// The hidden typelib flag only keeps this out of type browsers, and the getter is still
        /// callable.
        /// </summary>
        [DispId(1610743877)]
        int LayerCount { [TypeLibFunc(64)] get; }
        
        [DispId(1610743878)]
        int Top { get; set; }
        
        [DispId(1610743880)]
        int Left { get; set; }
        
        /// <summary>
        /// Only Top and Left are settable, while Bottom and Right are read-only here.
        /// </summary>
        [DispId(1610743882)]
        int Bottom { get; }
        
        [DispId(1610743883)]
        int Right { get; }
        
        [DispId(1610743884)]
        int TypeFlags { [TypeLibFunc(1)] get; }
        
        /// <summary>
        /// DataReference is passed as a BSTR, and SeriesByRows is false when the caller leaves it
        /// out.
        /// </summary>
        [DispId(1610743885)]
        void SetSpreadsheetData([In()] [MarshalAs(UnmanagedType.BStr)] string DataReference, [In()] bool SeriesByRows = false);
        
        [DispId(1610743886)]
        void DuplicateFormat();
        
        [DispId(1610743887)]
        ChartSelectionsEnum ObjectType { get; }
    }
}

/*
 * Declares managed views of COM chart-formatting objects so .NET code can drive them: fonts, fill
 * interiors, lines, gridlines, legends with their entry collection and entries, and a format map.
 * None of these interfaces has a managed body. ComImport together with InternalCall means every
 * property access or method call is forwarded by the runtime to the underlying COM object, which
 * is identified through each interface's Guid. In this file, objects are reached by navigation. A
 * legend hands out its border, font, interior and entries, an entry hands out its font, and
 * gridlines hand out their line and parent axis. Declaration order, Guids and DispIds must match
 * the COM side, or calls reach the wrong member.
 */
namespace OWC10 {
    using System.Runtime.InteropServices;
    using ADODB;
    using System.Runtime.InteropServices.ComTypes;
    using System;
    using System.Collections;
    using System.Reflection;
    
    
    /// <summary>
    /// Font settings for a chart element, handed out by ChLegend.Font and ChLegendEntry.Font. The
    /// Guid is the interface ID the runtime asks for when a COM object is cast to this type, so
    /// changing it makes that cast fail. Keep it and the TypeLibType flags exactly as they are.
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.GuidAttribute("F5B39A86-1480-11D3-8549-00C04FAC67D7")]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(4288)))]
    [System.Reflection.DefaultMemberAttribute("Name")]
    public interface ChFont {
        
        /// <summary>
        /// The getter and setter share DispId 3 because COM treats them as the get and put halves
        /// of one property. The accessor that is called decides which half is invoked.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(((int)(3)))]
        bool Bold {
            [System.Runtime.InteropServices.DispIdAttribute(((int)(3)))]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            // In() marks the new value as flowing to the COM object only. Nothing is copied back
            // through the setter argument.
            [System.Runtime.InteropServices.DispIdAttribute(((int)(3)))]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In()]
            set;
        }
        
        /// <summary>
        /// Color is typed as object and marshalled as Struct, which for an object means a VARIANT.
        /// The managed side therefore accepts any value and passes it on, and callers must check
        /// the runtime type of what they read back before converting it.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743810)]
        object Color {
            [System.Runtime.InteropServices.DispIdAttribute(1610743810)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(1610743810)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In()]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
            set;
        }
        
        /// <summary>
        /// Italic follows the same pattern as Bold: a bool in both directions, with one DispId for
        /// get and put.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(4)]
        bool Italic {
            [System.Runtime.InteropServices.DispIdAttribute(4)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(4)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In()]
            set;
        }
        
        /// <summary>
        /// Name uses DispId 0, the dispatch default member, so late-bound code that treats the font
        /// as a plain value reaches this property. BStr marshalling converts between the managed
        /// string and a COM BSTR in both accessors.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0)]
        string Name {
            [System.Runtime.InteropServices.DispIdAttribute(0)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(0)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In()]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            set;
        }
        
        /// <summary>
        /// Size is a plain int with no managed range check. Any value, including zero or a negative
        /// number, goes straight to the COM object, which alone decides whether to accept it.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(2)]
        int Size {
            [System.Runtime.InteropServices.DispIdAttribute(2)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(2)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In()]
            set;
        }
        
        /// <summary>
        /// An enum crosses the boundary as its numeric value, so a cast number that matches no
        /// named member is still sent unchanged.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(5)]
        UnderlineStyleEnum Underline {
            [System.Runtime.InteropServices.DispIdAttribute(5)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(5)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In()]
            set;
        }
    }

    /// <summary>
    /// Format map exposing only its Segments collection. It has no setters, so from this interface
    /// the only step is down to the returned ChSegments object.
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.GuidAttribute("BEAE3F40-6FB5-11D2-A8FF-00C04FAC6830")]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(4288)))]
    public interface ChFormatMap {
        
        /// <summary>
        /// Interface marshalling wraps the returned COM pointer in a runtime-callable wrapper typed
        /// as ChSegments. The cast behind it fails with an InvalidCastException if the object does
        /// not support that interface.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743808)]
        ChSegments Segments {
            [System.Runtime.InteropServices.DispIdAttribute(1610743808)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }
    }

    /// <summary>
    /// Gridlines of an axis. Parent leads up to the ChAxis, and Line leads down to the ChLine
    /// holding their color, dash style, weight and miter.
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.GuidAttribute("F5B39AC4-1480-11D3-8549-00C04FAC67D7")]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(4288)))]
    public interface ChGridlines {
        
        /// <summary>
        /// Line is read-only. To restyle the gridlines, change the ChLine object it returns rather
        /// than replacing it.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(5205)]
        ChLine Line {
            [System.Runtime.InteropServices.DispIdAttribute(5205)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }
        
        /// <summary>
        /// Parent is typed as ChAxis, so unlike ChLegend.Parent no cast is needed to use the
        /// result.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(5201)]
        ChAxis Parent {
            [System.Runtime.InteropServices.DispIdAttribute(5201)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }
        
        /// <summary>
        /// Select shares DispId 5036 with ChLegend.Select and ChLegendEntry.Select. Late-bound code
        /// can therefore invoke it through one dispatch ID on any of these objects.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(5036)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Select();
        
        /// <summary>
        /// ObjectType is read-only and returns a ChartSelectionsEnum. ChLegend and ChLegendEntry
        /// expose a property of the same name and type, so their results can be compared directly.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743811)]
        ChartSelectionsEnum ObjectType {
            [System.Runtime.InteropServices.DispIdAttribute(1610743811)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
    }

    /// <summary>
    /// Fill of a chart element. Color and BackColor are read-write, but every other fill attribute
    /// has only a getter: pattern, fill type, gradient and texture settings. On this interface
    /// those attributes change only through the Set methods at the end, each of which takes a
    /// related group of values in one call.
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.GuidAttribute("56C833A6-3E1C-11D3-831A-00C04F991C70")]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(4288)))]
    public interface ChInterior {
        
        /// <summary>
        /// Color is marshalled as a VARIANT, like ChFont.Color. Any object is passed through, and
        /// the value read back needs a type check before use.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743808)]
        object Color {
            [System.Runtime.InteropServices.DispIdAttribute(1610743808)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(1610743808)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In()]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
            set;
        }
        
        /// <summary>
        /// DefaultColor has no setter. It can be read and compared with Color but cannot be
        /// assigned through this interface.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743810)]
        object DefaultColor {
            [System.Runtime.InteropServices.DispIdAttribute(1610743810)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
            get;
        }
        
        /// <summary>
        /// BackColor is writable directly and is also an optional argument of SetPatterned and
        /// SetTwoColorGradient, so it can be changed in either way.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743811)]
        object BackColor {
            [System.Runtime.InteropServices.DispIdAttribute(1610743811)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(1610743811)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In()]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
            set;
        }
        
        /// <summary>
        /// Pattern has the same enum type as the first argument of SetPatterned. A value read here
        /// can be passed back to SetPatterned to set the same pattern again.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743813)]
        ChartPatternTypeEnum Pattern {
            [System.Runtime.InteropServices.DispIdAttribute(1610743813)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// FillType has no setter, and no Set method here takes a ChartFillTypeEnum, so on this
        /// interface it can only be read.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743814)]
        ChartFillTypeEnum FillType {
            [System.Runtime.InteropServices.DispIdAttribute(1610743814)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// PresetGradientType matches the third argument of SetPresetGradient.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743815)]
        ChartPresetGradientTypeEnum PresetGradientType {
            [System.Runtime.InteropServices.DispIdAttribute(1610743815)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// GradientStyle's enum is the first argument of SetPresetGradient, SetOneColorGradient and
        /// SetTwoColorGradient.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743816)]
        ChartGradientStyleEnum GradientStyle {
            [System.Runtime.InteropServices.DispIdAttribute(1610743816)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// GradientVariant's enum is the second argument of the same three gradient methods.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743817)]
        ChartGradientVariantEnum GradientVariant {
            [System.Runtime.InteropServices.DispIdAttribute(1610743817)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// GradientDegree is a double and matches the third argument of SetOneColorGradient. No
        /// other method here takes it.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743818)]
        double GradientDegree {
            [System.Runtime.InteropServices.DispIdAttribute(1610743818)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// No Set method on this interface takes a ChartPresetTextureEnum, so PresetTexture can be
        /// read here but not chosen.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743819)]
        ChartPresetTextureEnum PresetTexture {
            [System.Runtime.InteropServices.DispIdAttribute(1610743819)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// TextureName is returned as a BSTR converted to a managed string and has no setter.
        /// SetTextured takes its texture as an object argument instead.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743820)]
        string TextureName {
            [System.Runtime.InteropServices.DispIdAttribute(1610743820)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
        }
        
        /// <summary>
        /// TextureFormat matches the second argument of SetTextured, which defaults to chTile when
        /// that argument is omitted.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743821)]
        ChartTextureFormatEnum TextureFormat {
            [System.Runtime.InteropServices.DispIdAttribute(1610743821)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// TextureStackUnit matches SetTextured's stackUnit argument, which defaults to 0.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743822)]
        double TextureStackUnit {
            [System.Runtime.InteropServices.DispIdAttribute(1610743822)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// TexturePlacement matches the last argument of SetTextured, which defaults to chAllFaces.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743823)]
        ChartTexturePlacementEnum TexturePlacement {
            [System.Runtime.InteropServices.DispIdAttribute(1610743823)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Only patternType is required. Color and BackColor are optional VARIANT arguments, and
        /// when a C# caller omits them the compiler passes Type.Missing. For example,
        /// SetPatterned(p) sends p followed by two missing arguments, not two null colors.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743824)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SetPatterned([System.Runtime.InteropServices.In()] ChartPatternTypeEnum patternType, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object Color, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object BackColor);
        
        /// <summary>
        /// All three arguments are required and have no defaults. The parameter order is style,
        /// variant, then preset, which differs from the order of the matching getters above.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743825)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SetPresetGradient([System.Runtime.InteropServices.In()] ChartGradientStyleEnum GradientStyle, [System.Runtime.InteropServices.In()] ChartGradientVariantEnum gradientVarient, [System.Runtime.InteropServices.In()] ChartPresetGradientTypeEnum gradientPreset);
        
        /// <summary>
        /// Only textureFile is required. SetTextured(f) sends (f, chTile, 0, chAllFaces). Those
        /// defaults are compiled into each calling assembly, so editing them here affects only
        /// callers compiled afterwards.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743826)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SetTextured([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object textureFile, [System.Runtime.InteropServices.In()] ChartTextureFormatEnum TextureFormat = ChartTextureFormatEnum.chTile, [System.Runtime.InteropServices.In()] double stackUnit = 0, [System.Runtime.InteropServices.In()] ChartTexturePlacementEnum TexturePlacement = ChartTexturePlacementEnum.chAllFaces);
        
        /// <summary>
        /// Style, variant and degree are required, while Color is an optional VARIANT that is sent
        /// as Type.Missing when omitted.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743827)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SetOneColorGradient([System.Runtime.InteropServices.In()] ChartGradientStyleEnum GradientStyle, [System.Runtime.InteropServices.In()] ChartGradientVariantEnum GradientVariant, [System.Runtime.InteropServices.In()] double GradientDegree, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object Color);
        
        /// <summary>
        /// Every argument is optional, so SetSolid() with no arguments is valid and sends only a
        /// missing Color.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743828)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SetSolid([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object Color);
        
        /// <summary>
        /// Style and variant are required. Color and BackColor are optional VARIANTs, so either can
        /// be omitted on its own by using named arguments.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743829)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SetTwoColorGradient([System.Runtime.InteropServices.In()] ChartGradientStyleEnum GradientStyle, [System.Runtime.InteropServices.In()] ChartGradientVariantEnum GradientVariant, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object Color, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object BackColor);
    }

    /// <summary>
    /// Chart legend and the hub for its border, font, interior and entry collection. Position, Top
    /// and Left are writable, but Bottom and Right have only getters, so on this interface the
    /// legend is placed through Position, Top and Left.
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.GuidAttribute("F5B39AEC-1480-11D3-8549-00C04FAC67D7")]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(4288)))]
    public interface ChLegend {
        
        /// <summary>
        /// Border returns a ChBorder wrapper and has no setter, so border changes go through the
        /// returned object.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(5004)]
        ChBorder Border {
            [System.Runtime.InteropServices.DispIdAttribute(5004)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }
        
        /// <summary>
        /// Font carries DispId 5200, the same as ChLegendEntry.Font. The legend font and each entry
        /// font are reached through separate objects.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(5200)]
        ChFont Font {
            [System.Runtime.InteropServices.DispIdAttribute(5200)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }
        
        /// <summary>
        /// Interior returns the ChInterior described above, so the legend fill is set through its
        /// Color, BackColor and Set methods.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(5007)]
        ChInterior Interior {
            [System.Runtime.InteropServices.DispIdAttribute(5007)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }
        
        /// <summary>
        /// LegendEntries is the way down to individual entries: index it or enumerate it to get
        /// ChLegendEntry objects.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743811)]
        ChLegendEntries LegendEntries {
            [System.Runtime.InteropServices.DispIdAttribute(1610743811)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }
        
        /// <summary>
        /// Unlike the typed Parent properties elsewhere in this file, this one is marshalled as
        /// IDispatch and typed as object. Callers must cast it, which throws InvalidCastException
        /// if the COM object lacks the target interface, or use late binding.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(5201)]
        object Parent {
            [System.Runtime.InteropServices.DispIdAttribute(5201)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)]
            get;
        }
        
        /// <summary>
        /// Position takes a ChartLegendPositionEnum and passes any numeric value through unchecked,
        /// like the other enum setters.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743813)]
        ChartLegendPositionEnum Position {
            [System.Runtime.InteropServices.DispIdAttribute(1610743813)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(1610743813)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In()]
            set;
        }
        
        /// <summary>
        /// This Select has the same DispId and signature as the one on gridlines and legend
        /// entries.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(5036)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Select();
        
        /// <summary>
        /// Top and Left are ints passed to the COM object without range checks, so negative values
        /// are not rejected on the managed side.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743816)]
        int Top {
            [System.Runtime.InteropServices.DispIdAttribute(1610743816)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(1610743816)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In()]
            set;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(1610743818)]
        int Left {
            [System.Runtime.InteropServices.DispIdAttribute(1610743818)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(1610743818)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In()]
            set;
        }
        
        /// <summary>
        /// Bottom has no setter and can only be read.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743820)]
        int Bottom {
            [System.Runtime.InteropServices.DispIdAttribute(1610743820)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Right is likewise read-only, so the legend's far edges cannot be written through this
        /// interface.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743821)]
        int Right {
            [System.Runtime.InteropServices.DispIdAttribute(1610743821)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// ObjectType is read-only and matches the same property on ChGridlines and ChLegendEntry.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743822)]
        ChartSelectionsEnum ObjectType {
            [System.Runtime.InteropServices.DispIdAttribute(1610743822)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
    }

    /// <summary>
    /// Collection of legend entries. Count and the int indexer give positional access, the
    /// IEnumerable base lets it be used in foreach, and Parent leads back to the owning ChLegend.
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.GuidAttribute("F5B39AB8-1480-11D3-8549-00C04FAC67D7")]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(4288)))]
    public interface ChLegendEntries : System.Collections.IEnumerable {
        
        /// <summary>
        /// DispId -4 is the standard COM new-enum ID. The custom marshaler wraps the returned COM
        /// enumerator as a managed IEnumerator, and new hides IEnumerable.GetEnumerator so foreach
        /// calls this member. Items arrive as object and must be cast to ChLegendEntry.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(-4)]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(1)))]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=1.0.3300.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        new System.Collections.IEnumerator GetEnumerator();
        
        /// <summary>
        /// Count is read live from the COM object on each access, since it has no managed storage.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743809)]
        int Count {
            [System.Runtime.InteropServices.DispIdAttribute(1610743809)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// The indexer uses DispId 0, the default member, so late-bound code can index the
        /// collection directly. Index is not checked on the managed side, so an out-of-range value
        /// surfaces as the exception mapped from the failing HRESULT.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0)]
        ChLegendEntry this[[System.Runtime.InteropServices.In()] int Index] {
            [System.Runtime.InteropServices.DispIdAttribute(0)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }
        
        /// <summary>
        /// Parent is typed as ChLegend, so unlike ChLegend.Parent no cast is needed.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(5201)]
        ChLegend Parent {
            [System.Runtime.InteropServices.DispIdAttribute(5201)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }
    }

    /// <summary>
    /// Single legend entry, reached through the ChLegendEntries indexer or its enumerator. Visible
    /// is the only writable property. Text is styled through Font, and every position value is
    /// read-only.
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.GuidAttribute("F5B39AB9-1480-11D3-8549-00C04FAC67D7")]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(4288)))]
    public interface ChLegendEntry {
        
        /// <summary>
        /// Font returns the entry's own ChFont object, separate from the legend-wide one.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(5200)]
        ChFont Font {
            [System.Runtime.InteropServices.DispIdAttribute(5200)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }
        
        /// <summary>
        /// Visible is the only setter on this interface, so hiding or showing an entry is the
        /// single change made here directly.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743809)]
        bool Visible {
            [System.Runtime.InteropServices.DispIdAttribute(1610743809)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(1610743809)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In()]
            set;
        }
        
        /// <summary>
        /// Index is read-only, so an entry cannot be reordered by assigning it.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(5204)]
        int Index {
            [System.Runtime.InteropServices.DispIdAttribute(5204)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Parent skips the collection and returns the owning ChLegend directly, typed rather than
        /// as object.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(5201)]
        ChLegend Parent {
            [System.Runtime.InteropServices.DispIdAttribute(5201)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }
        
        /// <summary>
        /// Select matches the shared DispId 5036 used by gridlines and legends.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(5036)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Select();
        
        /// <summary>
        /// PivotObject is marshalled as IDispatch and typed as object. It must be cast or used
        /// late-bound, and a cast to an interface the object lacks throws InvalidCastException.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743814)]
        object PivotObject {
            [System.Runtime.InteropServices.DispIdAttribute(1610743814)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)]
            get;
        }
        
        /// <summary>
        /// Top, Left, Bottom and Right of an entry all have only getters, so an entry's bounds can
        /// be measured but not moved through this interface.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743815)]
        int Top {
            [System.Runtime.InteropServices.DispIdAttribute(1610743815)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(1610743816)]
        int Left {
            [System.Runtime.InteropServices.DispIdAttribute(1610743816)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(1610743817)]
        int Bottom {
            [System.Runtime.InteropServices.DispIdAttribute(1610743817)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(1610743818)]
        int Right {
            [System.Runtime.InteropServices.DispIdAttribute(1610743818)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// ObjectType is read-only, like the same property on ChLegend and ChGridlines.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743819)]
        ChartSelectionsEnum ObjectType {
            [System.Runtime.InteropServices.DispIdAttribute(1610743819)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
    }

    /// <summary>
    /// Line formatting returned by ChGridlines.Line: color, dash style, weight and miter.
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.GuidAttribute("966CCC26-4469-11D3-8324-00C04F991C70")]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(4288)))]
    public interface ChLine {
        
        /// <summary>
        /// Color is a VARIANT in both directions, so the value read back needs a type check before
        /// conversion.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743808)]
        object Color {
            [System.Runtime.InteropServices.DispIdAttribute(1610743808)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(1610743808)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In()]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
            set;
        }
        
        /// <summary>
        /// DashStyle takes and returns a ChartLineDashStyleEnum under one shared DispId.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743810)]
        ChartLineDashStyleEnum DashStyle {
            [System.Runtime.InteropServices.DispIdAttribute(1610743810)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(1610743810)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In()]
            set;
        }
        
        /// <summary>
        /// Weight is declared as explicit get_Weight and set_Weight methods instead of a property
        /// because its getter returns object while its setter takes LineWeightEnum, and a C#
        /// property must have a single type. SpecialName marks them as accessor methods, and both
        /// share DispId 1610743812 as one COM property.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743812)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
        object get_Weight();

        /// <summary>
        /// Write the weight with set_Weight and read it with get_Weight. Check the type of the
        /// returned object before converting it, because it comes back as a VARIANT rather than as
        /// the enum.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743812)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void set_Weight([System.Runtime.InteropServices.In()] LineWeightEnum LineWeight);
        
        /// <summary>
        /// Miter takes and returns a ChartLineMiterEnum, with any numeric value passed through
        /// unchecked.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743814)]
        ChartLineMiterEnum Miter {
            [System.Runtime.InteropServices.DispIdAttribute(1610743814)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(1610743814)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In()]
            set;
        }
    }
}

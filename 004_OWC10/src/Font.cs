/*
 * Declares the COM font interface of a spreadsheet. Apart from Application and Parent, each
 * attribute is a pair of SpecialName methods rather than a C# property. The getter returns a
 * VARIANT boxed as object, while the setter takes a typed bool, int, double, string, enum or
 * VARIANT, and C# property accessors cannot differ in type. The getter and setter of an attribute
 * share one dispatch id. Their declared order fixes the interface's vtable slots, so moving or
 * removing any method shifts every later call.
 */
namespace OWC10 {
    using global::System.Runtime.CompilerServices;
    using global::System.Runtime.InteropServices;
    
    
    [ComImport()]
    [TypeLibTypeAttribute(((short)(4288)))]
    [GuidAttribute("6F5A761A-0AC7-4DED-9A6B-A3547FD7B7BB")]
    public interface Font {
        
        [DispId(1610743808)]
        Spreadsheet Application {
            [DispId(1610743808)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
        
        /// <summary>
        /// The result is the VARIANT converted by interop, not a bool. Callers must test or cast
        /// it, because its runtime type is whatever the unmanaged side stores.
        /// </summary>
        [DispId(3)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        [return: MarshalAs(UnmanagedType.Struct)]
        object get_Bold();
        
        [DispId(3)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        void set_Bold([In()] bool Bold);
        
        [DispId(1610743811)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        [return: MarshalAs(UnmanagedType.Struct)]
        object get_Color();
        
        /// <summary>
        /// Color is passed by reference as a VARIANT, so the caller needs a variable, for example
        /// object c = 255; font.set_Color(ref c). ColorIndex below takes a plain int instead.
        /// </summary>
        [DispId(1610743811)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        void set_Color([In()] [MarshalAs(UnmanagedType.Struct)] ref object Color);
        
        [DispId(1610743813)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        [return: MarshalAs(UnmanagedType.Struct)]
        object get_ColorIndex();
        
        [DispId(1610743813)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        void set_ColorIndex([In()] int ColorIndex);
        
        [DispId(4)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        [return: MarshalAs(UnmanagedType.Struct)]
        object get_Italic();
        
        [DispId(4)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        void set_Italic([In()] bool Italic);
        
        [DispId(1610743817)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        [return: MarshalAs(UnmanagedType.Struct)]
        object get_Name();
        
        [DispId(1610743817)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        void set_Name([In()] [MarshalAs(UnmanagedType.BStr)] string Name);
        
        /// <summary>
        /// Parent is marshalled as IDispatch and typed only as object, so callers must cast it or
        /// use late binding to reach its members.
        /// </summary>
        [DispId(1610743819)]
        object Parent {
            [DispId(1610743819)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.IDispatch)]
            get;
        }
        
        [DispId(2)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        [return: MarshalAs(UnmanagedType.Struct)]
        object get_Size();
        
        [DispId(2)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        void set_Size([In()] double Size);
        
        [DispId(5)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        [return: MarshalAs(UnmanagedType.Struct)]
        object get_Underline();
        
        /// <summary>
        /// The setter takes XlUnderlineStyle while get_Underline returns an object, so reading the
        /// style back needs a cast from the boxed value.
        /// </summary>
        [DispId(5)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        void set_Underline([In()] XlUnderlineStyle UnderlineStyle);
    }
}

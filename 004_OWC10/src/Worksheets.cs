/*
 * Declares the managed view of a COM collection of worksheets that can be counted, indexed,
 * enumerated and changed through a runtime-callable wrapper. Indexing and Add return items as
 * untyped IDispatch objects, so callers cast them to Worksheet, which makes the runtime query the
 * native object for that interface.
 */
namespace OWC10 {
  using System;
  using System.Collections;
  using System.Runtime.CompilerServices;
  using System.Runtime.InteropServices;


  /// <summary>
  /// As with Worksheet, the GUID must match the native interface, and because calls bind to vtable
  /// slots in declaration order, members must keep their order.
  /// </summary>
  [TypeLibType(4288)]
  [Guid("F5B39BA8-1480-11D3-8549-00C04FAC67D7")]
  [ComImport]
  public interface Worksheets : IEnumerable {
    /// <summary>
    /// -4 is the standard COM dispatch ID for a collection's enumerator. The custom marshaler wraps
    /// the native IEnumVARIANT as an IEnumerator, so foreach works over the sheets, and new hides
    /// the inherited IEnumerable method.
    /// </summary>
    [DispId(-4)]
    [TypeLibFunc(1)]
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=1.0.3300.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
    new IEnumerator GetEnumerator();

    [DispId(1610743809)]
    Spreadsheet Application { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610743809)] [return: MarshalAs(UnmanagedType.Interface)] get; }
    [DispId(1610743810)]
    int Count { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610743810)] get; }
    /// <summary>
    /// DispId 0 makes this the default member. Index crosses as a VARIANT, so which keys are
    /// accepted is decided by the native side.
    /// </summary>
    [DispId(0)]
    object this[[In, MarshalAs(UnmanagedType.Struct)] object Index] { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0)] [return: MarshalAs(UnmanagedType.IDispatch)] get; }
    [DispId(1610743812)]
    Workbook Parent { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610743812)] [return: MarshalAs(UnmanagedType.Interface)] get; }
    /// <summary>
    /// Unlike Worksheet.Visible, this value is an untyped VARIANT in both directions.
    /// </summary>
    [DispId(1610743813)]
    object Visible { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610743813)] [return: MarshalAs(UnmanagedType.Struct)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610743813)] [param: In, MarshalAs(UnmanagedType.Struct)] set; }
    /// <summary>
    /// All four arguments are optional and passed by value; the Count parameter here is separate
    /// from the Count property.
    /// </summary>
    [DispId(1610743815)]
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    [return: MarshalAs(UnmanagedType.IDispatch)]
    object Add([In, Optional, MarshalAs(UnmanagedType.Struct)] object Before, [In, Optional, MarshalAs(UnmanagedType.Struct)] object After, [In, Optional, MarshalAs(UnmanagedType.Struct)] object Count, [In, Optional, MarshalAs(UnmanagedType.Struct)] object Type);
    [DispId(1610743816)]
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    void Copy([In, Optional, MarshalAs(UnmanagedType.Struct)] object Before, [In, Optional, MarshalAs(UnmanagedType.Struct)] object After);
    [DispId(1610743817)]
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    void Delete();
    [DispId(1610743818)]
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    void Move([In, Optional, MarshalAs(UnmanagedType.Struct)] object Before, [In, Optional, MarshalAs(UnmanagedType.Struct)] object After);
    [DispId(1610743819)]
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    void Select([In, Optional, MarshalAs(UnmanagedType.Struct)] object Replace);
  }
}

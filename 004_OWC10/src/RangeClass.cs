/*
 * Declares a creatable COM coclass that wraps a spreadsheet range object. Creating it with new
 * makes the runtime instantiate the native object by the CLSID in its Guid attribute. Every member
 * is extern, so each call is forwarded to that object and runs no managed code. Navigation methods
 * such as Find, get_End, get_Offset, get_Item and get_Range return further Range interfaces, so
 * callers move across a sheet by chaining calls. Properties appear as get_/set_ pairs that share
 * one DispId, and IRangeEvents notifications are exposed through IRangeEvents_Event.
 */
namespace OWC10 {
    using System.Runtime.InteropServices;

    /// <summary>
    /// ClassInterfaceType.None means no managed class interface is generated, so callers reach
    /// these members through the _Range or Range interfaces this class implements.
    /// </summary>
    [ComImport()]
    [Guid("19A4E1A0-9334-4EB0-BD78-0AE080B8B4A7")]
    [ClassInterface(ClassInterfaceType.None)]
    [ComSourceInterfaces(typeof(IRangeEvents))]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    public class RangeClass : _Range, Range, IRangeEvents_Event, System.Collections.IEnumerable {
        
        /// <summary>
        /// DispId -4 is the standard COM new-enum id. The custom marshaler wraps the returned
        /// IEnumVARIANT as an IEnumerator, which is what lets foreach walk the range. FRestricted
        /// hides the method from script clients.
        /// </summary>
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalTypeRef=typeof(System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler))]
        [DispId(-4)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public extern virtual System.Collections.IEnumerator GetEnumerator();
        
        [DispId(1610743808)]
        public extern virtual void Activate();
        
        /// <summary>
        /// Each argument is an optional VARIANT passed by reference. Pass System.Type.Missing for
        /// any argument that should take the native default.
        /// </summary>
        [DispId(1610743809)]
        public extern virtual void AutoFilter([In, Optional, MarshalAs(UnmanagedType.Struct)] ref object Field, [In, Optional, MarshalAs(UnmanagedType.Struct)] ref object Criteria1, [In, Optional, MarshalAs(UnmanagedType.Struct)] ref object Operator, [In, Optional, MarshalAs(UnmanagedType.Struct)] ref object Criteria2, [In, Optional, MarshalAs(UnmanagedType.Struct)] ref object VisibleDropDown);
        
        [DispId(1610743810)]
        public extern virtual void AutoFit();
        
        /// <summary>
        /// When the caller omits them, Weight falls back to xlThin and ColorIndex to
        /// xlColorIndexAutomatic. LineStyle and Color are by-value VARIANTs, so they accept any
        /// value the native side can coerce.
        /// </summary>
        [DispId(1610743811)]
        public extern virtual void BorderAround([In, Optional, MarshalAs(UnmanagedType.Struct)] object LineStyle, [In, Optional, DefaultParameterValue(XlBorderWeight.xlThin)] XlBorderWeight Weight, [In, Optional, DefaultParameterValue(XlColorIndex.xlColorIndexAutomatic)] XlColorIndex ColorIndex, [In, Optional, MarshalAs(UnmanagedType.Struct)] object Color);
        
        [DispId(1610743812)]
        public extern virtual void Calculate();
        
        [DispId(1610743813)]
        public extern virtual void Clear();
        
        [DispId(1610743814)]
        public extern virtual void ClearFormats();
        
        [DispId(1610743815)]
        public extern virtual void ClearContents();
        
        [DispId(1610743816)]
        public extern virtual void Copy([In, Optional, MarshalAs(UnmanagedType.Struct)] object Destination);
        
        /// <summary>
        /// Data is marshaled as a raw IUnknown, so the recordset object reference is handed over
        /// unchanged. The int result is whatever count the native method reports.
        /// </summary>
        [DispId(1610743817)]
        public extern virtual int CopyFromRecordset([In, MarshalAs(UnmanagedType.IUnknown)] object Data, [In, Optional, MarshalAs(UnmanagedType.Struct)] object MaxRows, [In, Optional, MarshalAs(UnmanagedType.Struct)] object MaxColumns);
        
        [DispId(1610743818)]
        public extern virtual void Cut([In, Optional, MarshalAs(UnmanagedType.Struct)] object Destination);
        
        /// <summary>
        /// Shift is passed by reference as a VARIANT, so the native call can write back into the
        /// caller's variable.
        /// </summary>
        [DispId(1610743819)]
        public extern virtual void Delete([In, Optional, MarshalAs(UnmanagedType.Struct)] ref object Shift);
        
        [DispId(1610743820)]
        public extern virtual void FillDown();
        
        [DispId(1610743821)]
        public extern virtual void FillRight();
        
        /// <summary>
        /// Find is the only search member with a fixed DispId. SearchDirection is a typed enum with
        /// default xlNext, while the other options are optional ref VARIANTs. FindNext and
        /// FindPrevious continue a search from the After cell.
        /// </summary>
        [DispId(1702)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public extern virtual Range Find([In, MarshalAs(UnmanagedType.Struct)] object What, [In, Optional, MarshalAs(UnmanagedType.Struct)] ref object After, [In, Optional, MarshalAs(UnmanagedType.Struct)] ref object LookIn, [In, Optional, MarshalAs(UnmanagedType.Struct)] ref object LookAt, [In, Optional, MarshalAs(UnmanagedType.Struct)] ref object SearchOrder, [In, Optional, DefaultParameterValue(XlSearchDirection.xlNext)] XlSearchDirection SearchDirection, [In, Optional, MarshalAs(UnmanagedType.Struct)] ref object MatchCase, [In, Optional, MarshalAs(UnmanagedType.Struct)] ref object MatchByte);
        
        [DispId(1610743823)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public extern virtual Range FindNext([In, Optional, MarshalAs(UnmanagedType.Struct)] ref object After);
        
        [DispId(1610743824)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public extern virtual Range FindPrevious([In, Optional, MarshalAs(UnmanagedType.Struct)] ref object After);
        
        [DispId(1610743825)]
        public extern virtual void Insert([In, Optional, MarshalAs(UnmanagedType.Struct)] ref object Shift);
        
        /// <summary>
        /// All three strings are marshaled as BSTR. Delimiters defaults to empty and
        /// ConsecutiveDelimAsOne to false. ParseText below takes the same options but reads from
        /// the Text argument instead of a file.
        /// </summary>
        [DispId(1610743826)]
        public extern virtual void LoadText([In, MarshalAs(UnmanagedType.BStr)] string File, [In, MarshalAs(UnmanagedType.BStr)] string Delimiters=@"", [In] bool ConsecutiveDelimAsOne=false, [In, MarshalAs(UnmanagedType.BStr)] string TextQualifier=@"\042");
        
        [DispId(1700)]
        public extern virtual void Merge([In, Optional, MarshalAs(UnmanagedType.Struct)] ref object Across);
        
        [DispId(1610743828)]
        public extern virtual void ParseText([In, MarshalAs(UnmanagedType.BStr)] string Text, [In, MarshalAs(UnmanagedType.BStr)] string Delimiters=@"", [In] bool ConsecutiveDelimAsOne=false, [In, MarshalAs(UnmanagedType.BStr)] string TextQualifier=@"\042");
        
        [DispId(1610743829)]
        public extern virtual void Paste();
        
        [DispId(1610743830)]
        public extern virtual void Select();
        
        [DispId(1610743831)]
        public extern virtual void Show();
        
        /// <summary>
        /// With no arguments this call is the same as Sort(1, XlSortOrder.xlAscending,
        /// XlYesNoGuess.xlNo): it sorts on the first column, ascending, and treats the first row as
        /// data.
        /// </summary>
        [DispId(1610743832)]
        public extern virtual void Sort([In] int ColumnKey=1, [In] XlSortOrder Order=XlSortOrder.xlAscending, [In] XlYesNoGuess Header=XlYesNoGuess.xlNo);
        
        [DispId(1701)]
        public extern virtual void UnMerge();
        
        /// <summary>
        /// ReferenceStyle is a typed enum defaulting to xlA1. The other options are optional ref
        /// VARIANTs that the native method may read.
        /// </summary>
        [DispId(1610743837)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public extern virtual string get_Address([In, Optional, MarshalAs(UnmanagedType.Struct)] ref object RowAbsolute, [In, Optional, MarshalAs(UnmanagedType.Struct)] ref object ColumnAbsolute, [In, Optional, DefaultParameterValue(XlReferenceStyle.xlA1)] XlReferenceStyle ReferenceStyle, [In, Optional, MarshalAs(UnmanagedType.Struct)] ref object External, [In, Optional, MarshalAs(UnmanagedType.Struct)] ref object RelativeTo);
        
        /// <summary>
        /// The getter returns a VARIANT marshaled to object, so callers must cast it, while
        /// set_ColumnWidth takes a double. The shared DispId 1011 marks the two as the get and put
        /// of one property.
        /// </summary>
        [DispId(1011)]
        [return: MarshalAs(UnmanagedType.Struct)]
        public extern virtual object get_ColumnWidth();
        
        [DispId(1011)]
        public extern virtual void set_ColumnWidth([In] double ColumnWidth);
        
        [DispId(1610743848)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public extern virtual Range get_End([In] XlDirection Direction);
        
        /// <summary>
        /// The getter yields object and the setter takes XlHAlign. Both use DispId 1032, so they
        /// act as one alignment property.
        /// </summary>
        [DispId(1032)]
        [return: MarshalAs(UnmanagedType.Struct)]
        public extern virtual object get_HorizontalAlignment();
        
        [DispId(1032)]
        public extern virtual void set_HorizontalAlignment([In] XlHAlign HAlign);
        
        /// <summary>
        /// RowIndex is required and ColumnIndex is optional. Both are VARIANTs, so numbers or other
        /// coercible values may be passed.
        /// </summary>
        [DispId(1610743868)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public extern virtual Range get_Item([In, MarshalAs(UnmanagedType.Struct)] object RowIndex, [In, Optional, MarshalAs(UnmanagedType.Struct)] object ColumnIndex);
        
        [DispId(1034)]
        [return: MarshalAs(UnmanagedType.Struct)]
        public extern virtual object get_Locked();
        
        [DispId(1034)]
        public extern virtual void set_Locked([In] bool Locked);
        
        [DispId(1610743873)]
        [return: MarshalAs(UnmanagedType.Struct)]
        public extern virtual object get_MergeCells();
        
        [DispId(1610743873)]
        public extern virtual void set_MergeCells([In] bool MergeCells);
        
        /// <summary>
        /// Reading returns a Name interface, but writing takes a plain BSTR string, so the value
        /// set and the value read have different types.
        /// </summary>
        [DispId(1610743875)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public extern virtual Name get_Name();
        
        [DispId(1610743875)]
        public extern virtual void set_Name([In, MarshalAs(UnmanagedType.BStr)] string Name);
        
        [DispId(1041)]
        [return: MarshalAs(UnmanagedType.Struct)]
        public extern virtual object get_NumberFormat();
        
        [DispId(1041)]
        public extern virtual void set_NumberFormat([In, MarshalAs(UnmanagedType.BStr)] string NumberFormat);
        
        /// <summary>
        /// Both offsets are optional VARIANTs. The result is a new Range interface and leaves this
        /// range unchanged.
        /// </summary>
        [DispId(1610743880)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public extern virtual Range get_Offset([In, Optional, MarshalAs(UnmanagedType.Struct)] object RowOffset, [In, Optional, MarshalAs(UnmanagedType.Struct)] object ColumnOffset);
        
        /// <summary>
        /// Cell1 is required and Cell2 is optional. Both are VARIANTs, so either may be a reference
        /// value the native side accepts.
        /// </summary>
        [DispId(1610743884)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public extern virtual Range get_Range([In, MarshalAs(UnmanagedType.Struct)] object Cell1, [In, Optional, MarshalAs(UnmanagedType.Struct)] object Cell2);
        
        [DispId(1610743885)]
        [return: MarshalAs(UnmanagedType.Struct)]
        public extern virtual object get_ReadingOrder();
        
        [DispId(1610743885)]
        public extern virtual void set_ReadingOrder([In] XlReadingOrder ReadingOrder);
        
        /// <summary>
        /// This follows the same pattern as ColumnWidth: an object getter and a double setter
        /// sharing DispId 1043.
        /// </summary>
        [DispId(1043)]
        [return: MarshalAs(UnmanagedType.Struct)]
        public extern virtual object get_RowHeight();
        
        [DispId(1043)]
        public extern virtual void set_RowHeight([In] double RowHeight);
        
        /// <summary>
        /// The getter returns a VARIANT, while set_UseStandardHeight and set_UseStandardWidth take
        /// a bool named pbool.
        /// </summary>
        [DispId(1610743893)]
        [return: MarshalAs(UnmanagedType.Struct)]
        public extern virtual object get_UseStandardHeight();
        
        [DispId(1610743893)]
        public extern virtual void set_UseStandardHeight([In] bool pbool);
        
        [DispId(1610743895)]
        [return: MarshalAs(UnmanagedType.Struct)]
        public extern virtual object get_UseStandardWidth();
        
        [DispId(1610743895)]
        public extern virtual void set_UseStandardWidth([In] bool pbool);
        
        /// <summary>
        /// RangeValueDataType comes first and is optional. In set_Value the Value argument follows
        /// it, so callers must pass Type.Missing for the first argument to set only Value.
        /// </summary>
        [DispId(1049)]
        [return: MarshalAs(UnmanagedType.Struct)]
        public extern virtual object get_Value([In, Optional, MarshalAs(UnmanagedType.Struct)] object RangeValueDataType);
        
        [DispId(1049)]
        public extern virtual void set_Value([In, Optional, MarshalAs(UnmanagedType.Struct)] object RangeValueDataType, [In, MarshalAs(UnmanagedType.Struct)] object Value);
        
        [DispId(1047)]
        [return: MarshalAs(UnmanagedType.Struct)]
        public extern virtual object get_VerticalAlignment();
        
        /// <summary>
        /// VerticalAlignment mirrors HorizontalAlignment: an object getter and an XlVAlign setter
        /// that share DispId 1047.
        /// </summary>
        [DispId(1047)]
        public extern virtual void set_VerticalAlignment([In] XlVAlign VAlignment);
    }
}

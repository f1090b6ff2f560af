/*
 * Declares the managed view of a COM interface, bound by the IID in its Guid attribute, for a data
 * source object that returns ADO recordsets by name, handles design-time drops and validation,
 * reports section and group-level details, and switches flags on or off. No method has a managed
 * body: InternalCall with the Runtime code type hands each call to the runtime, which forwards it
 * to the COM object the caller holds. With no InterfaceType given, the interface counts as dual,
 * so declaration order must match the native vtable while the DispIds serve late-bound IDispatch
 * callers. No member uses PreserveSig, so a failing HRESULT surfaces as a COMException and any
 * native retval becomes the managed return value.
 */
namespace OWC10
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// TypeLibType 0x10c0 combines the TypeLibTypeFlags FDispatchable, FNonExtensible and FDual;
    /// ComImport means the runtime never constructs this type itself and only casts existing COM
    /// objects to it by this Guid.
    /// </summary>
    [Guid("F5B39AAF-1480-11D3-8549-00C04FAC67D7"), TypeLibType((short) 0x10c0), ComImport]
    public interface IDataSourceControl
    {
        /// <summary>
        /// The recordset name goes out as a BSTR and the Recordset comes back as an interface
        /// pointer wrapped by the runtime. When a C# caller omits ExecuteOption or FetchType, the
        /// compiler writes the defaults shown here into that call site, so changing a default takes
        /// effect only after callers are rebuilt; the cast passes -1 through as a raw enum value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x12)]
        [return: MarshalAs(UnmanagedType.Interface)]
        ADODB.Recordset Execute([In, MarshalAs(UnmanagedType.BStr)] string RecordsetName, [In] ADODB.ExecuteOptionEnum ExecuteOption = (ADODB.ExecuteOptionEnum) (-1), [In] DscFetchTypeEnum FetchType = DscFetchTypeEnum.dscParameterized);
        /// <summary>
        /// TypeLibFunc 0x40 is FHidden, which hides this member from type-library browsers, as it
        /// does many members below; the argument is marshalled as an IDispatch pointer.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x1a), TypeLibFunc((short) 0x40)]
        void SetDataAssistant([In, MarshalAs(UnmanagedType.IDispatch)] object DataAssistant);
        /// <summary>
        /// Advise goes as a raw IUnknown rather than IDispatch, and SinkName as a BSTR.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(14), TypeLibFunc((short) 0x40)]
        void DesignAdvise([In, MarshalAs(UnmanagedType.IUnknown)] object Advise, [In, MarshalAs(UnmanagedType.BStr)] string SinkName);
        /// <summary>
        /// Takes only the SinkName string and no object pointer.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(15), TypeLibFunc((short) 0x40)]
        void DesignUnAdvise([In, MarshalAs(UnmanagedType.BStr)] string SinkName);
        /// <summary>
        /// The drop source is passed as a raw IUnknown and every string argument as a BSTR; with no
        /// return or out value, the caller learns of failure only through a COMException.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x1b), TypeLibFunc((short) 0x40)]
        void ProcessDrop([In, MarshalAs(UnmanagedType.IUnknown)] object pUnknownDropGoo, [In, MarshalAs(UnmanagedType.BStr)] string bstrRecordSetDefName, [In] DscDropLocationEnum dl, [In] DscDropTypeEnum dt, [In, MarshalAs(UnmanagedType.BStr)] string PageRowsource, [In, MarshalAs(UnmanagedType.BStr)] string SchemaRelationship);
        /// <summary>
        /// Rowsources, Relationships and Fields are each marshalled as a VARIANT
        /// (UnmanagedType.Struct on object), so arrays or scalars can be passed; the five trailing
        /// arguments match ProcessDrop's, with these three VARIANTs in place of its single
        /// IUnknown.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x1c), TypeLibFunc((short) 0x40)]
        void ScriptDrop([In, MarshalAs(UnmanagedType.Struct)] object Rowsources, [In, MarshalAs(UnmanagedType.Struct)] object Relationships, [In, MarshalAs(UnmanagedType.Struct)] object Fields, [In, MarshalAs(UnmanagedType.BStr)] string bstrRecordSetDefName, [In] DscDropLocationEnum dl, [In] DscDropTypeEnum dt, [In, MarshalAs(UnmanagedType.BStr)] string PageRowsource, [In, MarshalAs(UnmanagedType.BStr)] string SchemaRelationship);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x25b)]
        [return: MarshalAs(UnmanagedType.Interface)]
        Section GetContainingSection([In, MarshalAs(UnmanagedType.IDispatch)] object Element);
        /// <summary>
        /// Takes the first six inputs of ScriptDrop. The COM side fills the three out values:
        /// DropRowsource as a BSTR, and RowsourcesOut and RelationshipsOut as VARIANTs that the
        /// runtime converts to managed objects.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x2a), TypeLibFunc((short) 0x40)]
        void ScriptValidate([In, MarshalAs(UnmanagedType.Struct)] object Rowsources, [In, MarshalAs(UnmanagedType.Struct)] object Relationships, [In, MarshalAs(UnmanagedType.Struct)] object Fields, [In, MarshalAs(UnmanagedType.BStr)] string RecordsetDef, [In] DscDropLocationEnum dl, [In] DscDropTypeEnum dt, [MarshalAs(UnmanagedType.BStr)] out string DropRowsource, [MarshalAs(UnmanagedType.Struct)] out object RowsourcesOut, [MarshalAs(UnmanagedType.Struct)] out object RelationshipsOut);
        /// <summary>
        /// Has the same shape as ScriptValidate but takes ProcessDrop's IUnknown input in place of
        /// the three VARIANTs, and adds NumberOfDrops as a fourth out value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x2c), TypeLibFunc((short) 0x40)]
        void ValidateDrop([In, MarshalAs(UnmanagedType.IUnknown)] object UnknownDropGoo, [In, MarshalAs(UnmanagedType.BStr)] string RecordSetDefName, [In] DscDropLocationEnum Location, [In] DscDropTypeEnum Type, [MarshalAs(UnmanagedType.BStr)] out string DropRowsource, [MarshalAs(UnmanagedType.Struct)] out object RowsourcesOut, [MarshalAs(UnmanagedType.Struct)] out object RelationshipsOut, out int NumberOfDrops);
        /// <summary>
        /// Hyperlink is passed as a VARIANT; Part chooses which string comes back as the BSTR
        /// return value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x2d), TypeLibFunc((short) 0x40)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string HyperlinkPart([In, MarshalAs(UnmanagedType.Struct)] object Hyperlink, [In] DscHyperlinkPartEnum Part);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x2f), TypeLibFunc((short) 0x40)]
        void SchemaRefresh();
        /// <summary>
        /// OldID and NewID carry no [In] attribute, but a string passed by value is still
        /// marshalled inward only.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc((short) 0x40), DispId(0x30)]
        void UpdateElementID([MarshalAs(UnmanagedType.BStr)] string OldID, [MarshalAs(UnmanagedType.BStr)] string NewID);
        [DispId(0x48), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc((short) 0x40)]
        void Reset();
        /// <summary>
        /// ComAliasName records the type-library alias msdatasrc.DataMember for the BSTR result,
        /// which is an ordinary string in managed code. lIndex is not range-checked on this side.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc((short) 0x40), DispId(0x49)]
        [return: MarshalAs(UnmanagedType.BStr), ComAliasName("msdatasrc.DataMember")]
        string getDataMemberName([In] int lIndex);
        [TypeLibFunc((short) 0x40), DispId(0x4a), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        int getDataMemberCount();
        /// <summary>
        /// Everything comes back through out parameters: RecordSource as a BSTR, SectionType as an
        /// enum value and GroupLevel as a wrapped interface pointer.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc((short) 0x40), DispId(0x4e)]
        void GetSectionInfo([In, MarshalAs(UnmanagedType.IDispatch)] object SectionElement, [MarshalAs(UnmanagedType.BStr)] out string RecordSource, out SectTypeEnum SectionType, [MarshalAs(UnmanagedType.Interface)] out GroupLevel GroupLevel);
        [TypeLibFunc((short) 0x40), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x4f)]
        void DeleteRecordSourceIfUnused([In, MarshalAs(UnmanagedType.BStr)] string RecordSource);
        /// <summary>
        /// Takes the same RecordSource string as DeleteRecordSourceIfUnused, plus the page field
        /// name.
        /// </summary>
        [TypeLibFunc((short) 0x40), DispId(80), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void DeletePageFieldIfUnused([In, MarshalAs(UnmanagedType.BStr)] string RecordSource, [In, MarshalAs(UnmanagedType.BStr)] string PageField);
        [DispId(0x59), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc((short) 0x40)]
        void ResetRecordset([MarshalAs(UnmanagedType.BStr)] string bstrRecordset);
        /// <summary>
        /// TypeLibFunc 0x41 adds FRestricted to FHidden. The connect string arrives through an out
        /// parameter rather than as a return value, so callers must supply an out variable.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x5b), TypeLibFunc((short) 0x41)]
        void GetExportableConnectString([In] ExportableConnectStringEnum ExportType, [MarshalAs(UnmanagedType.BStr)] out string ConnectString);
        /// <summary>
        /// Omitting the argument makes the compiler pass dscUTF8 at the call site.
        /// </summary>
        [DispId(0x5d), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void ExportXML([In] DscEncodingEnum eEncoding = DscEncodingEnum.dscUTF8);
        /// <summary>
        /// Passes an existing ADO Recordset to the COM side as an interface pointer, together with
        /// its name as a BSTR.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x5e)]
        void SetRootRecordset([In, MarshalAs(UnmanagedType.BStr)] string RecordsetName, [In, MarshalAs(UnmanagedType.Interface)] ADODB.Recordset Recordset);
        /// <summary>
        /// Returns four BSTRs, all through out parameters, so each caller must supply four string
        /// variables.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x5f)]
        void GetOfflineDisplayInfo([MarshalAs(UnmanagedType.BStr)] out string OnlineServer, [MarshalAs(UnmanagedType.BStr)] out string OnlineDatabase, [MarshalAs(UnmanagedType.BStr)] out string OfflineServer, [MarshalAs(UnmanagedType.BStr)] out string OfflineDatabase);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x67), TypeLibFunc((short) 0x40)]
        void Refresh([In] OWC10.RefreshType RefreshType = OWC10.RefreshType.dscRefreshData);
        /// <summary>
        /// fChild is an int, not a bool, so it crosses as a plain 32-bit value; the related
        /// GroupLevel comes back through the out parameter.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc((short) 0x41), DispId(0x5c)]
        void FindRelatedGroupLevel([In, MarshalAs(UnmanagedType.Interface)] GroupLevel pGroupLevel, [In] int fChild, [MarshalAs(UnmanagedType.Interface)] out GroupLevel ppGrouplevel);
        [DispId(0x68), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc((short) 0x40)]
        void DllNotification([In] NotificationType Notification);
        /// <summary>
        /// bool parameters on COM interface methods marshal by default as VARIANT_BOOL, so true
        /// travels as -1 and false as 0; the same applies to the other bool setters below.
        /// </summary>
        [DispId(0x69), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc((short) 0x41)]
        void SuspendUndo([In] bool Suspend);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6a), TypeLibFunc((short) 0x40)]
        void UpdateFocus();
        /// <summary>
        /// The bool result is the native VARIANT_BOOL retval converted by the runtime.
        /// </summary>
        [DispId(0x6d), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc((short) 0x41)]
        bool IsValidDAPProvider([In, MarshalAs(UnmanagedType.BStr)] string ConnectionString);
        /// <summary>
        /// The two trailing VARIANT parameters are marked Optional but have no default value, so C#
        /// callers can omit them.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6f)]
        double EuroConvert([In] double Number, [In, MarshalAs(UnmanagedType.BStr)] string SourceCurrency, [In, MarshalAs(UnmanagedType.BStr)] string TargetCurrency, [Optional, MarshalAs(UnmanagedType.Struct), In] object FullPrecision, [Optional, MarshalAs(UnmanagedType.Struct), In] object TriangulationPrecision);
        /// <summary>
        /// The System.Array result is built from a native SAFEARRAY; callers should read its rank
        /// and bounds rather than assume a zero-based vector.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x70), TypeLibFunc((short) 0x40)]
        Array GetDAPProviders();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc((short) 0x41), DispId(0x71)]
        void SetSynchronizing([In] bool Synchronizing);
        [DispId(0x7e), TypeLibFunc((short) 0x41), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SetDisplayError([In] bool DisplayError);
        [TypeLibFunc((short) 0x41), DispId(0x81), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SuspendXMLReExecute([In] bool Suspend);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc((short) 0x41), DispId(0x83)]
        void SetFirePropChange([In] bool FirePropChange);
        /// <summary>
        /// Both the input and the result are VARIANTs, and ValueIfNull is optional and may be
        /// omitted.
        /// </summary>
        [DispId(0x84), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object Nz([In, MarshalAs(UnmanagedType.Struct)] object Value, [MarshalAs(UnmanagedType.Struct), Optional, In] object ValueIfNull);
        [DispId(0x85), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void RefreshJetCache();
        [TypeLibFunc((short) 0x40), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x528)]
        void AutoRefreshOfflineSource();
    }
}

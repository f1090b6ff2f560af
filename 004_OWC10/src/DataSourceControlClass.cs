/*
 * Declares a creatable COM control class that forwards to a data source object. Its members run
 * named recordsets, set a root recordset, refresh data and schema, export XML, report section,
 * connection and offline details, convert currencies and handle design-time drops. Writing new
 * DataSourceControlClass() asks COM to create the object from the class identifier in the Guid.
 * Every extern method then dispatches into that object, and events arrive through the source
 * interface named in ComSourceInterfaces. Many members are hidden or restricted in the type
 * library, yet all stay callable from C#.
 */
namespace OWC10
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// The ComSourceInterfaces string lists source interface names separated by null characters and
    /// ends in a double null, so another event interface would be inserted before the final
    /// terminator. The runtime uses this list to connect handlers added through
    /// _DataSourceControlEvent_Event.
    /// </summary>
    [Guid("0002E553-0000-0000-C000-000000000046"), TypeLibType(TypeLibTypeFlags.FCanCreate | TypeLibTypeFlags.FControl)]
    [ComSourceInterfaces("OWC10._DataSourceControlEvent\0\0")]
    [ClassInterface(ClassInterfaceType.None)]
    [ComImport]
    public class DataSourceControlClass : IDataSourceControl, DataSourceControl, _DataSourceControlEvent_Event
    {
        /// <summary>
        /// C# fills omitted arguments at the call site, so Execute(name) sends adOptionUnspecified
        /// and dscParameterized. Changing these defaults affects only callers compiled afterwards.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Interface)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), 
         DispId(0x12)]
        public virtual extern ADODB.Recordset Execute([In, MarshalAs(UnmanagedType.BStr)] string RecordsetName, [In] ADODB.ExecuteOptionEnum ExecuteOption = ADODB.ExecuteOptionEnum.adOptionUnspecified, [In] DscFetchTypeEnum FetchType = DscFetchTypeEnum.dscParameterized);

        /// <summary>
        /// The argument is passed to the COM object as an IDispatch pointer, not as a VARIANT.
        /// </summary>
        [DispId(0x1a), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc(TypeLibFuncFlags.FHidden)]
        public virtual extern void SetDataAssistant([In, MarshalAs(UnmanagedType.IDispatch)] object DataAssistant);

        /// <summary>
        /// The advise object goes across as a raw IUnknown pointer together with a sink name. That
        /// name is the only argument DesignUnAdvise receives.
        /// </summary>
        [DispId(14), TypeLibFunc(TypeLibFuncFlags.FHidden), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void DesignAdvise([In, MarshalAs(UnmanagedType.IUnknown)] object Advise, [In, MarshalAs(UnmanagedType.BStr)] string SinkName);
        
        [TypeLibFunc(TypeLibFuncFlags.FHidden), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), 
         DispId(15)]
        public virtual extern void DesignUnAdvise([In, MarshalAs(UnmanagedType.BStr)] string SinkName);
        
        /// <summary>
        /// The dropped object is passed as IUnknown, followed by the recordset definition name, the
        /// location and type enums, and two BSTR strings. With no return value, failures show up
        /// only as exceptions.
        /// </summary>
        [DispId(0x1b), TypeLibFunc(TypeLibFuncFlags.FHidden), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void ProcessDrop([In, MarshalAs(UnmanagedType.IUnknown)] object pUnknownDropGoo, [In, MarshalAs(UnmanagedType.BStr)] string bstrRecordSetDefName, [In] DscDropLocationEnum dl, [In] DscDropTypeEnum dt, [In, MarshalAs(UnmanagedType.BStr)] string PageRowsource, [In, MarshalAs(UnmanagedType.BStr)] string SchemaRelationship);

        /// <summary>
        /// Unlike ProcessDrop, the drop content arrives here as three VARIANT arguments rather than
        /// a single IUnknown pointer.
        /// </summary>
        [TypeLibFunc(TypeLibFuncFlags.FHidden), DispId(0x1c), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void ScriptDrop([In, MarshalAs(UnmanagedType.Struct)] object Rowsources, [In, MarshalAs(UnmanagedType.Struct)] object Relationships, [In, MarshalAs(UnmanagedType.Struct)] object Fields, [In, MarshalAs(UnmanagedType.BStr)] string bstrRecordSetDefName, [In] DscDropLocationEnum dl, [In] DscDropTypeEnum dt, [In, MarshalAs(UnmanagedType.BStr)] string PageRowsource, [In, MarshalAs(UnmanagedType.BStr)] string SchemaRelationship);

        /// <summary>
        /// The element goes in as IDispatch; the section comes back as an interface pointer, or
        /// null if the COM object returns none.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Interface)]
        [DispId(0x25b), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern Section GetContainingSection([In, MarshalAs(UnmanagedType.IDispatch)] object Element);

        /// <summary>
        /// The three out values are written by the COM object: the BSTR becomes a new managed
        /// string and the two VARIANTs become objects. The caller frees none of them.
        /// </summary>
        [TypeLibFunc(TypeLibFuncFlags.FHidden), DispId(0x2a), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void ScriptValidate([In, MarshalAs(UnmanagedType.Struct)] object Rowsources, [In, MarshalAs(UnmanagedType.Struct)] object Relationships, [In, MarshalAs(UnmanagedType.Struct)] object Fields, [In, MarshalAs(UnmanagedType.BStr)] string RecordsetDef, [In] DscDropLocationEnum dl, [In] DscDropTypeEnum dt, [MarshalAs(UnmanagedType.BStr)] out string DropRowsource, [MarshalAs(UnmanagedType.Struct)] out object RowsourcesOut, [MarshalAs(UnmanagedType.Struct)] out object RelationshipsOut);
        
        /// <summary>
        /// This returns the same three results as ScriptValidate, plus a 32-bit drop count, but
        /// starts from an IUnknown drop object instead of three VARIANT lists.
        /// </summary>
        [TypeLibFunc(TypeLibFuncFlags.FHidden), DispId(0x2c), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void ValidateDrop([In, MarshalAs(UnmanagedType.IUnknown)] object UnknownDropGoo, [In, MarshalAs(UnmanagedType.BStr)] string RecordSetDefName, [In] DscDropLocationEnum Location, [In] DscDropTypeEnum Type, [MarshalAs(UnmanagedType.BStr)] out string DropRowsource, [MarshalAs(UnmanagedType.Struct)] out object RowsourcesOut, [MarshalAs(UnmanagedType.Struct)] out object RelationshipsOut, out int NumberOfDrops);

        /// <summary>
        /// The hyperlink goes in as a VARIANT and the chosen part comes back as a BSTR, converted
        /// to a managed string.
        /// </summary>
        [TypeLibFunc(TypeLibFuncFlags.FHidden), DispId(0x2d), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string HyperlinkPart([In, MarshalAs(UnmanagedType.Struct)] object Hyperlink, [In] DscHyperlinkPartEnum Part);
        
        [TypeLibFunc(TypeLibFuncFlags.FHidden), DispId(0x2f), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void SchemaRefresh();
 
        /// <summary>
        /// These parameters have no In attribute, but strings passed by value marshal only into the
        /// call, so the caller's strings are not changed.
        /// </summary>
        [TypeLibFunc(TypeLibFuncFlags.FHidden), DispId(0x30), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void UpdateElementID([MarshalAs(UnmanagedType.BStr)] string OldID, [MarshalAs(UnmanagedType.BStr)] string NewID);
        
        [TypeLibFunc(TypeLibFuncFlags.FHidden), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), 
         DispId(0x48)]
        public virtual extern void Reset();
        
        /// <summary>
        /// ComAliasName only records that the type library calls the return type
        /// msdatasrc.DataMember; managed code still sees a plain string.
        /// </summary>
        [TypeLibFunc(TypeLibFuncFlags.FHidden), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), 
         DispId(0x49)]
        [return: MarshalAs(UnmanagedType.BStr), ComAliasName("msdatasrc.DataMember")]
        public virtual extern string getDataMemberName([In] int lIndex);
        /// <summary>
        /// Nothing on the managed side checks an index passed to getDataMemberName against this
        /// count; the COM object decides how an out-of-range index is handled.
        /// </summary>
        [TypeLibFunc(TypeLibFuncFlags.FHidden), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), 
         DispId(0x4a)]
        public virtual extern int getDataMemberCount();

        /// <summary>
        /// Besides a BSTR record source, this writes back an enum section type and a GroupLevel
        /// interface, which the runtime wraps for the caller.
        /// </summary>
        [TypeLibFunc(TypeLibFuncFlags.FHidden), DispId(0x4e), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void GetSectionInfo([In, MarshalAs(UnmanagedType.IDispatch)] object SectionElement, [MarshalAs(UnmanagedType.BStr)] out string RecordSource, out SectTypeEnum SectionType, [MarshalAs(UnmanagedType.Interface)] out OWC10.GroupLevel GroupLevel);
        
        [TypeLibFunc(TypeLibFuncFlags.FHidden), DispId(0x4f), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void DeleteRecordSourceIfUnused([In, MarshalAs(UnmanagedType.BStr)] string RecordSource);
        
        [TypeLibFunc(TypeLibFuncFlags.FHidden), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), 
         DispId(80)]
        public virtual extern void DeletePageFieldIfUnused([In, MarshalAs(UnmanagedType.BStr)] string RecordSource, [In, MarshalAs(UnmanagedType.BStr)] string PageField);
        
        [TypeLibFunc(TypeLibFuncFlags.FHidden), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), 
         DispId(0x59)]
        public virtual extern void ResetRecordset([MarshalAs(UnmanagedType.BStr)] string bstrRecordset);

        /// <summary>
        /// The connection string comes back through an out parameter instead of the return value.
        /// </summary>
        [TypeLibFunc(TypeLibFuncFlags.FHidden | TypeLibFuncFlags.FRestricted), DispId(0x5b), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void GetExportableConnectString([In] ExportableConnectStringEnum ExportType, [MarshalAs(UnmanagedType.BStr)] out string ConnectString);

        /// <summary>
        /// Omitting the argument makes the compiler pass dscUTF8 at the call site.
        /// </summary>
        [DispId(0x5d), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void ExportXML([In] DscEncodingEnum eEncoding = DscEncodingEnum.dscUTF8);
       
        /// <summary>
        /// The ADODB recordset passes as its COM interface pointer, so the COM object receives the
        /// caller's recordset itself rather than a copy.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), 
         DispId(0x5e)]
        public virtual extern void SetRootRecordset([In, MarshalAs(UnmanagedType.BStr)] string RecordsetName, [In, MarshalAs(UnmanagedType.Interface)] ADODB.Recordset Recordset);

        /// <summary>
        /// All four strings are outputs converted from BSTRs. The method returns nothing else.
        /// </summary>
        [DispId(0x5f), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void GetOfflineDisplayInfo([MarshalAs(UnmanagedType.BStr)] out string OnlineServer, [MarshalAs(UnmanagedType.BStr)] out string OnlineDatabase, [MarshalAs(UnmanagedType.BStr)] out string OfflineServer, [MarshalAs(UnmanagedType.BStr)] out string OfflineDatabase);

        /// <summary>
        /// The parameter shares its name with its enum type, so the default value is qualified with
        /// OWC10 to name the type; calling Refresh() sends dscRefreshData.
        /// </summary>
        [TypeLibFunc(TypeLibFuncFlags.FHidden), DispId(0x67), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Refresh([In] RefreshType RefreshType = OWC10.RefreshType.dscRefreshData);

        /// <summary>
        /// fChild is a 32-bit integer, not a bool, so the value passes as given with no
        /// VARIANT_BOOL conversion. The result comes back through the out parameter.
        /// </summary>
        [TypeLibFunc(TypeLibFuncFlags.FHidden | TypeLibFuncFlags.FRestricted), DispId(0x5c), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void FindRelatedGroupLevel([In, MarshalAs(UnmanagedType.Interface)] GroupLevel pGroupLevel, [In] int fChild, [MarshalAs(UnmanagedType.Interface)] out GroupLevel ppGrouplevel);
        
        /// <summary>
        /// The notification enum goes across as its integer value.
        /// </summary>
        [TypeLibFunc(TypeLibFuncFlags.FHidden), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), 
         DispId(0x68)]
        public virtual extern void DllNotification([In] NotificationType Notification);

        /// <summary>
        /// Like the other bool setters in this class, the argument marshals as VARIANT_BOOL, so
        /// true arrives as -1 and false as 0.
        /// </summary>
        [TypeLibFunc(TypeLibFuncFlags.FHidden | TypeLibFuncFlags.FRestricted), DispId(0x69), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void SuspendUndo([In] bool Suspend);

        [DispId(0x6a), TypeLibFunc(TypeLibFuncFlags.FHidden), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void UpdateFocus();

        /// <summary>
        /// The connection string goes in as a BSTR, and the VARIANT_BOOL result reads as true for
        /// any nonzero value.
        /// </summary>
        [TypeLibFunc(TypeLibFuncFlags.FHidden | TypeLibFuncFlags.FRestricted), DispId(0x6d), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool IsValidDAPProvider([In, MarshalAs(UnmanagedType.BStr)] string ConnectionString);

        /// <summary>
        /// The last two arguments are optional VARIANTs. If a C# caller omits them, the compiler
        /// passes Type.Missing, which reaches the COM object as a missing-argument VARIANT.
        /// </summary>
        [DispId(0x6f), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern double EuroConvert([In] double Number, [In, MarshalAs(UnmanagedType.BStr)] string SourceCurrency, [In, MarshalAs(UnmanagedType.BStr)] string TargetCurrency, [In, MarshalAs(UnmanagedType.Struct), Optional] object FullPrecision, [In, MarshalAs(UnmanagedType.Struct), Optional] object TriangulationPrecision);

        /// <summary>
        /// By default, an Array return marshals from a SAFEARRAY. The element type and bounds come
        /// from whatever the COM object builds.
        /// </summary>
        [DispId(0x70), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc(TypeLibFuncFlags.FHidden)]
        public virtual extern Array GetDAPProviders();

        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), 
         DispId(0x71), TypeLibFunc(TypeLibFuncFlags.FHidden | TypeLibFuncFlags.FRestricted)]
        public virtual extern void SetSynchronizing([In] bool Synchronizing);
       
        [TypeLibFunc(TypeLibFuncFlags.FHidden | TypeLibFuncFlags.FRestricted), DispId(0x7e), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void SetDisplayError([In] bool DisplayError);
        
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), 
         DispId(0x81), TypeLibFunc(TypeLibFuncFlags.FHidden | TypeLibFuncFlags.FRestricted)]
        public virtual extern void SuspendXMLReExecute([In] bool Suspend);

        [TypeLibFunc(TypeLibFuncFlags.FHidden | TypeLibFuncFlags.FRestricted), DispId(0x83), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void SetFirePropChange([In] bool FirePropChange);
        
        /// <summary>
        /// Value and the optional ValueIfNull both travel as VARIANTs, and the result comes back as
        /// one. An omitted ValueIfNull is sent as Type.Missing.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Struct)]
        [DispId(0x84), 
         MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern object Nz([In, MarshalAs(UnmanagedType.Struct)] object Value, [In, MarshalAs(UnmanagedType.Struct), Optional] object ValueIfNull);

        /// <summary>
        /// This method takes no arguments, so its effect depends only on the COM object's state; a
        /// failing HRESULT surfaces as an exception.
        /// </summary>
        [DispId(0x85), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void RefreshJetCache();

        /// <summary>
        /// Late-bound callers reach this method only through DispId 0x528.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), 
         DispId(0x528), TypeLibFunc(TypeLibFuncFlags.FHidden)]
        public virtual extern void AutoRefreshOfflineSource();

    }
}

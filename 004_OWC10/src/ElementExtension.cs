/*
 * Declares a dual COM interface made mostly of string properties carried as BSTRs, plus two
 * hidden, restricted methods. Callers may bind through the vtable, which follows declaration
 * order, or through IDispatch by the DispIds given here. The DispIds do not rise in declaration
 * order: ServerFilter at 0x394 comes before Format at 0x393. Changing either the order or any
 * DispId would therefore break one of the two binding paths. A property's getter and setter share
 * one DispId and differ only in the kind of invoke.
 */
namespace OWC10
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    [ComImport]
    [Guid("F5B39AAC-1480-11D3-8549-00C04FAC67D7")]
    [TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    public interface ElementExtension
    {
        /// <summary>
        /// The value 900 is 0x384 in hex, the lowest DispId here. Both accessors are non-browsable,
        /// and the setter is also hidden, so object browsers list reading ElementID but not
        /// assigning it.
        /// </summary>
        [DispId(900)]
        string ElementID { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(900), TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(900), TypeLibFunc(TypeLibFuncFlags.FHidden | TypeLibFuncFlags.FNonBrowsable)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }
        /// <summary>
        /// ConsumesRecordset is a bool, so it crosses to COM as a VARIANT_BOOL, in which true is -1
        /// and false is 0.
        /// </summary>
        [DispId(0x386)]
        bool ConsumesRecordset { [DispId(0x386), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; [DispId(0x386), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [param: In] set; }
        [DispId(0x38f)]
        string AlternateDataSource { [DispId(0x38f), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [return: MarshalAs(UnmanagedType.BStr)] get; [DispId(0x38f), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }
        [DispId(0x388)]
        string ListRowSource { [DispId(0x388), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [return: MarshalAs(UnmanagedType.BStr)] get; [DispId(0x388), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }
        [DispId(0x389)]
        string ListBoundField { [DispId(0x389), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [return: MarshalAs(UnmanagedType.BStr)] get; [DispId(0x389), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }
        [DispId(0x38a)]
        string ListDisplayField { [DispId(0x38a), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [return: MarshalAs(UnmanagedType.BStr)] get; [DispId(0x38a), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }
        /// <summary>
        /// Unlike the neighbouring properties, ChildLabel is non-browsable on both of its
        /// accessors.
        /// </summary>
        [DispId(0x38b)]
        string ChildLabel { [DispId(0x38b), TypeLibFunc(TypeLibFuncFlags.FNonBrowsable), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [return: MarshalAs(UnmanagedType.BStr)] get; [DispId(0x38b), TypeLibFunc(TypeLibFuncFlags.FNonBrowsable), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }
        /// <summary>
        /// TotalType is the only enum-typed property and is marshaled as its underlying int; a
        /// value of 0 corresponds to dscNone.
        /// </summary>
        [DispId(0x38c)]
        OWC10.DscTotalTypeEnum TotalType { [DispId(0x38c), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; [DispId(0x38c), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [param: In] set; }
        [DispId(0x38d)]
        string DefaultValue { [DispId(0x38d), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [return: MarshalAs(UnmanagedType.BStr)] get; [DispId(0x38d), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }
        /// <summary>
        /// DispId 910 is written in decimal; in hex it is 0x38E, which falls between DefaultValue
        /// at 0x38D and AlternateDataSource at 0x38F.
        /// </summary>
        [DispId(910)]
        string RecordSource { [DispId(910), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [return: MarshalAs(UnmanagedType.BStr)] get; [DispId(910), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }
        [DispId(0x390)]
        string ControlSource { [DispId(0x390), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [return: MarshalAs(UnmanagedType.BStr)] get; [DispId(0x390), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }
        [DispId(0x391)]
        string UniqueTable { [DispId(0x391), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [return: MarshalAs(UnmanagedType.BStr)] get; [DispId(0x391), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }
        /// <summary>
        /// ResyncCommand lists its attributes in a different order, which changes neither its
        /// DispId nor its marshaling.
        /// </summary>
        [DispId(0x392)]
        string ResyncCommand { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x392)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x392)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }
        [DispId(0x394)]
        string ServerFilter { [DispId(0x394), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [return: MarshalAs(UnmanagedType.BStr)] get; [DispId(0x394), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }

        /// <summary>
        /// Hidden and restricted, so type library browsers omit it and macro languages cannot call
        /// it; grfFlags is passed in as an int, and vfSet is a bool marshaled as a VARIANT_BOOL.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x3a2), TypeLibFunc(TypeLibFuncFlags.FHidden | TypeLibFuncFlags.FRestricted)]
        void SetDesignerFlags([In] int grfFlags, bool vfSet);

        [DispId(0x393)]
        string Format { [DispId(0x393), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [return: MarshalAs(UnmanagedType.BStr)] get; [DispId(0x393), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }

        /// <summary>
        /// Hidden and restricted as well; all three strings go by value as BSTRs. Only the first
        /// has an explicit [In], but by-value parameters are input-only either way, so all three
        /// behave alike.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x3a3), TypeLibFunc(TypeLibFuncFlags.FHidden | TypeLibFuncFlags.FRestricted)]
        void FixupNames([In, MarshalAs(UnmanagedType.BStr)] string bstrOldSource, [MarshalAs(UnmanagedType.BStr)] string bstrNewSource, [MarshalAs(UnmanagedType.BStr)] string bstrOldDefaultCaption);

        /// <summary>
        /// At 0x395, RecordsetLabel has the highest property DispId; the two methods sit above it
        /// at 0x3A2 and 0x3A3.
        /// </summary>
        [DispId(0x395)]
        string RecordsetLabel { [DispId(0x395), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [return: MarshalAs(UnmanagedType.BStr)] get; [DispId(0x395), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }

    }
}

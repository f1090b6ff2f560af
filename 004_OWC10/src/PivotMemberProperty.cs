/*
 * Declares the COM interface for one member property and the enum that says where the property is
 * displayed. Managed code reads the property's fixed name and can change its caption, inclusion,
 * display place and number format. Each accessor is forwarded to the COM object, and strings are
 * marshaled as BSTRs.
 */
namespace OWC10
{
    using System.Runtime.InteropServices;
    using System.Runtime.CompilerServices;

    [ComImport()]
    [Guid("6ADF4A9E-5E7D-47EE-A3B8-CE06023D6A14")]
    [TypeLibType(4160)]
    public interface PivotMemberProperty
    {
        /// <summary>
        /// Name has only a getter and uses DispId 6023, the same id as PivotMember.Name.
        /// </summary>
        [DispId(6023)]
        string Name
        {
            [DispId(6023)]
            [return: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }
        [DispId(1610743809)]
        string Caption
        {
            [DispId(1610743809)]
            [return: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [DispId(1610743809)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }
        [DispId(1610743811)]
        bool IsIncluded
        {
            [DispId(1610743811)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [DispId(1610743811)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set;
        }
        /// <summary>
        /// DisplayIn is sent as the integer value of PivotMemberPropertyDisplayEnum.
        /// </summary>
        [DispId(1610743813)]
        PivotMemberPropertyDisplayEnum DisplayIn
        {
            [DispId(1610743813)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [DispId(1610743813)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set;
        }
        [DispId(1610743815)]
        string NumberFormat
        {
            [DispId(1610743815)]
            [return: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [DispId(1610743815)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }
    }

    /// <summary>
    /// Implicit values run in declared order: None is 0, InReport 1, InScreenTip 2 and InAll 3.
    /// </summary>
    public enum PivotMemberPropertyDisplayEnum
    {
        plDisplayPropertyNone,
        plDisplayPropertyInReport,
        plDisplayPropertyInScreenTip,
        plDisplayPropertyInAll
    }
}

/*
 * Styles of expand indicator for COM; ecBitmapPlusMinus is zero and is therefore the default.
 */
namespace OWC10
{
    using System;
    using System.Runtime.InteropServices;

    [Guid("F5B39B4D-1480-11D3-8549-00C04FAC67D7")]
    public enum ExpandBitmapTypeEnum
    {
        ecBitmapOpenCloseFolder = 2,
        ecBitmapPlusMinus = 0,
        ecBitmapUpDownArrow = 1
    }
}

/*
 * Lists the default control types as integer values exposed to COM.
 */
namespace OWC10
{
    using System;
    using System.Runtime.InteropServices;

    [Guid("F5B39ADE-1480-11D3-8549-00C04FAC67D7")]
    public enum DefaultControlTypeEnum
    {
        ctlTypeTextBox = 0,

        ctlTypeBoundSpan = 1,

        /// <summary>
        /// Shares value 1 with ctlTypeBoundSpan, so ToString on 1 may return either name.
        /// </summary>
        [TypeLibVar(TypeLibVarFlags.FHidden)]
        ctlTypeBoundHTML = 1,

    }
}

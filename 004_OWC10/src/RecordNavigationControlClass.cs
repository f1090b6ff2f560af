/*
 * Declares a creatable COM control coclass for record navigation whose extern members forward to
 * the native control, with IsButtonEnabled reporting the state of one NavButtonEnum button and
 * events surfacing through _NavigationEvent_Event.
 */
namespace OWC10 {
    using System.Runtime.InteropServices;

    [ComImport()]
    [Guid("0002E554-0000-0000-C000-000000000046")]
    [ClassInterface(ClassInterfaceType.None)]
    [ComSourceInterfaces(typeof(_NavigationEvent))]
    [TypeLibType(TypeLibTypeFlags.FCanCreate | TypeLibTypeFlags.FControl)]
    public class RecordNavigationControlClass : INavigationControl, RecordNavigationControl, _NavigationEvent_Event {
        
        [DispId(717)]
        public extern virtual bool IsButtonEnabled([In] NavButtonEnum navbtn);
        
        /// <summary>
        /// Redraw and ReleaseDataPage are flagged restricted and hidden in the type library, so
        /// object browsers and script clients do not show them.
        /// </summary>
        [TypeLibFunc(TypeLibFuncFlags.FRestricted | TypeLibFuncFlags.FHidden)]
        [DispId(721)]
        public extern virtual void Redraw();
        
        [TypeLibFunc(TypeLibFuncFlags.FRestricted | TypeLibFuncFlags.FHidden)]
        [DispId(722)]
        public extern virtual void ReleaseDataPage();
    }
}

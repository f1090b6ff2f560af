/*
 * Starts at 1, so default(SheetFilterFunction), which is 0, matches neither named filter function.
 */
namespace OWC10 {
    [System.Runtime.InteropServices.GuidAttribute("F5B39B44-1480-11D3-8549-00C04FAC67D7")]
    public enum SheetFilterFunction {
        
        ssFilterFunctionInclude = 1,
        
        ssFilterFunctionExclude = 2,
    }
}

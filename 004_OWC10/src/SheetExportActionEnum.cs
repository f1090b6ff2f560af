/*
 * Lists the two export actions. SpreadsheetClass.Export defaults to ssExportActionOpenInExcel, not
 * to the zero value.
 */
namespace OWC10 {
    [System.Runtime.InteropServices.GuidAttribute("F5B39B4B-1480-11D3-8549-00C04FAC67D7")]
    public enum SheetExportActionEnum {
        
        ssExportActionNone = 0,
        
        ssExportActionOpenInExcel = 1,
    }
}

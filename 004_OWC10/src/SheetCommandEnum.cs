/*
 * Numbers spreadsheet commands from 0 to 16 with no gaps, seventeen values in all. These numbers
 * differ from SpreadSheetCommandId, where cut is 1001 rather than 5, so a cast between the two
 * enums does not map one command onto the other.
 */
namespace OWC10 {
    [System.Runtime.InteropServices.GuidAttribute("F5B39ADC-1480-11D3-8549-00C04FAC67D7")]
    public enum SheetCommandEnum {
        
        ssCalculate = 0,
        
        ssInsertRows = 1,
        
        ssInsertColumns = 2,
        
        ssDeleteRows = 3,
        
        ssDeleteColumns = 4,
        
        ssCut = 5,
        
        ssCopy = 6,
        
        ssPaste = 7,
        
        ssExport = 8,
        
        ssUndo = 9,
        
        ssSortAscending = 10,
        
        ssSortDescending = 11,
        
        ssFind = 12,
        
        ssClear = 13,
        
        ssAutoFilter = 14,
        
        ssProperties = 15,
        
        ssHelp = 16,
    }
}

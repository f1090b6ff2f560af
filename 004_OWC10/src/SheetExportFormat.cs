/*
 * Lists export formats. The zero value, ssExportAsAppropriate, is also the default Format of
 * SpreadsheetClass.Export.
 */
namespace OWC10 {
    [System.Runtime.InteropServices.GuidAttribute("41974E7A-7BC1-43F4-859E-9714788AB3E8")]
    public enum SheetExportFormat {
        
        ssExportAsAppropriate = 0,
        
        ssExportXMLSpreadsheet = 1,
        
        ssExportHTML = 2,
    }
}

namespace OWC10 {
    /// <summary>
    /// Values skip 1 after ssCalculate; integers kept elsewhere must map to these exact numbers,
    /// not to declaration order.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("F5B39ADC-1480-11D3-8549-00C04FAC67D7")]
    public enum SheetCommandEnum {
        
        ssCalculate = 0,
        
        ssInsertRows = 2,
        
        ssInsertColumns = 3,
        
        ssDeleteRows = 4,
        
        ssDeleteColumns = 5,
        
        ssCut = 6,
        
        ssCopy = 7,
        
        ssPaste = 8,
        
        ssExport = 9,
        
        ssUndo = 10,
        
        ssSortAscending = 11,
        
        ssSortDescending = 12,
        
        ssFind = 13,
        
        ssClear = 14,
        
        ssAutoFilter = 15,
        
        ssProperties = 16,
        
        ssHelp = 17,
    }
}

/*
 * Numbers the commands of the spreadsheet control in bands: 1000 to 1007, 1052 to 1054, 2000 to
 * 2061, and from 10000 upward. Unlike the other enums here it has no GUID attribute, and its
 * members are not declared in numeric order.
 */
namespace OWC10 {
    
    
    public enum SpreadSheetCommandId {
        
        ssCommandUndo = 1000,
        
        ssCommandCut = 1001,
        
        ssCommandCopy = 1002,
        
        ssCommandPaste = 1003,
        
        ssCommandExport = 1004,
        
        ssCommandProperties = 1005,
        
        ssCommandHelp = 1006,
        
        ssCommandAbout = 1007,
        
        /// <summary>
        /// SortAsc and SortAscLast bound a span of 31 ids, 2000 through 2030, and SortDesc with
        /// SortDescLast bound the next 31, 2031 through 2061. A value such as 2015 lies inside the
        /// ascending span yet matches no named member, so test for it with a range check rather
        /// than a switch on names.
        /// </summary>
        ssCommandSortAsc = 2000,
        
        ssCommandSortAscLast = 2030,
        
        ssCommandSortDesc = 2031,
        
        ssCommandSortDescLast = 2061,
        
        ssCommandAutosum = 10000,
        
        ssCommandAutoFilter = 10001,
        
        ssCommandClear = 10002,
        
        /// <summary>
        /// Bold, Italic and Underline have the values 1052 to 1054 even though they are declared
        /// among the 10000 values, so declaration order is not value order.
        /// </summary>
        ssCommandBold = 1052,
        
        ssCommandItalic = 1053,
        
        ssCommandUnderline = 1054,
        
        /// <summary>
        /// No member is named for 10003 to 10005, so Enum.IsDefined returns false for those values
        /// and ToString gives the bare number.
        /// </summary>
        ssCommandDeleteRows = 10006,
        
        ssCommandDeleteCols = 10007,
        
        ssCommandInsertRows = 10008,
        
        ssCommandInsertCols = 10009,
        
        ssCommandRecalcForce = 10010,
        
        ssCommandSelectRow = 10011,
        
        ssCommandSelectCol = 10012,
        
        ssCommandSelectAll = 10013,
        
        ssCommandMoveLeft = 10014,
        
        ssCommandMoveUp = 10015,
        
        ssCommandMoveRight = 10016,
        
        ssCommandMoveDown = 10017,
        
        ssCommandScrollLeft = 10018,
        
        ssCommandScrollUp = 10019,
        
        ssCommandScrollRight = 10020,
        
        ssCommandScrollDown = 10021,
        
        ssCommandMoveNext = 10022,
        
        ssCommandMovePrevious = 10023,
        
        ssCommandTabNext = 10024,
        
        ssCommandTabPrevious = 10025,
        
        ssCommandMoveToEndLeft = 10026,
        
        ssCommandMoveToEndUp = 10027,
        
        ssCommandMoveToEndRight = 10028,
        
        ssCommandMoveToEndDown = 10029,
        
        ssCommandExpandLeft = 10030,
        
        ssCommandExpandUp = 10031,
        
        ssCommandExpandRight = 10032,
        
        ssCommandExpandDown = 10033,
        
        ssCommandExpandToEndLeft = 10034,
        
        ssCommandExpandToEndUp = 10035,
        
        ssCommandExpandToEndRight = 10036,
        
        ssCommandExpandToEndDown = 10037,
        
        ssCommandEnterEditMode = 10038,
        
        ssCommandShowContextMenu = 10039,
        
        ssCommandToggleToolbar = 10040,
        
        ssCommandEscape = 10041,
        
        ssCommandMoveToLast = 10042,
        
        ssCommandExpandToLast = 10043,
        
        ssCommandMoveToLastInRow = 10044,
        
        ssCommandMovePageDown = 10045,
        
        ssCommandExpandPageDown = 10046,
        
        ssCommandMovePageUp = 10047,
        
        ssCommandExpandPageUp = 10048,
        
        /// <summary>
        /// The page-right and page-left values, 10062 to 10065, are declared before 10049. Together
        /// with MakeActiveCellVisible at 10066 and SelectArraySilent at 10067, they fill the
        /// numbers after RefreshAll at 10061.
        /// </summary>
        ssCommandMovePageRight = 10062,
        
        ssCommandExpandPageRight = 10063,
        
        ssCommandMovePageLeft = 10064,
        
        ssCommandExpandPageLeft = 10065,
        
        ssCommandMoveToOrigin = 10049,
        
        ssCommandExpandToOrigin = 10050,
        
        ssCommandMoveToHome = 10051,
        
        ssCommandExpandToHome = 10052,
        
        ssCommandExpandMenu = 10053,
        
        ssCommandEat = 10054,
        
        ssCommandNextSheet = 10055,
        
        ssCommandPrevSheet = 10056,
        
        ssCommandNewSheet = 10057,
        
        ssCommandSelectArray = 10058,
        
        ssCommandSelectArraySilent = 10067,
        
        ssCommandRecalc = 10059,
        
        ssCommandRefresh = 10060,
        
        ssCommandRefreshAll = 10061,
        
        ssCommandMakeActiveCellVisible = 10066,
    }
}

namespace OWC10
{
    /// <summary>
    /// Enums of the spreadsheet interfaces. Only the members named as default arguments are
    /// listed; no caller fixes their values.
    /// </summary>
    public enum XlBorderWeight
    {
        xlThin,
    }

    public enum XlColorIndex
    {
        xlColorIndexAutomatic,
    }

    public enum XlReferenceStyle
    {
        xlA1,
    }

    public enum XlSearchDirection
    {
        xlNext,
    }

    public enum XlSortOrder
    {
        xlAscending,
    }

    public enum XlYesNoGuess
    {
        xlNo,
    }

    public enum XlDirection
    {
    }

    public enum XlHAlign
    {
    }

    public enum XlReadingOrder
    {
    }

    public enum XlVAlign
    {
    }

    public enum XlBordersIndex
    {
    }

    public enum XlCalculation
    {
    }

    public enum XlLineStyle
    {
    }

    public enum XlSheetType
    {
    }

    public enum XlSheetVisibility
    {
    }

    public enum XlUnderlineStyle
    {
    }

    public enum XlWindowType
    {
    }
}

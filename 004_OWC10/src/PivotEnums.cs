namespace OWC10
{
    /// <summary>
    /// Enums of the pivot table interfaces. Only the members named as default arguments are
    /// listed; no caller fixes their values.
    /// </summary>
    public enum PivotArrowModeEnum
    {
        plArrowModeAccept,
    }

    public enum PivotCaretPositionEnum
    {
        plCaretPositionAtEnd,
    }

    public enum PivotScrollTypeEnum
    {
        plScrollTypeNone,
    }

    public enum PivotDataReasonEnum
    {
    }

    public enum PivotViewReasonEnum
    {
    }

    public enum PivotViewTotalOrientationEnum
    {
    }

    public enum PivotShowAsEnum
    {
    }

    public enum ProviderType
    {
    }
}

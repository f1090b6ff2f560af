namespace OWC10
{
    /// <summary>
    /// Enums of the chart interfaces. Only the members that the suite names are listed; a value is
    /// given where the callers fix it (the chart editor's chart type 25 and its dimensions 4 and 3
    /// are the tide charts' chChartTypeScatterLine, chDimXValues and chDimYValues).
    /// </summary>
    public enum ChartChartTypeEnum
    {
        chChartTypeScatterLine = 25,
    }

    public enum ChartDimensionsEnum
    {
        chDimYValues = 3,
        chDimXValues = 4,
    }

    public enum ChartAxisCrossesEnum
    {
    }

    public enum ChartAxisGroupingEnum
    {
    }

    public enum ChartAxisPositionEnum
    {
    }

    public enum ChartAxisTypeEnum
    {
    }

    public enum ChartAxisUnitTypeEnum
    {
    }

    public enum ChartGroupingTotalFunctionEnum
    {
    }

    public enum ChartBoundaryValueTypeEnum
    {
    }

    public enum ChartDataLabelPositionEnum
    {
    }

    public enum ChartDrawModesEnum
    {
    }

    public enum ChartMarkerStyleEnum
    {
    }

    public enum ChartDropZonesEnum
    {
    }

    public enum ChartEndStyleEnum
    {
    }

    public enum ChartErrorBarDirectionEnum
    {
    }

    public enum ChartErrorBarIncludeEnum
    {
    }

    public enum ChartErrorBarTypeEnum
    {
    }

    public enum ChartErrorBarCustomValuesEnum
    {
    }

    public enum ChartFillTypeEnum
    {
    }

    public enum ChartGradientStyleEnum
    {
    }

    public enum ChartGradientVariantEnum
    {
    }

    public enum ChartLegendPositionEnum
    {
    }

    public enum ChartLineMiterEnum
    {
    }

    public enum ChartPatternTypeEnum
    {
    }

    public enum ChartLineDashStyleEnum
    {
    }

    public enum LineWeightEnum
    {
    }
}

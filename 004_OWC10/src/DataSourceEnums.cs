namespace OWC10
{
    /// <summary>
    /// Enums of the data source control interfaces. Only the member named as a default argument
    /// is listed; no caller fixes its value.
    /// </summary>
    public enum RefreshType
    {
        dscRefreshData,
    }

    public enum SectTypeEnum
    {
    }
}

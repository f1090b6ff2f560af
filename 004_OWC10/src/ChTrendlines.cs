namespace OWC10
{
    /// <summary>
    /// Trendline list of a series. No member of it is called and its Guid is not known here, so
    /// it is a plain interface.
    /// </summary>
    public interface ChTrendlines
    {
    }
}

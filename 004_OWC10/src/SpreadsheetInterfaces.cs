namespace OWC10
{
    /// <summary>
    /// Spreadsheet interfaces that the others return or take. No member of them is called and
    /// their Guids are not known here, so they are plain interfaces.
    /// </summary>
    public interface Headings
    {
    }

    public interface Interior
    {
    }

    public interface Protection
    {
    }

    public interface Hyperlink
    {
    }
}

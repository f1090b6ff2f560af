namespace OWC10
{
    /// <summary>
    /// Pivot interfaces that the others return or derive from. No member of them is called and
    /// their Guids are not known here, so they are plain interfaces.
    /// </summary>
    public interface PivotAxis
    {
    }

    public interface PivotDataAxis
    {
    }

    public interface PivotAxisMember
    {
    }

    public interface PivotAxisMembers
    {
    }

    public interface PivotRowMember
    {
    }

    public interface PivotRowMembers
    {
    }

    public interface PivotColumnMember
    {
    }

    public interface PivotColumnMembers
    {
    }

    public interface PivotCell
    {
    }

    public interface PivotData
    {
    }

    public interface PivotClassFactory
    {
    }
}

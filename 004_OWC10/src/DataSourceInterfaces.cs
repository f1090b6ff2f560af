namespace OWC10
{
    /// <summary>
    /// Data source schema interfaces that the others return or take. No member of them is called
    /// and their Guids are not known here, so they are plain interfaces.
    /// </summary>
    public interface RecordsetDef
    {
    }

    public interface GroupingDef
    {
    }

    public interface LookupRelationships
    {
    }

    public interface SchemaField
    {
    }

    public interface SchemaRelationship
    {
    }
}

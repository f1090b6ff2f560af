namespace OWC10
{
    /// <summary>
    /// Language ids taken by the language settings interface. No member is named in the suite.
    /// </summary>
    public enum MsoAppLanguageID
    {
    }

    public enum MsoLanguageID
    {
    }
}

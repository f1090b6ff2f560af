/*
 * Alignment choices, valued 0 to 3 in the order they are declared.
 */
namespace OWC10
{
    public enum PivotHAlignmentEnum
    {
        plHAlignAutomatic,
        plHAlignLeft,
        plHAlignCenter,
        plHAlignRight
    }
}

namespace OWC10
{
    using System.Runtime.InteropServices;

    /// <summary>
    /// Interfaces that stand for the coclasses: each joins the coclass's default interface to its
    /// event interface and, as a coclass interface does, carries the default interface's Guid.
    /// </summary>
    [ComImport, Guid("F5B39B05-1480-11D3-8549-00C04FAC67D7")]
    public interface Range : _Range, IRangeEvents_Event
    {
    }

    [ComImport, Guid("F5B39A79-1480-11D3-8549-00C04FAC67D7")]
    public interface Spreadsheet : ISpreadsheet, ISpreadsheetEventSink_Event
    {
    }

    [ComImport, Guid("F5B39A82-1480-11D3-8549-00C04FAC67D7")]
    public interface ChartSpace : ChChartSpace, IChartEvents_Event
    {
    }

    [ComImport, Guid("F5B39B08-1480-11D3-8549-00C04FAC67D7")]
    public interface PivotTable : IPivotControl, IPivotControlEvents_Event
    {
    }

    [ComImport, Guid("F5B39AAF-1480-11D3-8549-00C04FAC67D7")]
    public interface DataSourceControl : IDataSourceControl, _DataSourceControlEvent_Event
    {
    }

    [ComImport, Guid("F5B39AA8-1480-11D3-8549-00C04FAC67D7")]
    public interface RecordNavigationControl : INavigationControl, _NavigationEvent_Event
    {
    }

    [ComImport, Guid("7BD1809E-0406-11D3-8549-00C04FAC67D7")]
    public interface FieldListControl : FieldList
    {
    }

    [ComImport, Guid("E2AC0C69-7079-11D3-8D01-0050048383A8")]
    public interface OfflineInfo : IOfflineInfo
    {
    }

    /// <summary>
    /// The number format's default interface and its coclass interface. No member of them is
    /// called and their Guid is not known here, so they are plain interfaces.
    /// </summary>
    public interface _NumberFormat
    {
    }

    public interface NumberFormat : _NumberFormat
    {
    }
}

namespace OWC10
{
    using System.Runtime.InteropServices;

    /// <summary>
    /// Event interfaces of the coclasses. Each names its source interface and the provider that
    /// connects handlers to it; they hold no members, since neither the coclasses nor the
    /// providers declare the events as C# events.
    /// </summary>
    [ComEventInterface(typeof(IChartEvents), typeof(IChartEvents_EventProvider)), ComVisible(false)]
    public interface IChartEvents_Event
    {
    }

    [ComEventInterface(typeof(IPivotControlEvents), typeof(IPivotControlEvents_EventProvider)), ComVisible(false)]
    public interface IPivotControlEvents_Event
    {
    }

    [ComEventInterface(typeof(IRangeEvents), typeof(IRangeEvents_EventProvider)), ComVisible(false)]
    public interface IRangeEvents_Event
    {
    }

    [ComEventInterface(typeof(ISpreadsheetEventSink), typeof(ISpreadsheetEventSink_EventProvider)), ComVisible(false)]
    public interface ISpreadsheetEventSink_Event
    {
    }

    [ComEventInterface(typeof(_DataSourceControlEvent), typeof(_DataSourceControlEvent_EventProvider)), ComVisible(false)]
    public interface _DataSourceControlEvent_Event
    {
    }

    [ComEventInterface(typeof(_NavigationEvent), typeof(_NavigationEvent_EventProvider)), ComVisible(false)]
    public interface _NavigationEvent_Event
    {
    }
}

// Fills in the delegate types and the fields of the event sink helper and event provider that
// the generated event interop in this folder refers to but does not declare. Written from the
// signatures of IiStripChartXEvents and of the sink helper's handlers.
#pragma warning disable CS1591

namespace iStripChartXControl
{
    using System.Runtime.InteropServices;
    
    
    /// <summary>
    /// ComVisible(false) keeps these delegate types out of what COM sees. There is one per method
    /// of the event interface, each with that method's parameters in the same order.
    /// </summary>
    [ComVisible(false)]
    public delegate void IiStripChartXEvents_OnModeChangeEventHandler();
    
    [ComVisible(false)]
    public delegate void IiStripChartXEvents_OnDataUpdateEventHandler();
    
    [ComVisible(false)]
    public delegate void IiStripChartXEvents_OnCursorChangeEventHandler();
    
    [ComVisible(false)]
    public delegate void IiStripChartXEvents_OnClickEventHandler();
    
    [ComVisible(false)]
    public delegate void IiStripChartXEvents_OnDblClickEventHandler();
    
    /// <summary>
    /// Mouse handlers take the button, shift state and coordinates as separate parameters rather
    /// than an event-argument object.
    /// </summary>
    [ComVisible(false)]
    public delegate void IiStripChartXEvents_OnMouseDownEventHandler(short Button, short Shift, int X, int Y);
    
    [ComVisible(false)]
    public delegate void IiStripChartXEvents_OnMouseMoveEventHandler(short Shift, int X, int Y);
    
    [ComVisible(false)]
    public delegate void IiStripChartXEvents_OnMouseUpEventHandler(short Button, short Shift, int X, int Y);
    
    [ComVisible(false)]
    public delegate void IiStripChartXEvents_OnCursorIndexChangeEventHandler();
    
    [ComVisible(false)]
    public delegate void IiStripChartXEvents_OnXAxisMaxChangeEventHandler();
    
    [ComVisible(false)]
    public delegate void IiStripChartXEvents_OnXAxisMinChangeEventHandler();
    
    [ComVisible(false)]
    public delegate void IiStripChartXEvents_OnYAxisMaxChangeEventHandler();
    
    [ComVisible(false)]
    public delegate void IiStripChartXEvents_OnYAxisMinChangeEventHandler();
    
    /// <summary>
    /// Key is passed by reference, so a handler that assigns to it changes the value seen by
    /// whoever invoked the delegate. The key down and key up delegates below keep the same ref
    /// parameter.
    /// </summary>
    [ComVisible(false)]
    public delegate void IiStripChartXEvents_OnKeyPressEventHandler(ref short Key);
    
    [ComVisible(false)]
    public delegate void IiStripChartXEvents_OnKeyDownEventHandler(ref short Key, short Shift);
    
    [ComVisible(false)]
    public delegate void IiStripChartXEvents_OnKeyUpEventHandler(ref short Key, short Shift);
    
    public sealed partial class IiStripChartXEvents_SinkHelper
    {
        
        /// <summary>
        /// Cookie returned by Advise for this helper, passed back to Unadvise.
        /// </summary>
        public int m_dwCookie;
        /// <summary>
        /// Each add method fills exactly one of these slots on a new helper and leaves the rest
        /// null. A remove method matches only helpers whose own slot is non-null and equal to its
        /// argument.
        /// </summary>
        public IiStripChartXEvents_OnModeChangeEventHandler m_OnModeChangeDelegate;
        public IiStripChartXEvents_OnDataUpdateEventHandler m_OnDataUpdateDelegate;
        public IiStripChartXEvents_OnCursorChangeEventHandler m_OnCursorChangeDelegate;
        public IiStripChartXEvents_OnClickEventHandler m_OnClickDelegate;
        public IiStripChartXEvents_OnDblClickEventHandler m_OnDblClickDelegate;
        public IiStripChartXEvents_OnMouseDownEventHandler m_OnMouseDownDelegate;
        public IiStripChartXEvents_OnMouseMoveEventHandler m_OnMouseMoveDelegate;
        public IiStripChartXEvents_OnMouseUpEventHandler m_OnMouseUpDelegate;
        public IiStripChartXEvents_OnCursorIndexChangeEventHandler m_OnCursorIndexChangeDelegate;
        public IiStripChartXEvents_OnXAxisMaxChangeEventHandler m_OnXAxisMaxChangeDelegate;
        public IiStripChartXEvents_OnXAxisMinChangeEventHandler m_OnXAxisMinChangeDelegate;
        public IiStripChartXEvents_OnYAxisMaxChangeEventHandler m_OnYAxisMaxChangeDelegate;
        public IiStripChartXEvents_OnYAxisMinChangeEventHandler m_OnYAxisMinChangeDelegate;
        public IiStripChartXEvents_OnKeyPressEventHandler m_OnKeyPressDelegate;
        public IiStripChartXEvents_OnKeyDownEventHandler m_OnKeyDownDelegate;
        public IiStripChartXEvents_OnKeyUpEventHandler m_OnKeyUpDelegate;
    }
    
    internal sealed partial class IiStripChartXEvents_EventProvider
    {
        
        /// <summary>
        /// Set by the constructor's cast from the source object. Init uses it only to find the
        /// connection point for the event interface.
        /// </summary>
        private System.Runtime.InteropServices.ComTypes.IConnectionPointContainer m_ConnectionPointContainer;
        
        /// <summary>
        /// Holds one helper per successful add, across all events. It is null before the first add
        /// and after the last remove, and Init creates a fresh list.
        /// </summary>
        private System.Collections.ArrayList m_aEventSinkHelpers;
        
        /// <summary>
        /// Every add runs Init while this is null. The remove that drops the last helper releases
        /// it with ReleaseComObject and clears it together with the list.
        /// </summary>
        private System.Runtime.InteropServices.ComTypes.IConnectionPoint m_ConnectionPoint;
    }
}
#pragma warning restore CS1591

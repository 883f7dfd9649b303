/*
 * Forwards the strip chart control's COM events to .NET delegates, with missing-XML-doc warnings
 * (CS1591) switched off for this code and restored at the end. The interface sets the dispatch
 * contract: each event is found by its DispId, not by its name or its position. The sink helper
 * implements that interface, and each method checks its own delegate field, calls it with the same
 * arguments when one is set, and otherwise returns doing nothing. A new sink starts with
 * m_dwCookie at 0 and every delegate null, so it ignores every event until delegates are assigned.
 */
#pragma warning disable CS1591

namespace iStripChartXControl
{
    using System.Runtime.InteropServices;
    
    
    /// <summary>
    /// ComImport with InterfaceIsIDispatch means events arrive through IDispatch::Invoke and are
    /// matched by DispId, and the Guid identifies this interface to COM; changing the Guid or any
    /// DispId breaks the match with the events the control raises.
    /// </summary>
    [ComImport()]
    [Guid("D1120C7E-28C7-11D3-85BF-00105AC8B715")]
    [TypeLibType(TypeLibTypeFlags.FHidden)]
    [InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    public interface IiStripChartXEvents
    {
        
        [DispId(1)]
        void OnModeChange();
        
        [DispId(2)]
        void OnDataUpdate();
        
        [DispId(3)]
        void OnCursorChange();
        
        [DispId(4)]
        void OnClick();
        
        [DispId(5)]
        void OnDblClick();
        
        [DispId(6)]
        void OnMouseDown([In] short Button, [In] short Shift, [In] int X, [In] int Y);
        
        /// <summary>
        /// Unlike OnMouseDown and OnMouseUp, this event carries no Button argument, so its delegate
        /// has three parameters rather than four.
        /// </summary>
        [DispId(7)]
        void OnMouseMove([In] short Shift, [In] int X, [In] int Y);
        
        [DispId(8)]
        void OnMouseUp([In] short Button, [In] short Shift, [In] int X, [In] int Y);
        
        [DispId(9)]
        void OnCursorIndexChange();
        
        [DispId(10)]
        void OnXAxisMaxChange();
        
        [DispId(11)]
        void OnXAxisMinChange();
        
        [DispId(12)]
        void OnYAxisMaxChange();
        
        [DispId(13)]
        void OnYAxisMinChange();
        
        /// <summary>
        /// [In, Out] on Key marshals it both ways, so a value the handler writes is passed back to
        /// the control when the call returns.
        /// </summary>
        [DispId(14)]
        void OnKeyPress([In, Out] ref short Key);
        
        [DispId(15)]
        void OnKeyDown([In, Out] ref short Key, [In] short Shift);
        
        [DispId(16)]
        void OnKeyUp([In, Out] ref short Key, [In] short Shift);
    }
    
    /// <summary>
    /// IiStripChartXEvents_SinkHelper
    /// </summary>
    [TypeLibType(TypeLibTypeFlags.FHidden)]
    [ClassInterface(ClassInterfaceType.None)]
    public sealed partial class IiStripChartXEvents_SinkHelper : IiStripChartXEvents
    {
        
        /// <summary>
        /// Each handler is called only when its delegate field is non-null; with no delegate the
        /// event is dropped without error.
        /// </summary>
        public void OnModeChange() {
            if ((this.m_OnModeChangeDelegate != null)) {
                this.m_OnModeChangeDelegate();
            }
        }
        
        public void OnDataUpdate() {
            if ((this.m_OnDataUpdateDelegate != null)) {
                this.m_OnDataUpdateDelegate();
            }
        }
        
        public void OnCursorChange() {
            if ((this.m_OnCursorChangeDelegate != null)) {
                this.m_OnCursorChangeDelegate();
            }
        }
        
        public void OnClick() {
            if ((this.m_OnClickDelegate != null)) {
                this.m_OnClickDelegate();
            }
        }
        
        public void OnDblClick() {
            if ((this.m_OnDblClickDelegate != null)) {
                this.m_OnDblClickDelegate();
            }
        }
        
        /// <summary>
        /// Button, Shift and the X and Y coordinates are passed to the delegate unchanged, with no
        /// scaling or conversion.
        /// </summary>
        public void OnMouseDown(short Button, short Shift, int X, int Y) {
            if ((this.m_OnMouseDownDelegate != null)) {
                this.m_OnMouseDownDelegate(Button, Shift, X, Y);
            }
        }
        
        public void OnMouseMove(short Shift, int X, int Y) {
            if ((this.m_OnMouseMoveDelegate != null)) {
                this.m_OnMouseMoveDelegate(Shift, X, Y);
            }
        }
        
        public void OnMouseUp(short Button, short Shift, int X, int Y) {
            if ((this.m_OnMouseUpDelegate != null)) {
                this.m_OnMouseUpDelegate(Button, Shift, X, Y);
            }
        }
        
        public void OnCursorIndexChange() {
            if ((this.m_OnCursorIndexChangeDelegate != null)) {
                this.m_OnCursorIndexChangeDelegate();
            }
        }
        
        public void OnXAxisMaxChange() {
            if ((this.m_OnXAxisMaxChangeDelegate != null)) {
                this.m_OnXAxisMaxChangeDelegate();
            }
        }
        
        public void OnXAxisMinChange() {
            if ((this.m_OnXAxisMinChangeDelegate != null)) {
                this.m_OnXAxisMinChangeDelegate();
            }
        }
        
        public void OnYAxisMaxChange() {
            if ((this.m_OnYAxisMaxChangeDelegate != null)) {
                this.m_OnYAxisMaxChangeDelegate();
            }
        }
        
        public void OnYAxisMinChange() {
            if ((this.m_OnYAxisMinChangeDelegate != null)) {
                this.m_OnYAxisMinChangeDelegate();
            }
        }
        
        /// <summary>
        /// Key goes to the delegate by ref, so a change the delegate makes reaches the caller
        /// through the [In, Out] marshaling on the interface.
        /// </summary>
        public void OnKeyPress(ref short Key) {
            if ((this.m_OnKeyPressDelegate != null)) {
                this.m_OnKeyPressDelegate(ref Key);
            }
        }
        
        /// <summary>
        /// Only Key is passed by ref; Shift is input only, so a handler's change to it is not
        /// returned.
        /// </summary>
        public void OnKeyDown(ref short Key, short Shift) {
            if ((this.m_OnKeyDownDelegate != null)) {
                this.m_OnKeyDownDelegate(ref Key, Shift);
            }
        }
        
        public void OnKeyUp(ref short Key, short Shift) {
            if ((this.m_OnKeyUpDelegate != null)) {
                this.m_OnKeyUpDelegate(ref Key, Shift);
            }
        }
        
        /// <summary>
        /// Being internal, this constructor is reachable only from this assembly. It sets
        /// m_dwCookie to 0 and every delegate field to its default, which is null for a delegate
        /// type, so each forwarding method returns at once until a delegate is assigned.
        /// </summary>
        internal IiStripChartXEvents_SinkHelper() {
            this.m_dwCookie = 0;
            this.m_OnModeChangeDelegate = default(IiStripChartXEvents_OnModeChangeEventHandler);
            this.m_OnDataUpdateDelegate = default(IiStripChartXEvents_OnDataUpdateEventHandler);
            this.m_OnCursorChangeDelegate = default(IiStripChartXEvents_OnCursorChangeEventHandler);
            this.m_OnClickDelegate = default(IiStripChartXEvents_OnClickEventHandler);
            this.m_OnDblClickDelegate = default(IiStripChartXEvents_OnDblClickEventHandler);
            this.m_OnMouseDownDelegate = default(IiStripChartXEvents_OnMouseDownEventHandler);
            this.m_OnMouseMoveDelegate = default(IiStripChartXEvents_OnMouseMoveEventHandler);
            this.m_OnMouseUpDelegate = default(IiStripChartXEvents_OnMouseUpEventHandler);
            this.m_OnCursorIndexChangeDelegate = default(IiStripChartXEvents_OnCursorIndexChangeEventHandler);
            this.m_OnXAxisMaxChangeDelegate = default(IiStripChartXEvents_OnXAxisMaxChangeEventHandler);
            this.m_OnXAxisMinChangeDelegate = default(IiStripChartXEvents_OnXAxisMinChangeEventHandler);
            this.m_OnYAxisMaxChangeDelegate = default(IiStripChartXEvents_OnYAxisMaxChangeEventHandler);
            this.m_OnYAxisMinChangeDelegate = default(IiStripChartXEvents_OnYAxisMinChangeEventHandler);
            this.m_OnKeyPressDelegate = default(IiStripChartXEvents_OnKeyPressEventHandler);
            this.m_OnKeyDownDelegate = default(IiStripChartXEvents_OnKeyDownEventHandler);
            this.m_OnKeyUpDelegate = default(IiStripChartXEvents_OnKeyUpEventHandler);
        }
    }
}
#pragma warning restore CS1591

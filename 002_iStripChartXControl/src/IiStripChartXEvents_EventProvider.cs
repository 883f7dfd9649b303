/*
 * Connects .NET delegates to the events of a COM object through its connection point. The
 * constructor keeps the source as an IConnectionPointContainer. The first add_ call for any event
 * runs Init, which finds the connection point for one outgoing interface and creates the shared
 * helper list. Each add_ advises a new sink helper that holds one delegate and its cookie. Each
 * remove_ unadvises the first matching helper, and removing the last one releases the connection
 * point so the next add_ starts over in Init. Every add_ and remove_ holds the monitor on this
 * object while it touches that shared state.
 */
#pragma warning disable 1591

namespace iStripChartXControl {
    
    
    /// <summary>
    /// Lists the collection of event providers available in the IiStripChartXEvents source interface
    /// </summary>
    internal sealed partial class IiStripChartXEvents_EventProvider : global::System.IDisposable {
        
        /// <summary>
        /// Looks up the connection point of the event source and prepares the list of sink helpers
        /// </summary>
        /// <GENERATED />
        private void Init() {
            // Held in a local so m_ConnectionPoint stays null until FindConnectionPoint returns;
            // if the lookup throws, the field is untouched and the next add_ call runs Init again.
            global::System.Runtime.InteropServices.ComTypes.IConnectionPoint tmpConnectionPoint = default(global::System.Runtime.InteropServices.ComTypes.IConnectionPoint);
            // The Guid(byte[]) constructor needs exactly sixteen bytes, as given here, and the
            // resulting interface ID selects which outgoing interface's connection point the
            // container hands back.
            System.Guid g = new System.Guid(new byte[] {
                    126,
                    12,
                    18,
                    209,
                    199,
                    40,
                    211,
                    17,
                    133,
                    191,
                    0,
                    16,
                    90,
                    200,
                    183,
                    21});
            // FindConnectionPoint takes the interface ID by reference to match its COM signature,
            // which is why the Guid sits in a local variable rather than being passed inline.
            this.m_ConnectionPointContainer.FindConnectionPoint(ref g, out tmpConnectionPoint);
            // Only a connection point that was actually found is stored, and the list is created
            // on the next line, so once this field is non-null the add_ methods can rely on
            // m_aEventSinkHelpers existing.
            this.m_ConnectionPoint = tmpConnectionPoint;
            // A fresh list is made on each Init. Init runs only while m_ConnectionPoint is null,
            // which is at first use and after a remove_ has released the connection point and
            // nulled this list too, so the two fields are created and dropped together.
            this.m_aEventSinkHelpers = new System.Collections.ArrayList();
        }
        
        /// <summary>
        /// AddOnModeChange Method
        /// </summary>
        /// <param name="newEvent">Delegate to the method that is to be called when event OnModeChange is fired.
        /// Has to comply with the signature of the event</param>
        /// <GENERATED />
        public void add_OnModeChange(global::iStripChartXControl.IiStripChartXEvents_OnModeChangeEventHandler newEvent) {
            global::iStripChartXControl.IiStripChartXEvents_SinkHelper tmpSinkHelper;
            int tmpCookie;
            try {
                // All add_ and remove_ methods lock this same object, so lazy Init, Advise and the
                // list update never interleave with another subscriber's change; the finally block
                // releases the lock even when Init or Advise throws.
                global::System.Threading.Monitor.Enter(this);
                // A null connection point means either no subscription has happened yet or the
                // last one was removed; in both cases Init must run before Advise can be called.
                if ((this.m_ConnectionPoint == null)) {
                    this.Init();
                }
                // Every subscription gets its own helper and so its own COM registration, even for
                // several handlers on the same event: three handlers attached means three helpers
                // in the list and three cookies.
                tmpSinkHelper = new iStripChartXControl.IiStripChartXEvents_SinkHelper();
                tmpCookie = 0;
                // Advise hands the helper to the COM source as an event sink and returns the
                // cookie for this registration; if it throws, the helper is never added to the
                // list, so nothing is left that would need unadvising.
                this.m_ConnectionPoint.Advise(tmpSinkHelper, out tmpCookie);
                // The cookie is kept on the helper because Unadvise in remove_OnModeChange needs
                // exactly this value to end this one registration.
                tmpSinkHelper.m_dwCookie = tmpCookie;
                // Only the OnModeChange slot of this helper is filled, so remove_ methods for
                // other events skip it through their null checks. A null newEvent is stored as is
                // and can then never be matched by remove_OnModeChange.
                tmpSinkHelper.m_OnModeChangeDelegate = newEvent;
                // Appended at the end, so list order is subscription order and every remove_ finds
                // the earliest matching helper first.
                this.m_aEventSinkHelpers.Add(tmpSinkHelper);
            }
            finally {
                global::System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// Removes the Event Handler for the OnModeChange event
        /// </summary>
        /// <param name="eventHandlerToRemove">The event to remove from the list of events</param>
        /// <GENERATED />
        public void remove_OnModeChange(global::iStripChartXControl.IiStripChartXEvents_OnModeChangeEventHandler eventHandlerToRemove) {
            int tmpSinkCount;
            int idx;
            global::iStripChartXControl.IiStripChartXEvents_SinkHelper tmpSinkHelper;
            try {
                global::System.Threading.Monitor.Enter(this);
                // The list is null before the first add_ and after the last helper has been
                // removed; in that state this call does nothing, as it also does for a handler
                // that was never attached.
                if ((this.m_aEventSinkHelpers != null)) {
                    // The count is read before any removal and afterwards tells whether other
                    // helpers remain. With two helpers the count is 2, so after removing one the
                    // connection point stays open.
                    tmpSinkCount = this.m_aEventSinkHelpers.Count;
                    for (idx = 0; (idx < tmpSinkCount); idx = (idx + 1)) {
                        tmpSinkHelper = ((global::iStripChartXControl.IiStripChartXEvents_SinkHelper)(this.m_aEventSinkHelpers[idx]));
                        // Helpers created for other events have a null OnModeChange delegate and
                        // are passed over. Delegate.Equals compares target and method, so a
                        // separately created delegate for the same handler still matches.
                        if (((tmpSinkHelper.m_OnModeChangeDelegate != null) 
                                    && tmpSinkHelper.m_OnModeChangeDelegate.Equals(eventHandlerToRemove))) {
                            // Both paths after RemoveAt end in a break, so the index shift it
                            // causes is never seen by the loop; only the first match is removed,
                            // and a handler added twice needs two remove_ calls.
                            this.m_aEventSinkHelpers.RemoveAt(idx);
                            // Unadvise ends the COM registration named by the cookie stored at
                            // add_ time. The helper is already out of the list here, so if
                            // Unadvise throws, the list no longer holds it and the finally still
                            // releases the lock.
                            this.m_ConnectionPoint.Unadvise(tmpSinkHelper.m_dwCookie);
                            // More than one helper before removal means at least one subscription
                            // remains, for this or any other event, and all of them share this
                            // connection point.
                            if ((tmpSinkCount > 1)) {
                                break;
                            }
                            // Reached only when the removed helper was the last one, that is, the
                            // count was 1; the runtime's reference to the connection point is
                            // released.
                            System.Runtime.InteropServices.Marshal.ReleaseComObject(this.m_ConnectionPoint);
                            // Resetting both fields returns the provider to its starting state, so
                            // the next add_ of any event goes through Init and builds a new
                            // connection point and list.
                            this.m_ConnectionPoint = null;
                            this.m_aEventSinkHelpers = null;
                            break;
                        }
                    }
                }
            }
            finally {
                global::System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// AddOnDataUpdate Method
        /// </summary>
        /// <param name="newEvent">Delegate to the method that is to be called when event OnDataUpdate is fired.
        /// Has to comply with the signature of the event</param>
        /// <GENERATED />
        public void add_OnDataUpdate(global::iStripChartXControl.IiStripChartXEvents_OnDataUpdateEventHandler newEvent) {
            global::iStripChartXControl.IiStripChartXEvents_SinkHelper tmpSinkHelper;
            int tmpCookie;
            try {
                // Same lock as every other add_ and remove_, so a remove_ that releases the
                // connection point cannot run between this null check and Advise.
                global::System.Threading.Monitor.Enter(this);
                // After a remove_ has released the last helper, this check sends the next
                // subscription back through Init instead of calling Advise on a released object.
                if ((this.m_ConnectionPoint == null)) {
                    this.Init();
                }
                tmpSinkHelper = new iStripChartXControl.IiStripChartXEvents_SinkHelper();
                tmpCookie = 0;
                // The COM source calls back into this helper; which delegate it can run depends on
                // the single field set just below.
                this.m_ConnectionPoint.Advise(tmpSinkHelper, out tmpCookie);
                tmpSinkHelper.m_dwCookie = tmpCookie;
                // Ties this helper to OnDataUpdate alone; every other delegate slot on it stays
                // unset.
                tmpSinkHelper.m_OnDataUpdateDelegate = newEvent;
                // The list now holds one more helper; the size of this list is what each remove_
                // uses to decide whether to keep the connection point.
                this.m_aEventSinkHelpers.Add(tmpSinkHelper);
            }
            finally {
                global::System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// Removes the Event Handler for the OnDataUpdate event
        /// </summary>
        /// <param name="eventHandlerToRemove">The event to remove from the list of events</param>
        /// <GENERATED />
        public void remove_OnDataUpdate(global::iStripChartXControl.IiStripChartXEvents_OnDataUpdateEventHandler eventHandlerToRemove) {
            int tmpSinkCount;
            int idx;
            global::iStripChartXControl.IiStripChartXEvents_SinkHelper tmpSinkHelper;
            try {
                global::System.Threading.Monitor.Enter(this);
                // A null list means no live subscription for any event, so the method returns
                // without touching m_ConnectionPoint.
                if ((this.m_aEventSinkHelpers != null)) {
                    tmpSinkCount = this.m_aEventSinkHelpers.Count;
                    // Linear scan from the front where the earliest match wins. With helpers for
                    // DataUpdate h, Click k and DataUpdate h again, removing h takes index 0 and
                    // leaves the later one advised.
                    for (idx = 0; (idx < tmpSinkCount); idx = (idx + 1)) {
                        tmpSinkHelper = ((global::iStripChartXControl.IiStripChartXEvents_SinkHelper)(this.m_aEventSinkHelpers[idx]));
                        if (((tmpSinkHelper.m_OnDataUpdateDelegate != null) 
                                    && tmpSinkHelper.m_OnDataUpdateDelegate.Equals(eventHandlerToRemove))) {
                            // Taken out of the list before Unadvise, and the loop stops right
                            // after, so the shifted indices are never read.
                            this.m_aEventSinkHelpers.RemoveAt(idx);
                            this.m_ConnectionPoint.Unadvise(tmpSinkHelper.m_dwCookie);
                            // With a count of 3 before removal, 2 helpers remain, so the method
                            // stops here and the connection point stays open.
                            if ((tmpSinkCount > 1)) {
                                break;
                            }
                            // The count was 1, so no helper is left for any event and the
                            // connection point can be released.
                            System.Runtime.InteropServices.Marshal.ReleaseComObject(this.m_ConnectionPoint);
                            this.m_ConnectionPoint = null;
                            // A null list is what the null check at the start of every remove_
                            // relies on to turn later calls into no-ops.
                            this.m_aEventSinkHelpers = null;
                            break;
                        }
                    }
                }
            }
            finally {
                global::System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// AddOnCursorChange Method
        /// </summary>
        /// <param name="newEvent">Delegate to the method that is to be called when event OnCursorChange is fired.
        /// Has to comply with the signature of the event</param>
        /// <GENERATED />
        public void add_OnCursorChange(global::iStripChartXControl.IiStripChartXEvents_OnCursorChangeEventHandler newEvent) {
            global::iStripChartXControl.IiStripChartXEvents_SinkHelper tmpSinkHelper;
            int tmpCookie;
            try {
                global::System.Threading.Monitor.Enter(this);
                // The COM lookup happens only when some handler is attached, not in the
                // constructor, so creating the provider alone never touches the connection point.
                if ((this.m_ConnectionPoint == null)) {
                    this.Init();
                }
                tmpSinkHelper = new iStripChartXControl.IiStripChartXEvents_SinkHelper();
                tmpCookie = 0;
                // If Advise fails, the exception leaves through finally with the lock released and
                // m_aEventSinkHelpers unchanged.
                this.m_ConnectionPoint.Advise(tmpSinkHelper, out tmpCookie);
                tmpSinkHelper.m_dwCookie = tmpCookie;
                // Set after Advise has succeeded; the helper becomes reachable from the list only
                // once the Add below runs.
                tmpSinkHelper.m_OnCursorChangeDelegate = newEvent;
                this.m_aEventSinkHelpers.Add(tmpSinkHelper);
            }
            finally {
                global::System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// Removes the Event Handler for the OnCursorChange event
        /// </summary>
        /// <param name="eventHandlerToRemove">The event to remove from the list of events</param>
        /// <GENERATED />
        public void remove_OnCursorChange(global::iStripChartXControl.IiStripChartXEvents_OnCursorChangeEventHandler eventHandlerToRemove) {
            int tmpSinkCount;
            int idx;
            global::iStripChartXControl.IiStripChartXEvents_SinkHelper tmpSinkHelper;
            try {
                global::System.Threading.Monitor.Enter(this);
                // Guards against calls made before any add_ or after the connection point was
                // released, when the list does not exist.
                if ((this.m_aEventSinkHelpers != null)) {
                    tmpSinkCount = this.m_aEventSinkHelpers.Count;
                    for (idx = 0; (idx < tmpSinkCount); idx = (idx + 1)) {
                        tmpSinkHelper = ((global::iStripChartXControl.IiStripChartXEvents_SinkHelper)(this.m_aEventSinkHelpers[idx]));
                        // Only helpers whose OnCursorChange slot is set can match; a helper added
                        // with a null handler is never matched here.
                        if (((tmpSinkHelper.m_OnCursorChangeDelegate != null) 
                                    && tmpSinkHelper.m_OnCursorChangeDelegate.Equals(eventHandlerToRemove))) {
                            this.m_aEventSinkHelpers.RemoveAt(idx);
                            // The cookie names this helper's registration alone, so other helpers
                            // on the same connection point stay advised.
                            this.m_ConnectionPoint.Unadvise(tmpSinkHelper.m_dwCookie);
                            // Uses the count taken before RemoveAt: a value of 2 means one helper
                            // survives, so the connection point is kept.
                            if ((tmpSinkCount > 1)) {
                                break;
                            }
                            // At this point no helper is registered, so nothing is still advised
                            // on the connection point being released.
                            System.Runtime.InteropServices.Marshal.ReleaseComObject(this.m_ConnectionPoint);
                            this.m_ConnectionPoint = null;
                            this.m_aEventSinkHelpers = null;
                            break;
                        }
                    }
                }
            }
            finally {
                global::System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// AddOnClick Method
        /// </summary>
        /// <param name="newEvent">Delegate to the method that is to be called when event OnClick is fired.
        /// Has to comply with the signature of the event</param>
        /// <GENERATED />
        public void add_OnClick(global::iStripChartXControl.IiStripChartXEvents_OnClickEventHandler newEvent) {
            global::iStripChartXControl.IiStripChartXEvents_SinkHelper tmpSinkHelper;
            int tmpCookie;
            try {
                // Serializes this subscription with every other add_ and remove_ on the same
                // provider.
                global::System.Threading.Monitor.Enter(this);
                if ((this.m_ConnectionPoint == null)) {
                    this.Init();
                }
                tmpSinkHelper = new iStripChartXControl.IiStripChartXEvents_SinkHelper();
                tmpCookie = 0;
                // Each call advises a separate sink, so a handler attached twice is registered
                // twice with the COM source.
                this.m_ConnectionPoint.Advise(tmpSinkHelper, out tmpCookie);
                tmpSinkHelper.m_dwCookie = tmpCookie;
                // Only m_OnClickDelegate is set, so a remove_ for any other event ignores this
                // helper.
                tmpSinkHelper.m_OnClickDelegate = newEvent;
                // After add_OnClick and then add_OnKeyUp the list has two entries, and removing
                // either one keeps the connection point open.
                this.m_aEventSinkHelpers.Add(tmpSinkHelper);
            }
            finally {
                global::System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// Removes the Event Handler for the OnClick event
        /// </summary>
        /// <param name="eventHandlerToRemove">The event to remove from the list of events</param>
        /// <GENERATED />
        public void remove_OnClick(global::iStripChartXControl.IiStripChartXEvents_OnClickEventHandler eventHandlerToRemove) {
            int tmpSinkCount;
            int idx;
            global::iStripChartXControl.IiStripChartXEvents_SinkHelper tmpSinkHelper;
            try {
                global::System.Threading.Monitor.Enter(this);
                // Nothing to search when no helper exists; the call then leaves all state as it
                // is.
                if ((this.m_aEventSinkHelpers != null)) {
                    tmpSinkCount = this.m_aEventSinkHelpers.Count;
                    for (idx = 0; (idx < tmpSinkCount); idx = (idx + 1)) {
                        tmpSinkHelper = ((global::iStripChartXControl.IiStripChartXEvents_SinkHelper)(this.m_aEventSinkHelpers[idx]));
                        // A delegate equal to the one passed to add_OnClick matches; one built for
                        // a different method or target does not.
                        if (((tmpSinkHelper.m_OnClickDelegate != null) 
                                    && tmpSinkHelper.m_OnClickDelegate.Equals(eventHandlerToRemove))) {
                            // The list entry goes first, then the COM registration; the break that
                            // follows keeps the loop from reading past the removal.
                            this.m_aEventSinkHelpers.RemoveAt(idx);
                            this.m_ConnectionPoint.Unadvise(tmpSinkHelper.m_dwCookie);
                            // Another helper, for OnClick or any other event, still needs the
                            // shared connection point.
                            if ((tmpSinkCount > 1)) {
                                break;
                            }
                            // Last helper gone: the connection point's COM reference is dropped
                            // before the field is cleared.
                            System.Runtime.InteropServices.Marshal.ReleaseComObject(this.m_ConnectionPoint);
                            this.m_ConnectionPoint = null;
                            // Clearing the list together with the connection point keeps the two
                            // fields null or non-null at the same time.
                            this.m_aEventSinkHelpers = null;
                            break;
                        }
                    }
                }
            }
            finally {
                global::System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// AddOnDblClick Method
        /// </summary>
        /// <param name="newEvent">Delegate to the method that is to be called when event OnDblClick is fired.
        /// Has to comply with the signature of the event</param>
        /// <GENERATED />
        public void add_OnDblClick(global::iStripChartXControl.IiStripChartXEvents_OnDblClickEventHandler newEvent) {
            global::iStripChartXControl.IiStripChartXEvents_SinkHelper tmpSinkHelper;
            int tmpCookie;
            try {
                // Same monitor as all add_ and remove_ methods, so Init and Advise run with no
                // other change to the list in progress.
                global::System.Threading.Monitor.Enter(this);
                // First subscription, or first one after everything was removed, builds the
                // connection point through Init.
                if ((this.m_ConnectionPoint == null)) {
                    this.Init();
                }
                tmpSinkHelper = new iStripChartXControl.IiStripChartXEvents_SinkHelper();
                tmpCookie = 0;
                // Registers the helper with the COM source; the cookie returned identifies this
                // registration for a later Unadvise.
                this.m_ConnectionPoint.Advise(tmpSinkHelper, out tmpCookie);
                tmpSinkHelper.m_dwCookie = tmpCookie;
                // The helper carries the OnDblClick delegate only.
                tmpSinkHelper.m_OnDblClickDelegate = newEvent;
                this.m_aEventSinkHelpers.Add(tmpSinkHelper);
            }
            finally {
                global::System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// Removes the Event Handler for the OnDblClick event
        /// </summary>
        /// <param name="eventHandlerToRemove">The event to remove from the list of events</param>
        /// <GENERATED />
        public void remove_OnDblClick(global::iStripChartXControl.IiStripChartXEvents_OnDblClickEventHandler eventHandlerToRemove) {
            int tmpSinkCount;
            int idx;
            global::iStripChartXControl.IiStripChartXEvents_SinkHelper tmpSinkHelper;
            try {
                global::System.Threading.Monitor.Enter(this);
                // With no list, no handler can be attached, so there is nothing to remove.
                if ((this.m_aEventSinkHelpers != null)) {
                    tmpSinkCount = this.m_aEventSinkHelpers.Count;
                    for (idx = 0; (idx < tmpSinkCount); idx = (idx + 1)) {
                        tmpSinkHelper = ((global::iStripChartXControl.IiStripChartXEvents_SinkHelper)(this.m_aEventSinkHelpers[idx]));
                        // The null check skips helpers for other events before Equals is called,
                        // so their unset slots are never compared.
                        if (((tmpSinkHelper.m_OnDblClickDelegate != null) 
                                    && tmpSinkHelper.m_OnDblClickDelegate.Equals(eventHandlerToRemove))) {
                            // Removal happens under the lock, so another thread cannot see the
                            // list while its indices are shifting.
                            this.m_aEventSinkHelpers.RemoveAt(idx);
                            this.m_ConnectionPoint.Unadvise(tmpSinkHelper.m_dwCookie);
                            // The count of 2 in a list of an OnDblClick and an OnMouseDown helper
                            // means the OnMouseDown one still needs the connection point.
                            if ((tmpSinkCount > 1)) {
                                break;
                            }
                            // The count was 1 before removal, so this was the only registration
                            // and the connection point is released.
                            System.Runtime.InteropServices.Marshal.ReleaseComObject(this.m_ConnectionPoint);
                            this.m_ConnectionPoint = null;
                            this.m_aEventSinkHelpers = null;
                            break;
                        }
                    }
                }
            }
            finally {
                global::System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// AddOnMouseDown Method
        /// </summary>
        /// <param name="newEvent">Delegate to the method that is to be called when event OnMouseDown is fired.
        /// Has to comply with the signature of the event</param>
        /// <GENERATED />
        public void add_OnMouseDown(global::iStripChartXControl.IiStripChartXEvents_OnMouseDownEventHandler newEvent) {
            global::iStripChartXControl.IiStripChartXEvents_SinkHelper tmpSinkHelper;
            int tmpCookie;
            try {
                // Locks this provider so the null check, Init, Advise and Add act as one step for
                // other callers.
                global::System.Threading.Monitor.Enter(this);
                // A non-null connection point also means the list exists, since Init sets both and
                // the last remove_ clears both.
                if ((this.m_ConnectionPoint == null)) {
                    this.Init();
                }
                tmpSinkHelper = new iStripChartXControl.IiStripChartXEvents_SinkHelper();
                tmpCookie = 0;
                // If the source refuses the sink, the exception propagates and the list is not
                // changed.
                this.m_ConnectionPoint.Advise(tmpSinkHelper, out tmpCookie);
                tmpSinkHelper.m_dwCookie = tmpCookie;
                // The cookie is stored before the delegate; both are in place before the helper is
                // added to the list.
                tmpSinkHelper.m_OnMouseDownDelegate = newEvent;
                this.m_aEventSinkHelpers.Add(tmpSinkHelper);
            }
            finally {
                global::System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// Removes the Event Handler for the OnMouseDown event
        /// </summary>
        /// <param name="eventHandlerToRemove">The event to remove from the list of events</param>
        /// <GENERATED />
        public void remove_OnMouseDown(global::iStripChartXControl.IiStripChartXEvents_OnMouseDownEventHandler eventHandlerToRemove) {
            int tmpSinkCount;
            int idx;
            global::iStripChartXControl.IiStripChartXEvents_SinkHelper tmpSinkHelper;
            try {
                global::System.Threading.Monitor.Enter(this);
                // Null list after the last removal or before the first add_; the method then has
                // no effect.
                if ((this.m_aEventSinkHelpers != null)) {
                    tmpSinkCount = this.m_aEventSinkHelpers.Count;
                    for (idx = 0; (idx < tmpSinkCount); idx = (idx + 1)) {
                        tmpSinkHelper = ((global::iStripChartXControl.IiStripChartXEvents_SinkHelper)(this.m_aEventSinkHelpers[idx]));
                        // Compares the stored OnMouseDown delegate with the argument using
                        // delegate equality.
                        if (((tmpSinkHelper.m_OnMouseDownDelegate != null) 
                                    && tmpSinkHelper.m_OnMouseDownDelegate.Equals(eventHandlerToRemove))) {
                            this.m_aEventSinkHelpers.RemoveAt(idx);
                            // Ends only this helper's registration; the others keep their own
                            // cookies.
                            this.m_ConnectionPoint.Unadvise(tmpSinkHelper.m_dwCookie);
                            // Count before removal larger than one means the list is still
                            // non-empty now.
                            if ((tmpSinkCount > 1)) {
                                break;
                            }
                            // Only one helper existed and it has just been removed, so the shared
                            // COM reference is released.
                            System.Runtime.InteropServices.Marshal.ReleaseComObject(this.m_ConnectionPoint);
                            this.m_ConnectionPoint = null;
                            this.m_aEventSinkHelpers = null;
                            break;
                        }
                    }
                }
            }
            finally {
                global::System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// AddOnMouseMove Method
        /// </summary>
        /// <param name="newEvent">Delegate to the method that is to be called when event OnMouseMove is fired.
        /// Has to comply with the signature of the event</param>
        /// <GENERATED />
        public void add_OnMouseMove(global::iStripChartXControl.IiStripChartXEvents_OnMouseMoveEventHandler newEvent) {
            global::iStripChartXControl.IiStripChartXEvents_SinkHelper tmpSinkHelper;
            int tmpCookie;
            try {
                // Same lock object as all other add_ and remove_ methods on this provider.
                global::System.Threading.Monitor.Enter(this);
                if ((this.m_ConnectionPoint == null)) {
                    this.Init();
                }
                tmpSinkHelper = new iStripChartXControl.IiStripChartXEvents_SinkHelper();
                tmpCookie = 0;
                // Advise gives the COM source this sink; the out cookie is what remove_OnMouseMove
                // later passes to Unadvise.
                this.m_ConnectionPoint.Advise(tmpSinkHelper, out tmpCookie);
                tmpSinkHelper.m_dwCookie = tmpCookie;
                // Fills only the OnMouseMove slot of this helper.
                tmpSinkHelper.m_OnMouseMoveDelegate = newEvent;
                this.m_aEventSinkHelpers.Add(tmpSinkHelper);
            }
            finally {
                global::System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// Removes the Event Handler for the OnMouseMove event
        /// </summary>
        /// <param name="eventHandlerToRemove">The event to remove from the list of events</param>
        /// <GENERATED />
        public void remove_OnMouseMove(global::iStripChartXControl.IiStripChartXEvents_OnMouseMoveEventHandler eventHandlerToRemove) {
            int tmpSinkCount;
            int idx;
            global::iStripChartXControl.IiStripChartXEvents_SinkHelper tmpSinkHelper;
            try {
                global::System.Threading.Monitor.Enter(this);
                // A remove_ before any add_ finds a null list and returns.
                if ((this.m_aEventSinkHelpers != null)) {
                    tmpSinkCount = this.m_aEventSinkHelpers.Count;
                    for (idx = 0; (idx < tmpSinkCount); idx = (idx + 1)) {
                        tmpSinkHelper = ((global::iStripChartXControl.IiStripChartXEvents_SinkHelper)(this.m_aEventSinkHelpers[idx]));
                        // A null handler was stored as is by add_OnMouseMove, but the null check
                        // keeps it from ever matching here.
                        if (((tmpSinkHelper.m_OnMouseMoveDelegate != null) 
                                    && tmpSinkHelper.m_OnMouseMoveDelegate.Equals(eventHandlerToRemove))) {
                            // The first equal helper is removed; later duplicates stay registered
                            // until further remove_ calls.
                            this.m_aEventSinkHelpers.RemoveAt(idx);
                            this.m_ConnectionPoint.Unadvise(tmpSinkHelper.m_dwCookie);
                            // The connection point stays open because some other helper still
                            // relies on it.
                            if ((tmpSinkCount > 1)) {
                                break;
                            }
                            System.Runtime.InteropServices.Marshal.ReleaseComObject(this.m_ConnectionPoint);
                            // Cleared after release so the next add_ sees null and calls Init
                            // instead of reusing a released reference.
                            this.m_ConnectionPoint = null;
                            this.m_aEventSinkHelpers = null;
                            break;
                        }
                    }
                }
            }
            finally {
                global::System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// AddOnMouseUp Method
        /// </summary>
        /// <param name="newEvent">Delegate to the method that is to be called when event OnMouseUp is fired.
        /// Has to comply with the signature of the event</param>
        /// <GENERATED />
        public void add_OnMouseUp(global::iStripChartXControl.IiStripChartXEvents_OnMouseUpEventHandler newEvent) {
            global::iStripChartXControl.IiStripChartXEvents_SinkHelper tmpSinkHelper;
            int tmpCookie;
            try {
                // Holds the monitor for the whole subscription so the list and connection point
                // stay consistent.
                global::System.Threading.Monitor.Enter(this);
                // Lazy creation of the connection point and list on demand.
                if ((this.m_ConnectionPoint == null)) {
                    this.Init();
                }
                tmpSinkHelper = new iStripChartXControl.IiStripChartXEvents_SinkHelper();
                tmpCookie = 0;
                // Registration with the COM source; on failure nothing below runs and the lock is
                // released in finally.
                this.m_ConnectionPoint.Advise(tmpSinkHelper, out tmpCookie);
                tmpSinkHelper.m_dwCookie = tmpCookie;
                tmpSinkHelper.m_OnMouseUpDelegate = newEvent;
                // Adds the helper so remove_OnMouseUp can find it by delegate and read its cookie.
                this.m_aEventSinkHelpers.Add(tmpSinkHelper);
            }
            finally {
                global::System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// Removes the Event Handler for the OnMouseUp event
        /// </summary>
        /// <param name="eventHandlerToRemove">The event to remove from the list of events</param>
        /// <GENERATED />
        public void remove_OnMouseUp(global::iStripChartXControl.IiStripChartXEvents_OnMouseUpEventHandler eventHandlerToRemove) {
            int tmpSinkCount;
            int idx;
            global::iStripChartXControl.IiStripChartXEvents_SinkHelper tmpSinkHelper;
            try {
                global::System.Threading.Monitor.Enter(this);
                // No list means no subscription for any event, and the call returns.
                if ((this.m_aEventSinkHelpers != null)) {
                    tmpSinkCount = this.m_aEventSinkHelpers.Count;
                    for (idx = 0; (idx < tmpSinkCount); idx = (idx + 1)) {
                        tmpSinkHelper = ((global::iStripChartXControl.IiStripChartXEvents_SinkHelper)(this.m_aEventSinkHelpers[idx]));
                        // A helper matches only if its OnMouseUp delegate is set and equal to the
                        // argument.
                        if (((tmpSinkHelper.m_OnMouseUpDelegate != null) 
                                    && tmpSinkHelper.m_OnMouseUpDelegate.Equals(eventHandlerToRemove))) {
                            // Removed first, then unregistered, then the loop ends on either path
                            // below.
                            this.m_aEventSinkHelpers.RemoveAt(idx);
                            this.m_ConnectionPoint.Unadvise(tmpSinkHelper.m_dwCookie);
                            if ((tmpSinkCount > 1)) {
                                break;
                            }
                            // Only reached when the list held exactly one helper before this
                            // removal.
                            System.Runtime.InteropServices.Marshal.ReleaseComObject(this.m_ConnectionPoint);
                            this.m_ConnectionPoint = null;
                            this.m_aEventSinkHelpers = null;
                            break;
                        }
                    }
                }
            }
            finally {
                global::System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// AddOnCursorIndexChange Method
        /// </summary>
        /// <param name="newEvent">Delegate to the method that is to be called when event OnCursorIndexChange is fired.
        /// Has to comply with the signature of the event</param>
        /// <GENERATED />
        public void add_OnCursorIndexChange(global::iStripChartXControl.IiStripChartXEvents_OnCursorIndexChangeEventHandler newEvent) {
            global::iStripChartXControl.IiStripChartXEvents_SinkHelper tmpSinkHelper;
            int tmpCookie;
            try {
                // Serializes with all other add_ and remove_ calls on this provider.
                global::System.Threading.Monitor.Enter(this);
                // A released or never-created connection point is rebuilt here before Advise.
                if ((this.m_ConnectionPoint == null)) {
                    this.Init();
                }
                tmpSinkHelper = new iStripChartXControl.IiStripChartXEvents_SinkHelper();
                tmpCookie = 0;
                // Advises a new helper and receives the cookie that names this registration.
                this.m_ConnectionPoint.Advise(tmpSinkHelper, out tmpCookie);
                tmpSinkHelper.m_dwCookie = tmpCookie;
                // This helper serves OnCursorIndexChange only.
                tmpSinkHelper.m_OnCursorIndexChangeDelegate = newEvent;
                this.m_aEventSinkHelpers.Add(tmpSinkHelper);
            }
            finally {
                global::System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// Removes the Event Handler for the OnCursorIndexChange event
        /// </summary>
        /// <param name="eventHandlerToRemove">The event to remove from the list of events</param>
        /// <GENERATED />
        public void remove_OnCursorIndexChange(global::iStripChartXControl.IiStripChartXEvents_OnCursorIndexChangeEventHandler eventHandlerToRemove) {
            int tmpSinkCount;
            int idx;
            global::iStripChartXControl.IiStripChartXEvents_SinkHelper tmpSinkHelper;
            try {
                global::System.Threading.Monitor.Enter(this);
                // Returns at once when no helper exists.
                if ((this.m_aEventSinkHelpers != null)) {
                    tmpSinkCount = this.m_aEventSinkHelpers.Count;
                    for (idx = 0; (idx < tmpSinkCount); idx = (idx + 1)) {
                        tmpSinkHelper = ((global::iStripChartXControl.IiStripChartXEvents_SinkHelper)(this.m_aEventSinkHelpers[idx]));
                        // Helpers for other events have a null OnCursorIndexChange slot and are
                        // skipped.
                        if (((tmpSinkHelper.m_OnCursorIndexChangeDelegate != null) 
                                    && tmpSinkHelper.m_OnCursorIndexChangeDelegate.Equals(eventHandlerToRemove))) {
                            this.m_aEventSinkHelpers.RemoveAt(idx);
                            // Unregisters using the cookie that add_OnCursorIndexChange stored on
                            // this helper.
                            this.m_ConnectionPoint.Unadvise(tmpSinkHelper.m_dwCookie);
                            // Keeps the connection point when other subscriptions remain.
                            if ((tmpSinkCount > 1)) {
                                break;
                            }
                            // No subscriptions remain, so the connection point's COM reference is
                            // released.
                            System.Runtime.InteropServices.Marshal.ReleaseComObject(this.m_ConnectionPoint);
                            this.m_ConnectionPoint = null;
                            this.m_aEventSinkHelpers = null;
                            break;
                        }
                    }
                }
            }
            finally {
                global::System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// AddOnXAxisMaxChange Method
        /// </summary>
        /// <param name="newEvent">Delegate to the method that is to be called when event OnXAxisMaxChange is fired.
        /// Has to comply with the signature of the event</param>
        /// <GENERATED />
        public void add_OnXAxisMaxChange(global::iStripChartXControl.IiStripChartXEvents_OnXAxisMaxChangeEventHandler newEvent) {
            global::iStripChartXControl.IiStripChartXEvents_SinkHelper tmpSinkHelper;
            int tmpCookie;
            try {
                // Same monitor as all other add_ and remove_ methods.
                global::System.Threading.Monitor.Enter(this);
                // Connection point and list are created on first use, or re-created after the last
                // removal.
                if ((this.m_ConnectionPoint == null)) {
                    this.Init();
                }
                tmpSinkHelper = new iStripChartXControl.IiStripChartXEvents_SinkHelper();
                tmpCookie = 0;
                // One Advise per added handler, each with its own cookie.
                this.m_ConnectionPoint.Advise(tmpSinkHelper, out tmpCookie);
                tmpSinkHelper.m_dwCookie = tmpCookie;
                // Only the OnXAxisMaxChange slot is set on this helper.
                tmpSinkHelper.m_OnXAxisMaxChangeDelegate = newEvent;
                this.m_aEventSinkHelpers.Add(tmpSinkHelper);
            }
            finally {
                global::System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// Removes the Event Handler for the OnXAxisMaxChange event
        /// </summary>
        /// <param name="eventHandlerToRemove">The event to remove from the list of events</param>
        /// <GENERATED />
        public void remove_OnXAxisMaxChange(global::iStripChartXControl.IiStripChartXEvents_OnXAxisMaxChangeEventHandler eventHandlerToRemove) {
            int tmpSinkCount;
            int idx;
            global::iStripChartXControl.IiStripChartXEvents_SinkHelper tmpSinkHelper;
            try {
                global::System.Threading.Monitor.Enter(this);
                // A null list means there is nothing to unadvise.
                if ((this.m_aEventSinkHelpers != null)) {
                    tmpSinkCount = this.m_aEventSinkHelpers.Count;
                    for (idx = 0; (idx < tmpSinkCount); idx = (idx + 1)) {
                        tmpSinkHelper = ((global::iStripChartXControl.IiStripChartXEvents_SinkHelper)(this.m_aEventSinkHelpers[idx]));
                        // Delegate equality decides the match, after the null check skips helpers
                        // of other events.
                        if (((tmpSinkHelper.m_OnXAxisMaxChangeDelegate != null) 
                                    && tmpSinkHelper.m_OnXAxisMaxChangeDelegate.Equals(eventHandlerToRemove))) {
                            this.m_aEventSinkHelpers.RemoveAt(idx);
                            // Only this helper's registration ends; the index shift from RemoveAt
                            // is never used because a break follows on both paths.
                            this.m_ConnectionPoint.Unadvise(tmpSinkHelper.m_dwCookie);
                            if ((tmpSinkCount > 1)) {
                                break;
                            }
                            // The removed helper was the last one, so the connection point is
                            // released and both fields are cleared.
                            System.Runtime.InteropServices.Marshal.ReleaseComObject(this.m_ConnectionPoint);
                            this.m_ConnectionPoint = null;
                            this.m_aEventSinkHelpers = null;
                            break;
                        }
                    }
                }
            }
            finally {
                global::System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// AddOnXAxisMinChange Method
        /// </summary>
        /// <param name="newEvent">Delegate to the method that is to be called when event OnXAxisMinChange is fired.
        /// Has to comply with the signature of the event</param>
        /// <GENERATED />
        public void add_OnXAxisMinChange(global::iStripChartXControl.IiStripChartXEvents_OnXAxisMinChangeEventHandler newEvent) {
            global::iStripChartXControl.IiStripChartXEvents_SinkHelper tmpSinkHelper;
            int tmpCookie;
            try {
                // Locks the provider while the shared fields are read and changed.
                global::System.Threading.Monitor.Enter(this);
                if ((this.m_ConnectionPoint == null)) {
                    this.Init();
                }
                tmpSinkHelper = new iStripChartXControl.IiStripChartXEvents_SinkHelper();
                tmpCookie = 0;
                // Registers the new helper with the COM source and obtains its cookie.
                this.m_ConnectionPoint.Advise(tmpSinkHelper, out tmpCookie);
                tmpSinkHelper.m_dwCookie = tmpCookie;
                // Associates this helper with OnXAxisMinChange only.
                tmpSinkHelper.m_OnXAxisMinChangeDelegate = newEvent;
                this.m_aEventSinkHelpers.Add(tmpSinkHelper);
            }
            finally {
                global::System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// Removes the Event Handler for the OnXAxisMinChange event
        /// </summary>
        /// <param name="eventHandlerToRemove">The event to remove from the list of events</param>
        /// <GENERATED />
        public void remove_OnXAxisMinChange(global::iStripChartXControl.IiStripChartXEvents_OnXAxisMinChangeEventHandler eventHandlerToRemove) {
            int tmpSinkCount;
            int idx;
            global::iStripChartXControl.IiStripChartXEvents_SinkHelper tmpSinkHelper;
            try {
                global::System.Threading.Monitor.Enter(this);
                // Nothing to remove before the first add_ or after all helpers are gone.
                if ((this.m_aEventSinkHelpers != null)) {
                    tmpSinkCount = this.m_aEventSinkHelpers.Count;
                    for (idx = 0; (idx < tmpSinkCount); idx = (idx + 1)) {
                        tmpSinkHelper = ((global::iStripChartXControl.IiStripChartXEvents_SinkHelper)(this.m_aEventSinkHelpers[idx]));
                        // Only a helper with a set and equal OnXAxisMinChange delegate is removed.
                        if (((tmpSinkHelper.m_OnXAxisMinChangeDelegate != null) 
                                    && tmpSinkHelper.m_OnXAxisMinChangeDelegate.Equals(eventHandlerToRemove))) {
                            this.m_aEventSinkHelpers.RemoveAt(idx);
                            // Unadvise uses the cookie kept on the helper since add_ time.
                            this.m_ConnectionPoint.Unadvise(tmpSinkHelper.m_dwCookie);
                            if ((tmpSinkCount > 1)) {
                                break;
                            }
                            // Last helper removed: the COM reference is released and the provider
                            // goes back to its unconnected state.
                            System.Runtime.InteropServices.Marshal.ReleaseComObject(this.m_ConnectionPoint);
                            this.m_ConnectionPoint = null;
                            this.m_aEventSinkHelpers = null;
                            break;
                        }
                    }
                }
            }
            finally {
                global::System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// AddOnYAxisMaxChange Method
        /// </summary>
        /// <param name="newEvent">Delegate to the method that is to be called when event OnYAxisMaxChange is fired.
        /// Has to comply with the signature of the event</param>
        /// <GENERATED />
        public void add_OnYAxisMaxChange(global::iStripChartXControl.IiStripChartXEvents_OnYAxisMaxChangeEventHandler newEvent) {
            global::iStripChartXControl.IiStripChartXEvents_SinkHelper tmpSinkHelper;
            int tmpCookie;
            try {
                // Same lock as every other add_ and remove_ on this provider.
                global::System.Threading.Monitor.Enter(this);
                if ((this.m_ConnectionPoint == null)) {
                    this.Init();
                }
                tmpSinkHelper = new iStripChartXControl.IiStripChartXEvents_SinkHelper();
                tmpCookie = 0;
                // Each Advise adds a registration; the cookie is what allows removing just this
                // one later.
                this.m_ConnectionPoint.Advise(tmpSinkHelper, out tmpCookie);
                tmpSinkHelper.m_dwCookie = tmpCookie;
                // Fills only the OnYAxisMaxChange slot.
                tmpSinkHelper.m_OnYAxisMaxChangeDelegate = newEvent;
                this.m_aEventSinkHelpers.Add(tmpSinkHelper);
            }
            finally {
                global::System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// Removes the Event Handler for the OnYAxisMaxChange event
        /// </summary>
        /// <param name="eventHandlerToRemove">The event to remove from the list of events</param>
        /// <GENERATED />
        public void remove_OnYAxisMaxChange(global::iStripChartXControl.IiStripChartXEvents_OnYAxisMaxChangeEventHandler eventHandlerToRemove) {
            int tmpSinkCount;
            int idx;
            global::iStripChartXControl.IiStripChartXEvents_SinkHelper tmpSinkHelper;
            try {
                global::System.Threading.Monitor.Enter(this);
                // Returns without effect when the list does not exist.
                if ((this.m_aEventSinkHelpers != null)) {
                    tmpSinkCount = this.m_aEventSinkHelpers.Count;
                    for (idx = 0; (idx < tmpSinkCount); idx = (idx + 1)) {
                        tmpSinkHelper = ((global::iStripChartXControl.IiStripChartXEvents_SinkHelper)(this.m_aEventSinkHelpers[idx]));
                        // A helper for any other event fails the null check and is not compared.
                        if (((tmpSinkHelper.m_OnYAxisMaxChangeDelegate != null) 
                                    && tmpSinkHelper.m_OnYAxisMaxChangeDelegate.Equals(eventHandlerToRemove))) {
                            this.m_aEventSinkHelpers.RemoveAt(idx);
                            this.m_ConnectionPoint.Unadvise(tmpSinkHelper.m_dwCookie);
                            // Other helpers still depend on this connection point, so it stays.
                            if ((tmpSinkCount > 1)) {
                                break;
                            }
                            // The only helper was removed, so the connection point is released
                            // here.
                            System.Runtime.InteropServices.Marshal.ReleaseComObject(this.m_ConnectionPoint);
                            this.m_ConnectionPoint = null;
                            this.m_aEventSinkHelpers = null;
                            break;
                        }
                    }
                }
            }
            finally {
                global::System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// AddOnYAxisMinChange Method
        /// </summary>
        /// <param name="newEvent">Delegate to the method that is to be called when event OnYAxisMinChange is fired.
        /// Has to comply with the signature of the event</param>
        /// <GENERATED />
        public void add_OnYAxisMinChange(global::iStripChartXControl.IiStripChartXEvents_OnYAxisMinChangeEventHandler newEvent) {
            global::iStripChartXControl.IiStripChartXEvents_SinkHelper tmpSinkHelper;
            int tmpCookie;
            try {
                // Serializes the subscription with all other changes to this provider.
                global::System.Threading.Monitor.Enter(this);
                if ((this.m_ConnectionPoint == null)) {
                    this.Init();
                }
                tmpSinkHelper = new iStripChartXControl.IiStripChartXEvents_SinkHelper();
                tmpCookie = 0;
                // Advises the helper and reads back its cookie.
                this.m_ConnectionPoint.Advise(tmpSinkHelper, out tmpCookie);
                tmpSinkHelper.m_dwCookie = tmpCookie;
                // Binds the helper to OnYAxisMinChange alone.
                tmpSinkHelper.m_OnYAxisMinChangeDelegate = newEvent;
                this.m_aEventSinkHelpers.Add(tmpSinkHelper);
            }
            finally {
                global::System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// Removes the Event Handler for the OnYAxisMinChange event
        /// </summary>
        /// <param name="eventHandlerToRemove">The event to remove from the list of events</param>
        /// <GENERATED />
        public void remove_OnYAxisMinChange(global::iStripChartXControl.IiStripChartXEvents_OnYAxisMinChangeEventHandler eventHandlerToRemove) {
            int tmpSinkCount;
            int idx;
            global::iStripChartXControl.IiStripChartXEvents_SinkHelper tmpSinkHelper;
            try {
                global::System.Threading.Monitor.Enter(this);
                // No list, no subscription: nothing happens.
                if ((this.m_aEventSinkHelpers != null)) {
                    tmpSinkCount = this.m_aEventSinkHelpers.Count;
                    for (idx = 0; (idx < tmpSinkCount); idx = (idx + 1)) {
                        tmpSinkHelper = ((global::iStripChartXControl.IiStripChartXEvents_SinkHelper)(this.m_aEventSinkHelpers[idx]));
                        // Matches the first helper whose OnYAxisMinChange delegate equals the
                        // argument.
                        if (((tmpSinkHelper.m_OnYAxisMinChangeDelegate != null) 
                                    && tmpSinkHelper.m_OnYAxisMinChangeDelegate.Equals(eventHandlerToRemove))) {
                            this.m_aEventSinkHelpers.RemoveAt(idx);
                            this.m_ConnectionPoint.Unadvise(tmpSinkHelper.m_dwCookie);
                            // One or more helpers remain, so the connection point is kept open.
                            if ((tmpSinkCount > 1)) {
                                break;
                            }
                            // No helper remains for any event; the shared COM reference is
                            // released.
                            System.Runtime.InteropServices.Marshal.ReleaseComObject(this.m_ConnectionPoint);
                            this.m_ConnectionPoint = null;
                            this.m_aEventSinkHelpers = null;
                            break;
                        }
                    }
                }
            }
            finally {
                global::System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// AddOnKeyPress Method
        /// </summary>
        /// <param name="newEvent">Delegate to the method that is to be called when event OnKeyPress is fired.
        /// Has to comply with the signature of the event</param>
        /// <GENERATED />
        public void add_OnKeyPress(global::iStripChartXControl.IiStripChartXEvents_OnKeyPressEventHandler newEvent) {
            global::iStripChartXControl.IiStripChartXEvents_SinkHelper tmpSinkHelper;
            int tmpCookie;
            try {
                // Same monitor as all other add_ and remove_ calls.
                global::System.Threading.Monitor.Enter(this);
                if ((this.m_ConnectionPoint == null)) {
                    this.Init();
                }
                tmpSinkHelper = new iStripChartXControl.IiStripChartXEvents_SinkHelper();
                tmpCookie = 0;
                // If Advise throws, the list stays as it was and the lock is released in finally.
                this.m_ConnectionPoint.Advise(tmpSinkHelper, out tmpCookie);
                tmpSinkHelper.m_dwCookie = tmpCookie;
                // Stores the OnKeyPress handler as this helper's only delegate.
                tmpSinkHelper.m_OnKeyPressDelegate = newEvent;
                this.m_aEventSinkHelpers.Add(tmpSinkHelper);
            }
            finally {
                global::System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// Removes the Event Handler for the OnKeyPress event
        /// </summary>
        /// <param name="eventHandlerToRemove">The event to remove from the list of events</param>
        /// <GENERATED />
        public void remove_OnKeyPress(global::iStripChartXControl.IiStripChartXEvents_OnKeyPressEventHandler eventHandlerToRemove) {
            int tmpSinkCount;
            int idx;
            global::iStripChartXControl.IiStripChartXEvents_SinkHelper tmpSinkHelper;
            try {
                global::System.Threading.Monitor.Enter(this);
                // A remove_ without an earlier add_ finds no list and does nothing.
                if ((this.m_aEventSinkHelpers != null)) {
                    tmpSinkCount = this.m_aEventSinkHelpers.Count;
                    for (idx = 0; (idx < tmpSinkCount); idx = (idx + 1)) {
                        tmpSinkHelper = ((global::iStripChartXControl.IiStripChartXEvents_SinkHelper)(this.m_aEventSinkHelpers[idx]));
                        // Checks the helper's OnKeyPress slot before comparing delegates.
                        if (((tmpSinkHelper.m_OnKeyPressDelegate != null) 
                                    && tmpSinkHelper.m_OnKeyPressDelegate.Equals(eventHandlerToRemove))) {
                            this.m_aEventSinkHelpers.RemoveAt(idx);
                            // Unregisters only this helper; its cookie came from add_OnKeyPress.
                            this.m_ConnectionPoint.Unadvise(tmpSinkHelper.m_dwCookie);
                            if ((tmpSinkCount > 1)) {
                                break;
                            }
                            // Releases the COM reference when this was the last subscription.
                            System.Runtime.InteropServices.Marshal.ReleaseComObject(this.m_ConnectionPoint);
                            this.m_ConnectionPoint = null;
                            this.m_aEventSinkHelpers = null;
                            break;
                        }
                    }
                }
            }
            finally {
                global::System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// AddOnKeyDown Method
        /// </summary>
        /// <param name="newEvent">Delegate to the method that is to be called when event OnKeyDown is fired.
        /// Has to comply with the signature of the event</param>
        /// <GENERATED />
        public void add_OnKeyDown(global::iStripChartXControl.IiStripChartXEvents_OnKeyDownEventHandler newEvent) {
            global::iStripChartXControl.IiStripChartXEvents_SinkHelper tmpSinkHelper;
            int tmpCookie;
            try {
                // Locks this provider for the whole subscription.
                global::System.Threading.Monitor.Enter(this);
                if ((this.m_ConnectionPoint == null)) {
                    this.Init();
                }
                tmpSinkHelper = new iStripChartXControl.IiStripChartXEvents_SinkHelper();
                tmpCookie = 0;
                // Registers the helper and receives a cookie unique to this registration.
                this.m_ConnectionPoint.Advise(tmpSinkHelper, out tmpCookie);
                tmpSinkHelper.m_dwCookie = tmpCookie;
                // Only the OnKeyDown slot is filled on this helper.
                tmpSinkHelper.m_OnKeyDownDelegate = newEvent;
                this.m_aEventSinkHelpers.Add(tmpSinkHelper);
            }
            finally {
                global::System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// Removes the Event Handler for the OnKeyDown event
        /// </summary>
        /// <param name="eventHandlerToRemove">The event to remove from the list of events</param>
        /// <GENERATED />
        public void remove_OnKeyDown(global::iStripChartXControl.IiStripChartXEvents_OnKeyDownEventHandler eventHandlerToRemove) {
            int tmpSinkCount;
            int idx;
            global::iStripChartXControl.IiStripChartXEvents_SinkHelper tmpSinkHelper;
            try {
                global::System.Threading.Monitor.Enter(this);
                // Nothing to remove while the list is null.
                if ((this.m_aEventSinkHelpers != null)) {
                    tmpSinkCount = this.m_aEventSinkHelpers.Count;
                    for (idx = 0; (idx < tmpSinkCount); idx = (idx + 1)) {
                        tmpSinkHelper = ((global::iStripChartXControl.IiStripChartXEvents_SinkHelper)(this.m_aEventSinkHelpers[idx]));
                        // The first helper with a set and equal OnKeyDown delegate is the one
                        // removed.
                        if (((tmpSinkHelper.m_OnKeyDownDelegate != null) 
                                    && tmpSinkHelper.m_OnKeyDownDelegate.Equals(eventHandlerToRemove))) {
                            this.m_aEventSinkHelpers.RemoveAt(idx);
                            this.m_ConnectionPoint.Unadvise(tmpSinkHelper.m_dwCookie);
                            // The count taken before removal shows whether other helpers still use
                            // the connection point.
                            if ((tmpSinkCount > 1)) {
                                break;
                            }
                            // The last helper is gone, so the connection point is released and
                            // both fields are reset below.
                            System.Runtime.InteropServices.Marshal.ReleaseComObject(this.m_ConnectionPoint);
                            this.m_ConnectionPoint = null;
                            this.m_aEventSinkHelpers = null;
                            break;
                        }
                    }
                }
            }
            finally {
                global::System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// AddOnKeyUp Method
        /// </summary>
        /// <param name="newEvent">Delegate to the method that is to be called when event OnKeyUp is fired.
        /// Has to comply with the signature of the event</param>
        /// <GENERATED />
        public void add_OnKeyUp(global::iStripChartXControl.IiStripChartXEvents_OnKeyUpEventHandler newEvent) {
            global::iStripChartXControl.IiStripChartXEvents_SinkHelper tmpSinkHelper;
            int tmpCookie;
            try {
                // Same lock as every other add_ and remove_ on this provider.
                global::System.Threading.Monitor.Enter(this);
                if ((this.m_ConnectionPoint == null)) {
                    this.Init();
                }
                tmpSinkHelper = new iStripChartXControl.IiStripChartXEvents_SinkHelper();
                tmpCookie = 0;
                // Advises the new helper; its cookie identifies it to a later Unadvise.
                this.m_ConnectionPoint.Advise(tmpSinkHelper, out tmpCookie);
                tmpSinkHelper.m_dwCookie = tmpCookie;
                // Sets only the OnKeyUp slot on this helper.
                tmpSinkHelper.m_OnKeyUpDelegate = newEvent;
                this.m_aEventSinkHelpers.Add(tmpSinkHelper);
            }
            finally {
                global::System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// Removes the Event Handler for the OnKeyUp event
        /// </summary>
        /// <param name="eventHandlerToRemove">The event to remove from the list of events</param>
        /// <GENERATED />
        public void remove_OnKeyUp(global::iStripChartXControl.IiStripChartXEvents_OnKeyUpEventHandler eventHandlerToRemove) {
            int tmpSinkCount;
            int idx;
            global::iStripChartXControl.IiStripChartXEvents_SinkHelper tmpSinkHelper;
            try {
                global::System.Threading.Monitor.Enter(this);
                // A null list makes this call a no-op.
                if ((this.m_aEventSinkHelpers != null)) {
                    tmpSinkCount = this.m_aEventSinkHelpers.Count;
                    for (idx = 0; (idx < tmpSinkCount); idx = (idx + 1)) {
                        tmpSinkHelper = ((global::iStripChartXControl.IiStripChartXEvents_SinkHelper)(this.m_aEventSinkHelpers[idx]));
                        // Only helpers holding an equal OnKeyUp delegate match.
                        if (((tmpSinkHelper.m_OnKeyUpDelegate != null) 
                                    && tmpSinkHelper.m_OnKeyUpDelegate.Equals(eventHandlerToRemove))) {
                            this.m_aEventSinkHelpers.RemoveAt(idx);
                            // Ends this helper's COM registration after it has left the list.
                            this.m_ConnectionPoint.Unadvise(tmpSinkHelper.m_dwCookie);
                            if ((tmpSinkCount > 1)) {
                                break;
                            }
                            // The removed helper was the only one, so the shared COM reference is
                            // released.
                            System.Runtime.InteropServices.Marshal.ReleaseComObject(this.m_ConnectionPoint);
                            this.m_ConnectionPoint = null;
                            this.m_aEventSinkHelpers = null;
                            break;
                        }
                    }
                }
            }
            finally {
                global::System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// Standard constructor
        /// </summary>
        /// <param name="source">The connection point parent</param>
        /// <GENERATED />
        public IiStripChartXEvents_EventProvider(object source) {
            // The cast happens at once, so a source that does not implement
            // IConnectionPointContainer fails here with InvalidCastException rather than at the
            // first add_; the connection point itself is looked up later, in Init.
            this.m_ConnectionPointContainer = ((System.Runtime.InteropServices.ComTypes.IConnectionPointContainer)(source));
        }
        
        /// <summary>
        /// Release all the references that may or may not be created during the lifetime of the object
        /// </summary>
        /// <GENERATED />
        public void Dispose() {
            // Looks up Object.Finalize, a protected instance method, through reflection and
            // invokes it on this object; MethodInfo.Invoke dispatches a virtual method to the most
            // derived override, so any finalization logic of this type runs now.
            typeof(object).GetMethod("Finalize", System.Reflection.BindingFlags.NonPublic | System.Reflection.BindingFlags.Instance).Invoke(this, null);
            // Finalization has just been run by the call above, so the garbage collector is told
            // not to run it a second time for this object.
            System.GC.SuppressFinalize(this);
        }
    }
}

#pragma warning restore 1591

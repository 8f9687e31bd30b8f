/*
 * Connects .NET handlers to a COM object's outgoing events through one connection point. Each add
 * method locks the instance, opens the connection point on first use through Init, advises a new
 * sink helper, stores the returned cookie and that event's handler in the helper, and appends it
 * to a list shared by all event kinds. Each remove method finds the first helper whose field for
 * its own event equals the handler, unadvises it, and closes the connection when no helper
 * remains. Dispose unadvises every remaining helper and releases the connection point. Warning
 * 1591 for undocumented public members is turned off here.
 */
#pragma warning disable 1591

namespace ACTIVESOUNDEDITORLib {
    
    
    internal sealed partial class _DActiveSoundEditorEvents_EventProvider : _DActiveSoundEditorEvents_Event, System.IDisposable {
        
        /// <summary>
        /// The constructor's argument, viewed as a connection point container. It is kept for the
        /// object's whole life so Init can look up the connection point again after the last
        /// handler is removed or after Dispose.
        /// </summary>
        private System.Runtime.InteropServices.ComTypes.IConnectionPointContainer m_ConnectionPointContainer;
        
        /// <summary>
        /// Holds one sink helper per successful add call, across all event kinds, in subscription
        /// order; each entry carries its cookie and the handler from the add method that created
        /// it. It is null until the first add, and is set back to null together with
        /// m_ConnectionPoint when the last entry is removed or on Dispose.
        /// </summary>
        private System.Collections.ArrayList m_aEventSinkHelpers;
        
        /// <summary>
        /// The single connection point every sink is advised on; null means no connection is open,
        /// and each add method tests it to decide whether Init must run first. Whenever it is
        /// non-null the helper list is non-null too, since both are set in Init and cleared
        /// together, which Dispose relies on.
        /// </summary>
        private System.Runtime.InteropServices.ComTypes.IConnectionPoint m_ConnectionPoint;
        
        /// <summary>
        /// Opens the connection: asks the container for the connection point matching a fixed
        /// interface identifier, then starts an empty helper list. It is only called under the lock
        /// while m_ConnectionPoint is null, so no registered helper is thrown away when the list is
        /// replaced. If FindConnectionPoint throws, neither field changes and the exception reaches
        /// the add caller after finally releases the lock.
        /// </summary>
        private void Init() {
            System.Runtime.InteropServices.ComTypes.IConnectionPoint tmpConnectionPoint = default(System.Runtime.InteropServices.ComTypes.IConnectionPoint);
            // Interface identifier passed by reference to FindConnectionPoint; it has to stay in
            // step with the COM interface the sink helper exposes, because Advise hands the helper
            // to the connection point found for this identifier.
            System.Guid tmpIID = new System.Guid(0x11f6accb, 0x0fe1, 0x453d, 0xb4, 0x39, 0x39, 0x2f, 0x18, 0x45, 0xb1, 0x7b);
            // The ComTypes declaration turns a failing result into an exception, so when the
            // container has no matching connection point the code below does not run and the out
            // value is not used.
            m_ConnectionPointContainer.FindConnectionPoint(ref tmpIID, out tmpConnectionPoint);
            this.m_ConnectionPoint = ((System.Runtime.InteropServices.ComTypes.IConnectionPoint)(tmpConnectionPoint));
            // A fresh list is created each time a connection is opened; entries from an earlier
            // connection cannot carry over, because that connection's list was set to null when it
            // was closed.
            this.m_aEventSinkHelpers = new System.Collections.ArrayList();
        }
        
        /// <summary>
        /// Subscribes a handler. Each call advises its own new sink helper, so adding the same
        /// handler twice gives two separately advised helpers, each with its own cookie, and two
        /// removals are needed to undo them.
        /// </summary>
        public void add_SoundEditStarted(_DActiveSoundEditorEvents_SoundEditStartedEventHandler handler) {
            // Locking on this instance serializes every add, remove and Dispose call, which share
            // the connection point and the helper list; the finally block releases the lock even
            // when Init or Advise throws.
            System.Threading.Monitor.Enter(this);
            try {
                // Opening the connection is deferred: it happens here on the first subscription,
                // and again on the first subscription after the last handler was removed or after
                // Dispose.
                if ((this.m_ConnectionPoint == null)) {
                    this.Init();
                }
                _DActiveSoundEditorEvents_SinkHelper tmpSinkHelper = new _DActiveSoundEditorEvents_SinkHelper();
                int tmpCookie = 0;
                // Advise registers the helper as a sink and returns the cookie that names this
                // registration. If it throws, the helper is never added to the list, so nothing is
                // left that remove or Dispose would have to unadvise.
                this.m_ConnectionPoint.Advise(tmpSinkHelper, out tmpCookie);
                // The cookie is kept with the helper because Unadvise in the remove methods and in
                // Dispose needs this exact value to drop this single registration.
                tmpSinkHelper.m_dwCookie = tmpCookie;
                // Only this event's field is set on the helper, which lets remove_SoundEditStarted
                // pick this helper out by its m_SoundEditStartedDelegate and pass over helpers
                // created by other add methods.
                tmpSinkHelper.m_SoundEditStartedDelegate = handler;
                // Recording the helper is what makes it reachable for remove and Dispose. List
                // order is subscription order, which decides which of several equal registrations
                // a remove takes first.
                this.m_aEventSinkHelpers.Add(tmpSinkHelper);
            }
            finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// Unsubscribes one registration of the handler. It scans helpers in subscription order;
        /// the first whose SoundEditStarted field equals the handler is taken out of the list and
        /// unadvised. A handler that was never added, or a call made before any add, changes
        /// nothing.
        /// </summary>
        public void remove_SoundEditStarted(_DActiveSoundEditorEvents_SoundEditStartedEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                // The list is null whenever no connection is open, so removing before any add,
                // after the last removal or after Dispose does nothing.
                if ((this.m_aEventSinkHelpers != null)) {
                    // cnt is the list size before removal. It is both the loop bound and, below,
                    // the test for whether the entry being removed is the last one.
                    int cnt = this.m_aEventSinkHelpers.Count;
                    for (int i = 0; (i < cnt); i = (i + 1)) {
                        _DActiveSoundEditorEvents_SinkHelper tmpSinkHelper = ((_DActiveSoundEditorEvents_SinkHelper)(this.m_aEventSinkHelpers[i]));
                        // The null test passes over helpers whose field for this event was never
                        // set by add. Delegate.Equals compares target, method and invocation list,
                        // so a new delegate built from the same instance method on the same object
                        // still matches the stored one.
                        if (((tmpSinkHelper.m_SoundEditStartedDelegate != null) 
                                    && tmpSinkHelper.m_SoundEditStartedDelegate.Equals(handler))) {
                            // Removing at i and then leaving the loop go together: cnt is not
                            // updated after RemoveAt, so continuing the scan would index past the
                            // end of the shortened list.
                            this.m_aEventSinkHelpers.RemoveAt(i);
                            // Unadvise uses the cookie from this helper's own Advise call and ends
                            // only this registration; the other helpers stay advised on the same
                            // connection point.
                            this.m_ConnectionPoint.Unadvise(tmpSinkHelper.m_dwCookie);
                            // If two or more helpers existed before removal, others remain and the
                            // connection is kept. Example: handler h added twice gives [A, B] with
                            // cnt 2; the first remove drops A and stops here, and the second sees
                            // cnt 1 and goes on to close the connection.
                            if ((cnt > 1)) {
                                break;
                            }
                            // The last helper is gone, so the runtime wrapper of the connection
                            // point is released and both fields are cleared; the next add
                            // reconnects through Init, and Dispose finds nothing to do.
                            System.Runtime.InteropServices.Marshal.ReleaseComObject(this.m_ConnectionPoint);
                            this.m_ConnectionPoint = null;
                            this.m_aEventSinkHelpers = null;
                            break;
                        }
                    }
                }
            }
            finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// Follows the same path as every add method here: lock, open the connection if needed,
        /// advise a new helper, keep its cookie, store the SoundEditDone handler, append to the
        /// shared list. Since the list is shared by all event kinds, one connection point carries
        /// the sinks for every event.
        /// </summary>
        public void add_SoundEditDone(_DActiveSoundEditorEvents_SoundEditDoneEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if ((this.m_ConnectionPoint == null)) {
                    this.Init();
                }
                _DActiveSoundEditorEvents_SinkHelper tmpSinkHelper = new _DActiveSoundEditorEvents_SinkHelper();
                int tmpCookie = 0;
                this.m_ConnectionPoint.Advise(tmpSinkHelper, out tmpCookie);
                tmpSinkHelper.m_dwCookie = tmpCookie;
                tmpSinkHelper.m_SoundEditDoneDelegate = handler;
                this.m_aEventSinkHelpers.Add(tmpSinkHelper);
            }
            finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// Matches only on m_SoundEditDoneDelegate, so a handler that was also added for another
        /// event keeps that other subscription; removing one event kind never touches helpers
        /// registered through a different add method.
        /// </summary>
        public void remove_SoundEditDone(_DActiveSoundEditorEvents_SoundEditDoneEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if ((this.m_aEventSinkHelpers != null)) {
                    int cnt = this.m_aEventSinkHelpers.Count;
                    for (int i = 0; (i < cnt); i = (i + 1)) {
                        _DActiveSoundEditorEvents_SinkHelper tmpSinkHelper = ((_DActiveSoundEditorEvents_SinkHelper)(this.m_aEventSinkHelpers[i]));
                        if (((tmpSinkHelper.m_SoundEditDoneDelegate != null) 
                                    && tmpSinkHelper.m_SoundEditDoneDelegate.Equals(handler))) {
                            this.m_aEventSinkHelpers.RemoveAt(i);
                            this.m_ConnectionPoint.Unadvise(tmpSinkHelper.m_dwCookie);
                            // Example with three helpers for different events, the SoundEditDone
                            // one second: cnt is 3, index 1 is removed and unadvised, and the
                            // break keeps the connection open for the two helpers left.
                            if ((cnt > 1)) {
                                break;
                            }
                            System.Runtime.InteropServices.Marshal.ReleaseComObject(this.m_ConnectionPoint);
                            this.m_ConnectionPoint = null;
                            this.m_aEventSinkHelpers = null;
                            break;
                        }
                    }
                }
            }
            finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// If Init throws because the container has no matching connection point, the exception
        /// passes to the caller after finally releases the lock, and no helper is created or
        /// recorded.
        /// </summary>
        public void add_WaveAnalysisStart(_DActiveSoundEditorEvents_WaveAnalysisStartEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if ((this.m_ConnectionPoint == null)) {
                    this.Init();
                }
                _DActiveSoundEditorEvents_SinkHelper tmpSinkHelper = new _DActiveSoundEditorEvents_SinkHelper();
                int tmpCookie = 0;
                this.m_ConnectionPoint.Advise(tmpSinkHelper, out tmpCookie);
                tmpSinkHelper.m_dwCookie = tmpCookie;
                tmpSinkHelper.m_WaveAnalysisStartDelegate = handler;
                this.m_aEventSinkHelpers.Add(tmpSinkHelper);
            }
            finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// Removing when nothing is subscribed returns at once, because m_aEventSinkHelpers is null
        /// whenever no connection is open.
        /// </summary>
        public void remove_WaveAnalysisStart(_DActiveSoundEditorEvents_WaveAnalysisStartEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if ((this.m_aEventSinkHelpers != null)) {
                    int cnt = this.m_aEventSinkHelpers.Count;
                    for (int i = 0; (i < cnt); i = (i + 1)) {
                        _DActiveSoundEditorEvents_SinkHelper tmpSinkHelper = ((_DActiveSoundEditorEvents_SinkHelper)(this.m_aEventSinkHelpers[i]));
                        if (((tmpSinkHelper.m_WaveAnalysisStartDelegate != null) 
                                    && tmpSinkHelper.m_WaveAnalysisStartDelegate.Equals(handler))) {
                            this.m_aEventSinkHelpers.RemoveAt(i);
                            this.m_ConnectionPoint.Unadvise(tmpSinkHelper.m_dwCookie);
                            if ((cnt > 1)) {
                                break;
                            }
                            // Reached only when cnt was 1, meaning this was the sole helper of any
                            // event kind. After the release here, the next add for any event calls
                            // Init again.
                            System.Runtime.InteropServices.Marshal.ReleaseComObject(this.m_ConnectionPoint);
                            this.m_ConnectionPoint = null;
                            this.m_aEventSinkHelpers = null;
                            break;
                        }
                    }
                }
            }
            finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// A null handler is accepted: the helper is still advised and recorded, but
        /// remove_WaveAnalysisPerc passes over helpers whose field is null, so only Dispose
        /// unadvises such a registration.
        /// </summary>
        public void add_WaveAnalysisPerc(_DActiveSoundEditorEvents_WaveAnalysisPercEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if ((this.m_ConnectionPoint == null)) {
                    this.Init();
                }
                _DActiveSoundEditorEvents_SinkHelper tmpSinkHelper = new _DActiveSoundEditorEvents_SinkHelper();
                int tmpCookie = 0;
                this.m_ConnectionPoint.Advise(tmpSinkHelper, out tmpCookie);
                tmpSinkHelper.m_dwCookie = tmpCookie;
                tmpSinkHelper.m_WaveAnalysisPercDelegate = handler;
                this.m_aEventSinkHelpers.Add(tmpSinkHelper);
            }
            finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// Each call removes at most the first equal helper in subscription order, so a handler
        /// added n times for this event needs n calls here to drop all of its registrations.
        /// </summary>
        public void remove_WaveAnalysisPerc(_DActiveSoundEditorEvents_WaveAnalysisPercEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if ((this.m_aEventSinkHelpers != null)) {
                    int cnt = this.m_aEventSinkHelpers.Count;
                    for (int i = 0; (i < cnt); i = (i + 1)) {
                        _DActiveSoundEditorEvents_SinkHelper tmpSinkHelper = ((_DActiveSoundEditorEvents_SinkHelper)(this.m_aEventSinkHelpers[i]));
                        if (((tmpSinkHelper.m_WaveAnalysisPercDelegate != null) 
                                    && tmpSinkHelper.m_WaveAnalysisPercDelegate.Equals(handler))) {
                            // The entry leaves the list before Unadvise runs. If Unadvise throws,
                            // the helper is already out of the list, and Dispose will not try its
                            // cookie again.
                            this.m_aEventSinkHelpers.RemoveAt(i);
                            this.m_ConnectionPoint.Unadvise(tmpSinkHelper.m_dwCookie);
                            if ((cnt > 1)) {
                                break;
                            }
                            System.Runtime.InteropServices.Marshal.ReleaseComObject(this.m_ConnectionPoint);
                            this.m_ConnectionPoint = null;
                            this.m_aEventSinkHelpers = null;
                            break;
                        }
                    }
                }
            }
            finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// tmpCookie starts at 0 and is filled by Advise. The helper receives it only after Advise
        /// returns, so a helper with an unset cookie is never put in the list.
        /// </summary>
        public void add_WaveAnalysisStop(_DActiveSoundEditorEvents_WaveAnalysisStopEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if ((this.m_ConnectionPoint == null)) {
                    this.Init();
                }
                _DActiveSoundEditorEvents_SinkHelper tmpSinkHelper = new _DActiveSoundEditorEvents_SinkHelper();
                int tmpCookie = 0;
                this.m_ConnectionPoint.Advise(tmpSinkHelper, out tmpCookie);
                tmpSinkHelper.m_dwCookie = tmpCookie;
                tmpSinkHelper.m_WaveAnalysisStopDelegate = handler;
                this.m_aEventSinkHelpers.Add(tmpSinkHelper);
            }
            finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// The scan is linear in the number of helpers of every event, since all subscriptions
        /// share one list; with k helpers, a remove checks at most k entries.
        /// </summary>
        public void remove_WaveAnalysisStop(_DActiveSoundEditorEvents_WaveAnalysisStopEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if ((this.m_aEventSinkHelpers != null)) {
                    int cnt = this.m_aEventSinkHelpers.Count;
                    for (int i = 0; (i < cnt); i = (i + 1)) {
                        _DActiveSoundEditorEvents_SinkHelper tmpSinkHelper = ((_DActiveSoundEditorEvents_SinkHelper)(this.m_aEventSinkHelpers[i]));
                        if (((tmpSinkHelper.m_WaveAnalysisStopDelegate != null) 
                                    && tmpSinkHelper.m_WaveAnalysisStopDelegate.Equals(handler))) {
                            this.m_aEventSinkHelpers.RemoveAt(i);
                            this.m_ConnectionPoint.Unadvise(tmpSinkHelper.m_dwCookie);
                            // Only the count from before removal is tested: cnt 2 leaves one
                            // helper and keeps the connection, while cnt 1 leaves none and falls
                            // through to close it.
                            if ((cnt > 1)) {
                                break;
                            }
                            System.Runtime.InteropServices.Marshal.ReleaseComObject(this.m_ConnectionPoint);
                            this.m_ConnectionPoint = null;
                            this.m_aEventSinkHelpers = null;
                            break;
                        }
                    }
                }
            }
            finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// Each successful call grows the shared list by one entry. The list therefore tracks the
        /// registrations that remove and Dispose must later undo with Unadvise.
        /// </summary>
        public void add_WaveAnalyzerSelectionChange(_DActiveSoundEditorEvents_WaveAnalyzerSelectionChangeEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if ((this.m_ConnectionPoint == null)) {
                    this.Init();
                }
                _DActiveSoundEditorEvents_SinkHelper tmpSinkHelper = new _DActiveSoundEditorEvents_SinkHelper();
                int tmpCookie = 0;
                this.m_ConnectionPoint.Advise(tmpSinkHelper, out tmpCookie);
                tmpSinkHelper.m_dwCookie = tmpCookie;
                tmpSinkHelper.m_WaveAnalyzerSelectionChangeDelegate = handler;
                this.m_aEventSinkHelpers.Add(tmpSinkHelper);
            }
            finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// Because helpers for all events share one list, the scan uses the test on
        /// m_WaveAnalyzerSelectionChangeDelegate to pass over helpers that other add methods
        /// created.
        /// </summary>
        public void remove_WaveAnalyzerSelectionChange(_DActiveSoundEditorEvents_WaveAnalyzerSelectionChangeEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if ((this.m_aEventSinkHelpers != null)) {
                    int cnt = this.m_aEventSinkHelpers.Count;
                    for (int i = 0; (i < cnt); i = (i + 1)) {
                        _DActiveSoundEditorEvents_SinkHelper tmpSinkHelper = ((_DActiveSoundEditorEvents_SinkHelper)(this.m_aEventSinkHelpers[i]));
                        if (((tmpSinkHelper.m_WaveAnalyzerSelectionChangeDelegate != null) 
                                    && tmpSinkHelper.m_WaveAnalyzerSelectionChangeDelegate.Equals(handler))) {
                            this.m_aEventSinkHelpers.RemoveAt(i);
                            this.m_ConnectionPoint.Unadvise(tmpSinkHelper.m_dwCookie);
                            if ((cnt > 1)) {
                                break;
                            }
                            System.Runtime.InteropServices.Marshal.ReleaseComObject(this.m_ConnectionPoint);
                            this.m_ConnectionPoint = null;
                            // Both fields are cleared together, so remove methods that test the
                            // list, and add methods and Dispose that test the connection point,
                            // all see the same closed state.
                            this.m_aEventSinkHelpers = null;
                            break;
                        }
                    }
                }
            }
            finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// Init runs inside the lock, so two threads adding at the same time cannot both open a
        /// connection point; the second thread finds m_ConnectionPoint already set and skips Init.
        /// </summary>
        public void add_WaveAnalyzerDisplayRangeChange(_DActiveSoundEditorEvents_WaveAnalyzerDisplayRangeChangeEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if ((this.m_ConnectionPoint == null)) {
                    this.Init();
                }
                _DActiveSoundEditorEvents_SinkHelper tmpSinkHelper = new _DActiveSoundEditorEvents_SinkHelper();
                int tmpCookie = 0;
                this.m_ConnectionPoint.Advise(tmpSinkHelper, out tmpCookie);
                tmpSinkHelper.m_dwCookie = tmpCookie;
                tmpSinkHelper.m_WaveAnalyzerDisplayRangeChangeDelegate = handler;
                this.m_aEventSinkHelpers.Add(tmpSinkHelper);
            }
            finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// Matching goes through Delegate.Equals, so the caller does not need the identical
        /// delegate instance it added; a new delegate of the same type for the same method and
        /// target removes it.
        /// </summary>
        public void remove_WaveAnalyzerDisplayRangeChange(_DActiveSoundEditorEvents_WaveAnalyzerDisplayRangeChangeEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if ((this.m_aEventSinkHelpers != null)) {
                    int cnt = this.m_aEventSinkHelpers.Count;
                    for (int i = 0; (i < cnt); i = (i + 1)) {
                        _DActiveSoundEditorEvents_SinkHelper tmpSinkHelper = ((_DActiveSoundEditorEvents_SinkHelper)(this.m_aEventSinkHelpers[i]));
                        if (((tmpSinkHelper.m_WaveAnalyzerDisplayRangeChangeDelegate != null) 
                                    && tmpSinkHelper.m_WaveAnalyzerDisplayRangeChangeDelegate.Equals(handler))) {
                            this.m_aEventSinkHelpers.RemoveAt(i);
                            this.m_ConnectionPoint.Unadvise(tmpSinkHelper.m_dwCookie);
                            if ((cnt > 1)) {
                                break;
                            }
                            System.Runtime.InteropServices.Marshal.ReleaseComObject(this.m_ConnectionPoint);
                            // The field is cleared right after ReleaseComObject, so later calls
                            // cannot use the released wrapper, and the next add treats the
                            // provider as unconnected.
                            this.m_ConnectionPoint = null;
                            this.m_aEventSinkHelpers = null;
                            break;
                        }
                    }
                }
            }
            finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// Subscriptions for the display width event use the same connection point as every other
        /// event; none of the add methods opens a second connection point.
        /// </summary>
        public void add_WaveAnalyzerDisplayWidthChange(_DActiveSoundEditorEvents_WaveAnalyzerDisplayWidthChangeEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if ((this.m_ConnectionPoint == null)) {
                    this.Init();
                }
                _DActiveSoundEditorEvents_SinkHelper tmpSinkHelper = new _DActiveSoundEditorEvents_SinkHelper();
                int tmpCookie = 0;
                // Advise calls into the COM source while the lock is held, so any other add,
                // remove or Dispose on this provider waits until it returns.
                this.m_ConnectionPoint.Advise(tmpSinkHelper, out tmpCookie);
                tmpSinkHelper.m_dwCookie = tmpCookie;
                tmpSinkHelper.m_WaveAnalyzerDisplayWidthChangeDelegate = handler;
                this.m_aEventSinkHelpers.Add(tmpSinkHelper);
            }
            finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// Example: h1 then h2 added for this event give [A(h1), B(h2)]. Removing h2 passes over A,
        /// whose handler is h1, removes B at index 1, and because cnt was 2 the connection stays
        /// open for A.
        /// </summary>
        public void remove_WaveAnalyzerDisplayWidthChange(_DActiveSoundEditorEvents_WaveAnalyzerDisplayWidthChangeEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if ((this.m_aEventSinkHelpers != null)) {
                    int cnt = this.m_aEventSinkHelpers.Count;
                    for (int i = 0; (i < cnt); i = (i + 1)) {
                        _DActiveSoundEditorEvents_SinkHelper tmpSinkHelper = ((_DActiveSoundEditorEvents_SinkHelper)(this.m_aEventSinkHelpers[i]));
                        if (((tmpSinkHelper.m_WaveAnalyzerDisplayWidthChangeDelegate != null) 
                                    && tmpSinkHelper.m_WaveAnalyzerDisplayWidthChangeDelegate.Equals(handler))) {
                            this.m_aEventSinkHelpers.RemoveAt(i);
                            this.m_ConnectionPoint.Unadvise(tmpSinkHelper.m_dwCookie);
                            if ((cnt > 1)) {
                                break;
                            }
                            System.Runtime.InteropServices.Marshal.ReleaseComObject(this.m_ConnectionPoint);
                            this.m_ConnectionPoint = null;
                            this.m_aEventSinkHelpers = null;
                            break;
                        }
                    }
                }
            }
            finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// Every call allocates a new helper even when this handler is already registered. No
        /// duplicate check is made, so the number of helpers for a handler equals the number of
        /// successful adds.
        /// </summary>
        public void add_SoundExportStarted(_DActiveSoundEditorEvents_SoundExportStartedEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if ((this.m_ConnectionPoint == null)) {
                    this.Init();
                }
                _DActiveSoundEditorEvents_SinkHelper tmpSinkHelper = new _DActiveSoundEditorEvents_SinkHelper();
                int tmpCookie = 0;
                this.m_ConnectionPoint.Advise(tmpSinkHelper, out tmpCookie);
                tmpSinkHelper.m_dwCookie = tmpCookie;
                tmpSinkHelper.m_SoundExportStartedDelegate = handler;
                this.m_aEventSinkHelpers.Add(tmpSinkHelper);
            }
            finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// The loop never goes past a match, because every matching branch ends in a break; at most
        /// one helper is removed per call.
        /// </summary>
        public void remove_SoundExportStarted(_DActiveSoundEditorEvents_SoundExportStartedEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if ((this.m_aEventSinkHelpers != null)) {
                    int cnt = this.m_aEventSinkHelpers.Count;
                    for (int i = 0; (i < cnt); i = (i + 1)) {
                        _DActiveSoundEditorEvents_SinkHelper tmpSinkHelper = ((_DActiveSoundEditorEvents_SinkHelper)(this.m_aEventSinkHelpers[i]));
                        if (((tmpSinkHelper.m_SoundExportStartedDelegate != null) 
                                    && tmpSinkHelper.m_SoundExportStartedDelegate.Equals(handler))) {
                            this.m_aEventSinkHelpers.RemoveAt(i);
                            this.m_ConnectionPoint.Unadvise(tmpSinkHelper.m_dwCookie);
                            if ((cnt > 1)) {
                                break;
                            }
                            // The release happens only after Unadvise of the final cookie, so no
                            // helper is left advised on a connection point this object no longer
                            // holds.
                            System.Runtime.InteropServices.Marshal.ReleaseComObject(this.m_ConnectionPoint);
                            this.m_ConnectionPoint = null;
                            this.m_aEventSinkHelpers = null;
                            break;
                        }
                    }
                }
            }
            finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// A subscription lasts until it is removed or disposed. The list holds a strong reference
        /// to each helper, and each helper holds its stored handler.
        /// </summary>
        public void add_SoundExportDone(_DActiveSoundEditorEvents_SoundExportDoneEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if ((this.m_ConnectionPoint == null)) {
                    this.Init();
                }
                _DActiveSoundEditorEvents_SinkHelper tmpSinkHelper = new _DActiveSoundEditorEvents_SinkHelper();
                int tmpCookie = 0;
                this.m_ConnectionPoint.Advise(tmpSinkHelper, out tmpCookie);
                tmpSinkHelper.m_dwCookie = tmpCookie;
                tmpSinkHelper.m_SoundExportDoneDelegate = handler;
                this.m_aEventSinkHelpers.Add(tmpSinkHelper);
            }
            finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// When nothing matches, the loop runs to cnt and the method returns with the list and the
        /// connection unchanged.
        /// </summary>
        public void remove_SoundExportDone(_DActiveSoundEditorEvents_SoundExportDoneEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if ((this.m_aEventSinkHelpers != null)) {
                    int cnt = this.m_aEventSinkHelpers.Count;
                    for (int i = 0; (i < cnt); i = (i + 1)) {
                        _DActiveSoundEditorEvents_SinkHelper tmpSinkHelper = ((_DActiveSoundEditorEvents_SinkHelper)(this.m_aEventSinkHelpers[i]));
                        if (((tmpSinkHelper.m_SoundExportDoneDelegate != null) 
                                    && tmpSinkHelper.m_SoundExportDoneDelegate.Equals(handler))) {
                            this.m_aEventSinkHelpers.RemoveAt(i);
                            this.m_ConnectionPoint.Unadvise(tmpSinkHelper.m_dwCookie);
                            if ((cnt > 1)) {
                                break;
                            }
                            // The connection point is released only from inside the matching
                            // branch, so a remove call that finds nothing never closes the
                            // connection, even if the list is non-empty.
                            System.Runtime.InteropServices.Marshal.ReleaseComObject(this.m_ConnectionPoint);
                            this.m_ConnectionPoint = null;
                            this.m_aEventSinkHelpers = null;
                            break;
                        }
                    }
                }
            }
            finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// The finally block pairs Monitor.Exit with the Enter above, keeping the monitor balanced
        /// whether Init, Advise or ArrayList.Add throws.
        /// </summary>
        public void add_SoundPlaybackDone(_DActiveSoundEditorEvents_SoundPlaybackDoneEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if ((this.m_ConnectionPoint == null)) {
                    this.Init();
                }
                _DActiveSoundEditorEvents_SinkHelper tmpSinkHelper = new _DActiveSoundEditorEvents_SinkHelper();
                int tmpCookie = 0;
                this.m_ConnectionPoint.Advise(tmpSinkHelper, out tmpCookie);
                tmpSinkHelper.m_dwCookie = tmpCookie;
                tmpSinkHelper.m_SoundPlaybackDoneDelegate = handler;
                this.m_aEventSinkHelpers.Add(tmpSinkHelper);
            }
            finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// This runs under the same lock as add and Dispose, so a concurrent add cannot put a
        /// helper into the list between the size read and the decision to close the connection.
        /// </summary>
        public void remove_SoundPlaybackDone(_DActiveSoundEditorEvents_SoundPlaybackDoneEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if ((this.m_aEventSinkHelpers != null)) {
                    int cnt = this.m_aEventSinkHelpers.Count;
                    for (int i = 0; (i < cnt); i = (i + 1)) {
                        _DActiveSoundEditorEvents_SinkHelper tmpSinkHelper = ((_DActiveSoundEditorEvents_SinkHelper)(this.m_aEventSinkHelpers[i]));
                        if (((tmpSinkHelper.m_SoundPlaybackDoneDelegate != null) 
                                    && tmpSinkHelper.m_SoundPlaybackDoneDelegate.Equals(handler))) {
                            this.m_aEventSinkHelpers.RemoveAt(i);
                            this.m_ConnectionPoint.Unadvise(tmpSinkHelper.m_dwCookie);
                            if ((cnt > 1)) {
                                break;
                            }
                            // Closing depends on the whole list, not only on playback-done
                            // helpers: the connection is released only when this was the one
                            // helper left for any event.
                            System.Runtime.InteropServices.Marshal.ReleaseComObject(this.m_ConnectionPoint);
                            this.m_ConnectionPoint = null;
                            this.m_aEventSinkHelpers = null;
                            break;
                        }
                    }
                }
            }
            finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// Order inside the try matters: the connection must exist before Advise, and the helper is
        /// appended only after Advise returns a cookie, so every listed helper carries a cookie
        /// that Unadvise can use.
        /// </summary>
        public void add_SoundPlaybackPlaying(_DActiveSoundEditorEvents_SoundPlaybackPlayingEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if ((this.m_ConnectionPoint == null)) {
                    this.Init();
                }
                _DActiveSoundEditorEvents_SinkHelper tmpSinkHelper = new _DActiveSoundEditorEvents_SinkHelper();
                int tmpCookie = 0;
                this.m_ConnectionPoint.Advise(tmpSinkHelper, out tmpCookie);
                tmpSinkHelper.m_dwCookie = tmpCookie;
                tmpSinkHelper.m_SoundPlaybackPlayingDelegate = handler;
                this.m_aEventSinkHelpers.Add(tmpSinkHelper);
            }
            finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// A handler added both here and for another event is held by two helpers; this method
        /// removes only the helper whose m_SoundPlaybackPlayingDelegate matches.
        /// </summary>
        public void remove_SoundPlaybackPlaying(_DActiveSoundEditorEvents_SoundPlaybackPlayingEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if ((this.m_aEventSinkHelpers != null)) {
                    int cnt = this.m_aEventSinkHelpers.Count;
                    for (int i = 0; (i < cnt); i = (i + 1)) {
                        _DActiveSoundEditorEvents_SinkHelper tmpSinkHelper = ((_DActiveSoundEditorEvents_SinkHelper)(this.m_aEventSinkHelpers[i]));
                        if (((tmpSinkHelper.m_SoundPlaybackPlayingDelegate != null) 
                                    && tmpSinkHelper.m_SoundPlaybackPlayingDelegate.Equals(handler))) {
                            this.m_aEventSinkHelpers.RemoveAt(i);
                            this.m_ConnectionPoint.Unadvise(tmpSinkHelper.m_dwCookie);
                            if ((cnt > 1)) {
                                break;
                            }
                            // After this release the list is set to null as well, so a later
                            // remove for any event returns at once until an add reopens the
                            // connection.
                            System.Runtime.InteropServices.Marshal.ReleaseComObject(this.m_ConnectionPoint);
                            this.m_ConnectionPoint = null;
                            this.m_aEventSinkHelpers = null;
                            break;
                        }
                    }
                }
            }
            finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// After the last handler of any event has been removed, the next call here reopens the
        /// connection point through Init and advises on that new reference.
        /// </summary>
        public void add_SoundPlaybackPaused(_DActiveSoundEditorEvents_SoundPlaybackPausedEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if ((this.m_ConnectionPoint == null)) {
                    this.Init();
                }
                _DActiveSoundEditorEvents_SinkHelper tmpSinkHelper = new _DActiveSoundEditorEvents_SinkHelper();
                int tmpCookie = 0;
                this.m_ConnectionPoint.Advise(tmpSinkHelper, out tmpCookie);
                tmpSinkHelper.m_dwCookie = tmpCookie;
                tmpSinkHelper.m_SoundPlaybackPausedDelegate = handler;
                this.m_aEventSinkHelpers.Add(tmpSinkHelper);
            }
            finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// Removal stops at the first match, so if the same handler was added for the paused event
        /// more than once, the earliest registration is the one undone.
        /// </summary>
        public void remove_SoundPlaybackPaused(_DActiveSoundEditorEvents_SoundPlaybackPausedEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if ((this.m_aEventSinkHelpers != null)) {
                    int cnt = this.m_aEventSinkHelpers.Count;
                    for (int i = 0; (i < cnt); i = (i + 1)) {
                        _DActiveSoundEditorEvents_SinkHelper tmpSinkHelper = ((_DActiveSoundEditorEvents_SinkHelper)(this.m_aEventSinkHelpers[i]));
                        if (((tmpSinkHelper.m_SoundPlaybackPausedDelegate != null) 
                                    && tmpSinkHelper.m_SoundPlaybackPausedDelegate.Equals(handler))) {
                            this.m_aEventSinkHelpers.RemoveAt(i);
                            this.m_ConnectionPoint.Unadvise(tmpSinkHelper.m_dwCookie);
                            if ((cnt > 1)) {
                                break;
                            }
                            // The connection point released here was obtained by Init and is
                            // shared by all add methods, so it is released only once no helper of
                            // any event remains.
                            System.Runtime.InteropServices.Marshal.ReleaseComObject(this.m_ConnectionPoint);
                            this.m_ConnectionPoint = null;
                            this.m_aEventSinkHelpers = null;
                            break;
                        }
                    }
                }
            }
            finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// The new helper gets its cookie before its handler is stored and before it joins the
        /// list; all three steps happen inside the one locked section.
        /// </summary>
        public void add_SoundPlaybackStopped(_DActiveSoundEditorEvents_SoundPlaybackStoppedEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if ((this.m_ConnectionPoint == null)) {
                    this.Init();
                }
                _DActiveSoundEditorEvents_SinkHelper tmpSinkHelper = new _DActiveSoundEditorEvents_SinkHelper();
                int tmpCookie = 0;
                this.m_ConnectionPoint.Advise(tmpSinkHelper, out tmpCookie);
                tmpSinkHelper.m_dwCookie = tmpCookie;
                tmpSinkHelper.m_SoundPlaybackStoppedDelegate = handler;
                this.m_aEventSinkHelpers.Add(tmpSinkHelper);
            }
            finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// Closing example: one stopped-event helper and nothing else gives cnt 1; the helper is
        /// removed and unadvised, the cnt test fails, and both fields become null.
        /// </summary>
        public void remove_SoundPlaybackStopped(_DActiveSoundEditorEvents_SoundPlaybackStoppedEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if ((this.m_aEventSinkHelpers != null)) {
                    int cnt = this.m_aEventSinkHelpers.Count;
                    for (int i = 0; (i < cnt); i = (i + 1)) {
                        _DActiveSoundEditorEvents_SinkHelper tmpSinkHelper = ((_DActiveSoundEditorEvents_SinkHelper)(this.m_aEventSinkHelpers[i]));
                        if (((tmpSinkHelper.m_SoundPlaybackStoppedDelegate != null) 
                                    && tmpSinkHelper.m_SoundPlaybackStoppedDelegate.Equals(handler))) {
                            this.m_aEventSinkHelpers.RemoveAt(i);
                            this.m_ConnectionPoint.Unadvise(tmpSinkHelper.m_dwCookie);
                            if ((cnt > 1)) {
                                break;
                            }
                            System.Runtime.InteropServices.Marshal.ReleaseComObject(this.m_ConnectionPoint);
                            // With the field null, the next add method to run sees the closed
                            // state and calls Init before its Advise.
                            this.m_ConnectionPoint = null;
                            this.m_aEventSinkHelpers = null;
                            break;
                        }
                    }
                }
            }
            finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// Like the other add methods, this one checks the handler for neither null nor duplicates;
        /// whatever is passed is stored in m_SoundLoadingStartedDelegate.
        /// </summary>
        public void add_SoundLoadingStarted(_DActiveSoundEditorEvents_SoundLoadingStartedEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if ((this.m_ConnectionPoint == null)) {
                    this.Init();
                }
                _DActiveSoundEditorEvents_SinkHelper tmpSinkHelper = new _DActiveSoundEditorEvents_SinkHelper();
                int tmpCookie = 0;
                this.m_ConnectionPoint.Advise(tmpSinkHelper, out tmpCookie);
                tmpSinkHelper.m_dwCookie = tmpCookie;
                tmpSinkHelper.m_SoundLoadingStartedDelegate = handler;
                this.m_aEventSinkHelpers.Add(tmpSinkHelper);
            }
            finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// i indexes the list as it was before removal. Because the loop stops right after
        /// RemoveAt, the shift of later entries never affects the scan.
        /// </summary>
        public void remove_SoundLoadingStarted(_DActiveSoundEditorEvents_SoundLoadingStartedEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if ((this.m_aEventSinkHelpers != null)) {
                    int cnt = this.m_aEventSinkHelpers.Count;
                    for (int i = 0; (i < cnt); i = (i + 1)) {
                        _DActiveSoundEditorEvents_SinkHelper tmpSinkHelper = ((_DActiveSoundEditorEvents_SinkHelper)(this.m_aEventSinkHelpers[i]));
                        if (((tmpSinkHelper.m_SoundLoadingStartedDelegate != null) 
                                    && tmpSinkHelper.m_SoundLoadingStartedDelegate.Equals(handler))) {
                            this.m_aEventSinkHelpers.RemoveAt(i);
                            this.m_ConnectionPoint.Unadvise(tmpSinkHelper.m_dwCookie);
                            if ((cnt > 1)) {
                                break;
                            }
                            System.Runtime.InteropServices.Marshal.ReleaseComObject(this.m_ConnectionPoint);
                            this.m_ConnectionPoint = null;
                            this.m_aEventSinkHelpers = null;
                            break;
                        }
                    }
                }
            }
            finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// Adding after Dispose works: Dispose left m_ConnectionPoint null but kept the container,
        /// so Init reconnects here.
        /// </summary>
        public void add_SoundLoadingDone(_DActiveSoundEditorEvents_SoundLoadingDoneEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if ((this.m_ConnectionPoint == null)) {
                    this.Init();
                }
                _DActiveSoundEditorEvents_SinkHelper tmpSinkHelper = new _DActiveSoundEditorEvents_SinkHelper();
                int tmpCookie = 0;
                this.m_ConnectionPoint.Advise(tmpSinkHelper, out tmpCookie);
                tmpSinkHelper.m_dwCookie = tmpCookie;
                tmpSinkHelper.m_SoundLoadingDoneDelegate = handler;
                this.m_aEventSinkHelpers.Add(tmpSinkHelper);
            }
            finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// Calls made after Dispose find the list null and return without touching the connection
        /// point or the container.
        /// </summary>
        public void remove_SoundLoadingDone(_DActiveSoundEditorEvents_SoundLoadingDoneEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if ((this.m_aEventSinkHelpers != null)) {
                    int cnt = this.m_aEventSinkHelpers.Count;
                    for (int i = 0; (i < cnt); i = (i + 1)) {
                        _DActiveSoundEditorEvents_SinkHelper tmpSinkHelper = ((_DActiveSoundEditorEvents_SinkHelper)(this.m_aEventSinkHelpers[i]));
                        if (((tmpSinkHelper.m_SoundLoadingDoneDelegate != null) 
                                    && tmpSinkHelper.m_SoundLoadingDoneDelegate.Equals(handler))) {
                            this.m_aEventSinkHelpers.RemoveAt(i);
                            this.m_ConnectionPoint.Unadvise(tmpSinkHelper.m_dwCookie);
                            if ((cnt > 1)) {
                                break;
                            }
                            // This is one of two places the connection point is released; the
                            // other is Dispose, and both clear the field immediately afterwards.
                            System.Runtime.InteropServices.Marshal.ReleaseComObject(this.m_ConnectionPoint);
                            this.m_ConnectionPoint = null;
                            this.m_aEventSinkHelpers = null;
                            break;
                        }
                    }
                }
            }
            finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// The helper's cookie and the edit progress handler are set under the lock, so no remove
        /// call can see this helper half filled in.
        /// </summary>
        public void add_SoundEditPerc(_DActiveSoundEditorEvents_SoundEditPercEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if ((this.m_ConnectionPoint == null)) {
                    this.Init();
                }
                _DActiveSoundEditorEvents_SinkHelper tmpSinkHelper = new _DActiveSoundEditorEvents_SinkHelper();
                int tmpCookie = 0;
                this.m_ConnectionPoint.Advise(tmpSinkHelper, out tmpCookie);
                tmpSinkHelper.m_dwCookie = tmpCookie;
                tmpSinkHelper.m_SoundEditPercDelegate = handler;
                this.m_aEventSinkHelpers.Add(tmpSinkHelper);
            }
            finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// The null test comes before Equals, so helpers without an edit progress handler are
        /// passed over without calling Equals on a null reference.
        /// </summary>
        public void remove_SoundEditPerc(_DActiveSoundEditorEvents_SoundEditPercEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if ((this.m_aEventSinkHelpers != null)) {
                    int cnt = this.m_aEventSinkHelpers.Count;
                    for (int i = 0; (i < cnt); i = (i + 1)) {
                        _DActiveSoundEditorEvents_SinkHelper tmpSinkHelper = ((_DActiveSoundEditorEvents_SinkHelper)(this.m_aEventSinkHelpers[i]));
                        if (((tmpSinkHelper.m_SoundEditPercDelegate != null) 
                                    && tmpSinkHelper.m_SoundEditPercDelegate.Equals(handler))) {
                            this.m_aEventSinkHelpers.RemoveAt(i);
                            this.m_ConnectionPoint.Unadvise(tmpSinkHelper.m_dwCookie);
                            // When the count before removal exceeds 1, only this one registration
                            // ends. The connection point and the other helpers, whatever their
                            // events, are untouched.
                            if ((cnt > 1)) {
                                break;
                            }
                            System.Runtime.InteropServices.Marshal.ReleaseComObject(this.m_ConnectionPoint);
                            this.m_ConnectionPoint = null;
                            this.m_aEventSinkHelpers = null;
                            break;
                        }
                    }
                }
            }
            finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// The helper advised here may share the connection point with helpers of every other
        /// event; the connection point is opened at most once per open period, however many events
        /// are subscribed.
        /// </summary>
        public void add_SoundLoadingPerc(_DActiveSoundEditorEvents_SoundLoadingPercEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if ((this.m_ConnectionPoint == null)) {
                    this.Init();
                }
                _DActiveSoundEditorEvents_SinkHelper tmpSinkHelper = new _DActiveSoundEditorEvents_SinkHelper();
                int tmpCookie = 0;
                this.m_ConnectionPoint.Advise(tmpSinkHelper, out tmpCookie);
                tmpSinkHelper.m_dwCookie = tmpCookie;
                tmpSinkHelper.m_SoundLoadingPercDelegate = handler;
                this.m_aEventSinkHelpers.Add(tmpSinkHelper);
            }
            finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// A remove for loading progress that does not match leaves the list exactly as it was, so
        /// the same call can be repeated with no effect.
        /// </summary>
        public void remove_SoundLoadingPerc(_DActiveSoundEditorEvents_SoundLoadingPercEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if ((this.m_aEventSinkHelpers != null)) {
                    int cnt = this.m_aEventSinkHelpers.Count;
                    for (int i = 0; (i < cnt); i = (i + 1)) {
                        _DActiveSoundEditorEvents_SinkHelper tmpSinkHelper = ((_DActiveSoundEditorEvents_SinkHelper)(this.m_aEventSinkHelpers[i]));
                        if (((tmpSinkHelper.m_SoundLoadingPercDelegate != null) 
                                    && tmpSinkHelper.m_SoundLoadingPercDelegate.Equals(handler))) {
                            this.m_aEventSinkHelpers.RemoveAt(i);
                            this.m_ConnectionPoint.Unadvise(tmpSinkHelper.m_dwCookie);
                            if ((cnt > 1)) {
                                break;
                            }
                            // ReleaseComObject lowers the runtime wrapper's reference count for
                            // the connection point; the field is nulled right after so it is not
                            // used again.
                            System.Runtime.InteropServices.Marshal.ReleaseComObject(this.m_ConnectionPoint);
                            this.m_ConnectionPoint = null;
                            this.m_aEventSinkHelpers = null;
                            break;
                        }
                    }
                }
            }
            finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// If ArrayList.Add were to throw after Advise succeeded, the registration would exist on
        /// the COM side without a list entry; the finally block still releases the lock in that
        /// case.
        /// </summary>
        public void add_SoundExportPerc(_DActiveSoundEditorEvents_SoundExportPercEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if ((this.m_ConnectionPoint == null)) {
                    this.Init();
                }
                _DActiveSoundEditorEvents_SinkHelper tmpSinkHelper = new _DActiveSoundEditorEvents_SinkHelper();
                int tmpCookie = 0;
                this.m_ConnectionPoint.Advise(tmpSinkHelper, out tmpCookie);
                tmpSinkHelper.m_dwCookie = tmpCookie;
                tmpSinkHelper.m_SoundExportPercDelegate = handler;
                this.m_aEventSinkHelpers.Add(tmpSinkHelper);
            }
            finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// Export progress helpers are matched by Delegate.Equals. A delegate of a different
        /// delegate type wrapping the same method does not match, so it must be removed with the
        /// same delegate type it was added with.
        /// </summary>
        public void remove_SoundExportPerc(_DActiveSoundEditorEvents_SoundExportPercEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if ((this.m_aEventSinkHelpers != null)) {
                    int cnt = this.m_aEventSinkHelpers.Count;
                    for (int i = 0; (i < cnt); i = (i + 1)) {
                        _DActiveSoundEditorEvents_SinkHelper tmpSinkHelper = ((_DActiveSoundEditorEvents_SinkHelper)(this.m_aEventSinkHelpers[i]));
                        if (((tmpSinkHelper.m_SoundExportPercDelegate != null) 
                                    && tmpSinkHelper.m_SoundExportPercDelegate.Equals(handler))) {
                            this.m_aEventSinkHelpers.RemoveAt(i);
                            this.m_ConnectionPoint.Unadvise(tmpSinkHelper.m_dwCookie);
                            if ((cnt > 1)) {
                                break;
                            }
                            // Closing happens inside the loop only after a match with cnt 1; an
                            // empty list with an open connection cannot arise from these methods,
                            // because the last removal always closes it.
                            System.Runtime.InteropServices.Marshal.ReleaseComObject(this.m_ConnectionPoint);
                            this.m_ConnectionPoint = null;
                            this.m_aEventSinkHelpers = null;
                            break;
                        }
                    }
                }
            }
            finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// Subscribing to the no-output-device warning uses the same advise path as every other
        /// event; nothing about this event changes how the connection is opened.
        /// </summary>
        public void add_WarnNoOutputDevice(_DActiveSoundEditorEvents_WarnNoOutputDeviceEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if ((this.m_ConnectionPoint == null)) {
                    this.Init();
                }
                _DActiveSoundEditorEvents_SinkHelper tmpSinkHelper = new _DActiveSoundEditorEvents_SinkHelper();
                int tmpCookie = 0;
                this.m_ConnectionPoint.Advise(tmpSinkHelper, out tmpCookie);
                tmpSinkHelper.m_dwCookie = tmpCookie;
                tmpSinkHelper.m_WarnNoOutputDeviceDelegate = handler;
                this.m_aEventSinkHelpers.Add(tmpSinkHelper);
            }
            finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// Each remove method tests only its own event field, so a handler registered here is
        /// removed only through this method or by Dispose.
        /// </summary>
        public void remove_WarnNoOutputDevice(_DActiveSoundEditorEvents_WarnNoOutputDeviceEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if ((this.m_aEventSinkHelpers != null)) {
                    int cnt = this.m_aEventSinkHelpers.Count;
                    for (int i = 0; (i < cnt); i = (i + 1)) {
                        _DActiveSoundEditorEvents_SinkHelper tmpSinkHelper = ((_DActiveSoundEditorEvents_SinkHelper)(this.m_aEventSinkHelpers[i]));
                        if (((tmpSinkHelper.m_WarnNoOutputDeviceDelegate != null) 
                                    && tmpSinkHelper.m_WarnNoOutputDeviceDelegate.Equals(handler))) {
                            this.m_aEventSinkHelpers.RemoveAt(i);
                            this.m_ConnectionPoint.Unadvise(tmpSinkHelper.m_dwCookie);
                            if ((cnt > 1)) {
                                break;
                            }
                            // When the warning handler was the only helper, the connection is
                            // released here and the container reference stays, ready for the next
                            // Init.
                            System.Runtime.InteropServices.Marshal.ReleaseComObject(this.m_ConnectionPoint);
                            this.m_ConnectionPoint = null;
                            this.m_aEventSinkHelpers = null;
                            break;
                        }
                    }
                }
            }
            finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// Each mouse action subscription costs one Advise on the COM connection point; handlers
        /// are not combined into one sink, so many handlers mean many sinks.
        /// </summary>
        public void add_WaveAnalyzerMouseAction(_DActiveSoundEditorEvents_WaveAnalyzerMouseActionEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if ((this.m_ConnectionPoint == null)) {
                    this.Init();
                }
                _DActiveSoundEditorEvents_SinkHelper tmpSinkHelper = new _DActiveSoundEditorEvents_SinkHelper();
                int tmpCookie = 0;
                this.m_ConnectionPoint.Advise(tmpSinkHelper, out tmpCookie);
                tmpSinkHelper.m_dwCookie = tmpCookie;
                tmpSinkHelper.m_WaveAnalyzerMouseActionDelegate = handler;
                this.m_aEventSinkHelpers.Add(tmpSinkHelper);
            }
            finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// If the same handler was added for mouse actions twice, this removes the first
        /// registration and leaves the second one advised until another call here or Dispose.
        /// </summary>
        public void remove_WaveAnalyzerMouseAction(_DActiveSoundEditorEvents_WaveAnalyzerMouseActionEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if ((this.m_aEventSinkHelpers != null)) {
                    int cnt = this.m_aEventSinkHelpers.Count;
                    for (int i = 0; (i < cnt); i = (i + 1)) {
                        _DActiveSoundEditorEvents_SinkHelper tmpSinkHelper = ((_DActiveSoundEditorEvents_SinkHelper)(this.m_aEventSinkHelpers[i]));
                        if (((tmpSinkHelper.m_WaveAnalyzerMouseActionDelegate != null) 
                                    && tmpSinkHelper.m_WaveAnalyzerMouseActionDelegate.Equals(handler))) {
                            this.m_aEventSinkHelpers.RemoveAt(i);
                            this.m_ConnectionPoint.Unadvise(tmpSinkHelper.m_dwCookie);
                            if ((cnt > 1)) {
                                break;
                            }
                            // Reached with cnt 1, so after RemoveAt the list is empty; nulling it
                            // instead of keeping the empty list marks the closed state that the
                            // remove methods test for.
                            System.Runtime.InteropServices.Marshal.ReleaseComObject(this.m_ConnectionPoint);
                            this.m_ConnectionPoint = null;
                            this.m_aEventSinkHelpers = null;
                            break;
                        }
                    }
                }
            }
            finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// The helper is appended only after the cookie and the handler are set, so Dispose, which
        /// walks the list, always finds a cookie for each entry.
        /// </summary>
        public void add_VstParamChanged(_DActiveSoundEditorEvents_VstParamChangedEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if ((this.m_ConnectionPoint == null)) {
                    this.Init();
                }
                _DActiveSoundEditorEvents_SinkHelper tmpSinkHelper = new _DActiveSoundEditorEvents_SinkHelper();
                int tmpCookie = 0;
                this.m_ConnectionPoint.Advise(tmpSinkHelper, out tmpCookie);
                tmpSinkHelper.m_dwCookie = tmpCookie;
                tmpSinkHelper.m_VstParamChangedDelegate = handler;
                this.m_aEventSinkHelpers.Add(tmpSinkHelper);
            }
            finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// Runs the same scan as the other remove methods but reads m_VstParamChangedDelegate; the
        /// list position of a match does not matter, only which entry matches first.
        /// </summary>
        public void remove_VstParamChanged(_DActiveSoundEditorEvents_VstParamChangedEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if ((this.m_aEventSinkHelpers != null)) {
                    int cnt = this.m_aEventSinkHelpers.Count;
                    for (int i = 0; (i < cnt); i = (i + 1)) {
                        _DActiveSoundEditorEvents_SinkHelper tmpSinkHelper = ((_DActiveSoundEditorEvents_SinkHelper)(this.m_aEventSinkHelpers[i]));
                        if (((tmpSinkHelper.m_VstParamChangedDelegate != null) 
                                    && tmpSinkHelper.m_VstParamChangedDelegate.Equals(handler))) {
                            this.m_aEventSinkHelpers.RemoveAt(i);
                            this.m_ConnectionPoint.Unadvise(tmpSinkHelper.m_dwCookie);
                            if ((cnt > 1)) {
                                break;
                            }
                            // The last helper leaving through this method closes the connection
                            // for every event, since all events share this single connection
                            // point.
                            System.Runtime.InteropServices.Marshal.ReleaseComObject(this.m_ConnectionPoint);
                            this.m_ConnectionPoint = null;
                            this.m_aEventSinkHelpers = null;
                            break;
                        }
                    }
                }
            }
            finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// Init is not called when the connection is already open, so a second subscription for
        /// resize events adds a helper to the existing connection and list.
        /// </summary>
        public void add_VstEditorResized(_DActiveSoundEditorEvents_VstEditorResizedEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if ((this.m_ConnectionPoint == null)) {
                    this.Init();
                }
                _DActiveSoundEditorEvents_SinkHelper tmpSinkHelper = new _DActiveSoundEditorEvents_SinkHelper();
                int tmpCookie = 0;
                this.m_ConnectionPoint.Advise(tmpSinkHelper, out tmpCookie);
                tmpSinkHelper.m_dwCookie = tmpCookie;
                tmpSinkHelper.m_VstEditorResizedDelegate = handler;
                this.m_aEventSinkHelpers.Add(tmpSinkHelper);
            }
            finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// With helpers [A(other event), B(h)] and cnt 2, removing h here skips A, removes B at
        /// index 1, unadvises B's cookie, and breaks with the connection still open for A.
        /// </summary>
        public void remove_VstEditorResized(_DActiveSoundEditorEvents_VstEditorResizedEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if ((this.m_aEventSinkHelpers != null)) {
                    int cnt = this.m_aEventSinkHelpers.Count;
                    for (int i = 0; (i < cnt); i = (i + 1)) {
                        _DActiveSoundEditorEvents_SinkHelper tmpSinkHelper = ((_DActiveSoundEditorEvents_SinkHelper)(this.m_aEventSinkHelpers[i]));
                        if (((tmpSinkHelper.m_VstEditorResizedDelegate != null) 
                                    && tmpSinkHelper.m_VstEditorResizedDelegate.Equals(handler))) {
                            this.m_aEventSinkHelpers.RemoveAt(i);
                            this.m_ConnectionPoint.Unadvise(tmpSinkHelper.m_dwCookie);
                            if ((cnt > 1)) {
                                break;
                            }
                            // After this point no helper is advised, so releasing the wrapper
                            // leaves nothing on the COM side that still refers to a sink of this
                            // provider.
                            System.Runtime.InteropServices.Marshal.ReleaseComObject(this.m_ConnectionPoint);
                            this.m_ConnectionPoint = null;
                            this.m_aEventSinkHelpers = null;
                            break;
                        }
                    }
                }
            }
            finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// Handlers for the closed event are subscribed the same way as the rest: one advised
        /// helper per call, appended in call order.
        /// </summary>
        public void add_SoundClosed(_DActiveSoundEditorEvents_SoundClosedEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if ((this.m_ConnectionPoint == null)) {
                    this.Init();
                }
                _DActiveSoundEditorEvents_SinkHelper tmpSinkHelper = new _DActiveSoundEditorEvents_SinkHelper();
                int tmpCookie = 0;
                this.m_ConnectionPoint.Advise(tmpSinkHelper, out tmpCookie);
                tmpSinkHelper.m_dwCookie = tmpCookie;
                tmpSinkHelper.m_SoundClosedDelegate = handler;
                this.m_aEventSinkHelpers.Add(tmpSinkHelper);
            }
            finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// The break after a match ends the scan whether or not the connection was closed; the
        /// finally block then releases the lock.
        /// </summary>
        public void remove_SoundClosed(_DActiveSoundEditorEvents_SoundClosedEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if ((this.m_aEventSinkHelpers != null)) {
                    int cnt = this.m_aEventSinkHelpers.Count;
                    for (int i = 0; (i < cnt); i = (i + 1)) {
                        _DActiveSoundEditorEvents_SinkHelper tmpSinkHelper = ((_DActiveSoundEditorEvents_SinkHelper)(this.m_aEventSinkHelpers[i]));
                        if (((tmpSinkHelper.m_SoundClosedDelegate != null) 
                                    && tmpSinkHelper.m_SoundClosedDelegate.Equals(handler))) {
                            this.m_aEventSinkHelpers.RemoveAt(i);
                            this.m_ConnectionPoint.Unadvise(tmpSinkHelper.m_dwCookie);
                            if ((cnt > 1)) {
                                break;
                            }
                            // Closing here resets the provider to the state right after
                            // construction: container kept, connection point and list null.
                            System.Runtime.InteropServices.Marshal.ReleaseComObject(this.m_ConnectionPoint);
                            this.m_ConnectionPoint = null;
                            this.m_aEventSinkHelpers = null;
                            break;
                        }
                    }
                }
            }
            finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// A failure inside Advise leaves the shared list and connection point as they were before
        /// the call, because both are changed only before Advise (by Init) or after it returns.
        /// </summary>
        public void add_SilencePosDetectionStarted(_DActiveSoundEditorEvents_SilencePosDetectionStartedEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if ((this.m_ConnectionPoint == null)) {
                    this.Init();
                }
                _DActiveSoundEditorEvents_SinkHelper tmpSinkHelper = new _DActiveSoundEditorEvents_SinkHelper();
                int tmpCookie = 0;
                this.m_ConnectionPoint.Advise(tmpSinkHelper, out tmpCookie);
                tmpSinkHelper.m_dwCookie = tmpCookie;
                tmpSinkHelper.m_SilencePosDetectionStartedDelegate = handler;
                this.m_aEventSinkHelpers.Add(tmpSinkHelper);
            }
            finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// Helpers of this event are matched on m_SilencePosDetectionStartedDelegate only; helpers
        /// from other add methods pass through the null-and-equals test without a match.
        /// </summary>
        public void remove_SilencePosDetectionStarted(_DActiveSoundEditorEvents_SilencePosDetectionStartedEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if ((this.m_aEventSinkHelpers != null)) {
                    int cnt = this.m_aEventSinkHelpers.Count;
                    for (int i = 0; (i < cnt); i = (i + 1)) {
                        _DActiveSoundEditorEvents_SinkHelper tmpSinkHelper = ((_DActiveSoundEditorEvents_SinkHelper)(this.m_aEventSinkHelpers[i]));
                        if (((tmpSinkHelper.m_SilencePosDetectionStartedDelegate != null) 
                                    && tmpSinkHelper.m_SilencePosDetectionStartedDelegate.Equals(handler))) {
                            this.m_aEventSinkHelpers.RemoveAt(i);
                            this.m_ConnectionPoint.Unadvise(tmpSinkHelper.m_dwCookie);
                            if ((cnt > 1)) {
                                break;
                            }
                            // cnt was 1 here, so the one remaining helper, the one just unadvised,
                            // was the only one keeping the connection open.
                            System.Runtime.InteropServices.Marshal.ReleaseComObject(this.m_ConnectionPoint);
                            this.m_ConnectionPoint = null;
                            this.m_aEventSinkHelpers = null;
                            break;
                        }
                    }
                }
            }
            finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// Progress subscriptions for silence detection are recorded after Advise in the shared
        /// list, in the order of the calls.
        /// </summary>
        public void add_SilencePosDetectionPerc(_DActiveSoundEditorEvents_SilencePosDetectionPercEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if ((this.m_ConnectionPoint == null)) {
                    this.Init();
                }
                _DActiveSoundEditorEvents_SinkHelper tmpSinkHelper = new _DActiveSoundEditorEvents_SinkHelper();
                int tmpCookie = 0;
                this.m_ConnectionPoint.Advise(tmpSinkHelper, out tmpCookie);
                tmpSinkHelper.m_dwCookie = tmpCookie;
                tmpSinkHelper.m_SilencePosDetectionPercDelegate = handler;
                this.m_aEventSinkHelpers.Add(tmpSinkHelper);
            }
            finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// Removal is counted per registration, not per handler: with two equal registrations for
        /// this event, the first call leaves one advised.
        /// </summary>
        public void remove_SilencePosDetectionPerc(_DActiveSoundEditorEvents_SilencePosDetectionPercEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if ((this.m_aEventSinkHelpers != null)) {
                    int cnt = this.m_aEventSinkHelpers.Count;
                    for (int i = 0; (i < cnt); i = (i + 1)) {
                        _DActiveSoundEditorEvents_SinkHelper tmpSinkHelper = ((_DActiveSoundEditorEvents_SinkHelper)(this.m_aEventSinkHelpers[i]));
                        if (((tmpSinkHelper.m_SilencePosDetectionPercDelegate != null) 
                                    && tmpSinkHelper.m_SilencePosDetectionPercDelegate.Equals(handler))) {
                            this.m_aEventSinkHelpers.RemoveAt(i);
                            this.m_ConnectionPoint.Unadvise(tmpSinkHelper.m_dwCookie);
                            if ((cnt > 1)) {
                                break;
                            }
                            // The connection point released here is the one Init found; a later
                            // add obtains a new reference through FindConnectionPoint.
                            System.Runtime.InteropServices.Marshal.ReleaseComObject(this.m_ConnectionPoint);
                            this.m_ConnectionPoint = null;
                            this.m_aEventSinkHelpers = null;
                            break;
                        }
                    }
                }
            }
            finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// The lock is held for the whole add, including Init and Advise, which are COM calls;
        /// other threads using this provider wait for them.
        /// </summary>
        public void add_SilencePosDetectionDone(_DActiveSoundEditorEvents_SilencePosDetectionDoneEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if ((this.m_ConnectionPoint == null)) {
                    this.Init();
                }
                _DActiveSoundEditorEvents_SinkHelper tmpSinkHelper = new _DActiveSoundEditorEvents_SinkHelper();
                int tmpCookie = 0;
                this.m_ConnectionPoint.Advise(tmpSinkHelper, out tmpCookie);
                tmpSinkHelper.m_dwCookie = tmpCookie;
                tmpSinkHelper.m_SilencePosDetectionDoneDelegate = handler;
                this.m_aEventSinkHelpers.Add(tmpSinkHelper);
            }
            finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// The list is read, searched and changed under one lock, so the index found by the scan is
        /// still valid when RemoveAt uses it.
        /// </summary>
        public void remove_SilencePosDetectionDone(_DActiveSoundEditorEvents_SilencePosDetectionDoneEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if ((this.m_aEventSinkHelpers != null)) {
                    int cnt = this.m_aEventSinkHelpers.Count;
                    for (int i = 0; (i < cnt); i = (i + 1)) {
                        _DActiveSoundEditorEvents_SinkHelper tmpSinkHelper = ((_DActiveSoundEditorEvents_SinkHelper)(this.m_aEventSinkHelpers[i]));
                        if (((tmpSinkHelper.m_SilencePosDetectionDoneDelegate != null) 
                                    && tmpSinkHelper.m_SilencePosDetectionDoneDelegate.Equals(handler))) {
                            this.m_aEventSinkHelpers.RemoveAt(i);
                            this.m_ConnectionPoint.Unadvise(tmpSinkHelper.m_dwCookie);
                            if ((cnt > 1)) {
                                break;
                            }
                            // Together with the break above, this branch runs at most once per
                            // call and only for the final helper of any event.
                            System.Runtime.InteropServices.Marshal.ReleaseComObject(this.m_ConnectionPoint);
                            this.m_ConnectionPoint = null;
                            this.m_aEventSinkHelpers = null;
                            break;
                        }
                    }
                }
            }
            finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// Analysis-done handlers share the connection with the other analysis events; subscribing
        /// here after a full close reopens it for all of them.
        /// </summary>
        public void add_WaveAnalysisDone(_DActiveSoundEditorEvents_WaveAnalysisDoneEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if ((this.m_ConnectionPoint == null)) {
                    this.Init();
                }
                _DActiveSoundEditorEvents_SinkHelper tmpSinkHelper = new _DActiveSoundEditorEvents_SinkHelper();
                int tmpCookie = 0;
                this.m_ConnectionPoint.Advise(tmpSinkHelper, out tmpCookie);
                tmpSinkHelper.m_dwCookie = tmpCookie;
                tmpSinkHelper.m_WaveAnalysisDoneDelegate = handler;
                this.m_aEventSinkHelpers.Add(tmpSinkHelper);
            }
            finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// If the list is non-null but holds no helper for this event, every entry fails the test
        /// and the call returns with nothing changed.
        /// </summary>
        public void remove_WaveAnalysisDone(_DActiveSoundEditorEvents_WaveAnalysisDoneEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if ((this.m_aEventSinkHelpers != null)) {
                    int cnt = this.m_aEventSinkHelpers.Count;
                    for (int i = 0; (i < cnt); i = (i + 1)) {
                        _DActiveSoundEditorEvents_SinkHelper tmpSinkHelper = ((_DActiveSoundEditorEvents_SinkHelper)(this.m_aEventSinkHelpers[i]));
                        if (((tmpSinkHelper.m_WaveAnalysisDoneDelegate != null) 
                                    && tmpSinkHelper.m_WaveAnalysisDoneDelegate.Equals(handler))) {
                            this.m_aEventSinkHelpers.RemoveAt(i);
                            this.m_ConnectionPoint.Unadvise(tmpSinkHelper.m_dwCookie);
                            if ((cnt > 1)) {
                                break;
                            }
                            // Releasing only after the list count falls to zero keeps the
                            // connection point alive while any handler of any event is still
                            // subscribed.
                            System.Runtime.InteropServices.Marshal.ReleaseComObject(this.m_ConnectionPoint);
                            this.m_ConnectionPoint = null;
                            this.m_aEventSinkHelpers = null;
                            break;
                        }
                    }
                }
            }
            finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// The returned cookie is stored on this helper alone; two helpers never share a cookie
        /// value from the same connection point while both are advised.
        /// </summary>
        public void add_VolumeCurveDesignerChanged(_DActiveSoundEditorEvents_VolumeCurveDesignerChangedEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if ((this.m_ConnectionPoint == null)) {
                    this.Init();
                }
                _DActiveSoundEditorEvents_SinkHelper tmpSinkHelper = new _DActiveSoundEditorEvents_SinkHelper();
                int tmpCookie = 0;
                this.m_ConnectionPoint.Advise(tmpSinkHelper, out tmpCookie);
                tmpSinkHelper.m_dwCookie = tmpCookie;
                tmpSinkHelper.m_VolumeCurveDesignerChangedDelegate = handler;
                this.m_aEventSinkHelpers.Add(tmpSinkHelper);
            }
            finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// The scan reads each entry with a cast to the sink helper type; the list only ever
        /// receives sink helpers from the add methods, so the cast matches every entry.
        /// </summary>
        public void remove_VolumeCurveDesignerChanged(_DActiveSoundEditorEvents_VolumeCurveDesignerChangedEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if ((this.m_aEventSinkHelpers != null)) {
                    int cnt = this.m_aEventSinkHelpers.Count;
                    for (int i = 0; (i < cnt); i = (i + 1)) {
                        _DActiveSoundEditorEvents_SinkHelper tmpSinkHelper = ((_DActiveSoundEditorEvents_SinkHelper)(this.m_aEventSinkHelpers[i]));
                        if (((tmpSinkHelper.m_VolumeCurveDesignerChangedDelegate != null) 
                                    && tmpSinkHelper.m_VolumeCurveDesignerChangedDelegate.Equals(handler))) {
                            this.m_aEventSinkHelpers.RemoveAt(i);
                            this.m_ConnectionPoint.Unadvise(tmpSinkHelper.m_dwCookie);
                            if ((cnt > 1)) {
                                break;
                            }
                            // Closing the connection from this method affects every event; a
                            // handler still wanted for another event would need to be added again,
                            // but this branch runs only when none remains.
                            System.Runtime.InteropServices.Marshal.ReleaseComObject(this.m_ConnectionPoint);
                            this.m_ConnectionPoint = null;
                            this.m_aEventSinkHelpers = null;
                            break;
                        }
                    }
                }
            }
            finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// The line-moved handler is stored in its own field on the helper, and that field is what
        /// remove_WaveAnalyzerLineMoved compares against.
        /// </summary>
        public void add_WaveAnalyzerLineMoved(_DActiveSoundEditorEvents_WaveAnalyzerLineMovedEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if ((this.m_ConnectionPoint == null)) {
                    this.Init();
                }
                _DActiveSoundEditorEvents_SinkHelper tmpSinkHelper = new _DActiveSoundEditorEvents_SinkHelper();
                int tmpCookie = 0;
                this.m_ConnectionPoint.Advise(tmpSinkHelper, out tmpCookie);
                tmpSinkHelper.m_dwCookie = tmpCookie;
                tmpSinkHelper.m_WaveAnalyzerLineMovedDelegate = handler;
                this.m_aEventSinkHelpers.Add(tmpSinkHelper);
            }
            finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// Unlike Dispose, this method unadvises one helper per call, chosen by the handler and
        /// this event's field.
        /// </summary>
        public void remove_WaveAnalyzerLineMoved(_DActiveSoundEditorEvents_WaveAnalyzerLineMovedEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if ((this.m_aEventSinkHelpers != null)) {
                    int cnt = this.m_aEventSinkHelpers.Count;
                    for (int i = 0; (i < cnt); i = (i + 1)) {
                        _DActiveSoundEditorEvents_SinkHelper tmpSinkHelper = ((_DActiveSoundEditorEvents_SinkHelper)(this.m_aEventSinkHelpers[i]));
                        if (((tmpSinkHelper.m_WaveAnalyzerLineMovedDelegate != null) 
                                    && tmpSinkHelper.m_WaveAnalyzerLineMovedDelegate.Equals(handler))) {
                            this.m_aEventSinkHelpers.RemoveAt(i);
                            this.m_ConnectionPoint.Unadvise(tmpSinkHelper.m_dwCookie);
                            if ((cnt > 1)) {
                                break;
                            }
                            // From here the provider holds no connection; both the list and the
                            // connection point are null until the next add.
                            System.Runtime.InteropServices.Marshal.ReleaseComObject(this.m_ConnectionPoint);
                            this.m_ConnectionPoint = null;
                            this.m_aEventSinkHelpers = null;
                            break;
                        }
                    }
                }
            }
            finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// Each of the append automation events has its own add method and field, but all of them
        /// add to the same list and use the same connection point.
        /// </summary>
        public void add_AppendAutomationStarted(_DActiveSoundEditorEvents_AppendAutomationStartedEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if ((this.m_ConnectionPoint == null)) {
                    this.Init();
                }
                _DActiveSoundEditorEvents_SinkHelper tmpSinkHelper = new _DActiveSoundEditorEvents_SinkHelper();
                int tmpCookie = 0;
                this.m_ConnectionPoint.Advise(tmpSinkHelper, out tmpCookie);
                tmpSinkHelper.m_dwCookie = tmpCookie;
                tmpSinkHelper.m_AppendAutomationStartedDelegate = handler;
                this.m_aEventSinkHelpers.Add(tmpSinkHelper);
            }
            finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// A handler added for the append start event and also for append completion needs one
        /// remove through each method, because each method matches its own field.
        /// </summary>
        public void remove_AppendAutomationStarted(_DActiveSoundEditorEvents_AppendAutomationStartedEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if ((this.m_aEventSinkHelpers != null)) {
                    int cnt = this.m_aEventSinkHelpers.Count;
                    for (int i = 0; (i < cnt); i = (i + 1)) {
                        _DActiveSoundEditorEvents_SinkHelper tmpSinkHelper = ((_DActiveSoundEditorEvents_SinkHelper)(this.m_aEventSinkHelpers[i]));
                        if (((tmpSinkHelper.m_AppendAutomationStartedDelegate != null) 
                                    && tmpSinkHelper.m_AppendAutomationStartedDelegate.Equals(handler))) {
                            this.m_aEventSinkHelpers.RemoveAt(i);
                            this.m_ConnectionPoint.Unadvise(tmpSinkHelper.m_dwCookie);
                            if ((cnt > 1)) {
                                break;
                            }
                            // Final helper removed, so the connection point is released; this
                            // branch and Dispose are the only places its wrapper is released.
                            System.Runtime.InteropServices.Marshal.ReleaseComObject(this.m_ConnectionPoint);
                            this.m_ConnectionPoint = null;
                            this.m_aEventSinkHelpers = null;
                            break;
                        }
                    }
                }
            }
            finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// The per-file progress handler is stored after the cookie; both are set before the helper
        /// becomes visible in the shared list.
        /// </summary>
        public void add_AppendAutomationFilePerc(_DActiveSoundEditorEvents_AppendAutomationFilePercEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if ((this.m_ConnectionPoint == null)) {
                    this.Init();
                }
                _DActiveSoundEditorEvents_SinkHelper tmpSinkHelper = new _DActiveSoundEditorEvents_SinkHelper();
                int tmpCookie = 0;
                this.m_ConnectionPoint.Advise(tmpSinkHelper, out tmpCookie);
                tmpSinkHelper.m_dwCookie = tmpCookie;
                tmpSinkHelper.m_AppendAutomationFilePercDelegate = handler;
                this.m_aEventSinkHelpers.Add(tmpSinkHelper);
            }
            finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// The handler passed in is only compared, never invoked; an unmatched handler leaves every
        /// registration in place.
        /// </summary>
        public void remove_AppendAutomationFilePerc(_DActiveSoundEditorEvents_AppendAutomationFilePercEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if ((this.m_aEventSinkHelpers != null)) {
                    int cnt = this.m_aEventSinkHelpers.Count;
                    for (int i = 0; (i < cnt); i = (i + 1)) {
                        _DActiveSoundEditorEvents_SinkHelper tmpSinkHelper = ((_DActiveSoundEditorEvents_SinkHelper)(this.m_aEventSinkHelpers[i]));
                        if (((tmpSinkHelper.m_AppendAutomationFilePercDelegate != null) 
                                    && tmpSinkHelper.m_AppendAutomationFilePercDelegate.Equals(handler))) {
                            this.m_aEventSinkHelpers.RemoveAt(i);
                            this.m_ConnectionPoint.Unadvise(tmpSinkHelper.m_dwCookie);
                            if ((cnt > 1)) {
                                break;
                            }
                            // When cnt was 1 the list is empty after RemoveAt, and this branch
                            // replaces it with null and closes the connection.
                            System.Runtime.InteropServices.Marshal.ReleaseComObject(this.m_ConnectionPoint);
                            this.m_ConnectionPoint = null;
                            this.m_aEventSinkHelpers = null;
                            break;
                        }
                    }
                }
            }
            finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// Total progress subscriptions follow the same sequence: Init if needed, Advise, cookie,
        /// handler, list entry.
        /// </summary>
        public void add_AppendAutomationTotalPerc(_DActiveSoundEditorEvents_AppendAutomationTotalPercEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if ((this.m_ConnectionPoint == null)) {
                    this.Init();
                }
                _DActiveSoundEditorEvents_SinkHelper tmpSinkHelper = new _DActiveSoundEditorEvents_SinkHelper();
                int tmpCookie = 0;
                this.m_ConnectionPoint.Advise(tmpSinkHelper, out tmpCookie);
                tmpSinkHelper.m_dwCookie = tmpCookie;
                tmpSinkHelper.m_AppendAutomationTotalPercDelegate = handler;
                this.m_aEventSinkHelpers.Add(tmpSinkHelper);
            }
            finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// Only the first equal total progress helper in list order is removed; a later equal one
        /// stays advised until another call.
        /// </summary>
        public void remove_AppendAutomationTotalPerc(_DActiveSoundEditorEvents_AppendAutomationTotalPercEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if ((this.m_aEventSinkHelpers != null)) {
                    int cnt = this.m_aEventSinkHelpers.Count;
                    for (int i = 0; (i < cnt); i = (i + 1)) {
                        _DActiveSoundEditorEvents_SinkHelper tmpSinkHelper = ((_DActiveSoundEditorEvents_SinkHelper)(this.m_aEventSinkHelpers[i]));
                        if (((tmpSinkHelper.m_AppendAutomationTotalPercDelegate != null) 
                                    && tmpSinkHelper.m_AppendAutomationTotalPercDelegate.Equals(handler))) {
                            this.m_aEventSinkHelpers.RemoveAt(i);
                            this.m_ConnectionPoint.Unadvise(tmpSinkHelper.m_dwCookie);
                            if ((cnt > 1)) {
                                break;
                            }
                            // The connection closes only because the count before removal was 1,
                            // meaning no helper of any other event was still listed.
                            System.Runtime.InteropServices.Marshal.ReleaseComObject(this.m_ConnectionPoint);
                            this.m_ConnectionPoint = null;
                            this.m_aEventSinkHelpers = null;
                            break;
                        }
                    }
                }
            }
            finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// Registering for append completion after a full close starts a new connection period; the
        /// earlier cookies are not reused, since their helpers were removed with the old list.
        /// </summary>
        public void add_AppendAutomationDone(_DActiveSoundEditorEvents_AppendAutomationDoneEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if ((this.m_ConnectionPoint == null)) {
                    this.Init();
                }
                _DActiveSoundEditorEvents_SinkHelper tmpSinkHelper = new _DActiveSoundEditorEvents_SinkHelper();
                int tmpCookie = 0;
                this.m_ConnectionPoint.Advise(tmpSinkHelper, out tmpCookie);
                tmpSinkHelper.m_dwCookie = tmpCookie;
                tmpSinkHelper.m_AppendAutomationDoneDelegate = handler;
                this.m_aEventSinkHelpers.Add(tmpSinkHelper);
            }
            finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// The search covers helpers of all events added since the connection was opened, in the
        /// order of their add calls.
        /// </summary>
        public void remove_AppendAutomationDone(_DActiveSoundEditorEvents_AppendAutomationDoneEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if ((this.m_aEventSinkHelpers != null)) {
                    int cnt = this.m_aEventSinkHelpers.Count;
                    for (int i = 0; (i < cnt); i = (i + 1)) {
                        _DActiveSoundEditorEvents_SinkHelper tmpSinkHelper = ((_DActiveSoundEditorEvents_SinkHelper)(this.m_aEventSinkHelpers[i]));
                        if (((tmpSinkHelper.m_AppendAutomationDoneDelegate != null) 
                                    && tmpSinkHelper.m_AppendAutomationDoneDelegate.Equals(handler))) {
                            this.m_aEventSinkHelpers.RemoveAt(i);
                            this.m_ConnectionPoint.Unadvise(tmpSinkHelper.m_dwCookie);
                            if ((cnt > 1)) {
                                break;
                            }
                            // The wrapper is released before the field is nulled, so the reference
                            // is still available to ReleaseComObject.
                            System.Runtime.InteropServices.Marshal.ReleaseComObject(this.m_ConnectionPoint);
                            this.m_ConnectionPoint = null;
                            this.m_aEventSinkHelpers = null;
                            break;
                        }
                    }
                }
            }
            finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// Mix automation handlers are advised on the same connection point as the append
        /// automation and editing handlers; no add method has a connection point of its own.
        /// </summary>
        public void add_MixAutomationStarted(_DActiveSoundEditorEvents_MixAutomationStartedEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if ((this.m_ConnectionPoint == null)) {
                    this.Init();
                }
                _DActiveSoundEditorEvents_SinkHelper tmpSinkHelper = new _DActiveSoundEditorEvents_SinkHelper();
                int tmpCookie = 0;
                this.m_ConnectionPoint.Advise(tmpSinkHelper, out tmpCookie);
                tmpSinkHelper.m_dwCookie = tmpCookie;
                tmpSinkHelper.m_MixAutomationStartedDelegate = handler;
                this.m_aEventSinkHelpers.Add(tmpSinkHelper);
            }
            finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// Matching on m_MixAutomationStartedDelegate lets this method skip helpers of the other
        /// mix automation events even when they hold the same handler object.
        /// </summary>
        public void remove_MixAutomationStarted(_DActiveSoundEditorEvents_MixAutomationStartedEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if ((this.m_aEventSinkHelpers != null)) {
                    int cnt = this.m_aEventSinkHelpers.Count;
                    for (int i = 0; (i < cnt); i = (i + 1)) {
                        _DActiveSoundEditorEvents_SinkHelper tmpSinkHelper = ((_DActiveSoundEditorEvents_SinkHelper)(this.m_aEventSinkHelpers[i]));
                        if (((tmpSinkHelper.m_MixAutomationStartedDelegate != null) 
                                    && tmpSinkHelper.m_MixAutomationStartedDelegate.Equals(handler))) {
                            this.m_aEventSinkHelpers.RemoveAt(i);
                            this.m_ConnectionPoint.Unadvise(tmpSinkHelper.m_dwCookie);
                            if ((cnt > 1)) {
                                break;
                            }
                            // Release happens only after this helper's Unadvise has returned; if
                            // Unadvise throws, this branch is skipped and the connection stays
                            // open.
                            System.Runtime.InteropServices.Marshal.ReleaseComObject(this.m_ConnectionPoint);
                            this.m_ConnectionPoint = null;
                            this.m_aEventSinkHelpers = null;
                            break;
                        }
                    }
                }
            }
            finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// A second add with the same mix progress handler creates a second helper and a second
        /// cookie rather than reusing the first.
        /// </summary>
        public void add_MixAutomationPerc(_DActiveSoundEditorEvents_MixAutomationPercEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if ((this.m_ConnectionPoint == null)) {
                    this.Init();
                }
                _DActiveSoundEditorEvents_SinkHelper tmpSinkHelper = new _DActiveSoundEditorEvents_SinkHelper();
                int tmpCookie = 0;
                this.m_ConnectionPoint.Advise(tmpSinkHelper, out tmpCookie);
                tmpSinkHelper.m_dwCookie = tmpCookie;
                tmpSinkHelper.m_MixAutomationPercDelegate = handler;
                this.m_aEventSinkHelpers.Add(tmpSinkHelper);
            }
            finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// The size read once into cnt is safe to use for the loop, because the list only changes
        /// at the RemoveAt that is followed right away by a break.
        /// </summary>
        public void remove_MixAutomationPerc(_DActiveSoundEditorEvents_MixAutomationPercEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if ((this.m_aEventSinkHelpers != null)) {
                    int cnt = this.m_aEventSinkHelpers.Count;
                    for (int i = 0; (i < cnt); i = (i + 1)) {
                        _DActiveSoundEditorEvents_SinkHelper tmpSinkHelper = ((_DActiveSoundEditorEvents_SinkHelper)(this.m_aEventSinkHelpers[i]));
                        if (((tmpSinkHelper.m_MixAutomationPercDelegate != null) 
                                    && tmpSinkHelper.m_MixAutomationPercDelegate.Equals(handler))) {
                            this.m_aEventSinkHelpers.RemoveAt(i);
                            this.m_ConnectionPoint.Unadvise(tmpSinkHelper.m_dwCookie);
                            if ((cnt > 1)) {
                                break;
                            }
                            // Closing clears the list reference, so the removed helpers, and
                            // through them their handlers, are no longer reachable from this
                            // provider.
                            System.Runtime.InteropServices.Marshal.ReleaseComObject(this.m_ConnectionPoint);
                            this.m_ConnectionPoint = null;
                            this.m_aEventSinkHelpers = null;
                            break;
                        }
                    }
                }
            }
            finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// Mix completion handlers stay registered across other events' removals, since each remove
        /// only takes out helpers for its own event.
        /// </summary>
        public void add_MixAutomationDone(_DActiveSoundEditorEvents_MixAutomationDoneEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if ((this.m_ConnectionPoint == null)) {
                    this.Init();
                }
                _DActiveSoundEditorEvents_SinkHelper tmpSinkHelper = new _DActiveSoundEditorEvents_SinkHelper();
                int tmpCookie = 0;
                this.m_ConnectionPoint.Advise(tmpSinkHelper, out tmpCookie);
                tmpSinkHelper.m_dwCookie = tmpCookie;
                tmpSinkHelper.m_MixAutomationDoneDelegate = handler;
                this.m_aEventSinkHelpers.Add(tmpSinkHelper);
            }
            finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// A call here with a handler added only for another event does not match, because this
        /// method compares against m_MixAutomationDoneDelegate alone.
        /// </summary>
        public void remove_MixAutomationDone(_DActiveSoundEditorEvents_MixAutomationDoneEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if ((this.m_aEventSinkHelpers != null)) {
                    int cnt = this.m_aEventSinkHelpers.Count;
                    for (int i = 0; (i < cnt); i = (i + 1)) {
                        _DActiveSoundEditorEvents_SinkHelper tmpSinkHelper = ((_DActiveSoundEditorEvents_SinkHelper)(this.m_aEventSinkHelpers[i]));
                        if (((tmpSinkHelper.m_MixAutomationDoneDelegate != null) 
                                    && tmpSinkHelper.m_MixAutomationDoneDelegate.Equals(handler))) {
                            this.m_aEventSinkHelpers.RemoveAt(i);
                            this.m_ConnectionPoint.Unadvise(tmpSinkHelper.m_dwCookie);
                            if ((cnt > 1)) {
                                break;
                            }
                            // With cnt 1 reached here, the list became empty through RemoveAt;
                            // nulling both fields closes the connection for every event at once.
                            System.Runtime.InteropServices.Marshal.ReleaseComObject(this.m_ConnectionPoint);
                            this.m_ConnectionPoint = null;
                            this.m_aEventSinkHelpers = null;
                            break;
                        }
                    }
                }
            }
            finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// Paint completion subscriptions enter the shared list in call order, so the earliest one
        /// is found first by remove_WaveAnalyzerPaintDone.
        /// </summary>
        public void add_WaveAnalyzerPaintDone(_DActiveSoundEditorEvents_WaveAnalyzerPaintDoneEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if ((this.m_ConnectionPoint == null)) {
                    this.Init();
                }
                _DActiveSoundEditorEvents_SinkHelper tmpSinkHelper = new _DActiveSoundEditorEvents_SinkHelper();
                int tmpCookie = 0;
                this.m_ConnectionPoint.Advise(tmpSinkHelper, out tmpCookie);
                tmpSinkHelper.m_dwCookie = tmpCookie;
                tmpSinkHelper.m_WaveAnalyzerPaintDoneDelegate = handler;
                this.m_aEventSinkHelpers.Add(tmpSinkHelper);
            }
            finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// With helpers [A(h), B(h)] for this event and cnt 2, the first call removes A and keeps
        /// the connection, and a second call with cnt 1 removes B and closes it.
        /// </summary>
        public void remove_WaveAnalyzerPaintDone(_DActiveSoundEditorEvents_WaveAnalyzerPaintDoneEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if ((this.m_aEventSinkHelpers != null)) {
                    int cnt = this.m_aEventSinkHelpers.Count;
                    for (int i = 0; (i < cnt); i = (i + 1)) {
                        _DActiveSoundEditorEvents_SinkHelper tmpSinkHelper = ((_DActiveSoundEditorEvents_SinkHelper)(this.m_aEventSinkHelpers[i]));
                        if (((tmpSinkHelper.m_WaveAnalyzerPaintDoneDelegate != null) 
                                    && tmpSinkHelper.m_WaveAnalyzerPaintDoneDelegate.Equals(handler))) {
                            this.m_aEventSinkHelpers.RemoveAt(i);
                            this.m_ConnectionPoint.Unadvise(tmpSinkHelper.m_dwCookie);
                            if ((cnt > 1)) {
                                break;
                            }
                            // This is the end of the connection period: the released wrapper is
                            // dropped here, and Init will obtain a new one when needed.
                            System.Runtime.InteropServices.Marshal.ReleaseComObject(this.m_ConnectionPoint);
                            this.m_ConnectionPoint = null;
                            this.m_aEventSinkHelpers = null;
                            break;
                        }
                    }
                }
            }
            finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// Mouse notification handlers are held in their own helper field, separate from the mouse
        /// action field, so the two events are subscribed and removed independently.
        /// </summary>
        public void add_WaveAnalyzerMouseNotification(_DActiveSoundEditorEvents_WaveAnalyzerMouseNotificationEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if ((this.m_ConnectionPoint == null)) {
                    this.Init();
                }
                _DActiveSoundEditorEvents_SinkHelper tmpSinkHelper = new _DActiveSoundEditorEvents_SinkHelper();
                int tmpCookie = 0;
                this.m_ConnectionPoint.Advise(tmpSinkHelper, out tmpCookie);
                tmpSinkHelper.m_dwCookie = tmpCookie;
                tmpSinkHelper.m_WaveAnalyzerMouseNotificationDelegate = handler;
                this.m_aEventSinkHelpers.Add(tmpSinkHelper);
            }
            finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// The lock covers the scan and the possible close, so Dispose cannot release the
        /// connection point while this method is using it.
        /// </summary>
        public void remove_WaveAnalyzerMouseNotification(_DActiveSoundEditorEvents_WaveAnalyzerMouseNotificationEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if ((this.m_aEventSinkHelpers != null)) {
                    int cnt = this.m_aEventSinkHelpers.Count;
                    for (int i = 0; (i < cnt); i = (i + 1)) {
                        _DActiveSoundEditorEvents_SinkHelper tmpSinkHelper = ((_DActiveSoundEditorEvents_SinkHelper)(this.m_aEventSinkHelpers[i]));
                        if (((tmpSinkHelper.m_WaveAnalyzerMouseNotificationDelegate != null) 
                                    && tmpSinkHelper.m_WaveAnalyzerMouseNotificationDelegate.Equals(handler))) {
                            this.m_aEventSinkHelpers.RemoveAt(i);
                            this.m_ConnectionPoint.Unadvise(tmpSinkHelper.m_dwCookie);
                            if ((cnt > 1)) {
                                break;
                            }
                            // Reached only when this was the last listed helper; any earlier
                            // removal left at least one helper and took the break above instead.
                            System.Runtime.InteropServices.Marshal.ReleaseComObject(this.m_ConnectionPoint);
                            this.m_ConnectionPoint = null;
                            this.m_aEventSinkHelpers = null;
                            break;
                        }
                    }
                }
            }
            finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// Download start handlers use the same connection point as every other event; Init runs
        /// here only if no connection is open.
        /// </summary>
        public void add_CodecWavFormatDownloadStarted(_DActiveSoundEditorEvents_CodecWavFormatDownloadStartedEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if ((this.m_ConnectionPoint == null)) {
                    this.Init();
                }
                _DActiveSoundEditorEvents_SinkHelper tmpSinkHelper = new _DActiveSoundEditorEvents_SinkHelper();
                int tmpCookie = 0;
                this.m_ConnectionPoint.Advise(tmpSinkHelper, out tmpCookie);
                tmpSinkHelper.m_dwCookie = tmpCookie;
                tmpSinkHelper.m_CodecWavFormatDownloadStartedDelegate = handler;
                this.m_aEventSinkHelpers.Add(tmpSinkHelper);
            }
            finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// Nothing is done when the list is null; otherwise at most one helper with a matching
        /// download start handler is removed.
        /// </summary>
        public void remove_CodecWavFormatDownloadStarted(_DActiveSoundEditorEvents_CodecWavFormatDownloadStartedEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if ((this.m_aEventSinkHelpers != null)) {
                    int cnt = this.m_aEventSinkHelpers.Count;
                    for (int i = 0; (i < cnt); i = (i + 1)) {
                        _DActiveSoundEditorEvents_SinkHelper tmpSinkHelper = ((_DActiveSoundEditorEvents_SinkHelper)(this.m_aEventSinkHelpers[i]));
                        if (((tmpSinkHelper.m_CodecWavFormatDownloadStartedDelegate != null) 
                                    && tmpSinkHelper.m_CodecWavFormatDownloadStartedDelegate.Equals(handler))) {
                            this.m_aEventSinkHelpers.RemoveAt(i);
                            this.m_ConnectionPoint.Unadvise(tmpSinkHelper.m_dwCookie);
                            if ((cnt > 1)) {
                                break;
                            }
                            // The connection point wrapper is released here when no helper of any
                            // event is left after this removal.
                            System.Runtime.InteropServices.Marshal.ReleaseComObject(this.m_ConnectionPoint);
                            this.m_ConnectionPoint = null;
                            this.m_aEventSinkHelpers = null;
                            break;
                        }
                    }
                }
            }
            finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// The helper is advised before the handler is attached, and both happen before the helper
        /// joins the list, under the same lock.
        /// </summary>
        public void add_CodecWavFormatDownloadDone(_DActiveSoundEditorEvents_CodecWavFormatDownloadDoneEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if ((this.m_ConnectionPoint == null)) {
                    this.Init();
                }
                _DActiveSoundEditorEvents_SinkHelper tmpSinkHelper = new _DActiveSoundEditorEvents_SinkHelper();
                int tmpCookie = 0;
                this.m_ConnectionPoint.Advise(tmpSinkHelper, out tmpCookie);
                tmpSinkHelper.m_dwCookie = tmpCookie;
                tmpSinkHelper.m_CodecWavFormatDownloadDoneDelegate = handler;
                this.m_aEventSinkHelpers.Add(tmpSinkHelper);
            }
            finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// Each registration of this handler for download completion must be removed separately,
        /// because the scan stops at the first match.
        /// </summary>
        public void remove_CodecWavFormatDownloadDone(_DActiveSoundEditorEvents_CodecWavFormatDownloadDoneEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if ((this.m_aEventSinkHelpers != null)) {
                    int cnt = this.m_aEventSinkHelpers.Count;
                    for (int i = 0; (i < cnt); i = (i + 1)) {
                        _DActiveSoundEditorEvents_SinkHelper tmpSinkHelper = ((_DActiveSoundEditorEvents_SinkHelper)(this.m_aEventSinkHelpers[i]));
                        if (((tmpSinkHelper.m_CodecWavFormatDownloadDoneDelegate != null) 
                                    && tmpSinkHelper.m_CodecWavFormatDownloadDoneDelegate.Equals(handler))) {
                            this.m_aEventSinkHelpers.RemoveAt(i);
                            this.m_ConnectionPoint.Unadvise(tmpSinkHelper.m_dwCookie);
                            if ((cnt > 1)) {
                                break;
                            }
                            // With cnt 1, the connection is closed and both fields are nulled;
                            // later removes return at once and later adds reconnect.
                            System.Runtime.InteropServices.Marshal.ReleaseComObject(this.m_ConnectionPoint);
                            this.m_ConnectionPoint = null;
                            this.m_aEventSinkHelpers = null;
                            break;
                        }
                    }
                }
            }
            finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// Audible range handlers are subscribed like every other event; the new helper's cookie is
        /// what remove_AudibleRangeDetected and Dispose later pass to Unadvise.
        /// </summary>
        public void add_AudibleRangeDetected(_DActiveSoundEditorEvents_AudibleRangeDetectedEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if ((this.m_ConnectionPoint == null)) {
                    this.Init();
                }
                _DActiveSoundEditorEvents_SinkHelper tmpSinkHelper = new _DActiveSoundEditorEvents_SinkHelper();
                int tmpCookie = 0;
                this.m_ConnectionPoint.Advise(tmpSinkHelper, out tmpCookie);
                tmpSinkHelper.m_dwCookie = tmpCookie;
                tmpSinkHelper.m_AudibleRangeDetectedDelegate = handler;
                this.m_aEventSinkHelpers.Add(tmpSinkHelper);
            }
            finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// Same scan as every remove method, matching on m_AudibleRangeDetectedDelegate: take out
        /// the first equal helper, unadvise it, and close the connection if it was the last.
        /// </summary>
        public void remove_AudibleRangeDetected(_DActiveSoundEditorEvents_AudibleRangeDetectedEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if ((this.m_aEventSinkHelpers != null)) {
                    int cnt = this.m_aEventSinkHelpers.Count;
                    for (int i = 0; (i < cnt); i = (i + 1)) {
                        _DActiveSoundEditorEvents_SinkHelper tmpSinkHelper = ((_DActiveSoundEditorEvents_SinkHelper)(this.m_aEventSinkHelpers[i]));
                        if (((tmpSinkHelper.m_AudibleRangeDetectedDelegate != null) 
                                    && tmpSinkHelper.m_AudibleRangeDetectedDelegate.Equals(handler))) {
                            this.m_aEventSinkHelpers.RemoveAt(i);
                            this.m_ConnectionPoint.Unadvise(tmpSinkHelper.m_dwCookie);
                            if ((cnt > 1)) {
                                break;
                            }
                            // The last registration of any event ends here, so the connection
                            // point is released and both fields are reset for a later Init.
                            System.Runtime.InteropServices.Marshal.ReleaseComObject(this.m_ConnectionPoint);
                            this.m_ConnectionPoint = null;
                            this.m_aEventSinkHelpers = null;
                            break;
                        }
                    }
                }
            }
            finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// Only stores the container; no COM call is made until the first add. The cast throws
        /// InvalidCastException when the object is not a connection point container, while a null
        /// container passes the cast and fails only at the first add.
        /// </summary>
        public _DActiveSoundEditorEvents_EventProvider(object container) {
            this.m_ConnectionPointContainer = ((System.Runtime.InteropServices.ComTypes.IConnectionPointContainer)(container));
        }
        
        /// <summary>
        /// Ends every remaining subscription. Under the lock it unadvises each helper's cookie in
        /// list order, releases the connection point and clears both fields. A second call, or a
        /// call with no open connection, skips the block because m_ConnectionPoint is null. The
        /// container is kept, so a later add reconnects through Init.
        /// </summary>
        public void Dispose() {
            System.Threading.Monitor.Enter(this);
            try {
                // A non-null connection point implies a non-null list, since Init sets both and
                // every close clears both, so Count below does not hit null.
                if ((this.m_ConnectionPoint != null)) {
                    int cnt = this.m_aEventSinkHelpers.Count;
                    for (int i = 0; (i < cnt); i = (i + 1)) {
                        _DActiveSoundEditorEvents_SinkHelper tmpSinkHelper = ((_DActiveSoundEditorEvents_SinkHelper)(this.m_aEventSinkHelpers[i]));
                        // Each helper is unadvised with its own cookie. If one Unadvise throws,
                        // the loop stops, finally releases the lock, and the connection point is
                        // neither released nor cleared.
                        this.m_ConnectionPoint.Unadvise(tmpSinkHelper.m_dwCookie);
                    }
                    // After all cookies are unadvised the wrapper's reference count is lowered;
                    // clearing the field next keeps later remove and Dispose calls from using it.
                    System.Runtime.InteropServices.Marshal.ReleaseComObject(this.m_ConnectionPoint);
                    this.m_ConnectionPoint = null;
                    this.m_aEventSinkHelpers = null;
                }
            }
            finally {
                System.Threading.Monitor.Exit(this);
            }
            // Runs after the lock is released and only if the teardown above did not throw; it
            // tells the runtime not to call a finalizer for this object.
            System.GC.SuppressFinalize(this);
        }
    }
}

/*
 * Maps managed event subscriptions onto one COM connection point, which it obtains from the
 * container passed to the constructor. Each add method calls Init when no connection point is
 * held; Init looks up the connection point and creates the helper list. The add method then
 * advises a new sink helper that carries one delegate and the cookie Advise returned, and appends
 * that helper to the list. Each remove method scans the shared list for the first helper whose
 * field for its own event equals the handler, unadvises it by cookie, and releases the connection
 * point when the list held only that helper. Dispose unadvises every listed helper and releases
 * the connection point. Every add, remove and Dispose holds the monitor on the provider instance,
 * so the list and the connection point always change together.
 */
namespace AMP3DJLib
{
    using System;
    using System.Runtime.InteropServices;
    using System.Runtime.InteropServices.ComTypes;

    /// <summary>
    /// Connects managed handlers to the component's outgoing event interface through a COM
    /// connection point. Every add method advises a new sink helper, and every remove method
    /// unadvises one. ComVisible(false) keeps this type out of what COM clients can see, so it is
    /// reached only through the managed event interface it implements.
    /// </summary>
    [ComVisible(false)]
    internal sealed class _DAmp3djEvents_EventProvider :
        AMP3DJLib._DAmp3djEvents_Event,
        IDisposable
    {
        /// <summary>
        /// Set once by the constructor and never cleared. Init reads it on the first subscription
        /// and again after every full release, so it has to stay usable for the provider's whole
        /// lifetime.
        /// </summary>
        private IConnectionPointContainer m_ConnectionPointContainer;

        /// <summary>
        /// Holds one sink helper per successful add call, across all events together rather than
        /// per event. It is null in exactly the states where m_ConnectionPoint is null, because
        /// Init creates both and the last remove or Dispose clears both.
        /// </summary>
        private System.Collections.ArrayList m_aEventSinkHelpers;

        /// <summary>
        /// Null before the first add and again after the last remove or Dispose releases it. Add
        /// methods test this field to decide whether to call Init; remove methods test the list
        /// instead.
        /// </summary>
        private IConnectionPoint m_ConnectionPoint;

        /// <summary>
        /// Looks up the connection point for the event interface and starts an empty helper list.
        /// It is called only from the add methods, while the monitor is held, and only when
        /// m_ConnectionPoint is null. It therefore runs once per subscribe-to-empty cycle.
        /// </summary>
        private void Init()
        {
            // The result goes into this local first, so the field is assigned only after
            // FindConnectionPoint has returned normally. A throwing lookup therefore never leaves
            // a half-set field behind.
            IConnectionPoint pConnectionPoint = null;
            // FindConnectionPoint takes the interface id by ref, so the id has to sit in a local
            // variable rather than be passed as an expression.
            Guid _uuid;
            // The Guid(byte[]) constructor reads the first four bytes as a little-endian integer
            // and the next two pairs as little-endian shorts. Reordering the bytes produces a
            // different interface id, and the lookup below then fails.
            _uuid = new Guid(new Byte[] {
               (Byte)69, (Byte)77, (Byte)113, (Byte)111, (Byte)239, (Byte)228, (Byte)212, (Byte)17, (Byte)
               147, (Byte)239, (Byte)0, (Byte)208, (Byte)215, (Byte)3, (Byte)32, (Byte)153
            });
            // The ComTypes declaration is not PreserveSig, so a failure HRESULT from the container
            // arrives here as an exception. Both fields then keep their previous null values and
            // the calling add method does not advise anything.
            m_ConnectionPointContainer.FindConnectionPoint(ref _uuid, out pConnectionPoint);
            // From here on the field is non-null. Every later add reads that as the signal to skip
            // Init, until a remove or Dispose clears the field again.
            m_ConnectionPoint = (IConnectionPoint)pConnectionPoint;
            // The list is created only here, so it comes into existence together with the
            // connection point and never on its own.
            m_aEventSinkHelpers = new System.Collections.ArrayList();
        }

        /// <summary>
        /// Subscribes a CastingPlayerDone handler by advising a new sink helper on the connection
        /// point. The first call looks up the connection point lazily. Each call yields its own
        /// cookie and list entry, even for a handler that is already subscribed.
        /// </summary>
        public void add_CastingPlayerDone(_DAmp3djEvents_CastingPlayerDoneEventHandler handler)
        {
            // Locking on this serializes every add and remove on this provider. As a result Init
            // runs at most once per cycle, and the list and connection point always change
            // together. The finally block releases the lock even when Init or Advise throws.
            System.Threading.Monitor.Enter(this);
            try
            {
                // The constructor never touches the connection point. The first subscription, or
                // the first one after all sinks were removed, fetches it here.
                if (m_ConnectionPoint == null)
                {
                    // If Init throws, no helper is created and nothing is advised.
                    // m_ConnectionPoint stays null, so the next add of any event tries Init again,
                    // and the finally block still releases the monitor.
                    Init();
                }

                // A fresh helper per call means that adding the same handler twice advises twice,
                // with two cookies, so it takes two removes to clear both.
                _DAmp3djEvents_SinkHelper _sinkHelper = new _DAmp3djEvents_SinkHelper();
                // Worked case: on a new provider the first add runs Init, Advise returns a cookie
                // and the helper lands at index 0. Count is then 1, so a matching remove later
                // sees len 1 and releases the connection point.
                int cookie;
                // If Advise throws, the helper never reaches the list. No cookie is stored and
                // there is nothing left over for a remove to find.
                m_ConnectionPoint.Advise(_sinkHelper, out cookie);
                // The cookie is kept on the helper so that remove can pass exactly the value this
                // Advise returned to Unadvise.
                _sinkHelper.m_dwCookie = cookie;
                // Only the CastingPlayerDone field is set and every other delegate field stays
                // null. That null check is how each remove method skips helpers that belong to
                // other events.
                _sinkHelper.m_CastingPlayerDoneDelegate = handler;
                // ArrayList.Add appends at the end, so the list keeps subscription order and the
                // forward scan in each remove meets the oldest matching subscription first.
                m_aEventSinkHelpers.Add(_sinkHelper);
            }
            finally
            {
                // Enter and Exit run in this one method on the calling thread, so they stay paired
                // on every path out of the try block.
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Unsubscribes the first sink whose CastingPlayerDone delegate equals handler. If it was
        /// the last sink of any event, the connection point is released as well. A null list or no
        /// match leaves everything unchanged.
        /// </summary>
        public void remove_CastingPlayerDone(_DAmp3djEvents_CastingPlayerDoneEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                // A null list means nothing is subscribed, either since construction or since the
                // last release, so the call returns without doing anything.
                if (m_aEventSinkHelpers != null)
                {
                    // The count is taken before removal. A value of 1 means the matched helper is
                    // the last one of any event, not merely the last CastingPlayerDone sink.
                    int len = m_aEventSinkHelpers.Count;
                    // The loop is bounded by the snapshot len rather than a live Count. Worked
                    // case: the list [SoundDone, CastingPlayerDone, CastingPlayerDone] gives len
                    // 3; the helper at index 1 is removed and unadvised, and the one at index 2
                    // stays subscribed.
                    for (int i = 0; (i < len); i = (i + 1))
                    {
                        // Only the add methods put items in this list, and they always add this
                        // helper type, so the cast always holds.
                        _DAmp3djEvents_SinkHelper _sinkHelper = ((_DAmp3djEvents_SinkHelper)(m_aEventSinkHelpers[i]));
                        // Delegate Equals compares target and method, so a new delegate built from
                        // the same instance and method still matches. Helpers of other events have
                        // this field null and are skipped even if they hold an equal handler.
                        if (((_sinkHelper.m_CastingPlayerDoneDelegate != null) 
                                    && _sinkHelper.m_CastingPlayerDoneDelegate.Equals(handler)))
                        {
                            // Every path after RemoveAt reaches a break, so the shifted indices
                            // are never read again in this loop.
                            m_aEventSinkHelpers.RemoveAt(i);
                            // Unadvise uses the cookie that this helper's own Advise call
                            // returned, so it detaches only this one sink.
                            m_ConnectionPoint.Unadvise(_sinkHelper.m_dwCookie);
                            // Other helpers, for this or any other event, are still advised on the
                            // same connection point, so it stays in place.
                            if ((len > 1))
                            {
                                // Worked case: len 2 with one SoundPlaying helper and one
                                // CastingPlayerDone helper. After the second is removed, Count is
                                // 1 and the SoundPlaying sink still needs the connection point.
                                break;
                            }
                            else
                            {
                                // With the last helper gone, the runtime wrapper for the
                                // connection point is released and both fields are cleared. The
                                // next add then runs Init and asks the container again.
                                Marshal.ReleaseComObject(m_ConnectionPoint);
                                m_ConnectionPoint = null;
                                // Setting the list to null rather than leaving it empty makes
                                // every remove return at its null check until an add builds a new
                                // list through Init.
                                m_aEventSinkHelpers = null;
                            }
                            // After this path the provider holds only the container, as it did
                            // right after construction, so the full add and remove cycle can
                            // repeat any number of times.
                            break;
                        }
                    }
                }
            }
            finally
            {
                // Exiting in finally keeps the lock balanced when Unadvise or ReleaseComObject
                // throws.
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Subscribes a CastingStreamMixerStart handler by advising its own sink helper, after
        /// fetching the connection point if none is held. Repeated adds of one handler each get a
        /// separate cookie.
        /// </summary>
        public void add_CastingStreamMixerStart(_DAmp3djEvents_CastingStreamMixerStartEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                // Worked case: subscribe SoundDone, unsubscribe it, then subscribe
                // CastingStreamMixerStart. The remove released the connection point, so this test
                // finds null and Init queries the container again.
                if (m_ConnectionPoint == null)
                {
                    Init();
                }

                _DAmp3djEvents_SinkHelper _sinkHelper = new _DAmp3djEvents_SinkHelper();
                int cookie;
                m_ConnectionPoint.Advise(_sinkHelper, out cookie);
                _sinkHelper.m_dwCookie = cookie;
                // Only this field is set. If the same handler object is also added to
                // CastingPlayerDone, that call creates a second helper tagged through its own
                // field, and each event's remove finds only its own helper.
                _sinkHelper.m_CastingStreamMixerStartDelegate = handler;
                m_aEventSinkHelpers.Add(_sinkHelper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Detaches the first sink whose CastingStreamMixerStart delegate equals handler. A handler
        /// that is not found, or a list that is null, changes nothing. Removing the last sink of
        /// any event also releases the connection point.
        /// </summary>
        public void remove_CastingStreamMixerStart(_DAmp3djEvents_CastingStreamMixerStartEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                // Worked case: calling this remove before any add, or right after the last helper
                // was removed, finds the list null and returns at once without touching the
                // connection point.
                if (m_aEventSinkHelpers != null)
                {
                    int len = m_aEventSinkHelpers.Count;
                    for (int i = 0; (i < len); i = (i + 1))
                    {
                        _DAmp3djEvents_SinkHelper _sinkHelper = ((_DAmp3djEvents_SinkHelper)(m_aEventSinkHelpers[i]));
                        if (((_sinkHelper.m_CastingStreamMixerStartDelegate != null) 
                                    && _sinkHelper.m_CastingStreamMixerStartDelegate.Equals(handler)))
                        {
                            // RemoveAt shifts later entries down by one. Worked case: removing
                            // index 0 from [A, B, C] leaves [B, C], with B now at index 0, which
                            // is why the scan must not go on with the old indices.
                            m_aEventSinkHelpers.RemoveAt(i);
                            m_ConnectionPoint.Unadvise(_sinkHelper.m_dwCookie);
                            // len is the count from before RemoveAt, so len 1 means Count is now 0
                            // and no sink of any event remains on the connection point.
                            if ((len > 1))
                            {
                                break;
                            }
                            else
                            {
                                Marshal.ReleaseComObject(m_ConnectionPoint);
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                            }
                            break;
                        }
                    }
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Advises a new sink carrying only a CastingStreamMixerStop handler. If Advise throws, no
        /// list entry is created and the lock is still released.
        /// </summary>
        public void add_CastingStreamMixerStop(_DAmp3djEvents_CastingStreamMixerStopEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    Init();
                }

                _DAmp3djEvents_SinkHelper _sinkHelper = new _DAmp3djEvents_SinkHelper();
                int cookie;
                // Worked case: adding one handler three times gives three helpers and three
                // cookies from three Advise calls. Three removes are needed before no
                // CastingStreamMixerStop sink is left.
                m_ConnectionPoint.Advise(_sinkHelper, out cookie);
                _sinkHelper.m_dwCookie = cookie;
                _sinkHelper.m_CastingStreamMixerStopDelegate = handler;
                // The helper joins the list only after its cookie and delegate are set, so any
                // remove or Dispose that later reads it has a cookie to pass to Unadvise.
                m_aEventSinkHelpers.Add(_sinkHelper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Finds the first helper whose CastingStreamMixerStop field equals handler, drops it from
        /// the list and unadvises its cookie. Only when the list held just that helper is the
        /// connection point released.
        /// </summary>
        public void remove_CastingStreamMixerStop(_DAmp3djEvents_CastingStreamMixerStopEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers != null)
                {
                    int len = m_aEventSinkHelpers.Count;
                    for (int i = 0; (i < len); i = (i + 1))
                    {
                        _DAmp3djEvents_SinkHelper _sinkHelper = ((_DAmp3djEvents_SinkHelper)(m_aEventSinkHelpers[i]));
                        // A handler that was never added matches nothing. The loop then runs all
                        // len iterations, changes no state and raises no error.
                        if (((_sinkHelper.m_CastingStreamMixerStopDelegate != null) 
                                    && _sinkHelper.m_CastingStreamMixerStopDelegate.Equals(handler)))
                        {
                            // Worked case: the list [StreamLoaded, CastingStreamMixerStop] gives
                            // len 2. The match is at i 1, RemoveAt(1) leaves [StreamLoaded], and
                            // the len > 1 branch keeps the connection point.
                            m_aEventSinkHelpers.RemoveAt(i);
                            m_ConnectionPoint.Unadvise(_sinkHelper.m_dwCookie);
                            if ((len > 1))
                            {
                                break;
                            }
                            else
                            {
                                Marshal.ReleaseComObject(m_ConnectionPoint);
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                            }
                            break;
                        }
                    }
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Adds one sink for VolumeAutomationPointReached, running Init first when the connection
        /// point is absent or was released. Its other delegate fields stay null, which marks it as
        /// belonging to this event.
        /// </summary>
        public void add_VolumeAutomationPointReached(_DAmp3djEvents_VolumeAutomationPointReachedEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    // Init also replaces the list with a new empty ArrayList. That loses nothing
                    // here, because Init runs only when m_ConnectionPoint is null, and the list is
                    // null at the same time.
                    Init();
                }

                _DAmp3djEvents_SinkHelper _sinkHelper = new _DAmp3djEvents_SinkHelper();
                int cookie;
                m_ConnectionPoint.Advise(_sinkHelper, out cookie);
                _sinkHelper.m_dwCookie = cookie;
                // The remove side finds this helper by reading this one field. Storing the handler
                // in any other delegate field would make it reachable only by the remove for that
                // other event.
                _sinkHelper.m_VolumeAutomationPointReachedDelegate = handler;
                m_aEventSinkHelpers.Add(_sinkHelper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Removes one VolumeAutomationPointReached subscription, always the earliest matching one.
        /// Helpers registered for other events never match here, even when they hold an equal
        /// handler.
        /// </summary>
        public void remove_VolumeAutomationPointReached(_DAmp3djEvents_VolumeAutomationPointReachedEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers != null)
                {
                    int len = m_aEventSinkHelpers.Count;
                    for (int i = 0; (i < len); i = (i + 1))
                    {
                        _DAmp3djEvents_SinkHelper _sinkHelper = ((_DAmp3djEvents_SinkHelper)(m_aEventSinkHelpers[i]));
                        // Worked case: the list [VolumeAutomationPointReached h,
                        // VolumeAutomationLoaded h] holds the same handler h twice. This remove
                        // matches only index 0, because the helper at index 1 has a null
                        // VolumeAutomationPointReached field.
                        if (((_sinkHelper.m_VolumeAutomationPointReachedDelegate != null) 
                                    && _sinkHelper.m_VolumeAutomationPointReachedDelegate.Equals(handler)))
                        {
                            m_aEventSinkHelpers.RemoveAt(i);
                            m_ConnectionPoint.Unadvise(_sinkHelper.m_dwCookie);
                            if ((len > 1))
                            {
                                break;
                            }
                            else
                            {
                                // ReleaseComObject runs after Unadvise, so the last sink is
                                // detached while the wrapper can still be called. After the
                                // release, no Unadvise call could go through it.
                                Marshal.ReleaseComObject(m_ConnectionPoint);
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                            }
                            break;
                        }
                    }
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Registers a VolumeAutomationLoaded handler on a new helper and keeps the cookie returned
        /// by Advise. The lock on this keeps the lazy lookup and the list add from interleaving
        /// with other adds or removes.
        /// </summary>
        public void add_VolumeAutomationLoaded(_DAmp3djEvents_VolumeAutomationLoadedEventHandler handler)
        {
            // Monitor.Enter sits outside the try, so finally calls Exit only when Enter actually
            // took the lock.
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    Init();
                }

                _DAmp3djEvents_SinkHelper _sinkHelper = new _DAmp3djEvents_SinkHelper();
                int cookie;
                // If Init succeeded but Advise throws, the list stays empty while the connection
                // point stays held. The next add then skips Init and reuses both.
                m_ConnectionPoint.Advise(_sinkHelper, out cookie);
                _sinkHelper.m_dwCookie = cookie;
                _sinkHelper.m_VolumeAutomationLoadedDelegate = handler;
                m_aEventSinkHelpers.Add(_sinkHelper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Unadvises the earliest VolumeAutomationLoaded sink whose delegate equals handler. When
        /// the list held only that sink, the connection point is released and both fields become
        /// null.
        /// </summary>
        public void remove_VolumeAutomationLoaded(_DAmp3djEvents_VolumeAutomationLoadedEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers != null)
                {
                    // Worked case: three helpers of other events and one VolumeAutomationLoaded
                    // helper at index 3 give len 4. The match is removed at i 3, and the
                    // connection point stays because len is greater than 1.
                    int len = m_aEventSinkHelpers.Count;
                    for (int i = 0; (i < len); i = (i + 1))
                    {
                        _DAmp3djEvents_SinkHelper _sinkHelper = ((_DAmp3djEvents_SinkHelper)(m_aEventSinkHelpers[i]));
                        if (((_sinkHelper.m_VolumeAutomationLoadedDelegate != null) 
                                    && _sinkHelper.m_VolumeAutomationLoadedDelegate.Equals(handler)))
                        {
                            m_aEventSinkHelpers.RemoveAt(i);
                            // The cookie is read from the local _sinkHelper. It stays readable
                            // after RemoveAt because the helper object is still referenced here,
                            // even though the list no longer holds it.
                            m_ConnectionPoint.Unadvise(_sinkHelper.m_dwCookie);
                            if ((len > 1))
                            {
                                break;
                            }
                            else
                            {
                                Marshal.ReleaseComObject(m_ConnectionPoint);
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                            }
                            break;
                        }
                    }
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Subscribes a VolumeCurveDesignerChanged handler through its own connection. Subscribing
        /// the same handler twice creates two entries that have to be removed one by one.
        /// </summary>
        public void add_VolumeCurveDesignerChanged(_DAmp3djEvents_VolumeCurveDesignerChangedEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    // Worked case: a provider that goes through add, remove and add again calls
                    // Init twice in total, once for each cycle that began with the list null.
                    Init();
                }

                _DAmp3djEvents_SinkHelper _sinkHelper = new _DAmp3djEvents_SinkHelper();
                int cookie;
                m_ConnectionPoint.Advise(_sinkHelper, out cookie);
                _sinkHelper.m_dwCookie = cookie;
                _sinkHelper.m_VolumeCurveDesignerChangedDelegate = handler;
                // Count grows by one for each add that reaches this line, so each listed helper
                // stands for exactly one Advise cookie.
                m_aEventSinkHelpers.Add(_sinkHelper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Takes out a single VolumeCurveDesignerChanged subscription. A missing list, an absent
        /// handler, or a null handler all make this call do nothing.
        /// </summary>
        public void remove_VolumeCurveDesignerChanged(_DAmp3djEvents_VolumeCurveDesignerChangedEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers != null)
                {
                    int len = m_aEventSinkHelpers.Count;
                    for (int i = 0; (i < len); i = (i + 1))
                    {
                        _DAmp3djEvents_SinkHelper _sinkHelper = ((_DAmp3djEvents_SinkHelper)(m_aEventSinkHelpers[i]));
                        // Equals is called on the stored delegate with handler as the argument. A
                        // null handler therefore compares as not equal, and no stored non-null
                        // field can match it.
                        if (((_sinkHelper.m_VolumeCurveDesignerChangedDelegate != null) 
                                    && _sinkHelper.m_VolumeCurveDesignerChangedDelegate.Equals(handler)))
                        {
                            m_aEventSinkHelpers.RemoveAt(i);
                            m_ConnectionPoint.Unadvise(_sinkHelper.m_dwCookie);
                            if ((len > 1))
                            {
                                break;
                            }
                            else
                            {
                                // Worked case: a single VolumeCurveDesignerChanged helper gives
                                // len 1. RemoveAt(0) empties the list, Unadvise detaches the sink,
                                // and then this release and the two null assignments run.
                                Marshal.ReleaseComObject(m_ConnectionPoint);
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                            }
                            break;
                        }
                    }
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Advises a helper holding only a SoundLyricsAvailable handler. The connection point is
        /// looked up lazily and reused by every later add until the last remove.
        /// </summary>
        public void add_SoundLyricsAvailable(_DAmp3djEvents_SoundLyricsAvailableEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    Init();
                }

                // A null handler is still advised and listed here. Because every delegate field on
                // that helper stays null, no remove method can match it, and only Dispose
                // unadvises it.
                _DAmp3djEvents_SinkHelper _sinkHelper = new _DAmp3djEvents_SinkHelper();
                int cookie;
                m_ConnectionPoint.Advise(_sinkHelper, out cookie);
                _sinkHelper.m_dwCookie = cookie;
                _sinkHelper.m_SoundLyricsAvailableDelegate = handler;
                // Worked case: adds of SoundLyricsAvailable, SoundDone and SoundLyricsAvailable in
                // that order take indices 0, 1 and 2. The next remove_SoundLyricsAvailable with
                // that handler takes index 0 first.
                m_aEventSinkHelpers.Add(_sinkHelper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Drops the first SoundLyricsAvailable sink that matches by delegate equality. The
        /// connection point is kept while any other helper, of any event, is still listed.
        /// </summary>
        public void remove_SoundLyricsAvailable(_DAmp3djEvents_SoundLyricsAvailableEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers != null)
                {
                    // The snapshot counts helpers of every event, so the length of the scan
                    // depends on all subscriptions on this provider, not only on
                    // SoundLyricsAvailable ones.
                    int len = m_aEventSinkHelpers.Count;
                    for (int i = 0; (i < len); i = (i + 1))
                    {
                        _DAmp3djEvents_SinkHelper _sinkHelper = ((_DAmp3djEvents_SinkHelper)(m_aEventSinkHelpers[i]));
                        if (((_sinkHelper.m_SoundLyricsAvailableDelegate != null) 
                                    && _sinkHelper.m_SoundLyricsAvailableDelegate.Equals(handler)))
                        {
                            m_aEventSinkHelpers.RemoveAt(i);
                            m_ConnectionPoint.Unadvise(_sinkHelper.m_dwCookie);
                            if ((len > 1))
                            {
                                // Leaving the loop right after one removal means a handler that
                                // appears twice keeps its later entry, and the caller needs a
                                // second remove for it.
                                break;
                            }
                            else
                            {
                                Marshal.ReleaseComObject(m_ConnectionPoint);
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                            }
                            break;
                        }
                    }
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Creates and advises a sink for WaveAnalysisDone. The cookie is stored before the helper
        /// is listed, so every listed helper can be unadvised.
        /// </summary>
        public void add_WaveAnalysisDone(_DAmp3djEvents_WaveAnalysisDoneEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                // Whenever this test is false, the helper list exists as well, so the Add at the
                // end of this method never runs against a null list.
                if (m_ConnectionPoint == null)
                {
                    Init();
                }

                _DAmp3djEvents_SinkHelper _sinkHelper = new _DAmp3djEvents_SinkHelper();
                int cookie;
                m_ConnectionPoint.Advise(_sinkHelper, out cookie);
                // m_dwCookie is the only link between this helper and its COM connection. Remove
                // and Dispose use it to name the sink they detach.
                _sinkHelper.m_dwCookie = cookie;
                _sinkHelper.m_WaveAnalysisDoneDelegate = handler;
                m_aEventSinkHelpers.Add(_sinkHelper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Matches the WaveAnalysisDone field against handler, removes the first hit and unadvises
        /// it. When this was the only helper left, everything is released so a later add starts
        /// over with Init.
        /// </summary>
        public void remove_WaveAnalysisDone(_DAmp3djEvents_WaveAnalysisDoneEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers != null)
                {
                    int len = m_aEventSinkHelpers.Count;
                    for (int i = 0; (i < len); i = (i + 1))
                    {
                        // Entries are cast back from object one at a time as the scan reaches
                        // them, and entries after the match are never read.
                        _DAmp3djEvents_SinkHelper _sinkHelper = ((_DAmp3djEvents_SinkHelper)(m_aEventSinkHelpers[i]));
                        if (((_sinkHelper.m_WaveAnalysisDoneDelegate != null) 
                                    && _sinkHelper.m_WaveAnalysisDoneDelegate.Equals(handler)))
                        {
                            m_aEventSinkHelpers.RemoveAt(i);
                            m_ConnectionPoint.Unadvise(_sinkHelper.m_dwCookie);
                            if ((len > 1))
                            {
                                break;
                            }
                            else
                            {
                                // Worked case: WaveAnalysisDone was the last remaining
                                // subscription, so len is 1. The connection point wrapper is
                                // released, and the next add, for any event, starts by calling
                                // FindConnectionPoint again.
                                Marshal.ReleaseComObject(m_ConnectionPoint);
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                            }
                            break;
                        }
                    }
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Adds a StreamQueueStalled subscription as its own advised sink. Init runs first whenever
        /// m_ConnectionPoint is null.
        /// </summary>
        public void add_StreamQueueStalled(_DAmp3djEvents_StreamQueueStalledEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    // Init reuses m_ConnectionPointContainer from the constructor, so a cycle that
                    // follows a full release asks the same container again.
                    Init();
                }

                _DAmp3djEvents_SinkHelper _sinkHelper = new _DAmp3djEvents_SinkHelper();
                int cookie;
                m_ConnectionPoint.Advise(_sinkHelper, out cookie);
                _sinkHelper.m_dwCookie = cookie;
                _sinkHelper.m_StreamQueueStalledDelegate = handler;
                // Worked case: two adds of handler h give Count 2, with two StreamQueueStalled
                // helpers that hold different cookies. A single remove leaves Count 1, and h is
                // still subscribed once.
                m_aEventSinkHelpers.Add(_sinkHelper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Removes the earliest StreamQueueStalled entry equal to handler. Only one entry is
        /// removed per call, even if the handler was added several times.
        /// </summary>
        public void remove_StreamQueueStalled(_DAmp3djEvents_StreamQueueStalledEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers != null)
                {
                    int len = m_aEventSinkHelpers.Count;
                    for (int i = 0; (i < len); i = (i + 1))
                    {
                        _DAmp3djEvents_SinkHelper _sinkHelper = ((_DAmp3djEvents_SinkHelper)(m_aEventSinkHelpers[i]));
                        // Worked case: for the list [StreamQueueStalled h1, StreamQueueStalled
                        // h2], remove with h2 skips index 0 because h1 does not equal h2, then
                        // removes index 1.
                        if (((_sinkHelper.m_StreamQueueStalledDelegate != null) 
                                    && _sinkHelper.m_StreamQueueStalledDelegate.Equals(handler)))
                        {
                            m_aEventSinkHelpers.RemoveAt(i);
                            m_ConnectionPoint.Unadvise(_sinkHelper.m_dwCookie);
                            if ((len > 1))
                            {
                                break;
                            }
                            else
                            {
                                // This branch is reached only when len is 1 and the single helper
                                // matched, so the list is already empty when the connection point
                                // is released.
                                Marshal.ReleaseComObject(m_ConnectionPoint);
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                            }
                            break;
                        }
                    }
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Subscribes a PlaylistSoundLoaded handler. Each call advises separately and appends one
        /// helper to the shared list.
        /// </summary>
        public void add_PlaylistSoundLoaded(_DAmp3djEvents_PlaylistSoundLoadedEventHandler handler)
        {
            // The lock object is this provider instance, so any outside code that locks on the
            // same provider is serialized with subscriptions as well.
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    Init();
                }

                _DAmp3djEvents_SinkHelper _sinkHelper = new _DAmp3djEvents_SinkHelper();
                int cookie;
                // Advise receives the helper as the sink object. The cookie it returns identifies
                // this connection, which lets duplicate subscriptions of one handler be detached
                // separately.
                m_ConnectionPoint.Advise(_sinkHelper, out cookie);
                _sinkHelper.m_dwCookie = cookie;
                _sinkHelper.m_PlaylistSoundLoadedDelegate = handler;
                m_aEventSinkHelpers.Add(_sinkHelper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Unsubscribes one PlaylistSoundLoaded handler. Helpers for other events are passed over
        /// because their PlaylistSoundLoaded field is null.
        /// </summary>
        public void remove_PlaylistSoundLoaded(_DAmp3djEvents_PlaylistSoundLoadedEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers != null)
                {
                    // Worked case: five helpers where only index 4 is a PlaylistSoundLoaded one
                    // give len 5. Indices 0 through 3 fail the null test, and index 4 is removed.
                    int len = m_aEventSinkHelpers.Count;
                    for (int i = 0; (i < len); i = (i + 1))
                    {
                        _DAmp3djEvents_SinkHelper _sinkHelper = ((_DAmp3djEvents_SinkHelper)(m_aEventSinkHelpers[i]));
                        if (((_sinkHelper.m_PlaylistSoundLoadedDelegate != null) 
                                    && _sinkHelper.m_PlaylistSoundLoadedDelegate.Equals(handler)))
                        {
                            m_aEventSinkHelpers.RemoveAt(i);
                            m_ConnectionPoint.Unadvise(_sinkHelper.m_dwCookie);
                            if ((len > 1))
                            {
                                break;
                            }
                            else
                            {
                                Marshal.ReleaseComObject(m_ConnectionPoint);
                                // Both fields are cleared in the same locked block as the release.
                                // No other add or remove can therefore observe a released
                                // connection point still stored in m_ConnectionPoint.
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                            }
                            break;
                        }
                    }
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Advises a new sink for WmaNetworkClientConnect while holding the provider lock. A failed
        /// Advise leaves the list unchanged.
        /// </summary>
        public void add_WmaNetworkClientConnect(_DAmp3djEvents_WmaNetworkClientConnectEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    // Worked case: if FindConnectionPoint throws inside Init on the first add, the
                    // caller gets the exception, the list is still null, and a later add retries
                    // the lookup.
                    Init();
                }

                _DAmp3djEvents_SinkHelper _sinkHelper = new _DAmp3djEvents_SinkHelper();
                int cookie;
                m_ConnectionPoint.Advise(_sinkHelper, out cookie);
                _sinkHelper.m_dwCookie = cookie;
                // The delegate is set after Advise, so a helper whose Advise fails never carries
                // the handler, and such a helper is not listed either.
                _sinkHelper.m_WmaNetworkClientConnectDelegate = handler;
                m_aEventSinkHelpers.Add(_sinkHelper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Finds and unadvises the first WmaNetworkClientConnect sink equal to handler. Removing
        /// the final listed helper of any event releases the connection point.
        /// </summary>
        public void remove_WmaNetworkClientConnect(_DAmp3djEvents_WmaNetworkClientConnectEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers != null)
                {
                    int len = m_aEventSinkHelpers.Count;
                    for (int i = 0; (i < len); i = (i + 1))
                    {
                        _DAmp3djEvents_SinkHelper _sinkHelper = ((_DAmp3djEvents_SinkHelper)(m_aEventSinkHelpers[i]));
                        if (((_sinkHelper.m_WmaNetworkClientConnectDelegate != null) 
                                    && _sinkHelper.m_WmaNetworkClientConnectDelegate.Equals(handler)))
                        {
                            // Worked case: the list [WmaNetworkClientConnect h, SoundDone g] gives
                            // len 2. RemoveAt(0) leaves [SoundDone g], with g now at index 0.
                            m_aEventSinkHelpers.RemoveAt(i);
                            m_ConnectionPoint.Unadvise(_sinkHelper.m_dwCookie);
                            if ((len > 1))
                            {
                                break;
                            }
                            else
                            {
                                Marshal.ReleaseComObject(m_ConnectionPoint);
                                m_ConnectionPoint = null;
                                // From here on, remove_WmaNetworkClientConnect and every other
                                // remove return early until some add runs Init and builds a new
                                // list.
                                m_aEventSinkHelpers = null;
                            }
                            break;
                        }
                    }
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Registers an AudioExtractFromVideoStart handler on a fresh helper. The connection point
        /// is fetched on first use or after a full release.
        /// </summary>
        public void add_AudioExtractFromVideoStart(_DAmp3djEvents_AudioExtractFromVideoStartEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                // Worked case: with three helpers already listed, m_ConnectionPoint is non-null
                // and Init is skipped. The new helper becomes index 3, making Count 4.
                if (m_ConnectionPoint == null)
                {
                    Init();
                }

                _DAmp3djEvents_SinkHelper _sinkHelper = new _DAmp3djEvents_SinkHelper();
                int cookie;
                m_ConnectionPoint.Advise(_sinkHelper, out cookie);
                _sinkHelper.m_dwCookie = cookie;
                // Each add method fills a different delegate field on the helper. Filling only
                // this one is what lets the shared list hold helpers of different events side by
                // side.
                _sinkHelper.m_AudioExtractFromVideoStartDelegate = handler;
                m_aEventSinkHelpers.Add(_sinkHelper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Removes a single AudioExtractFromVideoStart subscription by delegate equality. Nothing
        /// happens when the list is null or nothing matches.
        /// </summary>
        public void remove_AudioExtractFromVideoStart(_DAmp3djEvents_AudioExtractFromVideoStartEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers != null)
                {
                    // len is read once. If the list exists with Count 0, which happens after Init
                    // succeeded and Advise then failed, the loop body never runs and nothing
                    // changes.
                    int len = m_aEventSinkHelpers.Count;
                    for (int i = 0; (i < len); i = (i + 1))
                    {
                        _DAmp3djEvents_SinkHelper _sinkHelper = ((_DAmp3djEvents_SinkHelper)(m_aEventSinkHelpers[i]));
                        if (((_sinkHelper.m_AudioExtractFromVideoStartDelegate != null) 
                                    && _sinkHelper.m_AudioExtractFromVideoStartDelegate.Equals(handler)))
                        {
                            m_aEventSinkHelpers.RemoveAt(i);
                            m_ConnectionPoint.Unadvise(_sinkHelper.m_dwCookie);
                            if ((len > 1))
                            {
                                break;
                            }
                            else
                            {
                                // The release happens only on this len 1 path. A list holding two
                                // AudioExtractFromVideoStart helpers therefore needs both removes
                                // before the wrapper is released.
                                Marshal.ReleaseComObject(m_ConnectionPoint);
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                            }
                            break;
                        }
                    }
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Adds a sink whose only set delegate is AudioExtractFromVideoPerc. Its cookie identifies
        /// exactly this subscription for Unadvise.
        /// </summary>
        public void add_AudioExtractFromVideoPerc(_DAmp3djEvents_AudioExtractFromVideoPercEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    // Worked case: Dispose ran earlier and cleared both fields. This add then sees
                    // null, runs Init and subscribes as on a new provider, because the container
                    // reference is still held.
                    Init();
                }

                _DAmp3djEvents_SinkHelper _sinkHelper = new _DAmp3djEvents_SinkHelper();
                int cookie;
                m_ConnectionPoint.Advise(_sinkHelper, out cookie);
                _sinkHelper.m_dwCookie = cookie;
                _sinkHelper.m_AudioExtractFromVideoPercDelegate = handler;
                // Worked case: one handler added for AudioExtractFromVideoPerc and for
                // AudioExtractFromVideoDone gives two list entries with different cookies, even
                // though both hold the same target and method.
                m_aEventSinkHelpers.Add(_sinkHelper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Detaches the earliest AudioExtractFromVideoPerc sink matching handler. The connection
        /// point is released only if the list had exactly one entry before removal.
        /// </summary>
        public void remove_AudioExtractFromVideoPerc(_DAmp3djEvents_AudioExtractFromVideoPercEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers != null)
                {
                    int len = m_aEventSinkHelpers.Count;
                    for (int i = 0; (i < len); i = (i + 1))
                    {
                        _DAmp3djEvents_SinkHelper _sinkHelper = ((_DAmp3djEvents_SinkHelper)(m_aEventSinkHelpers[i]));
                        // Worked case: for [AudioExtractFromVideoDone h, AudioExtractFromVideoPerc
                        // h] and a remove with h, index 0 fails the null test on this field, and
                        // index 1 matches and is removed.
                        if (((_sinkHelper.m_AudioExtractFromVideoPercDelegate != null) 
                                    && _sinkHelper.m_AudioExtractFromVideoPercDelegate.Equals(handler)))
                        {
                            m_aEventSinkHelpers.RemoveAt(i);
                            m_ConnectionPoint.Unadvise(_sinkHelper.m_dwCookie);
                            // Worked case: len 3 on entry, one helper removed, Count 2 afterwards.
                            // len > 1 holds, so the loop breaks here and the two other sinks stay
                            // advised on the same connection point.
                            if ((len > 1))
                            {
                                break;
                            }
                            else
                            {
                                Marshal.ReleaseComObject(m_ConnectionPoint);
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                            }
                            break;
                        }
                    }
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Subscribes an AudioExtractFromVideoDone handler through a newly advised helper.
        /// Duplicate adds are not merged and each keeps its own cookie.
        /// </summary>
        public void add_AudioExtractFromVideoDone(_DAmp3djEvents_AudioExtractFromVideoDoneEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                // The test is on the connection point rather than the list. The two are set and
                // cleared together, so testing either one would select the same cases.
                if (m_ConnectionPoint == null)
                {
                    Init();
                }

                _DAmp3djEvents_SinkHelper _sinkHelper = new _DAmp3djEvents_SinkHelper();
                int cookie;
                m_ConnectionPoint.Advise(_sinkHelper, out cookie);
                // Worked case: the cookie is copied onto the helper before Add, so at any moment
                // each listed AudioExtractFromVideoDone helper holds the value needed to detach
                // it.
                _sinkHelper.m_dwCookie = cookie;
                _sinkHelper.m_AudioExtractFromVideoDoneDelegate = handler;
                m_aEventSinkHelpers.Add(_sinkHelper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Takes out the first AudioExtractFromVideoDone helper whose delegate equals handler and
        /// unadvises it. The loop stops after that single match.
        /// </summary>
        public void remove_AudioExtractFromVideoDone(_DAmp3djEvents_AudioExtractFromVideoDoneEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers != null)
                {
                    int len = m_aEventSinkHelpers.Count;
                    for (int i = 0; (i < len); i = (i + 1))
                    {
                        _DAmp3djEvents_SinkHelper _sinkHelper = ((_DAmp3djEvents_SinkHelper)(m_aEventSinkHelpers[i]));
                        // The short-circuit && means Equals is never called on a null field, so
                        // helpers of other events cost only a null check.
                        if (((_sinkHelper.m_AudioExtractFromVideoDoneDelegate != null) 
                                    && _sinkHelper.m_AudioExtractFromVideoDoneDelegate.Equals(handler)))
                        {
                            m_aEventSinkHelpers.RemoveAt(i);
                            m_ConnectionPoint.Unadvise(_sinkHelper.m_dwCookie);
                            if ((len > 1))
                            {
                                break;
                            }
                            else
                            {
                                Marshal.ReleaseComObject(m_ConnectionPoint);
                                m_ConnectionPoint = null;
                                // Worked case: after this path, a second
                                // remove_AudioExtractFromVideoDone with the same handler finds the
                                // list null and returns without error.
                                m_aEventSinkHelpers = null;
                            }
                            break;
                        }
                    }
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Advises a helper for DownloadPercentage, running Init first when needed. The lock keeps
        /// this from racing with a remove that is releasing the connection point.
        /// </summary>
        public void add_DownloadPercentage(_DAmp3djEvents_DownloadPercentageEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    // Init runs while this method holds the monitor. A remove on another thread
                    // therefore cannot release or replace the connection point between the lookup
                    // and the Advise below.
                    Init();
                }

                _DAmp3djEvents_SinkHelper _sinkHelper = new _DAmp3djEvents_SinkHelper();
                int cookie;
                m_ConnectionPoint.Advise(_sinkHelper, out cookie);
                _sinkHelper.m_dwCookie = cookie;
                // Worked case: for a DownloadPercentage handler h added once, the helper has this
                // field set to h, every other delegate field null, and the cookie from the Advise
                // two lines up.
                _sinkHelper.m_DownloadPercentageDelegate = handler;
                m_aEventSinkHelpers.Add(_sinkHelper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Unsubscribes one DownloadPercentage handler. When it was the last helper of any kind,
        /// the connection point is released and both fields are reset to null.
        /// </summary>
        public void remove_DownloadPercentage(_DAmp3djEvents_DownloadPercentageEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers != null)
                {
                    int len = m_aEventSinkHelpers.Count;
                    // Worked case: the list [DownloadPercentage a, DownloadPercentage b,
                    // DownloadPercentage a] with remove(a) gives len 3 and matches at i 0. b and
                    // the second a remain, in that order.
                    for (int i = 0; (i < len); i = (i + 1))
                    {
                        _DAmp3djEvents_SinkHelper _sinkHelper = ((_DAmp3djEvents_SinkHelper)(m_aEventSinkHelpers[i]));
                        if (((_sinkHelper.m_DownloadPercentageDelegate != null) 
                                    && _sinkHelper.m_DownloadPercentageDelegate.Equals(handler)))
                        {
                            m_aEventSinkHelpers.RemoveAt(i);
                            m_ConnectionPoint.Unadvise(_sinkHelper.m_dwCookie);
                            if ((len > 1))
                            {
                                break;
                            }
                            else
                            {
                                Marshal.ReleaseComObject(m_ConnectionPoint);
                                m_ConnectionPoint = null;
                                // Clearing the list together with the connection point keeps the
                                // pairing that Init set up: both are null, or both are in use.
                                m_aEventSinkHelpers = null;
                            }
                            break;
                        }
                    }
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Registers a StreamConnecting handler on its own helper and cookie. Every other delegate
        /// field on that helper remains null.
        /// </summary>
        public void add_StreamConnecting(_DAmp3djEvents_StreamConnectingEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    Init();
                }

                // A new helper per call keeps helpers and cookies one to one. Each helper stores
                // exactly one cookie, so each Advise needs its own helper.
                _DAmp3djEvents_SinkHelper _sinkHelper = new _DAmp3djEvents_SinkHelper();
                int cookie;
                m_ConnectionPoint.Advise(_sinkHelper, out cookie);
                _sinkHelper.m_dwCookie = cookie;
                _sinkHelper.m_StreamConnectingDelegate = handler;
                // Worked case: a failed Advise throws before this line, so Count is unchanged. If
                // there were no earlier helpers, Count stays 0 after Init created the list.
                m_aEventSinkHelpers.Add(_sinkHelper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Removes the first StreamConnecting subscription equal to handler. Entries for other
        /// events are ignored even when they hold an equal delegate.
        /// </summary>
        public void remove_StreamConnecting(_DAmp3djEvents_StreamConnectingEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers != null)
                {
                    int len = m_aEventSinkHelpers.Count;
                    for (int i = 0; (i < len); i = (i + 1))
                    {
                        _DAmp3djEvents_SinkHelper _sinkHelper = ((_DAmp3djEvents_SinkHelper)(m_aEventSinkHelpers[i]));
                        // Matching is per field. A StreamConnecting remove ignores a helper that
                        // holds the same handler under StreamLoaded, and the StreamLoaded remove
                        // ignores this one.
                        if (((_sinkHelper.m_StreamConnectingDelegate != null) 
                                    && _sinkHelper.m_StreamConnectingDelegate.Equals(handler)))
                        {
                            m_aEventSinkHelpers.RemoveAt(i);
                            m_ConnectionPoint.Unadvise(_sinkHelper.m_dwCookie);
                            if ((len > 1))
                            {
                                break;
                            }
                            else
                            {
                                // Worked case: StreamConnecting was the sole entry, so len is 1.
                                // After Unadvise no sink of any event is attached, and the wrapper
                                // held in m_ConnectionPoint is released.
                                Marshal.ReleaseComObject(m_ConnectionPoint);
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                            }
                            break;
                        }
                    }
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Adds a StreamLoadedFromInetPlaylist sink. The connection point is looked up lazily and
        /// shared by all events.
        /// </summary>
        public void add_StreamLoadedFromInetPlaylist(_DAmp3djEvents_StreamLoadedFromInetPlaylistEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                // Worked case: two threads that each add a StreamLoadedFromInetPlaylist handler to
                // a new provider run one after the other. The first runs Init, and Count ends at 2
                // on a single connection point.
                if (m_ConnectionPoint == null)
                {
                    Init();
                }

                _DAmp3djEvents_SinkHelper _sinkHelper = new _DAmp3djEvents_SinkHelper();
                int cookie;
                m_ConnectionPoint.Advise(_sinkHelper, out cookie);
                _sinkHelper.m_dwCookie = cookie;
                // Worked case: handler h for StreamLoadedFromInetPlaylist and handler h for
                // StreamLoaded are separate entries. Removing one of them leaves the other advised
                // and the connection point held.
                _sinkHelper.m_StreamLoadedFromInetPlaylistDelegate = handler;
                m_aEventSinkHelpers.Add(_sinkHelper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Unadvises the earliest StreamLoadedFromInetPlaylist helper matching handler. The call is
        /// a no-op when nothing is subscribed or nothing matches.
        /// </summary>
        public void remove_StreamLoadedFromInetPlaylist(_DAmp3djEvents_StreamLoadedFromInetPlaylistEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers != null)
                {
                    int len = m_aEventSinkHelpers.Count;
                    for (int i = 0; (i < len); i = (i + 1))
                    {
                        _DAmp3djEvents_SinkHelper _sinkHelper = ((_DAmp3djEvents_SinkHelper)(m_aEventSinkHelpers[i]));
                        // Worked case: for the list [StreamLoadedFromInetPlaylist h] and
                        // remove(g), where g is built from a different method, Equals is false.
                        // The loop ends after one pass and the single helper stays.
                        if (((_sinkHelper.m_StreamLoadedFromInetPlaylistDelegate != null) 
                                    && _sinkHelper.m_StreamLoadedFromInetPlaylistDelegate.Equals(handler)))
                        {
                            m_aEventSinkHelpers.RemoveAt(i);
                            m_ConnectionPoint.Unadvise(_sinkHelper.m_dwCookie);
                            if ((len > 1))
                            {
                                break;
                            }
                            else
                            {
                                Marshal.ReleaseComObject(m_ConnectionPoint);
                                m_ConnectionPoint = null;
                                // While the list is null, its Count is not read again until Init
                                // builds a new list. Every reader first checks the list, or the
                                // connection point that is cleared together with it.
                                m_aEventSinkHelpers = null;
                            }
                            break;
                        }
                    }
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Subscribes a SoundDone handler by advising a new helper. Adding it twice results in two
        /// advised sinks.
        /// </summary>
        public void add_SoundDone(_DAmp3djEvents_SoundDoneEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    // Worked case: SoundDone is the first subscription on a provider just built.
                    // Init runs here and creates the list with Count 0, and the add below raises
                    // it to 1.
                    Init();
                }

                _DAmp3djEvents_SinkHelper _sinkHelper = new _DAmp3djEvents_SinkHelper();
                int cookie;
                m_ConnectionPoint.Advise(_sinkHelper, out cookie);
                _sinkHelper.m_dwCookie = cookie;
                _sinkHelper.m_SoundDoneDelegate = handler;
                // Worked case: two adds of h followed by one remove(h) leave Count 1. The helper
                // that remains is the second one, holding the second cookie.
                m_aEventSinkHelpers.Add(_sinkHelper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Detaches one SoundDone subscription. The connection point stays while other helpers
        /// remain and is released with the very last one.
        /// </summary>
        public void remove_SoundDone(_DAmp3djEvents_SoundDoneEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers != null)
                {
                    int len = m_aEventSinkHelpers.Count;
                    // i moves forward from 0, so among equal SoundDone helpers the one added first
                    // is the one removed.
                    for (int i = 0; (i < len); i = (i + 1))
                    {
                        _DAmp3djEvents_SinkHelper _sinkHelper = ((_DAmp3djEvents_SinkHelper)(m_aEventSinkHelpers[i]));
                        if (((_sinkHelper.m_SoundDoneDelegate != null) 
                                    && _sinkHelper.m_SoundDoneDelegate.Equals(handler)))
                        {
                            m_aEventSinkHelpers.RemoveAt(i);
                            m_ConnectionPoint.Unadvise(_sinkHelper.m_dwCookie);
                            if ((len > 1))
                            {
                                break;
                            }
                            else
                            {
                                Marshal.ReleaseComObject(m_ConnectionPoint);
                                m_ConnectionPoint = null;
                                // Worked case: add SoundDone h, then remove SoundDone h. len is 1,
                                // so the connection point is released and both fields become null,
                                // and a following add_SoundPlaying calls Init again.
                                m_aEventSinkHelpers = null;
                            }
                            break;
                        }
                    }
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Advises a sink that carries a SoundPlaying handler only. A failing Advise adds nothing,
        /// and finally still releases the lock.
        /// </summary>
        public void add_SoundPlaying(_DAmp3djEvents_SoundPlayingEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    Init();
                }

                _DAmp3djEvents_SinkHelper _sinkHelper = new _DAmp3djEvents_SinkHelper();
                int cookie;
                // Worked case: with one SoundDone helper listed, this Advise adds a second
                // connection on the same connection point, and Count becomes 2 after the Add
                // below.
                m_ConnectionPoint.Advise(_sinkHelper, out cookie);
                _sinkHelper.m_dwCookie = cookie;
                _sinkHelper.m_SoundPlayingDelegate = handler;
                m_aEventSinkHelpers.Add(_sinkHelper);
            }
            finally
            {
                // Exiting in finally keeps Enter and Exit paired even when Advise throws, so later
                // adds and removes on other threads are not blocked.
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Finds the first SoundPlaying helper equal to handler, removes it and unadvises its
        /// cookie. Only one match is handled per call.
        /// </summary>
        public void remove_SoundPlaying(_DAmp3djEvents_SoundPlayingEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers != null)
                {
                    int len = m_aEventSinkHelpers.Count;
                    for (int i = 0; (i < len); i = (i + 1))
                    {
                        _DAmp3djEvents_SinkHelper _sinkHelper = ((_DAmp3djEvents_SinkHelper)(m_aEventSinkHelpers[i]));
                        // Worked case: for [SoundDone h, SoundPlaying h] and
                        // remove_SoundPlaying(h), index 0 has a null SoundPlaying field and is
                        // skipped, and index 1 matches.
                        if (((_sinkHelper.m_SoundPlayingDelegate != null) 
                                    && _sinkHelper.m_SoundPlayingDelegate.Equals(handler)))
                        {
                            m_aEventSinkHelpers.RemoveAt(i);
                            m_ConnectionPoint.Unadvise(_sinkHelper.m_dwCookie);
                            // Worked case: the list in the previous example had len 2, so after
                            // SoundPlaying is removed the loop breaks here and SoundDone keeps its
                            // connection.
                            if ((len > 1))
                            {
                                break;
                            }
                            else
                            {
                                Marshal.ReleaseComObject(m_ConnectionPoint);
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                            }
                            break;
                        }
                    }
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Adds a SoundPaused subscription, calling Init if the connection point is missing. The
        /// helper is listed only after Advise has succeeded.
        /// </summary>
        public void add_SoundPaused(_DAmp3djEvents_SoundPausedEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    // Init only creates the list and looks up the connection point; it advises
                    // nothing itself. The Advise below is therefore the first connection each time
                    // a cycle starts.
                    Init();
                }

                _DAmp3djEvents_SinkHelper _sinkHelper = new _DAmp3djEvents_SinkHelper();
                int cookie;
                m_ConnectionPoint.Advise(_sinkHelper, out cookie);
                _sinkHelper.m_dwCookie = cookie;
                // The SoundPaused field set here is the tag that remove_SoundPaused tests. A
                // helper created by any other add leaves it null.
                _sinkHelper.m_SoundPausedDelegate = handler;
                m_aEventSinkHelpers.Add(_sinkHelper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Removes the earliest SoundPaused sink by delegate equality. When it was the sole listed
        /// helper, the connection point is released.
        /// </summary>
        public void remove_SoundPaused(_DAmp3djEvents_SoundPausedEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers != null)
                {
                    int len = m_aEventSinkHelpers.Count;
                    // Worked case: len 2, with both helpers for SoundPaused but holding different
                    // handlers. A remove with the second handler reaches i 1, removes that helper
                    // and breaks.
                    for (int i = 0; (i < len); i = (i + 1))
                    {
                        _DAmp3djEvents_SinkHelper _sinkHelper = ((_DAmp3djEvents_SinkHelper)(m_aEventSinkHelpers[i]));
                        if (((_sinkHelper.m_SoundPausedDelegate != null) 
                                    && _sinkHelper.m_SoundPausedDelegate.Equals(handler)))
                        {
                            m_aEventSinkHelpers.RemoveAt(i);
                            m_ConnectionPoint.Unadvise(_sinkHelper.m_dwCookie);
                            if ((len > 1))
                            {
                                break;
                            }
                            else
                            {
                                // Worked case: len 1 and a match. Unadvise already detached the
                                // last sink, so after this release the container is the only COM
                                // reference the provider keeps.
                                Marshal.ReleaseComObject(m_ConnectionPoint);
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                            }
                            break;
                        }
                    }
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Registers a SoundStopped handler through its own advised helper and cookie.
        /// </summary>
        public void add_SoundStopped(_DAmp3djEvents_SoundStoppedEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                // Worked case: m_ConnectionPoint is non-null with Count 0, which follows an Init
                // whose Advise threw. This test is then false, Init is skipped, and the existing
                // empty list receives the new helper.
                if (m_ConnectionPoint == null)
                {
                    Init();
                }

                _DAmp3djEvents_SinkHelper _sinkHelper = new _DAmp3djEvents_SinkHelper();
                int cookie;
                m_ConnectionPoint.Advise(_sinkHelper, out cookie);
                // The cookie is stored as the int that Advise returned, and remove and Dispose
                // pass that same int back to Unadvise unchanged.
                _sinkHelper.m_dwCookie = cookie;
                _sinkHelper.m_SoundStoppedDelegate = handler;
                m_aEventSinkHelpers.Add(_sinkHelper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Unsubscribes a single SoundStopped handler. A null list or an unmatched handler leaves
        /// state unchanged.
        /// </summary>
        public void remove_SoundStopped(_DAmp3djEvents_SoundStoppedEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers != null)
                {
                    int len = m_aEventSinkHelpers.Count;
                    for (int i = 0; (i < len); i = (i + 1))
                    {
                        _DAmp3djEvents_SinkHelper _sinkHelper = ((_DAmp3djEvents_SinkHelper)(m_aEventSinkHelpers[i]));
                        // Equality is checked once per index. The first equal entry ends the
                        // search, so later equal entries are left for later calls.
                        if (((_sinkHelper.m_SoundStoppedDelegate != null) 
                                    && _sinkHelper.m_SoundStoppedDelegate.Equals(handler)))
                        {
                            m_aEventSinkHelpers.RemoveAt(i);
                            m_ConnectionPoint.Unadvise(_sinkHelper.m_dwCookie);
                            // Worked case: Count 6 before the call gives len 6. After one removal
                            // Count is 5, and this test keeps the connection point.
                            if ((len > 1))
                            {
                                break;
                            }
                            else
                            {
                                Marshal.ReleaseComObject(m_ConnectionPoint);
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                            }
                            break;
                        }
                    }
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Advises a helper for SoundLoaded. The lock on this covers the lazy lookup, the Advise
        /// call and the list add together.
        /// </summary>
        public void add_SoundLoaded(_DAmp3djEvents_SoundLoadedEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    Init();
                }

                _DAmp3djEvents_SinkHelper _sinkHelper = new _DAmp3djEvents_SinkHelper();
                int cookie;
                // Worked case: SoundLoaded, SoundSyncLoaded and SoundLoaded added in a row make
                // three Advise calls on one connection point, giving three cookies, one for each
                // list entry.
                m_ConnectionPoint.Advise(_sinkHelper, out cookie);
                _sinkHelper.m_dwCookie = cookie;
                _sinkHelper.m_SoundLoadedDelegate = handler;
                // Appending rather than inserting keeps earlier indices fixed, so a remove that
                // runs right after this add finds older helpers where they were before.
                m_aEventSinkHelpers.Add(_sinkHelper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Takes out the first SoundLoaded entry equal to handler. Helpers of other events are
        /// skipped because their SoundLoaded field is null.
        /// </summary>
        public void remove_SoundLoaded(_DAmp3djEvents_SoundLoadedEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers != null)
                {
                    int len = m_aEventSinkHelpers.Count;
                    for (int i = 0; (i < len); i = (i + 1))
                    {
                        _DAmp3djEvents_SinkHelper _sinkHelper = ((_DAmp3djEvents_SinkHelper)(m_aEventSinkHelpers[i]));
                        // A handler built from a different method on the same target is not equal
                        // to the stored one, so it does not remove this subscription.
                        if (((_sinkHelper.m_SoundLoadedDelegate != null) 
                                    && _sinkHelper.m_SoundLoadedDelegate.Equals(handler)))
                        {
                            m_aEventSinkHelpers.RemoveAt(i);
                            m_ConnectionPoint.Unadvise(_sinkHelper.m_dwCookie);
                            if ((len > 1))
                            {
                                break;
                            }
                            else
                            {
                                Marshal.ReleaseComObject(m_ConnectionPoint);
                                m_ConnectionPoint = null;
                                // Worked case: remove_SoundLoaded as the last remaining
                                // subscription leaves the list null, and the next call to this
                                // method stops at the null check.
                                m_aEventSinkHelpers = null;
                            }
                            break;
                        }
                    }
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Subscribes a PlayListDone handler. Every call produces a separate sink and cookie.
        /// </summary>
        public void add_PlayListDone(_DAmp3djEvents_PlayListDoneEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    // If Init throws during this add, no PlayListDone helper exists anywhere. A
                    // matching remove later finds nothing, or a null list, and returns quietly.
                    Init();
                }

                _DAmp3djEvents_SinkHelper _sinkHelper = new _DAmp3djEvents_SinkHelper();
                int cookie;
                m_ConnectionPoint.Advise(_sinkHelper, out cookie);
                _sinkHelper.m_dwCookie = cookie;
                // Worked case: PlayListDone and PlayListLoadDone are different fields. Adding h to
                // each gives two entries, and remove_PlayListDone(h) touches only the first kind.
                _sinkHelper.m_PlayListDoneDelegate = handler;
                m_aEventSinkHelpers.Add(_sinkHelper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Unadvises the earliest PlayListDone helper that matches. Removing the final helper of
        /// any event clears both fields, so the next add calls Init again.
        /// </summary>
        public void remove_PlayListDone(_DAmp3djEvents_PlayListDoneEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers != null)
                {
                    // Worked case: len 0 occurs when the list exists but is empty. The for test
                    // then fails at once, and the method only takes and releases the lock.
                    int len = m_aEventSinkHelpers.Count;
                    for (int i = 0; (i < len); i = (i + 1))
                    {
                        _DAmp3djEvents_SinkHelper _sinkHelper = ((_DAmp3djEvents_SinkHelper)(m_aEventSinkHelpers[i]));
                        if (((_sinkHelper.m_PlayListDoneDelegate != null) 
                                    && _sinkHelper.m_PlayListDoneDelegate.Equals(handler)))
                        {
                            m_aEventSinkHelpers.RemoveAt(i);
                            m_ConnectionPoint.Unadvise(_sinkHelper.m_dwCookie);
                            if ((len > 1))
                            {
                                break;
                            }
                            else
                            {
                                // Worked case: this is the last helper, so the connection point
                                // wrapper is released right after its final Unadvise and before
                                // both fields are cleared below.
                                Marshal.ReleaseComObject(m_ConnectionPoint);
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                            }
                            break;
                        }
                    }
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Adds a DeviceChange sink, looking up the connection point first when none is held.
        /// </summary>
        public void add_DeviceChange(_DAmp3djEvents_DeviceChangeEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    Init();
                }

                _DAmp3djEvents_SinkHelper _sinkHelper = new _DAmp3djEvents_SinkHelper();
                int cookie;
                // Advise runs while the monitor is held. A Dispose on another thread therefore
                // waits until this helper is either listed or abandoned, and then unadvises it
                // along with the rest.
                m_ConnectionPoint.Advise(_sinkHelper, out cookie);
                _sinkHelper.m_dwCookie = cookie;
                _sinkHelper.m_DeviceChangeDelegate = handler;
                // Worked case: Count 2 before the call; the DeviceChange helper is appended at
                // index 2, and Count is 3 after.
                m_aEventSinkHelpers.Add(_sinkHelper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Removes one DeviceChange subscription by delegate equality. A handler added twice needs
        /// two calls to be fully removed.
        /// </summary>
        public void remove_DeviceChange(_DAmp3djEvents_DeviceChangeEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers != null)
                {
                    int len = m_aEventSinkHelpers.Count;
                    for (int i = 0; (i < len); i = (i + 1))
                    {
                        _DAmp3djEvents_SinkHelper _sinkHelper = ((_DAmp3djEvents_SinkHelper)(m_aEventSinkHelpers[i]));
                        // Worked case: [DeviceChange h, DeviceChange h] comes from two adds.
                        // remove(h) matches at i 0, leaving the second helper at index 0 for the
                        // next remove.
                        if (((_sinkHelper.m_DeviceChangeDelegate != null) 
                                    && _sinkHelper.m_DeviceChangeDelegate.Equals(handler)))
                        {
                            m_aEventSinkHelpers.RemoveAt(i);
                            m_ConnectionPoint.Unadvise(_sinkHelper.m_dwCookie);
                            if ((len > 1))
                            {
                                break;
                            }
                            else
                            {
                                Marshal.ReleaseComObject(m_ConnectionPoint);
                                m_ConnectionPoint = null;
                                // Dispose and this path both end with the same two null fields, so
                                // a later add cannot tell whether the last remove or Dispose
                                // cleared them.
                                m_aEventSinkHelpers = null;
                            }
                            break;
                        }
                    }
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Advises a new helper holding only the VUMeterValueChange handler, with its own cookie.
        /// </summary>
        public void add_VUMeterValueChange(_DAmp3djEvents_VUMeterValueChangeEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    // Worked case: VUMeterValueChange is subscribed first and SpectrumValueChange
                    // second. Init runs only for the first, and the second reuses the connection
                    // point it found.
                    Init();
                }

                _DAmp3djEvents_SinkHelper _sinkHelper = new _DAmp3djEvents_SinkHelper();
                int cookie;
                m_ConnectionPoint.Advise(_sinkHelper, out cookie);
                _sinkHelper.m_dwCookie = cookie;
                _sinkHelper.m_VUMeterValueChangeDelegate = handler;
                // Listing happens last, after Advise and both field assignments, so a helper in
                // the list is never half initialized when a remove or Dispose reads it.
                m_aEventSinkHelpers.Add(_sinkHelper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Detaches the first VUMeterValueChange sink equal to handler. The connection point is
        /// released only when that sink was the last one listed.
        /// </summary>
        public void remove_VUMeterValueChange(_DAmp3djEvents_VUMeterValueChangeEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers != null)
                {
                    int len = m_aEventSinkHelpers.Count;
                    // The scan stops at len, the count from before any removal. With len 1 and no
                    // match, the only helper stays in place and nothing is released.
                    for (int i = 0; (i < len); i = (i + 1))
                    {
                        _DAmp3djEvents_SinkHelper _sinkHelper = ((_DAmp3djEvents_SinkHelper)(m_aEventSinkHelpers[i]));
                        if (((_sinkHelper.m_VUMeterValueChangeDelegate != null) 
                                    && _sinkHelper.m_VUMeterValueChangeDelegate.Equals(handler)))
                        {
                            m_aEventSinkHelpers.RemoveAt(i);
                            m_ConnectionPoint.Unadvise(_sinkHelper.m_dwCookie);
                            if ((len > 1))
                            {
                                break;
                            }
                            else
                            {
                                Marshal.ReleaseComObject(m_ConnectionPoint);
                                m_ConnectionPoint = null;
                                // Worked case: the only VUMeterValueChange helper is removed with
                                // len 1, and m_aEventSinkHelpers becomes null. A Dispose
                                // afterwards finds m_ConnectionPoint null and does nothing.
                                m_aEventSinkHelpers = null;
                            }
                            break;
                        }
                    }
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Registers a SoundClosed handler on a fresh helper. A failed Advise leaves no entry in
        /// the list.
        /// </summary>
        public void add_SoundClosed(_DAmp3djEvents_SoundClosedEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    // Init runs inside this try, so its exceptions reach the caller of
                    // add_SoundClosed after finally has released the monitor.
                    Init();
                }

                _DAmp3djEvents_SinkHelper _sinkHelper = new _DAmp3djEvents_SinkHelper();
                int cookie;
                m_ConnectionPoint.Advise(_sinkHelper, out cookie);
                _sinkHelper.m_dwCookie = cookie;
                // Worked case: a SoundClosed helper holds handler h, cookie c and null in every
                // other delegate field, so only remove_SoundClosed(h) or Dispose can unadvise c.
                _sinkHelper.m_SoundClosedDelegate = handler;
                m_aEventSinkHelpers.Add(_sinkHelper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Finds and unadvises the earliest SoundClosed helper matching handler. The call does
        /// nothing when nothing is subscribed.
        /// </summary>
        public void remove_SoundClosed(_DAmp3djEvents_SoundClosedEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers != null)
                {
                    int len = m_aEventSinkHelpers.Count;
                    for (int i = 0; (i < len); i = (i + 1))
                    {
                        _DAmp3djEvents_SinkHelper _sinkHelper = ((_DAmp3djEvents_SinkHelper)(m_aEventSinkHelpers[i]));
                        // Worked case: for [SoundDone h, SoundClosed h, SoundClosed h] and
                        // remove_SoundClosed(h), index 0 is skipped, index 1 is removed and index
                        // 2 remains.
                        if (((_sinkHelper.m_SoundClosedDelegate != null) 
                                    && _sinkHelper.m_SoundClosedDelegate.Equals(handler)))
                        {
                            m_aEventSinkHelpers.RemoveAt(i);
                            m_ConnectionPoint.Unadvise(_sinkHelper.m_dwCookie);
                            if ((len > 1))
                            {
                                break;
                            }
                            else
                            {
                                // Reached only when this SoundClosed helper was the single entry.
                                // While any other helper is still listed, the len > 1 branch above
                                // keeps the wrapper.
                                Marshal.ReleaseComObject(m_ConnectionPoint);
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                            }
                            break;
                        }
                    }
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Subscribes an OutputDeviceChanged handler, fetching the connection point lazily.
        /// </summary>
        public void add_OutputDeviceChanged(_DAmp3djEvents_OutputDeviceChangedEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                // Worked case: OutputDeviceChanged is added, then removed as the last entry, then
                // added again. The test is true both times and Init runs twice.
                if (m_ConnectionPoint == null)
                {
                    Init();
                }

                _DAmp3djEvents_SinkHelper _sinkHelper = new _DAmp3djEvents_SinkHelper();
                int cookie;
                m_ConnectionPoint.Advise(_sinkHelper, out cookie);
                _sinkHelper.m_dwCookie = cookie;
                // Worked case: the same handler added to OutputDeviceChanged and to DeviceChange
                // yields two helpers; sharing a handler does not merge them.
                _sinkHelper.m_OutputDeviceChangedDelegate = handler;
                m_aEventSinkHelpers.Add(_sinkHelper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Removes one OutputDeviceChanged subscription. Other events' helpers never match because
        /// this field is null on them.
        /// </summary>
        public void remove_OutputDeviceChanged(_DAmp3djEvents_OutputDeviceChangedEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers != null)
                {
                    // len is taken under the lock, so no add or remove on another thread can
                    // change Count between this read and the end of the loop.
                    int len = m_aEventSinkHelpers.Count;
                    for (int i = 0; (i < len); i = (i + 1))
                    {
                        _DAmp3djEvents_SinkHelper _sinkHelper = ((_DAmp3djEvents_SinkHelper)(m_aEventSinkHelpers[i]));
                        if (((_sinkHelper.m_OutputDeviceChangedDelegate != null) 
                                    && _sinkHelper.m_OutputDeviceChangedDelegate.Equals(handler)))
                        {
                            m_aEventSinkHelpers.RemoveAt(i);
                            m_ConnectionPoint.Unadvise(_sinkHelper.m_dwCookie);
                            if ((len > 1))
                            {
                                break;
                            }
                            else
                            {
                                // Worked case: len 1 and a match leave the list empty. The
                                // connection point wrapper is released here, and the next add must
                                // look it up again.
                                Marshal.ReleaseComObject(m_ConnectionPoint);
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                            }
                            break;
                        }
                    }
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Adds a DurationChanged sink with its own cookie. Duplicate subscriptions stay separate.
        /// </summary>
        public void add_DurationChanged(_DAmp3djEvents_DurationChangedEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    Init();
                }

                _DAmp3djEvents_SinkHelper _sinkHelper = new _DAmp3djEvents_SinkHelper();
                int cookie;
                // Advise receives the helper object as the sink. The provider keeps its own
                // reference through the list for as long as the helper stays subscribed.
                m_ConnectionPoint.Advise(_sinkHelper, out cookie);
                _sinkHelper.m_dwCookie = cookie;
                _sinkHelper.m_DurationChangedDelegate = handler;
                // Worked case: DurationChanged and SoundDurationChanged use separate fields, so
                // adds to both give two entries even with one shared handler.
                m_aEventSinkHelpers.Add(_sinkHelper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Unadvises the first DurationChanged helper equal to handler. When the list had exactly
        /// one entry, the connection point is released too.
        /// </summary>
        public void remove_DurationChanged(_DAmp3djEvents_DurationChangedEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers != null)
                {
                    int len = m_aEventSinkHelpers.Count;
                    for (int i = 0; (i < len); i = (i + 1))
                    {
                        _DAmp3djEvents_SinkHelper _sinkHelper = ((_DAmp3djEvents_SinkHelper)(m_aEventSinkHelpers[i]));
                        // Worked case: for [DurationChanged h] and remove_DurationChanged(h), len
                        // is 1 and the match is at i 0. The list becomes empty and the release
                        // branch runs.
                        if (((_sinkHelper.m_DurationChangedDelegate != null) 
                                    && _sinkHelper.m_DurationChangedDelegate.Equals(handler)))
                        {
                            m_aEventSinkHelpers.RemoveAt(i);
                            m_ConnectionPoint.Unadvise(_sinkHelper.m_dwCookie);
                            if ((len > 1))
                            {
                                // Worked case: len 2 on entry means one helper stays listed after
                                // this removal, so the connection point must remain for it.
                                break;
                            }
                            else
                            {
                                Marshal.ReleaseComObject(m_ConnectionPoint);
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                            }
                            break;
                        }
                    }
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Advises a helper for BPMAvailable after calling Init when needed. The lock keeps the
        /// list and connection point consistent with each other.
        /// </summary>
        public void add_BPMAvailable(_DAmp3djEvents_BPMAvailableEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    // Worked case: the provider held helpers before, but the last one was removed
                    // a moment ago. m_ConnectionPoint is null again, and this add performs a fresh
                    // lookup.
                    Init();
                }

                _DAmp3djEvents_SinkHelper _sinkHelper = new _DAmp3djEvents_SinkHelper();
                int cookie;
                m_ConnectionPoint.Advise(_sinkHelper, out cookie);
                _sinkHelper.m_dwCookie = cookie;
                // Assigning the handler to m_BPMAvailableDelegate is what ties this helper to
                // BPMAvailable; the cookie alone does not say which event a helper serves.
                _sinkHelper.m_BPMAvailableDelegate = handler;
                m_aEventSinkHelpers.Add(_sinkHelper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Takes out the earliest BPMAvailable subscription by delegate equality. A missing or
        /// unmatched handler is ignored.
        /// </summary>
        public void remove_BPMAvailable(_DAmp3djEvents_BPMAvailableEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers != null)
                {
                    int len = m_aEventSinkHelpers.Count;
                    // Worked case: len 4 and no BPMAvailable helper. Each of the four iterations
                    // fails the null test, and the method returns with Count still 4.
                    for (int i = 0; (i < len); i = (i + 1))
                    {
                        _DAmp3djEvents_SinkHelper _sinkHelper = ((_DAmp3djEvents_SinkHelper)(m_aEventSinkHelpers[i]));
                        if (((_sinkHelper.m_BPMAvailableDelegate != null) 
                                    && _sinkHelper.m_BPMAvailableDelegate.Equals(handler)))
                        {
                            m_aEventSinkHelpers.RemoveAt(i);
                            m_ConnectionPoint.Unadvise(_sinkHelper.m_dwCookie);
                            if ((len > 1))
                            {
                                break;
                            }
                            else
                            {
                                Marshal.ReleaseComObject(m_ConnectionPoint);
                                m_ConnectionPoint = null;
                                // Worked case: after this path, calling remove_BPMAvailable(h)
                                // again with the same handler finds a null list, so repeated
                                // removes do no harm.
                                m_aEventSinkHelpers = null;
                            }
                            break;
                        }
                    }
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Registers a FadingVolumeChanged handler as a separately advised sink.
        /// </summary>
        public void add_FadingVolumeChanged(_DAmp3djEvents_FadingVolumeChangedEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                // Worked case: Count is 1 after an earlier add of FadingPointReached.
                // m_ConnectionPoint is non-null, Init is skipped, and the list simply grows to 2.
                if (m_ConnectionPoint == null)
                {
                    Init();
                }

                _DAmp3djEvents_SinkHelper _sinkHelper = new _DAmp3djEvents_SinkHelper();
                int cookie;
                m_ConnectionPoint.Advise(_sinkHelper, out cookie);
                _sinkHelper.m_dwCookie = cookie;
                _sinkHelper.m_FadingVolumeChangedDelegate = handler;
                // When this line runs, Advise has returned and the helper is attached to the
                // connection point. From now on only a remove or Dispose detaches it.
                m_aEventSinkHelpers.Add(_sinkHelper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Detaches one FadingVolumeChanged sink. The connection point stays as long as any helper
        /// of any event remains.
        /// </summary>
        public void remove_FadingVolumeChanged(_DAmp3djEvents_FadingVolumeChangedEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers != null)
                {
                    int len = m_aEventSinkHelpers.Count;
                    for (int i = 0; (i < len); i = (i + 1))
                    {
                        // Each entry is cast back to the helper type before its
                        // FadingVolumeChanged field can be read, because ArrayList stores entries
                        // as object.
                        _DAmp3djEvents_SinkHelper _sinkHelper = ((_DAmp3djEvents_SinkHelper)(m_aEventSinkHelpers[i]));
                        if (((_sinkHelper.m_FadingVolumeChangedDelegate != null) 
                                    && _sinkHelper.m_FadingVolumeChangedDelegate.Equals(handler)))
                        {
                            m_aEventSinkHelpers.RemoveAt(i);
                            m_ConnectionPoint.Unadvise(_sinkHelper.m_dwCookie);
                            if ((len > 1))
                            {
                                break;
                            }
                            else
                            {
                                // Worked case: FadingVolumeChanged h was the sole subscription and
                                // Unadvise has detached it. After this release the provider holds
                                // no connection point until the next Init.
                                Marshal.ReleaseComObject(m_ConnectionPoint);
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                            }
                            break;
                        }
                    }
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Subscribes a FadingPointReached handler. Only this event's field is set on the new
        /// helper.
        /// </summary>
        public void add_FadingPointReached(_DAmp3djEvents_FadingPointReachedEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    Init();
                }

                // Worked case: adding h twice creates two helpers. Each is advised on its own and
                // recorded in the list with its own cookie.
                _DAmp3djEvents_SinkHelper _sinkHelper = new _DAmp3djEvents_SinkHelper();
                int cookie;
                m_ConnectionPoint.Advise(_sinkHelper, out cookie);
                _sinkHelper.m_dwCookie = cookie;
                _sinkHelper.m_FadingPointReachedDelegate = handler;
                m_aEventSinkHelpers.Add(_sinkHelper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Removes the first FadingPointReached entry matching handler and unadvises its cookie.
        /// The final removal releases the connection point.
        /// </summary>
        public void remove_FadingPointReached(_DAmp3djEvents_FadingPointReachedEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers != null)
                {
                    int len = m_aEventSinkHelpers.Count;
                    for (int i = 0; (i < len); i = (i + 1))
                    {
                        _DAmp3djEvents_SinkHelper _sinkHelper = ((_DAmp3djEvents_SinkHelper)(m_aEventSinkHelpers[i]));
                        // Worked case: for [FadeInStarted h, FadingPointReached h,
                        // FadingVolumeChanged h] and remove_FadingPointReached(h), only index 1
                        // passes the null test, and it is removed.
                        if (((_sinkHelper.m_FadingPointReachedDelegate != null) 
                                    && _sinkHelper.m_FadingPointReachedDelegate.Equals(handler)))
                        {
                            m_aEventSinkHelpers.RemoveAt(i);
                            m_ConnectionPoint.Unadvise(_sinkHelper.m_dwCookie);
                            if ((len > 1))
                            {
                                break;
                            }
                            else
                            {
                                Marshal.ReleaseComObject(m_ConnectionPoint);
                                // Clearing m_ConnectionPoint right after the release means no
                                // later call uses the released wrapper; any add obtains a fresh
                                // one through Init.
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                            }
                            break;
                        }
                    }
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Adds a FadeInStarted sink. The connection point is looked up on first use or after it
        /// was released.
        /// </summary>
        public void add_FadeInStarted(_DAmp3djEvents_FadeInStartedEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    // Worked case: FadeInStarted is the first of several subscriptions. Init runs
                    // once here, and every later add in the same cycle finds m_ConnectionPoint
                    // set.
                    Init();
                }

                _DAmp3djEvents_SinkHelper _sinkHelper = new _DAmp3djEvents_SinkHelper();
                int cookie;
                m_ConnectionPoint.Advise(_sinkHelper, out cookie);
                _sinkHelper.m_dwCookie = cookie;
                _sinkHelper.m_FadeInStartedDelegate = handler;
                m_aEventSinkHelpers.Add(_sinkHelper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Unsubscribes one FadeInStarted handler. The call is a no-op when the list is null or
        /// holds no equal delegate.
        /// </summary>
        public void remove_FadeInStarted(_DAmp3djEvents_FadeInStartedEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers != null)
                {
                    int len = m_aEventSinkHelpers.Count;
                    for (int i = 0; (i < len); i = (i + 1))
                    {
                        _DAmp3djEvents_SinkHelper _sinkHelper = ((_DAmp3djEvents_SinkHelper)(m_aEventSinkHelpers[i]));
                        // Worked case: remove_FadeInStarted(h) runs after only
                        // add_FadeInCompleted(h). The single helper has a null FadeInStarted
                        // field, nothing matches, and the FadeInCompleted subscription stays.
                        if (((_sinkHelper.m_FadeInStartedDelegate != null) 
                                    && _sinkHelper.m_FadeInStartedDelegate.Equals(handler)))
                        {
                            m_aEventSinkHelpers.RemoveAt(i);
                            m_ConnectionPoint.Unadvise(_sinkHelper.m_dwCookie);
                            if ((len > 1))
                            {
                                break;
                            }
                            else
                            {
                                // Only the removal of the last listed helper reaches this block,
                                // and the break after it ends the loop.
                                Marshal.ReleaseComObject(m_ConnectionPoint);
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                            }
                            break;
                        }
                    }
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Advises a new helper for FadeInCompleted. If Advise throws, the helper is never listed.
        /// </summary>
        public void add_FadeInCompleted(_DAmp3djEvents_FadeInCompletedEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    Init();
                }

                _DAmp3djEvents_SinkHelper _sinkHelper = new _DAmp3djEvents_SinkHelper();
                int cookie;
                // Worked case: Advise throws on a provider with two helpers listed. Count stays 2,
                // no FadeInCompleted helper is added, and the lock is released before the
                // exception reaches the caller.
                m_ConnectionPoint.Advise(_sinkHelper, out cookie);
                _sinkHelper.m_dwCookie = cookie;
                // The handler is stored on the helper, not on the provider. The provider keeps no
                // per-event delegate of its own, so the list is the only record of this
                // subscription.
                _sinkHelper.m_FadeInCompletedDelegate = handler;
                m_aEventSinkHelpers.Add(_sinkHelper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Finds the earliest FadeInCompleted helper equal to handler, removes it and unadvises it.
        /// Only one entry goes per call.
        /// </summary>
        public void remove_FadeInCompleted(_DAmp3djEvents_FadeInCompletedEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers != null)
                {
                    int len = m_aEventSinkHelpers.Count;
                    for (int i = 0; (i < len); i = (i + 1))
                    {
                        _DAmp3djEvents_SinkHelper _sinkHelper = ((_DAmp3djEvents_SinkHelper)(m_aEventSinkHelpers[i]));
                        // Worked case: two FadeInCompleted helpers hold handlers a and b.
                        // remove(b) passes over index 0 because a.Equals(b) is false, then matches
                        // at index 1.
                        if (((_sinkHelper.m_FadeInCompletedDelegate != null) 
                                    && _sinkHelper.m_FadeInCompletedDelegate.Equals(handler)))
                        {
                            m_aEventSinkHelpers.RemoveAt(i);
                            m_ConnectionPoint.Unadvise(_sinkHelper.m_dwCookie);
                            // Worked case: len 2 before the removal and Count 1 after. The
                            // connection point stays, and one helper, of whatever event, remains
                            // advised.
                            if ((len > 1))
                            {
                                break;
                            }
                            else
                            {
                                Marshal.ReleaseComObject(m_ConnectionPoint);
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                            }
                            break;
                        }
                    }
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Registers a FadeOutStarted handler with its own cookie. Adding the same handler again
        /// advises again.
        /// </summary>
        public void add_FadeOutStarted(_DAmp3djEvents_FadeOutStartedEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    // Worked case: a provider that only ever has FadeOutStarted subscriptions,
                    // added and removed in turn, calls Init on every add, because each remove
                    // empties the list.
                    Init();
                }

                _DAmp3djEvents_SinkHelper _sinkHelper = new _DAmp3djEvents_SinkHelper();
                int cookie;
                m_ConnectionPoint.Advise(_sinkHelper, out cookie);
                // The out local is copied to the helper at once. The local disappears when the
                // method returns, so from then on the helper is the only place the cookie is kept.
                _sinkHelper.m_dwCookie = cookie;
                _sinkHelper.m_FadeOutStartedDelegate = handler;
                m_aEventSinkHelpers.Add(_sinkHelper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Removes a single FadeOutStarted subscription. When it was the only listed helper, both
        /// fields are cleared after release.
        /// </summary>
        public void remove_FadeOutStarted(_DAmp3djEvents_FadeOutStartedEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers != null)
                {
                    int len = m_aEventSinkHelpers.Count;
                    for (int i = 0; (i < len); i = (i + 1))
                    {
                        _DAmp3djEvents_SinkHelper _sinkHelper = ((_DAmp3djEvents_SinkHelper)(m_aEventSinkHelpers[i]));
                        // Worked case: for [FadeOutStarted a, FadeOutCompleted a],
                        // remove_FadeOutStarted(a) removes index 0. The FadeOutCompleted helper
                        // moves to index 0 and stays advised.
                        if (((_sinkHelper.m_FadeOutStartedDelegate != null) 
                                    && _sinkHelper.m_FadeOutStartedDelegate.Equals(handler)))
                        {
                            m_aEventSinkHelpers.RemoveAt(i);
                            m_ConnectionPoint.Unadvise(_sinkHelper.m_dwCookie);
                            if ((len > 1))
                            {
                                break;
                            }
                            else
                            {
                                Marshal.ReleaseComObject(m_ConnectionPoint);
                                m_ConnectionPoint = null;
                                // Worked case: with the list now null, the next add_FadeOutStarted
                                // has to run Init before its Advise, because the old connection
                                // point has been released.
                                m_aEventSinkHelpers = null;
                            }
                            break;
                        }
                    }
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Subscribes a FadeOutCompleted handler, running Init if the connection point is null.
        /// </summary>
        public void add_FadeOutCompleted(_DAmp3djEvents_FadeOutCompletedEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    // Init sets both fields at its end. If the lookup throws, the fields stay null
                    // and this add ends with the exception, leaving no partial state.
                    Init();
                }

                _DAmp3djEvents_SinkHelper _sinkHelper = new _DAmp3djEvents_SinkHelper();
                int cookie;
                m_ConnectionPoint.Advise(_sinkHelper, out cookie);
                _sinkHelper.m_dwCookie = cookie;
                // Worked case: FadeOutCompleted h is added while Count is 5, so the new helper is
                // index 5. A later remove_FadeOutCompleted(h) scans indices 0 to 5 to find it.
                _sinkHelper.m_FadeOutCompletedDelegate = handler;
                m_aEventSinkHelpers.Add(_sinkHelper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Detaches the first FadeOutCompleted sink matching handler. Helpers for other events are
        /// passed over.
        /// </summary>
        public void remove_FadeOutCompleted(_DAmp3djEvents_FadeOutCompletedEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers != null)
                {
                    // Worked case: len 6 with the match at index 5. The loop runs six times,
                    // removes the last entry and breaks with Count 5.
                    int len = m_aEventSinkHelpers.Count;
                    for (int i = 0; (i < len); i = (i + 1))
                    {
                        _DAmp3djEvents_SinkHelper _sinkHelper = ((_DAmp3djEvents_SinkHelper)(m_aEventSinkHelpers[i]));
                        if (((_sinkHelper.m_FadeOutCompletedDelegate != null) 
                                    && _sinkHelper.m_FadeOutCompletedDelegate.Equals(handler)))
                        {
                            m_aEventSinkHelpers.RemoveAt(i);
                            m_ConnectionPoint.Unadvise(_sinkHelper.m_dwCookie);
                            if ((len > 1))
                            {
                                break;
                            }
                            else
                            {
                                // Reached with len 1, so the release happens just as the list
                                // becomes empty, and no sink of any event is left on this
                                // connection point.
                                Marshal.ReleaseComObject(m_ConnectionPoint);
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                            }
                            break;
                        }
                    }
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Adds a TriggerReached sink. It is listed only once Advise has returned a cookie.
        /// </summary>
        public void add_TriggerReached(_DAmp3djEvents_TriggerReachedEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    Init();
                }

                _DAmp3djEvents_SinkHelper _sinkHelper = new _DAmp3djEvents_SinkHelper();
                int cookie;
                // Worked case: TriggerReached is added with handler h on a provider that has Count
                // 0 but holds a connection point. Init is skipped, Advise is called here, and
                // Count becomes 1.
                m_ConnectionPoint.Advise(_sinkHelper, out cookie);
                _sinkHelper.m_dwCookie = cookie;
                _sinkHelper.m_TriggerReachedDelegate = handler;
                // Every listed helper got its cookie on this line or the matching line in another
                // add, which is why Dispose can unadvise the whole list without checking for
                // missing cookies.
                m_aEventSinkHelpers.Add(_sinkHelper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Unadvises the earliest TriggerReached helper by delegate equality. The connection point
        /// is released when no other helper remains.
        /// </summary>
        public void remove_TriggerReached(_DAmp3djEvents_TriggerReachedEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers != null)
                {
                    int len = m_aEventSinkHelpers.Count;
                    for (int i = 0; (i < len); i = (i + 1))
                    {
                        _DAmp3djEvents_SinkHelper _sinkHelper = ((_DAmp3djEvents_SinkHelper)(m_aEventSinkHelpers[i]));
                        // Worked case: for the list [CuePointReached h, TriggerReached h],
                        // remove_TriggerReached(h) skips index 0 by the null test and removes
                        // index 1.
                        if (((_sinkHelper.m_TriggerReachedDelegate != null) 
                                    && _sinkHelper.m_TriggerReachedDelegate.Equals(handler)))
                        {
                            m_aEventSinkHelpers.RemoveAt(i);
                            m_ConnectionPoint.Unadvise(_sinkHelper.m_dwCookie);
                            if ((len > 1))
                            {
                                break;
                            }
                            else
                            {
                                // Worked case: the only TriggerReached helper was also the only
                                // helper overall. After this release, add_TriggerReached calls
                                // Init before advising.
                                Marshal.ReleaseComObject(m_ConnectionPoint);
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                            }
                            break;
                        }
                    }
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Advises a helper whose only delegate is CdPlayerStatusChanged. The lookup is lazy and
        /// happens under the provider lock.
        /// </summary>
        public void add_CdPlayerStatusChanged(_DAmp3djEvents_CdPlayerStatusChangedEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    // Worked case: the first add on a new provider looks up the connection point
                    // here. If the container rejects the interface id, the exception leaves the
                    // provider exactly as it was constructed.
                    Init();
                }

                _DAmp3djEvents_SinkHelper _sinkHelper = new _DAmp3djEvents_SinkHelper();
                int cookie;
                m_ConnectionPoint.Advise(_sinkHelper, out cookie);
                _sinkHelper.m_dwCookie = cookie;
                _sinkHelper.m_CdPlayerStatusChangedDelegate = handler;
                // Worked case: [SoundDone g] before this line and [SoundDone g,
                // CdPlayerStatusChanged h] after; the earlier entry keeps index 0.
                m_aEventSinkHelpers.Add(_sinkHelper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Removes one CdPlayerStatusChanged subscription. An unmatched or null handler changes
        /// nothing.
        /// </summary>
        public void remove_CdPlayerStatusChanged(_DAmp3djEvents_CdPlayerStatusChangedEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers != null)
                {
                    int len = m_aEventSinkHelpers.Count;
                    for (int i = 0; (i < len); i = (i + 1))
                    {
                        _DAmp3djEvents_SinkHelper _sinkHelper = ((_DAmp3djEvents_SinkHelper)(m_aEventSinkHelpers[i]));
                        // Worked case: remove(h), where h was never added to
                        // CdPlayerStatusChanged, leaves Count unchanged even if h is subscribed to
                        // other events.
                        if (((_sinkHelper.m_CdPlayerStatusChangedDelegate != null) 
                                    && _sinkHelper.m_CdPlayerStatusChangedDelegate.Equals(handler)))
                        {
                            m_aEventSinkHelpers.RemoveAt(i);
                            m_ConnectionPoint.Unadvise(_sinkHelper.m_dwCookie);
                            if ((len > 1))
                            {
                                break;
                            }
                            else
                            {
                                // Worked case: len 1 with the match at index 0. The list is
                                // emptied, the sink unadvised, and the wrapper released here
                                // before both fields are cleared.
                                Marshal.ReleaseComObject(m_ConnectionPoint);
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                            }
                            break;
                        }
                    }
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Registers a SoundSyncLoaded handler on its own advised helper.
        /// </summary>
        public void add_SoundSyncLoaded(_DAmp3djEvents_SoundSyncLoadedEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                // Worked case: a subscriber that adds SoundSyncLoaded, then SoundLoaded, then
                // removes both, calls Init once and ReleaseComObject once.
                if (m_ConnectionPoint == null)
                {
                    Init();
                }

                _DAmp3djEvents_SinkHelper _sinkHelper = new _DAmp3djEvents_SinkHelper();
                int cookie;
                m_ConnectionPoint.Advise(_sinkHelper, out cookie);
                _sinkHelper.m_dwCookie = cookie;
                // Tagging through m_SoundSyncLoadedDelegate keeps this helper apart from
                // SoundLoaded helpers, even when both hold the same handler.
                _sinkHelper.m_SoundSyncLoadedDelegate = handler;
                m_aEventSinkHelpers.Add(_sinkHelper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Takes out the first SoundSyncLoaded entry equal to handler. A doubly added handler
        /// leaves one entry behind after this call.
        /// </summary>
        public void remove_SoundSyncLoaded(_DAmp3djEvents_SoundSyncLoadedEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers != null)
                {
                    int len = m_aEventSinkHelpers.Count;
                    for (int i = 0; (i < len); i = (i + 1))
                    {
                        _DAmp3djEvents_SinkHelper _sinkHelper = ((_DAmp3djEvents_SinkHelper)(m_aEventSinkHelpers[i]));
                        // Worked case: [SoundSyncLoaded h, SoundSyncLoaded h] and one remove(h). i
                        // 0 matches, len 2 is greater than 1, and the second entry stays.
                        if (((_sinkHelper.m_SoundSyncLoadedDelegate != null) 
                                    && _sinkHelper.m_SoundSyncLoadedDelegate.Equals(handler)))
                        {
                            m_aEventSinkHelpers.RemoveAt(i);
                            m_ConnectionPoint.Unadvise(_sinkHelper.m_dwCookie);
                            if ((len > 1))
                            {
                                break;
                            }
                            else
                            {
                                // The release waits until Count reaches 0, so the wrapper is never
                                // released while any listed helper would still need it for a later
                                // Unadvise.
                                Marshal.ReleaseComObject(m_ConnectionPoint);
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                            }
                            break;
                        }
                    }
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Subscribes a CdReadTrackStart handler with a separate sink and cookie.
        /// </summary>
        public void add_CdReadTrackStart(_DAmp3djEvents_CdReadTrackStartEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                // Worked case: m_ConnectionPoint is null both on a new provider and after a full
                // release, and Init handles the two cases the same way.
                if (m_ConnectionPoint == null)
                {
                    Init();
                }

                _DAmp3djEvents_SinkHelper _sinkHelper = new _DAmp3djEvents_SinkHelper();
                int cookie;
                // Worked case: three CdReadTrack handlers added for start, percentage and stop
                // give three helpers, three cookies and Count 3, all on one connection point.
                m_ConnectionPoint.Advise(_sinkHelper, out cookie);
                _sinkHelper.m_dwCookie = cookie;
                _sinkHelper.m_CdReadTrackStartDelegate = handler;
                m_aEventSinkHelpers.Add(_sinkHelper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Unsubscribes one CdReadTrackStart handler. The last removal of any event releases the
        /// connection point and resets both fields.
        /// </summary>
        public void remove_CdReadTrackStart(_DAmp3djEvents_CdReadTrackStartEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers != null)
                {
                    int len = m_aEventSinkHelpers.Count;
                    for (int i = 0; (i < len); i = (i + 1))
                    {
                        _DAmp3djEvents_SinkHelper _sinkHelper = ((_DAmp3djEvents_SinkHelper)(m_aEventSinkHelpers[i]));
                        // Worked case: a CdReadTrackStart h helper is never touched by
                        // remove_CdReadTrackPercentage(h), because this method is the only remove
                        // that reads m_CdReadTrackStartDelegate.
                        if (((_sinkHelper.m_CdReadTrackStartDelegate != null) 
                                    && _sinkHelper.m_CdReadTrackStartDelegate.Equals(handler)))
                        {
                            m_aEventSinkHelpers.RemoveAt(i);
                            m_ConnectionPoint.Unadvise(_sinkHelper.m_dwCookie);
                            if ((len > 1))
                            {
                                break;
                            }
                            else
                            {
                                Marshal.ReleaseComObject(m_ConnectionPoint);
                                m_ConnectionPoint = null;
                                // Worked case: the list was [CdReadTrackStart h] with len 1. It is
                                // now empty and is replaced by null rather than kept.
                                m_aEventSinkHelpers = null;
                            }
                            break;
                        }
                    }
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Adds a CdReadTrackPercentage sink, calling Init first when the connection point is
        /// absent.
        /// </summary>
        public void add_CdReadTrackPercentage(_DAmp3djEvents_CdReadTrackPercentageEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    // Init is private and is reached only through the add methods, so this call
                    // and its counterparts are the only places the connection point is looked up.
                    Init();
                }

                _DAmp3djEvents_SinkHelper _sinkHelper = new _DAmp3djEvents_SinkHelper();
                int cookie;
                m_ConnectionPoint.Advise(_sinkHelper, out cookie);
                _sinkHelper.m_dwCookie = cookie;
                _sinkHelper.m_CdReadTrackPercentageDelegate = handler;
                // Worked case: Count 3 before the call, and the new CdReadTrackPercentage helper
                // goes to index 3. Removes of earlier helpers will shift it down toward index 0.
                m_aEventSinkHelpers.Add(_sinkHelper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Detaches the earliest CdReadTrackPercentage helper matching handler. Other events'
        /// entries are skipped.
        /// </summary>
        public void remove_CdReadTrackPercentage(_DAmp3djEvents_CdReadTrackPercentageEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers != null)
                {
                    int len = m_aEventSinkHelpers.Count;
                    for (int i = 0; (i < len); i = (i + 1))
                    {
                        _DAmp3djEvents_SinkHelper _sinkHelper = ((_DAmp3djEvents_SinkHelper)(m_aEventSinkHelpers[i]));
                        // Worked case: for [CdReadTrackStart h, CdReadTrackPercentage h,
                        // CdReadTrackStop h] and remove_CdReadTrackPercentage(h), i 1 matches, and
                        // [CdReadTrackStart h, CdReadTrackStop h] remain.
                        if (((_sinkHelper.m_CdReadTrackPercentageDelegate != null) 
                                    && _sinkHelper.m_CdReadTrackPercentageDelegate.Equals(handler)))
                        {
                            m_aEventSinkHelpers.RemoveAt(i);
                            m_ConnectionPoint.Unadvise(_sinkHelper.m_dwCookie);
                            if ((len > 1))
                            {
                                // Worked case: the example above had len 3, so the loop breaks
                                // here with two helpers still advised and the connection point
                                // kept.
                                break;
                            }
                            else
                            {
                                Marshal.ReleaseComObject(m_ConnectionPoint);
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                            }
                            break;
                        }
                    }
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Advises a new helper for CdReadTrackStop. A failing Advise leaves the list untouched.
        /// </summary>
        public void add_CdReadTrackStop(_DAmp3djEvents_CdReadTrackStopEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    // Worked case: Init throws on this add and m_ConnectionPoint stays null.
                    // Calling add_CdReadTrackStop again repeats the lookup rather than failing on
                    // a null field.
                    Init();
                }

                _DAmp3djEvents_SinkHelper _sinkHelper = new _DAmp3djEvents_SinkHelper();
                int cookie;
                // Worked case: Advise throws for this add while a CdReadTrackStart helper is
                // listed. That helper stays advised and Count stays 1.
                m_ConnectionPoint.Advise(_sinkHelper, out cookie);
                _sinkHelper.m_dwCookie = cookie;
                _sinkHelper.m_CdReadTrackStopDelegate = handler;
                m_aEventSinkHelpers.Add(_sinkHelper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Removes the first CdReadTrackStop subscription by delegate equality and unadvises its
        /// cookie.
        /// </summary>
        public void remove_CdReadTrackStop(_DAmp3djEvents_CdReadTrackStopEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers != null)
                {
                    int len = m_aEventSinkHelpers.Count;
                    for (int i = 0; (i < len); i = (i + 1))
                    {
                        _DAmp3djEvents_SinkHelper _sinkHelper = ((_DAmp3djEvents_SinkHelper)(m_aEventSinkHelpers[i]));
                        // Worked case: remove(b) against [CdReadTrackStop a]. a.Equals(b) is false
                        // for delegates with different targets or methods, so the helper stays and
                        // the len 1 path is never reached.
                        if (((_sinkHelper.m_CdReadTrackStopDelegate != null) 
                                    && _sinkHelper.m_CdReadTrackStopDelegate.Equals(handler)))
                        {
                            m_aEventSinkHelpers.RemoveAt(i);
                            m_ConnectionPoint.Unadvise(_sinkHelper.m_dwCookie);
                            if ((len > 1))
                            {
                                break;
                            }
                            else
                            {
                                // Worked case: the list held only this CdReadTrackStop helper, and
                                // Unadvise above already ran on it, so no cookie remains that
                                // would need this connection point.
                                Marshal.ReleaseComObject(m_ConnectionPoint);
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                            }
                            break;
                        }
                    }
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Registers a SilencePositionAvailable handler. Each call creates its own connection.
        /// </summary>
        public void add_SilencePositionAvailable(_DAmp3djEvents_SilencePositionAvailableEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                // Worked case: with m_ConnectionPoint already set, this add costs one Advise and
                // one list append and never touches the container.
                if (m_ConnectionPoint == null)
                {
                    Init();
                }

                _DAmp3djEvents_SinkHelper _sinkHelper = new _DAmp3djEvents_SinkHelper();
                int cookie;
                // Worked case: add_SilencePositionAvailable(h) twice, starting from Count 0, gives
                // Count 2, and the two helpers differ only in their cookies.
                m_ConnectionPoint.Advise(_sinkHelper, out cookie);
                _sinkHelper.m_dwCookie = cookie;
                _sinkHelper.m_SilencePositionAvailableDelegate = handler;
                m_aEventSinkHelpers.Add(_sinkHelper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Unadvises one SilencePositionAvailable sink. The connection point is released only when
        /// the list held just that sink.
        /// </summary>
        public void remove_SilencePositionAvailable(_DAmp3djEvents_SilencePositionAvailableEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers != null)
                {
                    int len = m_aEventSinkHelpers.Count;
                    for (int i = 0; (i < len); i = (i + 1))
                    {
                        _DAmp3djEvents_SinkHelper _sinkHelper = ((_DAmp3djEvents_SinkHelper)(m_aEventSinkHelpers[i]));
                        // Worked case: len 2 holding two SilencePositionAvailable helpers for h.
                        // The earlier one, at index 0, is the one removed.
                        if (((_sinkHelper.m_SilencePositionAvailableDelegate != null) 
                                    && _sinkHelper.m_SilencePositionAvailableDelegate.Equals(handler)))
                        {
                            m_aEventSinkHelpers.RemoveAt(i);
                            m_ConnectionPoint.Unadvise(_sinkHelper.m_dwCookie);
                            if ((len > 1))
                            {
                                break;
                            }
                            else
                            {
                                // Worked case: the final SilencePositionAvailable helper, with no
                                // other helpers listed. This release ends the cycle, and the
                                // container is asked again on the next add.
                                Marshal.ReleaseComObject(m_ConnectionPoint);
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                            }
                            break;
                        }
                    }
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Subscribes a RangeLoopDone handler, looking up the connection point on first use.
        /// </summary>
        public void add_RangeLoopDone(_DAmp3djEvents_RangeLoopDoneEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    Init();
                }

                _DAmp3djEvents_SinkHelper _sinkHelper = new _DAmp3djEvents_SinkHelper();
                int cookie;
                // Advise sits between creating the helper and listing it. Only a normal return
                // lets the helper reach the list, so every list entry has a connection behind it.
                m_ConnectionPoint.Advise(_sinkHelper, out cookie);
                _sinkHelper.m_dwCookie = cookie;
                // Worked case: a helper for RangeLoopDone h has only m_RangeLoopDoneDelegate set,
                // so remove_RangeLoopDone(h) is the one remove that can find it.
                _sinkHelper.m_RangeLoopDoneDelegate = handler;
                m_aEventSinkHelpers.Add(_sinkHelper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Takes out the earliest RangeLoopDone entry equal to handler. The call is a no-op when
        /// nothing matches.
        /// </summary>
        public void remove_RangeLoopDone(_DAmp3djEvents_RangeLoopDoneEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers != null)
                {
                    int len = m_aEventSinkHelpers.Count;
                    for (int i = 0; (i < len); i = (i + 1))
                    {
                        _DAmp3djEvents_SinkHelper _sinkHelper = ((_DAmp3djEvents_SinkHelper)(m_aEventSinkHelpers[i]));
                        // Worked case: remove_RangeLoopDone(h) on the list [RangeLoopDone g],
                        // where g is not equal to h. The loop ends, and the provider keeps its
                        // helper and connection point.
                        if (((_sinkHelper.m_RangeLoopDoneDelegate != null) 
                                    && _sinkHelper.m_RangeLoopDoneDelegate.Equals(handler)))
                        {
                            m_aEventSinkHelpers.RemoveAt(i);
                            m_ConnectionPoint.Unadvise(_sinkHelper.m_dwCookie);
                            if ((len > 1))
                            {
                                // Worked case: len 5 with the RangeLoopDone helper at index 2
                                // removed. Indices 3 and 4 move to 2 and 3, the loop breaks, and
                                // Count is 4.
                                break;
                            }
                            else
                            {
                                Marshal.ReleaseComObject(m_ConnectionPoint);
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                            }
                            break;
                        }
                    }
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Adds a PCMTotalSizeRead sink with its own cookie. Only this event's field is set on it.
        /// </summary>
        public void add_PCMTotalSizeRead(_DAmp3djEvents_PCMTotalSizeReadEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    // If the provider already went through a full release, this Init obtains the
                    // connection point afresh, and helpers from the previous cycle are gone with
                    // the old list.
                    Init();
                }

                _DAmp3djEvents_SinkHelper _sinkHelper = new _DAmp3djEvents_SinkHelper();
                int cookie;
                m_ConnectionPoint.Advise(_sinkHelper, out cookie);
                _sinkHelper.m_dwCookie = cookie;
                _sinkHelper.m_PCMTotalSizeReadDelegate = handler;
                // Worked case: two PCMTotalSizeRead adds with one SoundDone add in between give
                // [PCMTotalSizeRead, SoundDone, PCMTotalSizeRead].
                m_aEventSinkHelpers.Add(_sinkHelper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Detaches one PCMTotalSizeRead subscription. Helpers of other events are skipped because
        /// this field is null on them.
        /// </summary>
        public void remove_PCMTotalSizeRead(_DAmp3djEvents_PCMTotalSizeReadEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers != null)
                {
                    int len = m_aEventSinkHelpers.Count;
                    for (int i = 0; (i < len); i = (i + 1))
                    {
                        _DAmp3djEvents_SinkHelper _sinkHelper = ((_DAmp3djEvents_SinkHelper)(m_aEventSinkHelpers[i]));
                        // Worked case: for [PCMTotalSizeRead h, SoundDone g, PCMTotalSizeRead h],
                        // remove_PCMTotalSizeRead(h) takes index 0, leaving [SoundDone g,
                        // PCMTotalSizeRead h].
                        if (((_sinkHelper.m_PCMTotalSizeReadDelegate != null) 
                                    && _sinkHelper.m_PCMTotalSizeReadDelegate.Equals(handler)))
                        {
                            m_aEventSinkHelpers.RemoveAt(i);
                            m_ConnectionPoint.Unadvise(_sinkHelper.m_dwCookie);
                            if ((len > 1))
                            {
                                break;
                            }
                            else
                            {
                                Marshal.ReleaseComObject(m_ConnectionPoint);
                                m_ConnectionPoint = null;
                                // Worked case: after this path, m_aEventSinkHelpers and
                                // m_ConnectionPoint are both null, the state in which nothing is
                                // subscribed.
                                m_aEventSinkHelpers = null;
                            }
                            break;
                        }
                    }
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Advises a helper for MetaTagChanged, running Init when needed under the provider lock.
        /// </summary>
        public void add_MetaTagChanged(_DAmp3djEvents_MetaTagChangedEventHandler handler)
        {
            // Worked case: MetaTagChanged is added while another thread is inside
            // remove_SoundDone. This add waits here until that remove finishes, and the Advise
            // below then uses whatever connection point state the remove left.
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    Init();
                }

                _DAmp3djEvents_SinkHelper _sinkHelper = new _DAmp3djEvents_SinkHelper();
                int cookie;
                m_ConnectionPoint.Advise(_sinkHelper, out cookie);
                _sinkHelper.m_dwCookie = cookie;
                _sinkHelper.m_MetaTagChangedDelegate = handler;
                // Worked case: Count is 7 before this add and 8 after. The MetaTagChanged helper
                // sits at index 7 until removes ahead of it shift it down.
                m_aEventSinkHelpers.Add(_sinkHelper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Removes the first MetaTagChanged helper matching handler. When it was the last listed
        /// helper, the connection point is released.
        /// </summary>
        public void remove_MetaTagChanged(_DAmp3djEvents_MetaTagChangedEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers != null)
                {
                    int len = m_aEventSinkHelpers.Count;
                    for (int i = 0; (i < len); i = (i + 1))
                    {
                        _DAmp3djEvents_SinkHelper _sinkHelper = ((_DAmp3djEvents_SinkHelper)(m_aEventSinkHelpers[i]));
                        // Worked case: remove_MetaTagChanged(h) on a list holding only
                        // [MetaTagChanged h] gives len 1 and a match at i 0, and the release
                        // branch runs.
                        if (((_sinkHelper.m_MetaTagChangedDelegate != null) 
                                    && _sinkHelper.m_MetaTagChangedDelegate.Equals(handler)))
                        {
                            m_aEventSinkHelpers.RemoveAt(i);
                            m_ConnectionPoint.Unadvise(_sinkHelper.m_dwCookie);
                            if ((len > 1))
                            {
                                break;
                            }
                            else
                            {
                                // Worked case continued: ReleaseComObject is called once here on
                                // m_ConnectionPoint, and then the field is cleared so no call
                                // reaches the released wrapper.
                                Marshal.ReleaseComObject(m_ConnectionPoint);
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                            }
                            break;
                        }
                    }
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Registers a DownloadComplete handler on a fresh helper. Repeated adds are advised
        /// separately.
        /// </summary>
        public void add_DownloadComplete(_DAmp3djEvents_DownloadCompleteEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    // Worked case: DownloadComplete is subscribed before DownloadPercentage and
                    // DownloadBuffering. This one Init serves all three, because the later adds
                    // find m_ConnectionPoint set.
                    Init();
                }

                _DAmp3djEvents_SinkHelper _sinkHelper = new _DAmp3djEvents_SinkHelper();
                int cookie;
                m_ConnectionPoint.Advise(_sinkHelper, out cookie);
                _sinkHelper.m_dwCookie = cookie;
                // Worked case: handler h is stored here for DownloadComplete. The same h passed to
                // add_DownloadPercentage would go into another helper through another field.
                _sinkHelper.m_DownloadCompleteDelegate = handler;
                m_aEventSinkHelpers.Add(_sinkHelper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Unsubscribes a single DownloadComplete handler by delegate equality. A null list means
        /// there is nothing to do.
        /// </summary>
        public void remove_DownloadComplete(_DAmp3djEvents_DownloadCompleteEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers != null)
                {
                    int len = m_aEventSinkHelpers.Count;
                    for (int i = 0; (i < len); i = (i + 1))
                    {
                        _DAmp3djEvents_SinkHelper _sinkHelper = ((_DAmp3djEvents_SinkHelper)(m_aEventSinkHelpers[i]));
                        // Worked case: for [DownloadPercentage h, DownloadComplete h,
                        // DownloadBuffering h] and remove_DownloadComplete(h), index 1 matches and
                        // the other two remain in order.
                        if (((_sinkHelper.m_DownloadCompleteDelegate != null) 
                                    && _sinkHelper.m_DownloadCompleteDelegate.Equals(handler)))
                        {
                            m_aEventSinkHelpers.RemoveAt(i);
                            m_ConnectionPoint.Unadvise(_sinkHelper.m_dwCookie);
                            if ((len > 1))
                            {
                                break;
                            }
                            else
                            {
                                // Worked case: DownloadComplete is the last of the three download
                                // subscriptions to be removed. len is 1, so this is where the
                                // shared connection point is let go.
                                Marshal.ReleaseComObject(m_ConnectionPoint);
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                            }
                            break;
                        }
                    }
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Subscribes a DownloadBuffering handler. A failed Advise adds no entry.
        /// </summary>
        public void add_DownloadBuffering(_DAmp3djEvents_DownloadBufferingEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    // Worked case: DownloadBuffering is added after all earlier subscriptions were
                    // removed. Init runs again and builds a list with Count 0, which this add
                    // raises to 1.
                    Init();
                }

                _DAmp3djEvents_SinkHelper _sinkHelper = new _DAmp3djEvents_SinkHelper();
                int cookie;
                // Worked case: Advise succeeds with Count 2 beforehand. The helper is appended at
                // index 2 only after the assignments below, so Count is 3 at the end.
                m_ConnectionPoint.Advise(_sinkHelper, out cookie);
                _sinkHelper.m_dwCookie = cookie;
                _sinkHelper.m_DownloadBufferingDelegate = handler;
                m_aEventSinkHelpers.Add(_sinkHelper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Finds and unadvises the earliest DownloadBuffering sink equal to handler. Only one entry
        /// is removed per call.
        /// </summary>
        public void remove_DownloadBuffering(_DAmp3djEvents_DownloadBufferingEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers != null)
                {
                    int len = m_aEventSinkHelpers.Count;
                    for (int i = 0; (i < len); i = (i + 1))
                    {
                        _DAmp3djEvents_SinkHelper _sinkHelper = ((_DAmp3djEvents_SinkHelper)(m_aEventSinkHelpers[i]));
                        // Worked case: remove_DownloadBuffering(h) when h was added twice removes
                        // the earliest helper, and Count drops by one.
                        if (((_sinkHelper.m_DownloadBufferingDelegate != null) 
                                    && _sinkHelper.m_DownloadBufferingDelegate.Equals(handler)))
                        {
                            m_aEventSinkHelpers.RemoveAt(i);
                            m_ConnectionPoint.Unadvise(_sinkHelper.m_dwCookie);
                            if ((len > 1))
                            {
                                break;
                            }
                            else
                            {
                                // Worked case: len 1 with this helper. After this release, any
                                // DownloadBuffering add that follows must perform a new lookup.
                                Marshal.ReleaseComObject(m_ConnectionPoint);
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                            }
                            break;
                        }
                    }
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Adds a StreamLoaded sink, fetching the connection point lazily.
        /// </summary>
        public void add_StreamLoaded(_DAmp3djEvents_StreamLoadedEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                // Worked case: the very first subscription in a provider's life runs Init here.
                // From then until a full release, every test like this one is false.
                if (m_ConnectionPoint == null)
                {
                    Init();
                }

                _DAmp3djEvents_SinkHelper _sinkHelper = new _DAmp3djEvents_SinkHelper();
                int cookie;
                // Worked case: StreamLoaded is added twice with different handlers a and b. Advise
                // runs twice, and the list holds a then b.
                m_ConnectionPoint.Advise(_sinkHelper, out cookie);
                _sinkHelper.m_dwCookie = cookie;
                _sinkHelper.m_StreamLoadedDelegate = handler;
                m_aEventSinkHelpers.Add(_sinkHelper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Removes one StreamLoaded subscription. The final removal of any event releases the
        /// connection point.
        /// </summary>
        public void remove_StreamLoaded(_DAmp3djEvents_StreamLoadedEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers != null)
                {
                    int len = m_aEventSinkHelpers.Count;
                    for (int i = 0; (i < len); i = (i + 1))
                    {
                        _DAmp3djEvents_SinkHelper _sinkHelper = ((_DAmp3djEvents_SinkHelper)(m_aEventSinkHelpers[i]));
                        // Worked case: for [StreamLoaded a, StreamLoaded b] and remove(b), i 0
                        // compares a with b and fails, and i 1 matches and is removed.
                        if (((_sinkHelper.m_StreamLoadedDelegate != null) 
                                    && _sinkHelper.m_StreamLoadedDelegate.Equals(handler)))
                        {
                            m_aEventSinkHelpers.RemoveAt(i);
                            m_ConnectionPoint.Unadvise(_sinkHelper.m_dwCookie);
                            if ((len > 1))
                            {
                                break;
                            }
                            else
                            {
                                // Worked case: the previous example left [StreamLoaded a].
                                // Removing a then gives len 1 and reaches this release.
                                Marshal.ReleaseComObject(m_ConnectionPoint);
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                            }
                            break;
                        }
                    }
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Advises a helper carrying only a PlayListStreamLoaded handler.
        /// </summary>
        public void add_PlayListStreamLoaded(_DAmp3djEvents_PlayListStreamLoadedEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    // Init plays no part in deciding which event a helper serves. One lookup
                    // serves every event because they all share this connection point.
                    Init();
                }

                _DAmp3djEvents_SinkHelper _sinkHelper = new _DAmp3djEvents_SinkHelper();
                int cookie;
                // Worked case: three adds of PlayListStreamLoaded handlers a, b and a, in that
                // order. The cookies come back in Advise order and stay with the helpers at
                // indices 0, 1 and 2.
                m_ConnectionPoint.Advise(_sinkHelper, out cookie);
                _sinkHelper.m_dwCookie = cookie;
                _sinkHelper.m_PlayListStreamLoadedDelegate = handler;
                m_aEventSinkHelpers.Add(_sinkHelper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Detaches the first PlayListStreamLoaded entry matching handler. Other events' helpers
        /// are ignored.
        /// </summary>
        public void remove_PlayListStreamLoaded(_DAmp3djEvents_PlayListStreamLoadedEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers != null)
                {
                    int len = m_aEventSinkHelpers.Count;
                    for (int i = 0; (i < len); i = (i + 1))
                    {
                        _DAmp3djEvents_SinkHelper _sinkHelper = ((_DAmp3djEvents_SinkHelper)(m_aEventSinkHelpers[i]));
                        // Worked case: for [PlayListStreamLoaded a, b, a] and remove(a), index 0
                        // goes, leaving [b, a]. A second remove(a) then takes the entry now at
                        // index 1.
                        if (((_sinkHelper.m_PlayListStreamLoadedDelegate != null) 
                                    && _sinkHelper.m_PlayListStreamLoadedDelegate.Equals(handler)))
                        {
                            m_aEventSinkHelpers.RemoveAt(i);
                            m_ConnectionPoint.Unadvise(_sinkHelper.m_dwCookie);
                            if ((len > 1))
                            {
                                break;
                            }
                            else
                            {
                                // Worked case: a list reduced to [PlayListStreamLoaded a] and
                                // remove(a) gives len 1, so this release runs and both fields end
                                // null.
                                Marshal.ReleaseComObject(m_ConnectionPoint);
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                            }
                            break;
                        }
                    }
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Registers a ServerClosed handler with its own cookie.
        /// </summary>
        public void add_ServerClosed(_DAmp3djEvents_ServerClosedEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                // Worked case: ServerClosed is subscribed on a provider whose previous Init threw.
                // The field is still null, so Init is tried again here.
                if (m_ConnectionPoint == null)
                {
                    Init();
                }

                _DAmp3djEvents_SinkHelper _sinkHelper = new _DAmp3djEvents_SinkHelper();
                int cookie;
                // Worked case: the provider has 4 helpers. This Advise adds a fifth connection on
                // the same connection point, and Count becomes 5 after the append.
                m_ConnectionPoint.Advise(_sinkHelper, out cookie);
                _sinkHelper.m_dwCookie = cookie;
                _sinkHelper.m_ServerClosedDelegate = handler;
                m_aEventSinkHelpers.Add(_sinkHelper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Unadvises the earliest ServerClosed helper equal to handler. An unmatched handler leaves
        /// everything unchanged.
        /// </summary>
        public void remove_ServerClosed(_DAmp3djEvents_ServerClosedEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers != null)
                {
                    int len = m_aEventSinkHelpers.Count;
                    for (int i = 0; (i < len); i = (i + 1))
                    {
                        _DAmp3djEvents_SinkHelper _sinkHelper = ((_DAmp3djEvents_SinkHelper)(m_aEventSinkHelpers[i]));
                        // Worked case: for [ServerClosed h] and remove_ServerClosed(g), where g is
                        // the same instance method bound to another object, the targets differ,
                        // Equals is false and nothing is removed.
                        if (((_sinkHelper.m_ServerClosedDelegate != null) 
                                    && _sinkHelper.m_ServerClosedDelegate.Equals(handler)))
                        {
                            m_aEventSinkHelpers.RemoveAt(i);
                            m_ConnectionPoint.Unadvise(_sinkHelper.m_dwCookie);
                            if ((len > 1))
                            {
                                break;
                            }
                            else
                            {
                                // Worked case: for [ServerClosed h] and remove(h), len is 1, so
                                // this release runs. Calling remove(h) again afterwards returns at
                                // the null list check.
                                Marshal.ReleaseComObject(m_ConnectionPoint);
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                            }
                            break;
                        }
                    }
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Subscribes a WaveAnalysisStart handler, calling Init if the connection point is null.
        /// </summary>
        public void add_WaveAnalysisStart(_DAmp3djEvents_WaveAnalysisStartEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    Init();
                }

                _DAmp3djEvents_SinkHelper _sinkHelper = new _DAmp3djEvents_SinkHelper();
                int cookie;
                // Worked case: WaveAnalysisStart, WaveAnalysisPerc, WaveAnalysisStop and
                // WaveAnalysisDone each added once give four helpers and four Advise calls on one
                // connection point.
                m_ConnectionPoint.Advise(_sinkHelper, out cookie);
                _sinkHelper.m_dwCookie = cookie;
                // m_WaveAnalysisStartDelegate now holds the handler, and it is the only field of
                // this helper that remove_WaveAnalysisStart tests.
                _sinkHelper.m_WaveAnalysisStartDelegate = handler;
                m_aEventSinkHelpers.Add(_sinkHelper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Takes out one WaveAnalysisStart subscription. When the list held just that helper, both
        /// fields are cleared.
        /// </summary>
        public void remove_WaveAnalysisStart(_DAmp3djEvents_WaveAnalysisStartEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers != null)
                {
                    int len = m_aEventSinkHelpers.Count;
                    for (int i = 0; (i < len); i = (i + 1))
                    {
                        _DAmp3djEvents_SinkHelper _sinkHelper = ((_DAmp3djEvents_SinkHelper)(m_aEventSinkHelpers[i]));
                        // Worked case: for [WaveAnalysisStart h, WaveAnalysisPerc h,
                        // WaveAnalysisStop h, WaveAnalysisDone h] and remove_WaveAnalysisStart(h),
                        // index 0 matches at once and three helpers remain.
                        if (((_sinkHelper.m_WaveAnalysisStartDelegate != null) 
                                    && _sinkHelper.m_WaveAnalysisStartDelegate.Equals(handler)))
                        {
                            m_aEventSinkHelpers.RemoveAt(i);
                            m_ConnectionPoint.Unadvise(_sinkHelper.m_dwCookie);
                            if ((len > 1))
                            {
                                break;
                            }
                            else
                            {
                                // Worked case: only after all four of those wave analysis helpers
                                // are removed does one of the removes see len 1 and release here.
                                Marshal.ReleaseComObject(m_ConnectionPoint);
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                            }
                            break;
                        }
                    }
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Adds a WaveAnalysisPerc sink. It is listed only after Advise succeeds.
        /// </summary>
        public void add_WaveAnalysisPerc(_DAmp3djEvents_WaveAnalysisPercEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    Init();
                }

                _DAmp3djEvents_SinkHelper _sinkHelper = new _DAmp3djEvents_SinkHelper();
                int cookie;
                // Worked case: Advise is called with Count 1, after a WaveAnalysisStart add. The
                // cookie it returns identifies a separate connection from the one on that earlier
                // helper, so each can be unadvised on its own.
                m_ConnectionPoint.Advise(_sinkHelper, out cookie);
                _sinkHelper.m_dwCookie = cookie;
                _sinkHelper.m_WaveAnalysisPercDelegate = handler;
                // Worked case: this append makes the list [WaveAnalysisStart h, WaveAnalysisPerc
                // h]. Removing either one leaves the other and the connection point in place.
                m_aEventSinkHelpers.Add(_sinkHelper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Removes the first WaveAnalysisPerc helper by delegate equality and unadvises its cookie.
        /// </summary>
        public void remove_WaveAnalysisPerc(_DAmp3djEvents_WaveAnalysisPercEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers != null)
                {
                    int len = m_aEventSinkHelpers.Count;
                    for (int i = 0; (i < len); i = (i + 1))
                    {
                        _DAmp3djEvents_SinkHelper _sinkHelper = ((_DAmp3djEvents_SinkHelper)(m_aEventSinkHelpers[i]));
                        // Worked case: for [WaveAnalysisStart h, WaveAnalysisPerc h] and
                        // remove_WaveAnalysisPerc(h), index 0 fails the null test on this field
                        // and index 1 matches.
                        if (((_sinkHelper.m_WaveAnalysisPercDelegate != null) 
                                    && _sinkHelper.m_WaveAnalysisPercDelegate.Equals(handler)))
                        {
                            m_aEventSinkHelpers.RemoveAt(i);
                            m_ConnectionPoint.Unadvise(_sinkHelper.m_dwCookie);
                            if ((len > 1))
                            {
                                // Worked case continued: len was 2, so the loop stops here and the
                                // WaveAnalysisStart helper keeps its connection.
                                break;
                            }
                            else
                            {
                                Marshal.ReleaseComObject(m_ConnectionPoint);
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                            }
                            break;
                        }
                    }
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Advises a new helper for WaveAnalysisStop. A second add of the same handler creates a
        /// second sink.
        /// </summary>
        public void add_WaveAnalysisStop(_DAmp3djEvents_WaveAnalysisStopEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    Init();
                }

                _DAmp3djEvents_SinkHelper _sinkHelper = new _DAmp3djEvents_SinkHelper();
                int cookie;
                // Worked case: add_WaveAnalysisStop(h) twice gives two helpers with two cookies.
                // Two calls to remove_WaveAnalysisStop(h) unadvise them in the order they were
                // added.
                m_ConnectionPoint.Advise(_sinkHelper, out cookie);
                _sinkHelper.m_dwCookie = cookie;
                // Worked case: a helper created here has m_WaveAnalysisStopDelegate set and
                // m_WaveAnalysisDoneDelegate null, so remove_WaveAnalysisDone passes over it.
                _sinkHelper.m_WaveAnalysisStopDelegate = handler;
                m_aEventSinkHelpers.Add(_sinkHelper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Detaches one WaveAnalysisStop sink. The connection point stays while other helpers
        /// remain.
        /// </summary>
        public void remove_WaveAnalysisStop(_DAmp3djEvents_WaveAnalysisStopEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers != null)
                {
                    int len = m_aEventSinkHelpers.Count;
                    for (int i = 0; (i < len); i = (i + 1))
                    {
                        _DAmp3djEvents_SinkHelper _sinkHelper = ((_DAmp3djEvents_SinkHelper)(m_aEventSinkHelpers[i]));
                        // Worked case: after two adds of h, the first remove(h) matches index 0,
                        // and the second remove(h) matches the shifted helper, also at index 0.
                        if (((_sinkHelper.m_WaveAnalysisStopDelegate != null) 
                                    && _sinkHelper.m_WaveAnalysisStopDelegate.Equals(handler)))
                        {
                            m_aEventSinkHelpers.RemoveAt(i);
                            m_ConnectionPoint.Unadvise(_sinkHelper.m_dwCookie);
                            if ((len > 1))
                            {
                                break;
                            }
                            else
                            {
                                // Worked case continued: if those two WaveAnalysisStop helpers
                                // were the only ones, the second remove sees len 1 and releases
                                // here.
                                Marshal.ReleaseComObject(m_ConnectionPoint);
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                            }
                            break;
                        }
                    }
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Registers a PlayListSoundLoadFailure handler, looking up the connection point when none
        /// is held.
        /// </summary>
        public void add_PlayListSoundLoadFailure(_DAmp3djEvents_PlayListSoundLoadFailureEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    Init();
                }

                _DAmp3djEvents_SinkHelper _sinkHelper = new _DAmp3djEvents_SinkHelper();
                int cookie;
                // Worked case: PlayListSoundLoadFailure is added with Count 0 and no connection
                // point. Init runs first, then Advise, and Count ends at 1.
                m_ConnectionPoint.Advise(_sinkHelper, out cookie);
                _sinkHelper.m_dwCookie = cookie;
                _sinkHelper.m_PlayListSoundLoadFailureDelegate = handler;
                // Worked case: even when the same handler already has a PlaylistSoundLoaded
                // helper, this line appends a separate entry; the list never merges helpers.
                m_aEventSinkHelpers.Add(_sinkHelper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Unsubscribes the earliest PlayListSoundLoadFailure entry matching handler. The call is a
        /// no-op on a null list.
        /// </summary>
        public void remove_PlayListSoundLoadFailure(_DAmp3djEvents_PlayListSoundLoadFailureEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers != null)
                {
                    int len = m_aEventSinkHelpers.Count;
                    for (int i = 0; (i < len); i = (i + 1))
                    {
                        _DAmp3djEvents_SinkHelper _sinkHelper = ((_DAmp3djEvents_SinkHelper)(m_aEventSinkHelpers[i]));
                        // Worked case: for [PlaylistSoundLoaded h, PlayListSoundLoadFailure h] and
                        // remove_PlayListSoundLoadFailure(h), index 0 has
                        // m_PlayListSoundLoadFailureDelegate null and is skipped.
                        if (((_sinkHelper.m_PlayListSoundLoadFailureDelegate != null) 
                                    && _sinkHelper.m_PlayListSoundLoadFailureDelegate.Equals(handler)))
                        {
                            m_aEventSinkHelpers.RemoveAt(i);
                            m_ConnectionPoint.Unadvise(_sinkHelper.m_dwCookie);
                            if ((len > 1))
                            {
                                break;
                            }
                            else
                            {
                                // Worked case: [PlayListSoundLoadFailure h] alone gives len 1, and
                                // the release here is the only ReleaseComObject call in this
                                // cycle.
                                Marshal.ReleaseComObject(m_ConnectionPoint);
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                            }
                            break;
                        }
                    }
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Subscribes an ExportToWavStart handler through its own advised helper.
        /// </summary>
        public void add_ExportToWavStart(_DAmp3djEvents_ExportToWavStartEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                // Worked case: the export subscriptions start, perc and stop are added in that
                // order. Only the first of them finds m_ConnectionPoint null and calls Init.
                if (m_ConnectionPoint == null)
                {
                    Init();
                }

                _DAmp3djEvents_SinkHelper _sinkHelper = new _DAmp3djEvents_SinkHelper();
                int cookie;
                m_ConnectionPoint.Advise(_sinkHelper, out cookie);
                _sinkHelper.m_dwCookie = cookie;
                _sinkHelper.m_ExportToWavStartDelegate = handler;
                // Worked case: after the three export adds, the list is [ExportToWavStart,
                // ExportToWavPerc, ExportToWavStop] at indices 0, 1 and 2.
                m_aEventSinkHelpers.Add(_sinkHelper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Removes one ExportToWavStart subscription. Helpers registered for other events never
        /// match.
        /// </summary>
        public void remove_ExportToWavStart(_DAmp3djEvents_ExportToWavStartEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers != null)
                {
                    int len = m_aEventSinkHelpers.Count;
                    for (int i = 0; (i < len); i = (i + 1))
                    {
                        _DAmp3djEvents_SinkHelper _sinkHelper = ((_DAmp3djEvents_SinkHelper)(m_aEventSinkHelpers[i]));
                        // Worked case: removing ExportToWavStart from that list matches index 0
                        // and shifts the other two down to indices 0 and 1.
                        if (((_sinkHelper.m_ExportToWavStartDelegate != null) 
                                    && _sinkHelper.m_ExportToWavStartDelegate.Equals(handler)))
                        {
                            m_aEventSinkHelpers.RemoveAt(i);
                            m_ConnectionPoint.Unadvise(_sinkHelper.m_dwCookie);
                            if ((len > 1))
                            {
                                break;
                            }
                            else
                            {
                                // Worked case: ExportToWavStart is removed last of the three, with
                                // len 1, and this release ends the cycle.
                                Marshal.ReleaseComObject(m_ConnectionPoint);
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                            }
                            break;
                        }
                    }
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Adds an ExportToWavPerc sink with a separate cookie.
        /// </summary>
        public void add_ExportToWavPerc(_DAmp3djEvents_ExportToWavPercEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    Init();
                }

                _DAmp3djEvents_SinkHelper _sinkHelper = new _DAmp3djEvents_SinkHelper();
                int cookie;
                // Worked case: Advise for ExportToWavPerc with one ExportToWavStart helper already
                // listed. Two connections now exist, each with its own cookie.
                m_ConnectionPoint.Advise(_sinkHelper, out cookie);
                _sinkHelper.m_dwCookie = cookie;
                _sinkHelper.m_ExportToWavPercDelegate = handler;
                // Worked case: Count is 1 before and 2 after. The remove for this helper later
                // needs len 2 or more to keep the connection point.
                m_aEventSinkHelpers.Add(_sinkHelper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Finds and unadvises the first ExportToWavPerc helper equal to handler. The last removal
        /// releases the connection point.
        /// </summary>
        public void remove_ExportToWavPerc(_DAmp3djEvents_ExportToWavPercEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers != null)
                {
                    int len = m_aEventSinkHelpers.Count;
                    for (int i = 0; (i < len); i = (i + 1))
                    {
                        _DAmp3djEvents_SinkHelper _sinkHelper = ((_DAmp3djEvents_SinkHelper)(m_aEventSinkHelpers[i]));
                        // Worked case: for [ExportToWavStart h, ExportToWavPerc h, ExportToWavStop
                        // h] and remove_ExportToWavPerc(h), index 1 matches, leaving start at
                        // index 0 and stop at index 1.
                        if (((_sinkHelper.m_ExportToWavPercDelegate != null) 
                                    && _sinkHelper.m_ExportToWavPercDelegate.Equals(handler)))
                        {
                            m_aEventSinkHelpers.RemoveAt(i);
                            m_ConnectionPoint.Unadvise(_sinkHelper.m_dwCookie);
                            if ((len > 1))
                            {
                                break;
                            }
                            else
                            {
                                // Worked case: if ExportToWavPerc is the last helper left, len is
                                // 1, and the connection point is released here before the fields
                                // are cleared.
                                Marshal.ReleaseComObject(m_ConnectionPoint);
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                            }
                            break;
                        }
                    }
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Advises a helper for ExportToWavStop. If Advise throws, nothing is listed.
        /// </summary>
        public void add_ExportToWavStop(_DAmp3djEvents_ExportToWavStopEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    Init();
                }

                _DAmp3djEvents_SinkHelper _sinkHelper = new _DAmp3djEvents_SinkHelper();
                int cookie;
                // Worked case: Advise throws while ExportToWavStart and ExportToWavPerc are
                // listed. Both stay advised, Count stays 2, and no ExportToWavStop entry is
                // created.
                m_ConnectionPoint.Advise(_sinkHelper, out cookie);
                _sinkHelper.m_dwCookie = cookie;
                // The stop handler goes into its own field, so remove_ExportToWavStart and
                // remove_ExportToWavPerc never detach it.
                _sinkHelper.m_ExportToWavStopDelegate = handler;
                m_aEventSinkHelpers.Add(_sinkHelper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Takes out the earliest ExportToWavStop entry by delegate equality. Only one match is
        /// handled per call.
        /// </summary>
        public void remove_ExportToWavStop(_DAmp3djEvents_ExportToWavStopEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers != null)
                {
                    int len = m_aEventSinkHelpers.Count;
                    for (int i = 0; (i < len); i = (i + 1))
                    {
                        _DAmp3djEvents_SinkHelper _sinkHelper = ((_DAmp3djEvents_SinkHelper)(m_aEventSinkHelpers[i]));
                        // Worked case: remove_ExportToWavStop(h) with [ExportToWavStop h] and len
                        // 1 goes straight from the match to the release branch.
                        if (((_sinkHelper.m_ExportToWavStopDelegate != null) 
                                    && _sinkHelper.m_ExportToWavStopDelegate.Equals(handler)))
                        {
                            m_aEventSinkHelpers.RemoveAt(i);
                            m_ConnectionPoint.Unadvise(_sinkHelper.m_dwCookie);
                            if ((len > 1))
                            {
                                break;
                            }
                            else
                            {
                                // Worked case continued: the wrapper is released after the
                                // Unadvise above, and the two assignments below clear the fields
                                // in the same locked region.
                                Marshal.ReleaseComObject(m_ConnectionPoint);
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                            }
                            break;
                        }
                    }
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Registers a CddbServersListAvailable handler, running Init first when needed.
        /// </summary>
        public void add_CddbServersListAvailable(_DAmp3djEvents_CddbServersListAvailableEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    // Worked case: the first Cddb subscription on a new provider runs Init, and
                    // the CddbAlbumInfoAvailable add that follows reuses that connection point.
                    Init();
                }

                _DAmp3djEvents_SinkHelper _sinkHelper = new _DAmp3djEvents_SinkHelper();
                int cookie;
                m_ConnectionPoint.Advise(_sinkHelper, out cookie);
                _sinkHelper.m_dwCookie = cookie;
                _sinkHelper.m_CddbServersListAvailableDelegate = handler;
                // Worked case: the list is [CddbServersListAvailable h] after this call if it was
                // empty before; Count 1 is the value a matching remove later sees as len.
                m_aEventSinkHelpers.Add(_sinkHelper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Detaches one CddbServersListAvailable subscription. When it was the only listed helper,
        /// both fields become null.
        /// </summary>
        public void remove_CddbServersListAvailable(_DAmp3djEvents_CddbServersListAvailableEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers != null)
                {
                    int len = m_aEventSinkHelpers.Count;
                    for (int i = 0; (i < len); i = (i + 1))
                    {
                        _DAmp3djEvents_SinkHelper _sinkHelper = ((_DAmp3djEvents_SinkHelper)(m_aEventSinkHelpers[i]));
                        // Worked case: for [CddbServersListAvailable h, CddbAlbumInfoAvailable h]
                        // and remove_CddbServersListAvailable(h), index 0 matches and the album
                        // info helper moves to index 0.
                        if (((_sinkHelper.m_CddbServersListAvailableDelegate != null) 
                                    && _sinkHelper.m_CddbServersListAvailableDelegate.Equals(handler)))
                        {
                            m_aEventSinkHelpers.RemoveAt(i);
                            m_ConnectionPoint.Unadvise(_sinkHelper.m_dwCookie);
                            if ((len > 1))
                            {
                                break;
                            }
                            else
                            {
                                // Worked case: CddbServersListAvailable is the only entry, so len
                                // is 1; Unadvise runs, then this release, and a later add must go
                                // through Init.
                                Marshal.ReleaseComObject(m_ConnectionPoint);
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                            }
                            break;
                        }
                    }
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Subscribes a CddbAlbumInfoAvailable handler with its own sink and cookie.
        /// </summary>
        public void add_CddbAlbumInfoAvailable(_DAmp3djEvents_CddbAlbumInfoAvailableEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    Init();
                }

                _DAmp3djEvents_SinkHelper _sinkHelper = new _DAmp3djEvents_SinkHelper();
                int cookie;
                // Worked case: two CddbAlbumInfoAvailable adds of handlers a and b produce two
                // Advise calls, and each helper can be reached by its own remove call.
                m_ConnectionPoint.Advise(_sinkHelper, out cookie);
                _sinkHelper.m_dwCookie = cookie;
                _sinkHelper.m_CddbAlbumInfoAvailableDelegate = handler;
                // Worked case: with one CddbServersListAvailable helper listed, this append places
                // the album info helper at index 1.
                m_aEventSinkHelpers.Add(_sinkHelper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Removes the first CddbAlbumInfoAvailable helper matching handler. An unmatched handler
        /// is ignored.
        /// </summary>
        public void remove_CddbAlbumInfoAvailable(_DAmp3djEvents_CddbAlbumInfoAvailableEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers != null)
                {
                    int len = m_aEventSinkHelpers.Count;
                    for (int i = 0; (i < len); i = (i + 1))
                    {
                        _DAmp3djEvents_SinkHelper _sinkHelper = ((_DAmp3djEvents_SinkHelper)(m_aEventSinkHelpers[i]));
                        // Worked case: for [CddbAlbumInfoAvailable a, CddbAlbumInfoAvailable b]
                        // and remove(b), i 0 fails because the stored a does not equal b, and i 1
                        // matches and is removed.
                        if (((_sinkHelper.m_CddbAlbumInfoAvailableDelegate != null) 
                                    && _sinkHelper.m_CddbAlbumInfoAvailableDelegate.Equals(handler)))
                        {
                            m_aEventSinkHelpers.RemoveAt(i);
                            m_ConnectionPoint.Unadvise(_sinkHelper.m_dwCookie);
                            if ((len > 1))
                            {
                                break;
                            }
                            else
                            {
                                // Worked case: [CddbAlbumInfoAvailable a] with len 1 and
                                // remove(a). The release runs here, and both fields are cleared
                                // below.
                                Marshal.ReleaseComObject(m_ConnectionPoint);
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                            }
                            break;
                        }
                    }
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Adds a CdCoverURLsAvailable sink. The connection point is fetched lazily.
        /// </summary>
        public void add_CdCoverURLsAvailable(_DAmp3djEvents_CdCoverURLsAvailableEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                // Worked case: on a provider whose helpers were all removed, this test is true;
                // the earlier connection point was released and is not reused.
                if (m_ConnectionPoint == null)
                {
                    Init();
                }

                _DAmp3djEvents_SinkHelper _sinkHelper = new _DAmp3djEvents_SinkHelper();
                int cookie;
                // Worked case: the CdCoverURLsAvailable helper advised here and a
                // CdCoverPictureFileAvailable helper added next share the connection point but
                // hold different cookies.
                m_ConnectionPoint.Advise(_sinkHelper, out cookie);
                _sinkHelper.m_dwCookie = cookie;
                _sinkHelper.m_CdCoverURLsAvailableDelegate = handler;
                m_aEventSinkHelpers.Add(_sinkHelper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Unadvises the earliest CdCoverURLsAvailable entry equal to handler. Helpers of other
        /// events are skipped.
        /// </summary>
        public void remove_CdCoverURLsAvailable(_DAmp3djEvents_CdCoverURLsAvailableEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers != null)
                {
                    int len = m_aEventSinkHelpers.Count;
                    for (int i = 0; (i < len); i = (i + 1))
                    {
                        _DAmp3djEvents_SinkHelper _sinkHelper = ((_DAmp3djEvents_SinkHelper)(m_aEventSinkHelpers[i]));
                        // Worked case: for [CdCoverURLsAvailable h, CdCoverPictureFileAvailable
                        // h], remove_CdCoverURLsAvailable(h) removes index 0 only, and the picture
                        // helper stays.
                        if (((_sinkHelper.m_CdCoverURLsAvailableDelegate != null) 
                                    && _sinkHelper.m_CdCoverURLsAvailableDelegate.Equals(handler)))
                        {
                            m_aEventSinkHelpers.RemoveAt(i);
                            m_ConnectionPoint.Unadvise(_sinkHelper.m_dwCookie);
                            if ((len > 1))
                            {
                                break;
                            }
                            else
                            {
                                // Worked case: with only the CdCoverURLsAvailable helper left, len
                                // is 1, and this release runs after its Unadvise.
                                Marshal.ReleaseComObject(m_ConnectionPoint);
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                            }
                            break;
                        }
                    }
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Advises a helper carrying only a CdCoverPictureFileAvailable handler.
        /// </summary>
        public void add_CdCoverPictureFileAvailable(_DAmp3djEvents_CdCoverPictureFileAvailableEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    // If Init throws here, no CdCoverPictureFileAvailable helper exists, and
                    // remove_CdCoverPictureFileAvailable later finds a null list and returns.
                    Init();
                }

                _DAmp3djEvents_SinkHelper _sinkHelper = new _DAmp3djEvents_SinkHelper();
                int cookie;
                m_ConnectionPoint.Advise(_sinkHelper, out cookie);
                _sinkHelper.m_dwCookie = cookie;
                _sinkHelper.m_CdCoverPictureFileAvailableDelegate = handler;
                // Worked case: [CdCoverURLsAvailable h] before this append and
                // [CdCoverURLsAvailable h, CdCoverPictureFileAvailable h] after.
                m_aEventSinkHelpers.Add(_sinkHelper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Removes one CdCoverPictureFileAvailable subscription. The connection point is released
        /// with the very last helper.
        /// </summary>
        public void remove_CdCoverPictureFileAvailable(_DAmp3djEvents_CdCoverPictureFileAvailableEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers != null)
                {
                    int len = m_aEventSinkHelpers.Count;
                    for (int i = 0; (i < len); i = (i + 1))
                    {
                        _DAmp3djEvents_SinkHelper _sinkHelper = ((_DAmp3djEvents_SinkHelper)(m_aEventSinkHelpers[i]));
                        // Worked case: on that two-entry list,
                        // remove_CdCoverPictureFileAvailable(h) skips index 0 by the null test and
                        // removes index 1.
                        if (((_sinkHelper.m_CdCoverPictureFileAvailableDelegate != null) 
                                    && _sinkHelper.m_CdCoverPictureFileAvailableDelegate.Equals(handler)))
                        {
                            m_aEventSinkHelpers.RemoveAt(i);
                            m_ConnectionPoint.Unadvise(_sinkHelper.m_dwCookie);
                            if ((len > 1))
                            {
                                // Worked case continued: len was 2, so the loop breaks here and
                                // the CdCoverURLsAvailable sink stays advised.
                                break;
                            }
                            else
                            {
                                Marshal.ReleaseComObject(m_ConnectionPoint);
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                            }
                            break;
                        }
                    }
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Registers a SpectrumValueChange handler. Each add is advised separately, duplicates
        /// included.
        /// </summary>
        public void add_SpectrumValueChange(_DAmp3djEvents_SpectrumValueChangeEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    // Worked case: SpectrumValueChange and VUMeterValueChange are added on a new
                    // provider in either order. Whichever runs first calls Init, and the other
                    // does not.
                    Init();
                }

                _DAmp3djEvents_SinkHelper _sinkHelper = new _DAmp3djEvents_SinkHelper();
                int cookie;
                // Worked case: SpectrumValueChange h added three times gives three helpers and
                // three cookies. Three removes of h are needed, each taking the earliest one left.
                m_ConnectionPoint.Advise(_sinkHelper, out cookie);
                _sinkHelper.m_dwCookie = cookie;
                _sinkHelper.m_SpectrumValueChangeDelegate = handler;
                m_aEventSinkHelpers.Add(_sinkHelper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Detaches the first SpectrumValueChange sink matching handler. The call is a no-op when
        /// nothing is subscribed.
        /// </summary>
        public void remove_SpectrumValueChange(_DAmp3djEvents_SpectrumValueChangeEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers != null)
                {
                    int len = m_aEventSinkHelpers.Count;
                    for (int i = 0; (i < len); i = (i + 1))
                    {
                        _DAmp3djEvents_SinkHelper _sinkHelper = ((_DAmp3djEvents_SinkHelper)(m_aEventSinkHelpers[i]));
                        // Worked case: for [SpectrumValueChange h, SpectrumValueChange h,
                        // SpectrumValueChange h], remove(h) takes i 0, and the next two calls each
                        // take the shifted entry at i 0.
                        if (((_sinkHelper.m_SpectrumValueChangeDelegate != null) 
                                    && _sinkHelper.m_SpectrumValueChangeDelegate.Equals(handler)))
                        {
                            m_aEventSinkHelpers.RemoveAt(i);
                            m_ConnectionPoint.Unadvise(_sinkHelper.m_dwCookie);
                            if ((len > 1))
                            {
                                break;
                            }
                            else
                            {
                                // Worked case continued: if nothing else was subscribed, the third
                                // remove sees len 1 and releases here.
                                Marshal.ReleaseComObject(m_ConnectionPoint);
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                            }
                            break;
                        }
                    }
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Subscribes an EqualizerLoaded handler, calling Init when the connection point is
        /// missing.
        /// </summary>
        public void add_EqualizerLoaded(_DAmp3djEvents_EqualizerLoadedEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    // Init creates the list only after it has found a connection point. A lookup
                    // that throws leaves this add with no helper created and no list to append to.
                    Init();
                }

                _DAmp3djEvents_SinkHelper _sinkHelper = new _DAmp3djEvents_SinkHelper();
                int cookie;
                // Worked case: EqualizerLoaded is added with Count 2. Advise returns a cookie, the
                // cookie is stored, and the helper joins at index 2.
                m_ConnectionPoint.Advise(_sinkHelper, out cookie);
                _sinkHelper.m_dwCookie = cookie;
                _sinkHelper.m_EqualizerLoadedDelegate = handler;
                m_aEventSinkHelpers.Add(_sinkHelper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Takes out one EqualizerLoaded subscription by delegate equality and unadvises it.
        /// </summary>
        public void remove_EqualizerLoaded(_DAmp3djEvents_EqualizerLoadedEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers != null)
                {
                    int len = m_aEventSinkHelpers.Count;
                    for (int i = 0; (i < len); i = (i + 1))
                    {
                        _DAmp3djEvents_SinkHelper _sinkHelper = ((_DAmp3djEvents_SinkHelper)(m_aEventSinkHelpers[i]));
                        // Worked case: remove_EqualizerLoaded(h) against [EqualizerLoaded g],
                        // where g and h share a target but use different methods. Equals is false
                        // and nothing changes.
                        if (((_sinkHelper.m_EqualizerLoadedDelegate != null) 
                                    && _sinkHelper.m_EqualizerLoadedDelegate.Equals(handler)))
                        {
                            m_aEventSinkHelpers.RemoveAt(i);
                            m_ConnectionPoint.Unadvise(_sinkHelper.m_dwCookie);
                            if ((len > 1))
                            {
                                break;
                            }
                            else
                            {
                                // Worked case: for [EqualizerLoaded h] and remove(h), len is 1, so
                                // after Unadvise the wrapper is released here.
                                Marshal.ReleaseComObject(m_ConnectionPoint);
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                            }
                            break;
                        }
                    }
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Adds a VstParamChanged sink. A failing Advise leaves no list entry behind.
        /// </summary>
        public void add_VstParamChanged(_DAmp3djEvents_VstParamChangedEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    Init();
                }

                _DAmp3djEvents_SinkHelper _sinkHelper = new _DAmp3djEvents_SinkHelper();
                int cookie;
                // Worked case: a VstParamChanged add that follows a VstEditorResized add advises a
                // second sink on the same connection point without another Init.
                m_ConnectionPoint.Advise(_sinkHelper, out cookie);
                _sinkHelper.m_dwCookie = cookie;
                _sinkHelper.m_VstParamChangedDelegate = handler;
                // Worked case: the list [VstEditorResized h] becomes [VstEditorResized h,
                // VstParamChanged h].
                m_aEventSinkHelpers.Add(_sinkHelper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Unsubscribes the earliest VstParamChanged helper equal to handler. Removing the last
        /// listed helper clears both fields.
        /// </summary>
        public void remove_VstParamChanged(_DAmp3djEvents_VstParamChangedEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers != null)
                {
                    int len = m_aEventSinkHelpers.Count;
                    for (int i = 0; (i < len); i = (i + 1))
                    {
                        _DAmp3djEvents_SinkHelper _sinkHelper = ((_DAmp3djEvents_SinkHelper)(m_aEventSinkHelpers[i]));
                        // Worked case: on that list, remove_VstParamChanged(h) skips index 0
                        // because its m_VstParamChangedDelegate is null, and removes index 1.
                        if (((_sinkHelper.m_VstParamChangedDelegate != null) 
                                    && _sinkHelper.m_VstParamChangedDelegate.Equals(handler)))
                        {
                            m_aEventSinkHelpers.RemoveAt(i);
                            m_ConnectionPoint.Unadvise(_sinkHelper.m_dwCookie);
                            if ((len > 1))
                            {
                                break;
                            }
                            else
                            {
                                // Worked case: VstParamChanged is the sole remaining helper, so
                                // len is 1. The release here pairs with the single Init that
                                // started this cycle.
                                Marshal.ReleaseComObject(m_ConnectionPoint);
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                            }
                            break;
                        }
                    }
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Advises a new helper for VstEditorResized with its own cookie.
        /// </summary>
        public void add_VstEditorResized(_DAmp3djEvents_VstEditorResizedEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    // Worked case: VstEditorResized is the first add of a new provider. The
                    // connection point looked up here is the one that a later remove releases when
                    // Count reaches zero.
                    Init();
                }

                _DAmp3djEvents_SinkHelper _sinkHelper = new _DAmp3djEvents_SinkHelper();
                int cookie;
                // Worked case: two VstEditorResized adds of one handler give two Advise calls and
                // two cookies, so unsubscribing fully takes two removes.
                m_ConnectionPoint.Advise(_sinkHelper, out cookie);
                _sinkHelper.m_dwCookie = cookie;
                _sinkHelper.m_VstEditorResizedDelegate = handler;
                m_aEventSinkHelpers.Add(_sinkHelper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Removes one VstEditorResized subscription. Other events' helpers are skipped because
        /// this field is null on them.
        /// </summary>
        public void remove_VstEditorResized(_DAmp3djEvents_VstEditorResizedEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers != null)
                {
                    int len = m_aEventSinkHelpers.Count;
                    for (int i = 0; (i < len); i = (i + 1))
                    {
                        _DAmp3djEvents_SinkHelper _sinkHelper = ((_DAmp3djEvents_SinkHelper)(m_aEventSinkHelpers[i]));
                        // Worked case: for [VstEditorResized h, VstParamChanged h],
                        // remove_VstEditorResized(h) removes index 0, and the VstParamChanged
                        // helper moves to index 0.
                        if (((_sinkHelper.m_VstEditorResizedDelegate != null) 
                                    && _sinkHelper.m_VstEditorResizedDelegate.Equals(handler)))
                        {
                            m_aEventSinkHelpers.RemoveAt(i);
                            m_ConnectionPoint.Unadvise(_sinkHelper.m_dwCookie);
                            if ((len > 1))
                            {
                                break;
                            }
                            else
                            {
                                // Worked case: with VstEditorResized as the last entry, len is 1.
                                // This release runs after its Unadvise, and the fields are cleared
                                // below.
                                Marshal.ReleaseComObject(m_ConnectionPoint);
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                            }
                            break;
                        }
                    }
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Registers a WarnNoOutputDevice handler, looking up the connection point on first use.
        /// </summary>
        public void add_WarnNoOutputDevice(_DAmp3djEvents_WarnNoOutputDeviceEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                // Worked case: WarnNoOutputDevice is added while OutputDeviceChanged is
                // subscribed, so m_ConnectionPoint is set and Init is skipped.
                if (m_ConnectionPoint == null)
                {
                    Init();
                }

                _DAmp3djEvents_SinkHelper _sinkHelper = new _DAmp3djEvents_SinkHelper();
                int cookie;
                m_ConnectionPoint.Advise(_sinkHelper, out cookie);
                _sinkHelper.m_dwCookie = cookie;
                _sinkHelper.m_WarnNoOutputDeviceDelegate = handler;
                // Worked case: [OutputDeviceChanged h] becomes [OutputDeviceChanged h,
                // WarnNoOutputDevice h] after this append.
                m_aEventSinkHelpers.Add(_sinkHelper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Detaches the first WarnNoOutputDevice entry matching handler. A null or unmatched
        /// handler changes nothing.
        /// </summary>
        public void remove_WarnNoOutputDevice(_DAmp3djEvents_WarnNoOutputDeviceEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers != null)
                {
                    int len = m_aEventSinkHelpers.Count;
                    for (int i = 0; (i < len); i = (i + 1))
                    {
                        _DAmp3djEvents_SinkHelper _sinkHelper = ((_DAmp3djEvents_SinkHelper)(m_aEventSinkHelpers[i]));
                        // Worked case: remove_WarnNoOutputDevice(h) on that list skips index 0 and
                        // removes index 1, and OutputDeviceChanged stays.
                        if (((_sinkHelper.m_WarnNoOutputDeviceDelegate != null) 
                                    && _sinkHelper.m_WarnNoOutputDeviceDelegate.Equals(handler)))
                        {
                            m_aEventSinkHelpers.RemoveAt(i);
                            m_ConnectionPoint.Unadvise(_sinkHelper.m_dwCookie);
                            if ((len > 1))
                            {
                                break;
                            }
                            else
                            {
                                // Worked case: [WarnNoOutputDevice h] alone gives len 1, so its
                                // removal releases the connection point here.
                                Marshal.ReleaseComObject(m_ConnectionPoint);
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                            }
                            break;
                        }
                    }
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Subscribes a BeatsAvailableOffline handler through a separately advised helper.
        /// </summary>
        public void add_BeatsAvailableOffline(_DAmp3djEvents_BeatsAvailableOfflineEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    // Worked case: if BeatsAvailableOffline is the first subscription, Init runs
                    // here, and the list it creates receives this helper as index 0.
                    Init();
                }

                _DAmp3djEvents_SinkHelper _sinkHelper = new _DAmp3djEvents_SinkHelper();
                int cookie;
                // Worked case: BeatsAvailableOffline and BeatDetectedRealTime both subscribed with
                // handler h produce two Advise calls and two cookies.
                m_ConnectionPoint.Advise(_sinkHelper, out cookie);
                _sinkHelper.m_dwCookie = cookie;
                _sinkHelper.m_BeatsAvailableOfflineDelegate = handler;
                m_aEventSinkHelpers.Add(_sinkHelper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Unadvises the earliest BeatsAvailableOffline sink equal to handler. The connection point
        /// is released when it was the only sink.
        /// </summary>
        public void remove_BeatsAvailableOffline(_DAmp3djEvents_BeatsAvailableOfflineEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers != null)
                {
                    int len = m_aEventSinkHelpers.Count;
                    for (int i = 0; (i < len); i = (i + 1))
                    {
                        _DAmp3djEvents_SinkHelper _sinkHelper = ((_DAmp3djEvents_SinkHelper)(m_aEventSinkHelpers[i]));
                        // Worked case: for [BeatsAvailableOffline h, BeatDetectedRealTime h],
                        // remove_BeatsAvailableOffline(h) removes index 0, and
                        // BeatDetectedRealTime moves to index 0.
                        if (((_sinkHelper.m_BeatsAvailableOfflineDelegate != null) 
                                    && _sinkHelper.m_BeatsAvailableOfflineDelegate.Equals(handler)))
                        {
                            m_aEventSinkHelpers.RemoveAt(i);
                            m_ConnectionPoint.Unadvise(_sinkHelper.m_dwCookie);
                            if ((len > 1))
                            {
                                break;
                            }
                            else
                            {
                                // Worked case: with only this helper listed, len is 1. The
                                // connection point is released here, and both fields are cleared
                                // below.
                                Marshal.ReleaseComObject(m_ConnectionPoint);
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                            }
                            break;
                        }
                    }
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Adds a BeatDetectedRealTime sink under the provider lock, running Init first when
        /// needed.
        /// </summary>
        public void add_BeatDetectedRealTime(_DAmp3djEvents_BeatDetectedRealTimeEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    Init();
                }

                _DAmp3djEvents_SinkHelper _sinkHelper = new _DAmp3djEvents_SinkHelper();
                int cookie;
                // Worked case: BeatDetectedRealTime h added twice is advised twice, and both
                // helpers stay listed until two removes of h.
                m_ConnectionPoint.Advise(_sinkHelper, out cookie);
                _sinkHelper.m_dwCookie = cookie;
                _sinkHelper.m_BeatDetectedRealTimeDelegate = handler;
                // Worked case: with Count 1 from a BeatsAvailableOffline helper, this helper
                // becomes index 1.
                m_aEventSinkHelpers.Add(_sinkHelper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Takes out one BeatDetectedRealTime subscription. A handler added twice still has one
        /// sink left afterwards.
        /// </summary>
        public void remove_BeatDetectedRealTime(_DAmp3djEvents_BeatDetectedRealTimeEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers != null)
                {
                    int len = m_aEventSinkHelpers.Count;
                    for (int i = 0; (i < len); i = (i + 1))
                    {
                        _DAmp3djEvents_SinkHelper _sinkHelper = ((_DAmp3djEvents_SinkHelper)(m_aEventSinkHelpers[i]));
                        // Worked case: for [BeatDetectedRealTime h, BeatDetectedRealTime h] and
                        // remove(h), i 0 matches, len 2 keeps the connection point, and one helper
                        // for h remains.
                        if (((_sinkHelper.m_BeatDetectedRealTimeDelegate != null) 
                                    && _sinkHelper.m_BeatDetectedRealTimeDelegate.Equals(handler)))
                        {
                            m_aEventSinkHelpers.RemoveAt(i);
                            m_ConnectionPoint.Unadvise(_sinkHelper.m_dwCookie);
                            if ((len > 1))
                            {
                                break;
                            }
                            else
                            {
                                // Worked case: the remaining BeatDetectedRealTime helper, removed
                                // with len 1, releases here.
                                Marshal.ReleaseComObject(m_ConnectionPoint);
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                            }
                            break;
                        }
                    }
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Advises a helper for PlayListLoadStart. Only this event's delegate field is set.
        /// </summary>
        public void add_PlayListLoadStart(_DAmp3djEvents_PlayListLoadStartEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                // Worked case: PlayListLoadStart, PlayListLoadPerc and PlayListLoadDone are added
                // in that order. If the provider had nothing subscribed, only the first of them
                // runs Init.
                if (m_ConnectionPoint == null)
                {
                    Init();
                }

                _DAmp3djEvents_SinkHelper _sinkHelper = new _DAmp3djEvents_SinkHelper();
                int cookie;
                // Worked case: Advise returns a cookie. If it throws instead, Count and
                // m_ConnectionPoint keep the values they had after the null test and Init above.
                m_ConnectionPoint.Advise(_sinkHelper, out cookie);
                _sinkHelper.m_dwCookie = cookie;
                _sinkHelper.m_PlayListLoadStartDelegate = handler;
                m_aEventSinkHelpers.Add(_sinkHelper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Removes the first PlayListLoadStart helper by delegate equality and unadvises its
        /// cookie.
        /// </summary>
        public void remove_PlayListLoadStart(_DAmp3djEvents_PlayListLoadStartEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers != null)
                {
                    int len = m_aEventSinkHelpers.Count;
                    for (int i = 0; (i < len); i = (i + 1))
                    {
                        _DAmp3djEvents_SinkHelper _sinkHelper = ((_DAmp3djEvents_SinkHelper)(m_aEventSinkHelpers[i]));
                        // Worked case: for [PlayListLoadStart h, PlayListLoadPerc h,
                        // PlayListLoadDone h], remove_PlayListLoadStart(h) removes index 0 and
                        // shifts the other two down.
                        if (((_sinkHelper.m_PlayListLoadStartDelegate != null) 
                                    && _sinkHelper.m_PlayListLoadStartDelegate.Equals(handler)))
                        {
                            m_aEventSinkHelpers.RemoveAt(i);
                            m_ConnectionPoint.Unadvise(_sinkHelper.m_dwCookie);
                            if ((len > 1))
                            {
                                break;
                            }
                            else
                            {
                                // Worked case: PlayListLoadStart is the only entry, so len is 1
                                // and the connection point is released here.
                                Marshal.ReleaseComObject(m_ConnectionPoint);
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                            }
                            break;
                        }
                    }
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Registers a PlayListLoadPerc handler with its own cookie.
        /// </summary>
        public void add_PlayListLoadPerc(_DAmp3djEvents_PlayListLoadPercEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    Init();
                }

                _DAmp3djEvents_SinkHelper _sinkHelper = new _DAmp3djEvents_SinkHelper();
                int cookie;
                // Worked case: Advise for PlayListLoadPerc after a PlayListLoadStart add gives a
                // second connection, and Count becomes 2 after the append.
                m_ConnectionPoint.Advise(_sinkHelper, out cookie);
                _sinkHelper.m_dwCookie = cookie;
                _sinkHelper.m_PlayListLoadPercDelegate = handler;
                // Worked case: the list is [PlayListLoadStart h, PlayListLoadPerc h] after this
                // append, in subscription order.
                m_aEventSinkHelpers.Add(_sinkHelper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Detaches one PlayListLoadPerc sink. The connection point is kept while any helper of any
        /// event remains.
        /// </summary>
        public void remove_PlayListLoadPerc(_DAmp3djEvents_PlayListLoadPercEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers != null)
                {
                    int len = m_aEventSinkHelpers.Count;
                    for (int i = 0; (i < len); i = (i + 1))
                    {
                        _DAmp3djEvents_SinkHelper _sinkHelper = ((_DAmp3djEvents_SinkHelper)(m_aEventSinkHelpers[i]));
                        // Worked case: remove_PlayListLoadPerc(h) on that list skips index 0 by
                        // the null test on this field and removes index 1.
                        if (((_sinkHelper.m_PlayListLoadPercDelegate != null) 
                                    && _sinkHelper.m_PlayListLoadPercDelegate.Equals(handler)))
                        {
                            m_aEventSinkHelpers.RemoveAt(i);
                            m_ConnectionPoint.Unadvise(_sinkHelper.m_dwCookie);
                            if ((len > 1))
                            {
                                // Worked case continued: len 2 means the PlayListLoadStart helper
                                // remains, so the loop breaks here without releasing.
                                break;
                            }
                            else
                            {
                                Marshal.ReleaseComObject(m_ConnectionPoint);
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                            }
                            break;
                        }
                    }
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Subscribes a PlayListLoadDone handler, fetching the connection point lazily.
        /// </summary>
        public void add_PlayListLoadDone(_DAmp3djEvents_PlayListLoadDoneEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    // Worked case: PlayListLoadDone is added after the last playlist helper was
                    // removed. That remove released the connection point, so Init runs again here.
                    Init();
                }

                _DAmp3djEvents_SinkHelper _sinkHelper = new _DAmp3djEvents_SinkHelper();
                int cookie;
                // Worked case: Advise succeeds and the helper is listed. If PlayListLoadDone h was
                // already subscribed, the list now has two entries for h.
                m_ConnectionPoint.Advise(_sinkHelper, out cookie);
                _sinkHelper.m_dwCookie = cookie;
                _sinkHelper.m_PlayListLoadDoneDelegate = handler;
                m_aEventSinkHelpers.Add(_sinkHelper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Unsubscribes the earliest PlayListLoadDone entry matching handler. The call is a no-op
        /// when the list is null.
        /// </summary>
        public void remove_PlayListLoadDone(_DAmp3djEvents_PlayListLoadDoneEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers != null)
                {
                    int len = m_aEventSinkHelpers.Count;
                    for (int i = 0; (i < len); i = (i + 1))
                    {
                        _DAmp3djEvents_SinkHelper _sinkHelper = ((_DAmp3djEvents_SinkHelper)(m_aEventSinkHelpers[i]));
                        // Worked case: remove_PlayListLoadDone(h) when only PlayListLoadStart h is
                        // listed. The PlayListLoadDone field is null on that helper, so nothing is
                        // removed.
                        if (((_sinkHelper.m_PlayListLoadDoneDelegate != null) 
                                    && _sinkHelper.m_PlayListLoadDoneDelegate.Equals(handler)))
                        {
                            m_aEventSinkHelpers.RemoveAt(i);
                            m_ConnectionPoint.Unadvise(_sinkHelper.m_dwCookie);
                            if ((len > 1))
                            {
                                break;
                            }
                            else
                            {
                                // Worked case: [PlayListLoadDone h] and remove(h) give len 1, and
                                // this is the release for the whole cycle.
                                Marshal.ReleaseComObject(m_ConnectionPoint);
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                            }
                            break;
                        }
                    }
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Adds a CuePointReached sink. It is listed only after a successful Advise.
        /// </summary>
        public void add_CuePointReached(_DAmp3djEvents_CuePointReachedEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    // Worked case: CuePointReached is added right after remove_CuePointsLoaded
                    // released everything. The test above is true, and Init fetches the connection
                    // point again for this add.
                    Init();
                }

                _DAmp3djEvents_SinkHelper _sinkHelper = new _DAmp3djEvents_SinkHelper();
                int cookie;
                // Worked case: CuePointReached and CuePointsLoaded are subscribed with handler h.
                // The Advise here and the one in add_CuePointsLoaded each return their own cookie.
                m_ConnectionPoint.Advise(_sinkHelper, out cookie);
                _sinkHelper.m_dwCookie = cookie;
                _sinkHelper.m_CuePointReachedDelegate = handler;
                m_aEventSinkHelpers.Add(_sinkHelper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Removes one CuePointReached subscription. The final removal of any event releases the
        /// connection point.
        /// </summary>
        public void remove_CuePointReached(_DAmp3djEvents_CuePointReachedEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers != null)
                {
                    int len = m_aEventSinkHelpers.Count;
                    for (int i = 0; (i < len); i = (i + 1))
                    {
                        _DAmp3djEvents_SinkHelper _sinkHelper = ((_DAmp3djEvents_SinkHelper)(m_aEventSinkHelpers[i]));
                        // Worked case: for [CuePointsLoaded h, CuePointReached h] and
                        // remove_CuePointReached(h), index 0 fails the null test and index 1
                        // matches.
                        if (((_sinkHelper.m_CuePointReachedDelegate != null) 
                                    && _sinkHelper.m_CuePointReachedDelegate.Equals(handler)))
                        {
                            m_aEventSinkHelpers.RemoveAt(i);
                            m_ConnectionPoint.Unadvise(_sinkHelper.m_dwCookie);
                            if ((len > 1))
                            {
                                break;
                            }
                            else
                            {
                                // Worked case: [CuePointReached h] alone gives len 1, and the
                                // wrapper is released here after Unadvise.
                                Marshal.ReleaseComObject(m_ConnectionPoint);
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                            }
                            break;
                        }
                    }
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Advises a new helper for LrcFileAvailable. Duplicate adds get separate cookies.
        /// </summary>
        public void add_LrcFileAvailable(_DAmp3djEvents_LrcFileAvailableEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    // Worked case: the first Lrc subscription on a new provider runs Init here,
                    // and later Lrc adds in the same cycle reuse its result.
                    Init();
                }

                _DAmp3djEvents_SinkHelper _sinkHelper = new _DAmp3djEvents_SinkHelper();
                int cookie;
                // Worked case: LrcFileAvailable h added twice yields two cookies. Each
                // remove_LrcFileAvailable(h) detaches one of them, earliest first.
                m_ConnectionPoint.Advise(_sinkHelper, out cookie);
                _sinkHelper.m_dwCookie = cookie;
                _sinkHelper.m_LrcFileAvailableDelegate = handler;
                m_aEventSinkHelpers.Add(_sinkHelper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Finds and unadvises the first LrcFileAvailable helper equal to handler. Entries for
        /// other events are skipped.
        /// </summary>
        public void remove_LrcFileAvailable(_DAmp3djEvents_LrcFileAvailableEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers != null)
                {
                    int len = m_aEventSinkHelpers.Count;
                    for (int i = 0; (i < len); i = (i + 1))
                    {
                        _DAmp3djEvents_SinkHelper _sinkHelper = ((_DAmp3djEvents_SinkHelper)(m_aEventSinkHelpers[i]));
                        // Worked case: for [LrcFileAvailable h, LrcRealTimeLineFull h],
                        // remove_LrcFileAvailable(h) removes index 0 only.
                        if (((_sinkHelper.m_LrcFileAvailableDelegate != null) 
                                    && _sinkHelper.m_LrcFileAvailableDelegate.Equals(handler)))
                        {
                            m_aEventSinkHelpers.RemoveAt(i);
                            m_ConnectionPoint.Unadvise(_sinkHelper.m_dwCookie);
                            if ((len > 1))
                            {
                                break;
                            }
                            else
                            {
                                // Worked case: [LrcFileAvailable h] alone gives len 1. The release
                                // runs here, and both fields are cleared below.
                                Marshal.ReleaseComObject(m_ConnectionPoint);
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                            }
                            break;
                        }
                    }
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Registers a LrcAdvanceTimeLineFull handler, calling Init if the connection point is
        /// null.
        /// </summary>
        public void add_LrcAdvanceTimeLineFull(_DAmp3djEvents_LrcAdvanceTimeLineFullEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    Init();
                }

                _DAmp3djEvents_SinkHelper _sinkHelper = new _DAmp3djEvents_SinkHelper();
                int cookie;
                // Worked case: with three Lrc helpers already listed, this Advise makes a fourth
                // connection, and Count reaches 4 after the append.
                m_ConnectionPoint.Advise(_sinkHelper, out cookie);
                _sinkHelper.m_dwCookie = cookie;
                _sinkHelper.m_LrcAdvanceTimeLineFullDelegate = handler;
                // Worked case: the LrcAdvanceTimeLineFull helper goes to the end of the list, so
                // removes of older helpers ahead of it move it to lower indices.
                m_aEventSinkHelpers.Add(_sinkHelper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Takes out the earliest LrcAdvanceTimeLineFull subscription by delegate equality. An
        /// unmatched handler is ignored.
        /// </summary>
        public void remove_LrcAdvanceTimeLineFull(_DAmp3djEvents_LrcAdvanceTimeLineFullEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers != null)
                {
                    int len = m_aEventSinkHelpers.Count;
                    for (int i = 0; (i < len); i = (i + 1))
                    {
                        _DAmp3djEvents_SinkHelper _sinkHelper = ((_DAmp3djEvents_SinkHelper)(m_aEventSinkHelpers[i]));
                        // Worked case: remove_LrcAdvanceTimeLineFull(h), where h was added only to
                        // LrcRealTimeLineFull. This field is null on that helper, so nothing is
                        // removed.
                        if (((_sinkHelper.m_LrcAdvanceTimeLineFullDelegate != null) 
                                    && _sinkHelper.m_LrcAdvanceTimeLineFullDelegate.Equals(handler)))
                        {
                            m_aEventSinkHelpers.RemoveAt(i);
                            m_ConnectionPoint.Unadvise(_sinkHelper.m_dwCookie);
                            if ((len > 1))
                            {
                                break;
                            }
                            else
                            {
                                // Worked case: [LrcAdvanceTimeLineFull h] alone gives len 1, and
                                // the release happens here.
                                Marshal.ReleaseComObject(m_ConnectionPoint);
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                            }
                            break;
                        }
                    }
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Subscribes a LrcRealTimeLineFull handler through its own advised sink.
        /// </summary>
        public void add_LrcRealTimeLineFull(_DAmp3djEvents_LrcRealTimeLineFullEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    Init();
                }

                _DAmp3djEvents_SinkHelper _sinkHelper = new _DAmp3djEvents_SinkHelper();
                int cookie;
                // Worked case: LrcRealTimeLineFull and LrcRealTimeLinePortion both subscribed give
                // two Advise calls on one connection point.
                m_ConnectionPoint.Advise(_sinkHelper, out cookie);
                _sinkHelper.m_dwCookie = cookie;
                _sinkHelper.m_LrcRealTimeLineFullDelegate = handler;
                // Worked case: on an empty list this append gives [LrcRealTimeLineFull h], which
                // becomes [LrcRealTimeLineFull h, LrcRealTimeLinePortion h] once the portion add
                // runs.
                m_aEventSinkHelpers.Add(_sinkHelper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Detaches one LrcRealTimeLineFull sink. When it was the only listed helper, both fields
        /// are reset to null.
        /// </summary>
        public void remove_LrcRealTimeLineFull(_DAmp3djEvents_LrcRealTimeLineFullEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers != null)
                {
                    int len = m_aEventSinkHelpers.Count;
                    for (int i = 0; (i < len); i = (i + 1))
                    {
                        _DAmp3djEvents_SinkHelper _sinkHelper = ((_DAmp3djEvents_SinkHelper)(m_aEventSinkHelpers[i]));
                        // Worked case: on that two-entry list, remove_LrcRealTimeLineFull(h)
                        // matches index 0, and the portion helper moves to index 0.
                        if (((_sinkHelper.m_LrcRealTimeLineFullDelegate != null) 
                                    && _sinkHelper.m_LrcRealTimeLineFullDelegate.Equals(handler)))
                        {
                            m_aEventSinkHelpers.RemoveAt(i);
                            m_ConnectionPoint.Unadvise(_sinkHelper.m_dwCookie);
                            if ((len > 1))
                            {
                                break;
                            }
                            else
                            {
                                // Worked case: if the full-line helper is the last one, len is 1
                                // and the connection point is released here.
                                Marshal.ReleaseComObject(m_ConnectionPoint);
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                            }
                            break;
                        }
                    }
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Adds a LrcRealTimeLinePortion sink with a separate cookie.
        /// </summary>
        public void add_LrcRealTimeLinePortion(_DAmp3djEvents_LrcRealTimeLinePortionEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    Init();
                }

                _DAmp3djEvents_SinkHelper _sinkHelper = new _DAmp3djEvents_SinkHelper();
                int cookie;
                // Worked case: Advise throws for LrcRealTimeLinePortion while LrcRealTimeLineFull
                // is listed. Count stays 1 and the full-line sink is untouched.
                m_ConnectionPoint.Advise(_sinkHelper, out cookie);
                _sinkHelper.m_dwCookie = cookie;
                _sinkHelper.m_LrcRealTimeLinePortionDelegate = handler;
                // Worked case: the portion helper is appended at index 1, behind
                // [LrcRealTimeLineFull h].
                m_aEventSinkHelpers.Add(_sinkHelper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Removes the first LrcRealTimeLinePortion helper matching handler and unadvises it.
        /// </summary>
        public void remove_LrcRealTimeLinePortion(_DAmp3djEvents_LrcRealTimeLinePortionEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers != null)
                {
                    int len = m_aEventSinkHelpers.Count;
                    for (int i = 0; (i < len); i = (i + 1))
                    {
                        _DAmp3djEvents_SinkHelper _sinkHelper = ((_DAmp3djEvents_SinkHelper)(m_aEventSinkHelpers[i]));
                        // Worked case: for [LrcRealTimeLineFull h, LrcRealTimeLinePortion h] and
                        // remove_LrcRealTimeLinePortion(h), index 0 has this field null and index
                        // 1 matches.
                        if (((_sinkHelper.m_LrcRealTimeLinePortionDelegate != null) 
                                    && _sinkHelper.m_LrcRealTimeLinePortionDelegate.Equals(handler)))
                        {
                            m_aEventSinkHelpers.RemoveAt(i);
                            m_ConnectionPoint.Unadvise(_sinkHelper.m_dwCookie);
                            if ((len > 1))
                            {
                                break;
                            }
                            else
                            {
                                // Worked case: with the portion helper as the last entry, len 1
                                // leads here. The wrapper is released, and both fields are
                                // cleared.
                                Marshal.ReleaseComObject(m_ConnectionPoint);
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                            }
                            break;
                        }
                    }
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Advises a helper for SoundDurationChanged, looking up the connection point when none is
        /// held.
        /// </summary>
        public void add_SoundDurationChanged(_DAmp3djEvents_SoundDurationChangedEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    // Worked case: SoundDurationChanged is subscribed first on a new provider.
                    // Init runs here and builds the list that a later DurationChanged add appends
                    // to.
                    Init();
                }

                _DAmp3djEvents_SinkHelper _sinkHelper = new _DAmp3djEvents_SinkHelper();
                int cookie;
                // Worked case: SoundDurationChanged and DurationChanged subscribed with h produce
                // two helpers, two cookies and Count 2.
                m_ConnectionPoint.Advise(_sinkHelper, out cookie);
                _sinkHelper.m_dwCookie = cookie;
                _sinkHelper.m_SoundDurationChangedDelegate = handler;
                m_aEventSinkHelpers.Add(_sinkHelper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Unsubscribes one SoundDurationChanged handler. Helpers of other events never match here.
        /// </summary>
        public void remove_SoundDurationChanged(_DAmp3djEvents_SoundDurationChangedEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers != null)
                {
                    int len = m_aEventSinkHelpers.Count;
                    for (int i = 0; (i < len); i = (i + 1))
                    {
                        _DAmp3djEvents_SinkHelper _sinkHelper = ((_DAmp3djEvents_SinkHelper)(m_aEventSinkHelpers[i]));
                        // Worked case: for [DurationChanged h, SoundDurationChanged h] and
                        // remove_SoundDurationChanged(h), index 0 is skipped by the null test on
                        // this field and index 1 is removed.
                        if (((_sinkHelper.m_SoundDurationChangedDelegate != null) 
                                    && _sinkHelper.m_SoundDurationChangedDelegate.Equals(handler)))
                        {
                            m_aEventSinkHelpers.RemoveAt(i);
                            m_ConnectionPoint.Unadvise(_sinkHelper.m_dwCookie);
                            if ((len > 1))
                            {
                                break;
                            }
                            else
                            {
                                // Worked case: SoundDurationChanged as the sole entry gives len 1
                                // and releases here.
                                Marshal.ReleaseComObject(m_ConnectionPoint);
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                            }
                            break;
                        }
                    }
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Registers a CuePointsLoaded handler. If Advise fails, no entry is added.
        /// </summary>
        public void add_CuePointsLoaded(_DAmp3djEvents_CuePointsLoadedEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    // Worked case: a CuePointsLoaded add after a failed lookup retries Init here,
                    // since that failure left m_ConnectionPoint null.
                    Init();
                }

                _DAmp3djEvents_SinkHelper _sinkHelper = new _DAmp3djEvents_SinkHelper();
                int cookie;
                // Worked case: CuePointsLoaded h is added with Count 3. Advise returns a cookie,
                // and the helper joins at index 3.
                m_ConnectionPoint.Advise(_sinkHelper, out cookie);
                _sinkHelper.m_dwCookie = cookie;
                _sinkHelper.m_CuePointsLoadedDelegate = handler;
                m_aEventSinkHelpers.Add(_sinkHelper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Unadvises the earliest CuePointsLoaded entry equal to handler. The connection point is
        /// released with the last helper.
        /// </summary>
        public void remove_CuePointsLoaded(_DAmp3djEvents_CuePointsLoadedEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers != null)
                {
                    int len = m_aEventSinkHelpers.Count;
                    for (int i = 0; (i < len); i = (i + 1))
                    {
                        _DAmp3djEvents_SinkHelper _sinkHelper = ((_DAmp3djEvents_SinkHelper)(m_aEventSinkHelpers[i]));
                        // Worked case: for [CuePointsLoaded h, CuePointReached h],
                        // remove_CuePointsLoaded(h) takes index 0, and the CuePointReached helper
                        // shifts to index 0.
                        if (((_sinkHelper.m_CuePointsLoadedDelegate != null) 
                                    && _sinkHelper.m_CuePointsLoadedDelegate.Equals(handler)))
                        {
                            m_aEventSinkHelpers.RemoveAt(i);
                            m_ConnectionPoint.Unadvise(_sinkHelper.m_dwCookie);
                            if ((len > 1))
                            {
                                break;
                            }
                            else
                            {
                                // Worked case: [CuePointsLoaded h] alone gives len 1. The release
                                // runs here, and the fields are cleared below.
                                Marshal.ReleaseComObject(m_ConnectionPoint);
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                            }
                            break;
                        }
                    }
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Subscribes a CastingPlayerStart handler with its own sink and cookie.
        /// </summary>
        public void add_CastingPlayerStart(_DAmp3djEvents_CastingPlayerStartEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    // Worked case: if CastingPlayerStart is the first casting subscription on a
                    // new provider, Init runs here, and the CastingPlayerPerc and
                    // CastingPlayerDone adds reuse its connection point.
                    Init();
                }

                _DAmp3djEvents_SinkHelper _sinkHelper = new _DAmp3djEvents_SinkHelper();
                int cookie;
                // Worked case: CastingPlayerStart, CastingPlayerPerc and CastingPlayerDone each
                // added once give three Advise calls, three cookies and Count 3.
                m_ConnectionPoint.Advise(_sinkHelper, out cookie);
                _sinkHelper.m_dwCookie = cookie;
                _sinkHelper.m_CastingPlayerStartDelegate = handler;
                m_aEventSinkHelpers.Add(_sinkHelper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Takes out one CastingPlayerStart subscription by delegate equality. A null list or no
        /// match leaves state unchanged.
        /// </summary>
        public void remove_CastingPlayerStart(_DAmp3djEvents_CastingPlayerStartEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers != null)
                {
                    int len = m_aEventSinkHelpers.Count;
                    for (int i = 0; (i < len); i = (i + 1))
                    {
                        _DAmp3djEvents_SinkHelper _sinkHelper = ((_DAmp3djEvents_SinkHelper)(m_aEventSinkHelpers[i]));
                        // Worked case: for [CastingPlayerStart h, CastingPlayerPerc h,
                        // CastingPlayerDone h], remove_CastingPlayerStart(h) removes index 0, and
                        // the other two shift down.
                        if (((_sinkHelper.m_CastingPlayerStartDelegate != null) 
                                    && _sinkHelper.m_CastingPlayerStartDelegate.Equals(handler)))
                        {
                            m_aEventSinkHelpers.RemoveAt(i);
                            m_ConnectionPoint.Unadvise(_sinkHelper.m_dwCookie);
                            if ((len > 1))
                            {
                                break;
                            }
                            else
                            {
                                // Worked case: CastingPlayerStart is the last remaining helper, so
                                // len is 1 and the connection point is released here.
                                Marshal.ReleaseComObject(m_ConnectionPoint);
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                            }
                            break;
                        }
                    }
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Adds a CastingPlayerPerc sink, running Init first when the connection point is absent.
        /// </summary>
        public void add_CastingPlayerPerc(_DAmp3djEvents_CastingPlayerPercEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    Init();
                }

                _DAmp3djEvents_SinkHelper _sinkHelper = new _DAmp3djEvents_SinkHelper();
                int cookie;
                // Worked case: Advise for CastingPlayerPerc with CastingPlayerStart listed gives
                // Count 2 after the append, and both sinks share one connection point.
                m_ConnectionPoint.Advise(_sinkHelper, out cookie);
                _sinkHelper.m_dwCookie = cookie;
                _sinkHelper.m_CastingPlayerPercDelegate = handler;
                // Worked case: the list [CastingPlayerStart h] becomes [CastingPlayerStart h,
                // CastingPlayerPerc h].
                m_aEventSinkHelpers.Add(_sinkHelper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Detaches the first CastingPlayerPerc helper matching handler. When that helper was the
        /// last one listed, the connection point is released.
        /// </summary>
        public void remove_CastingPlayerPerc(_DAmp3djEvents_CastingPlayerPercEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers != null)
                {
                    int len = m_aEventSinkHelpers.Count;
                    for (int i = 0; (i < len); i = (i + 1))
                    {
                        _DAmp3djEvents_SinkHelper _sinkHelper = ((_DAmp3djEvents_SinkHelper)(m_aEventSinkHelpers[i]));
                        // Worked case: on that list, remove_CastingPlayerPerc(h) skips index 0 and
                        // removes index 1, and CastingPlayerStart stays advised.
                        if (((_sinkHelper.m_CastingPlayerPercDelegate != null) 
                                    && _sinkHelper.m_CastingPlayerPercDelegate.Equals(handler)))
                        {
                            m_aEventSinkHelpers.RemoveAt(i);
                            m_ConnectionPoint.Unadvise(_sinkHelper.m_dwCookie);
                            if ((len > 1))
                            {
                                break;
                            }
                            else
                            {
                                // Worked case: CastingPlayerPerc is the only helper, so len is 1.
                                // The connection point is released here, and then both fields are
                                // cleared.
                                Marshal.ReleaseComObject(m_ConnectionPoint);
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                            }
                            break;
                        }
                    }
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Only stores the container. The cast throws InvalidCastException when the object does not
        /// implement IConnectionPointContainer. No connection point is looked up until the first
        /// add.
        /// </summary>
        public _DAmp3djEvents_EventProvider(object container)
        {
            // A null container passes this cast unchanged, so the provider is built, and the first
            // add then fails inside Init when FindConnectionPoint is called through the null
            // field.
            m_ConnectionPointContainer = (IConnectionPointContainer)container;
        }

        /// <summary>
        /// Unadvises every listed sink, releases the connection point and suppresses finalization
        /// of this instance.
        /// </summary>
        public void Dispose()
        {
            // Taking the same monitor as add and remove makes Dispose wait for any subscription
            // change in progress, so it then sees the list and the connection point in a
            // consistent state.
            System.Threading.Monitor.Enter(this);
            try
            {
                // The connection point is tested rather than the list. Both are set and cleared
                // together, so a non-null connection point means the list exists too, and a second
                // Dispose finds null and does nothing.
                if (m_ConnectionPoint != null)
                {
                    // Worked case: the list [SoundDone a, SoundPlaying b, SoundDone a] gives len
                    // 3, and each of the three cookies is passed to Unadvise in list order.
                    int len = m_aEventSinkHelpers.Count;
                    for (int i = 0; (i < len); i = (i + 1))
                    {
                        _DAmp3djEvents_SinkHelper _sinkHelper = ((_DAmp3djEvents_SinkHelper)(m_aEventSinkHelpers[i]));
                        // Entries are not removed one by one here. The whole list is dropped after
                        // the loop, so the indices stay fixed while it runs.
                        m_ConnectionPoint.Unadvise(_sinkHelper.m_dwCookie);
                    }
                    // Worked case: with len 0, left by an Init whose first Advise threw, the loop
                    // is skipped and the connection point is still released here.
                    Marshal.ReleaseComObject(m_ConnectionPoint);
                    m_ConnectionPoint = null;
                    // The container is not cleared, so a later add on this provider finds
                    // m_ConnectionPoint null, runs Init and subscribes again.
                    m_aEventSinkHelpers = null;
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
            // SuppressFinalize comes after the try and finally, so it runs only when the locked
            // section finished without throwing.
            System.GC.SuppressFinalize(this);
        }
    }
}

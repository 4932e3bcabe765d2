/*
 * Connects .NET delegates to the events of a COM object that exposes the IiLabelXEvents connection
 * point, and declares the sink object that receives IiSliderXEvents callbacks. The provider looks
 * up the connection point the first time an add_ method runs. Each subscribed handler then gets
 * its own sink helper, which is advised on that connection point. The helpers are kept in a list
 * so a remove_ method can find the matching delegate and unadvise that helper's cookie. When the
 * last helper is removed, the provider releases the connection point and drops the list, so the
 * next add_ call starts over through Init. Every add_ and remove_ method locks the provider
 * instance, which guards the shared list and connection point; the slider sink helper forwards
 * each COM callback to its delegate field when that field is set.
 */
namespace isAnalogLibrary
{
    internal sealed partial class IiLabelXEvents_EventProvider : IiLabelXEvents_Event, System.IDisposable
    {
        /// <summary>
        /// Subscribes a click handler by creating a new sink, advising it on the shared connection
        /// point and recording it in the sink list. Two calls with the same delegate create two
        /// sinks with two cookies, so the handler would be invoked twice per event.
        /// </summary>
        public void add_OnClick(IiLabelXEvents_OnClickEventHandler handler)
        {
            // Locks the provider itself, so this method cannot interleave with any other add_ or
            // remove_ call on the same m_aEventSinkHelpers and m_ConnectionPoint.
            System.Threading.Monitor.Enter(this);

            try
            {
                // The connection point is null both before the first subscription and after the
                // last sink was removed, so Init runs in either case and also creates a fresh,
                // empty sink list.
                if (m_ConnectionPoint == null)
                {
                    Init();
                }

                // One sink per handler, with only the OnClick delegate field filled; the other
                // delegate fields of this sink stay null.
                IiLabelXEvents_SinkHelper pSinkHelper = new IiLabelXEvents_SinkHelper();
                pSinkHelper.m_dwCookie = 0;
                // Advise writes the connection cookie straight into the sink's field through the
                // out argument; remove_OnClick later hands that cookie to Unadvise. If Advise
                // throws, the sink is never added to the list and the finally block still releases
                // the lock.
                m_ConnectionPoint.Advise(pSinkHelper, out pSinkHelper.m_dwCookie);
                pSinkHelper.m_OnClickDelegate = handler;
                // The list is the only record of which cookie belongs to which handler; without
                // this entry the subscription could not be undone.
                m_aEventSinkHelpers.Add(pSinkHelper);
            }
            finally
            {
                // Exiting in finally keeps the monitor balanced even when Init, Advise or the list
                // operation throws.
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Unsubscribes one click handler by finding the first sink whose OnClick delegate equals
        /// it, removing that sink from the list and unadvising its cookie. A handler that was never
        /// added leaves everything unchanged.
        /// </summary>
        public void remove_OnClick(IiLabelXEvents_OnClickEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);

            try
            {
                // The list is null before any subscription and after the last one was removed; in
                // both cases there is nothing to unadvise and the call does nothing.
                if (m_aEventSinkHelpers != null)
                {
                    int iIdx = 0;
                    // cnt is taken before any removal, so it is both the loop bound and the count
                    // used below to detect that the removed sink was the last one.
                    int cnt = m_aEventSinkHelpers.Count;

                    while (iIdx < cnt)
                    {
                        // Every list entry was put there by an add_ method of this class, so each
                        // cast is to the label sink helper type.
                        IiLabelXEvents_SinkHelper pSinkHelper = (IiLabelXEvents_SinkHelper)m_aEventSinkHelpers[iIdx];

                        // Delegate Equals compares the target and the method, so a new delegate
                        // built from the same method and object still matches. Sinks created for
                        // other events have this field null and are skipped.
                        if ((pSinkHelper.m_OnClickDelegate != null) && pSinkHelper.m_OnClickDelegate.Equals(handler))
                        {
                            m_aEventSinkHelpers.RemoveAt(iIdx);
                            // Unadvise gets the cookie that Advise stored in the sink, which tells
                            // the connection point which advise to end.
                            m_ConnectionPoint.Unadvise(pSinkHelper.m_dwCookie);

                            // cnt is the count before RemoveAt. For example, with one sink cnt is
                            // 1, the list is now empty, and the connection point is released; with
                            // two sinks cnt is 2 and it is kept for the remaining one.
                            if (cnt <= 1)
                            {
                                // Releases the runtime's reference to the connection point; both
                                // fields are then set to null so that the next add_ call goes
                                // through Init again.
                                System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                            }

                            // Stops after the first match, so a handler that was added twice needs
                            // two remove calls; the loop cannot go on anyway, because the list has
                            // shrunk and cnt no longer matches it.
                            break;
                        }

                        ++iIdx;
                    }
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Same pattern as add_OnClick, but the new sink carries only the OnDblClick delegate, so a
        /// click sink and a double-click sink for the same object are separate advises on one
        /// connection point.
        /// </summary>
        public void add_OnDblClick(IiLabelXEvents_OnDblClickEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);

            try
            {
                // Shares the lazy initialisation with the other add_ methods. Whichever event is
                // subscribed first creates the connection point and list that all events then use.
                if (m_ConnectionPoint == null)
                {
                    Init();
                }

                IiLabelXEvents_SinkHelper pSinkHelper = new IiLabelXEvents_SinkHelper();
                pSinkHelper.m_dwCookie = 0;
                m_ConnectionPoint.Advise(pSinkHelper, out pSinkHelper.m_dwCookie);
                // Only this field is set on the new sink, which is what lets remove_OnDblClick
                // tell double-click sinks apart from the others in the shared list.
                pSinkHelper.m_OnDblClickDelegate = handler;
                m_aEventSinkHelpers.Add(pSinkHelper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Removes the first double-click sink whose delegate equals the handler. Sinks created for
        /// other events have a null OnDblClick field and are never matched here, even though they
        /// share the list.
        /// </summary>
        public void remove_OnDblClick(IiLabelXEvents_OnDblClickEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);

            try
            {
                if (m_aEventSinkHelpers != null)
                {
                    int iIdx = 0;
                    int cnt = m_aEventSinkHelpers.Count;

                    while (iIdx < cnt)
                    {
                        IiLabelXEvents_SinkHelper pSinkHelper = (IiLabelXEvents_SinkHelper)m_aEventSinkHelpers[iIdx];

                        if ((pSinkHelper.m_OnDblClickDelegate != null) && pSinkHelper.m_OnDblClickDelegate.Equals(handler))
                        {
                            m_aEventSinkHelpers.RemoveAt(iIdx);
                            m_ConnectionPoint.Unadvise(pSinkHelper.m_dwCookie);

                            // The last-sink test counts sinks for every event, not just
                            // double-click ones; the connection point stays alive while any
                            // handler of any event remains.
                            if (cnt <= 1)
                            {
                                System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                            }

                            break;
                        }

                        ++iIdx;
                    }
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Subscribes a mouse-down handler with its own sink and cookie, following the same lock,
        /// Init-on-demand, Advise and record steps as the other add_ methods.
        /// </summary>
        public void add_OnMouseDown(IiLabelXEvents_OnMouseDownEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);

            try
            {
                if (m_ConnectionPoint == null)
                {
                    Init();
                }

                IiLabelXEvents_SinkHelper pSinkHelper = new IiLabelXEvents_SinkHelper();
                pSinkHelper.m_dwCookie = 0;
                // The cookie is initialised to 0 just before this call, then overwritten by Advise
                // with the value the connection point assigns.
                m_ConnectionPoint.Advise(pSinkHelper, out pSinkHelper.m_dwCookie);
                pSinkHelper.m_OnMouseDownDelegate = handler;
                m_aEventSinkHelpers.Add(pSinkHelper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Removes one mouse-down subscription. The scan goes in list order, so among equal
        /// delegates the earliest added sink still present is the one removed.
        /// </summary>
        public void remove_OnMouseDown(IiLabelXEvents_OnMouseDownEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);

            try
            {
                if (m_aEventSinkHelpers != null)
                {
                    int iIdx = 0;
                    int cnt = m_aEventSinkHelpers.Count;

                    while (iIdx < cnt)
                    {
                        IiLabelXEvents_SinkHelper pSinkHelper = (IiLabelXEvents_SinkHelper)m_aEventSinkHelpers[iIdx];

                        if ((pSinkHelper.m_OnMouseDownDelegate != null) && pSinkHelper.m_OnMouseDownDelegate.Equals(handler))
                        {
                            m_aEventSinkHelpers.RemoveAt(iIdx);
                            // The sink is already out of the list at this point, so later scans no
                            // longer see it whatever Unadvise does.
                            m_ConnectionPoint.Unadvise(pSinkHelper.m_dwCookie);

                            if (cnt <= 1)
                            {
                                System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                            }

                            break;
                        }

                        ++iIdx;
                    }
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Subscribes a mouse-move handler. Because it uses the same lock as every other add_ and
        /// remove_, it is serialised with changes to other events' subscriptions that share the
        /// list and connection point.
        /// </summary>
        public void add_OnMouseMove(IiLabelXEvents_OnMouseMoveEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);

            try
            {
                if (m_ConnectionPoint == null)
                {
                    Init();
                }

                IiLabelXEvents_SinkHelper pSinkHelper = new IiLabelXEvents_SinkHelper();
                pSinkHelper.m_dwCookie = 0;
                m_ConnectionPoint.Advise(pSinkHelper, out pSinkHelper.m_dwCookie);
                // The delegate field is assigned only after Advise returns, so a failing Advise
                // leaves no half-recorded subscription in the list.
                pSinkHelper.m_OnMouseMoveDelegate = handler;
                m_aEventSinkHelpers.Add(pSinkHelper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Removes one mouse-move subscription. If no sink matches, the loop runs to cnt without a
        /// change and nothing is released.
        /// </summary>
        public void remove_OnMouseMove(IiLabelXEvents_OnMouseMoveEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);

            try
            {
                if (m_aEventSinkHelpers != null)
                {
                    int iIdx = 0;
                    int cnt = m_aEventSinkHelpers.Count;

                    while (iIdx < cnt)
                    {
                        IiLabelXEvents_SinkHelper pSinkHelper = (IiLabelXEvents_SinkHelper)m_aEventSinkHelpers[iIdx];

                        if ((pSinkHelper.m_OnMouseMoveDelegate != null) && pSinkHelper.m_OnMouseMoveDelegate.Equals(handler))
                        {
                            m_aEventSinkHelpers.RemoveAt(iIdx);
                            m_ConnectionPoint.Unadvise(pSinkHelper.m_dwCookie);

                            // Example: the list holds a click sink and this mouse-move sink, so
                            // cnt is 2. After removing the mouse-move sink, cnt is not at most 1,
                            // so the connection point and list stay for the click sink.
                            if (cnt <= 1)
                            {
                                System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                            }

                            break;
                        }

                        ++iIdx;
                    }
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Subscribes a mouse-up handler. When Init runs here, the new list starts empty and this
        /// sink becomes its first entry.
        /// </summary>
        public void add_OnMouseUp(IiLabelXEvents_OnMouseUpEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);

            try
            {
                if (m_ConnectionPoint == null)
                {
                    Init();
                }

                IiLabelXEvents_SinkHelper pSinkHelper = new IiLabelXEvents_SinkHelper();
                pSinkHelper.m_dwCookie = 0;
                m_ConnectionPoint.Advise(pSinkHelper, out pSinkHelper.m_dwCookie);
                pSinkHelper.m_OnMouseUpDelegate = handler;
                m_aEventSinkHelpers.Add(pSinkHelper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Removes one mouse-up subscription, using the cookie saved in the matching sink to end
        /// its advise.
        /// </summary>
        public void remove_OnMouseUp(IiLabelXEvents_OnMouseUpEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);

            try
            {
                if (m_aEventSinkHelpers != null)
                {
                    int iIdx = 0;
                    int cnt = m_aEventSinkHelpers.Count;

                    while (iIdx < cnt)
                    {
                        IiLabelXEvents_SinkHelper pSinkHelper = (IiLabelXEvents_SinkHelper)m_aEventSinkHelpers[iIdx];

                        if ((pSinkHelper.m_OnMouseUpDelegate != null) && pSinkHelper.m_OnMouseUpDelegate.Equals(handler))
                        {
                            m_aEventSinkHelpers.RemoveAt(iIdx);
                            m_ConnectionPoint.Unadvise(pSinkHelper.m_dwCookie);

                            // When this was the only sink of any kind, the provider returns to its
                            // uninitialised state: connection point released, and both fields
                            // null.
                            if (cnt <= 1)
                            {
                                System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                            }

                            break;
                        }

                        ++iIdx;
                    }
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Subscribes a handler for OnNewOPCData with a dedicated sink, following the same sequence
        /// as the other add_ methods.
        /// </summary>
        public void add_OnNewOPCData(IiLabelXEvents_OnNewOPCDataEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);

            try
            {
                if (m_ConnectionPoint == null)
                {
                    Init();
                }

                IiLabelXEvents_SinkHelper pSinkHelper = new IiLabelXEvents_SinkHelper();
                pSinkHelper.m_dwCookie = 0;
                // Each subscription gets its own cookie, so two OnNewOPCData handlers can be
                // unadvised independently.
                m_ConnectionPoint.Advise(pSinkHelper, out pSinkHelper.m_dwCookie);
                pSinkHelper.m_OnNewOPCDataDelegate = handler;
                m_aEventSinkHelpers.Add(pSinkHelper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Removes the first sink whose OnNewOPCData delegate equals the handler; at most one sink
        /// is removed per call.
        /// </summary>
        public void remove_OnNewOPCData(IiLabelXEvents_OnNewOPCDataEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);

            try
            {
                if (m_aEventSinkHelpers != null)
                {
                    int iIdx = 0;
                    int cnt = m_aEventSinkHelpers.Count;

                    while (iIdx < cnt)
                    {
                        IiLabelXEvents_SinkHelper pSinkHelper = (IiLabelXEvents_SinkHelper)m_aEventSinkHelpers[iIdx];

                        // The null check comes first, so Equals is never called on a null field
                        // belonging to a sink created for another event.
                        if ((pSinkHelper.m_OnNewOPCDataDelegate != null) && pSinkHelper.m_OnNewOPCDataDelegate.Equals(handler))
                        {
                            m_aEventSinkHelpers.RemoveAt(iIdx);
                            m_ConnectionPoint.Unadvise(pSinkHelper.m_dwCookie);

                            if (cnt <= 1)
                            {
                                System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                            }

                            break;
                        }

                        ++iIdx;
                    }
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Subscribes a handler for OnBeforeNewOPCData; like the others, it adds a new advise even
        /// if an equal handler is already subscribed.
        /// </summary>
        public void add_OnBeforeNewOPCData(IiLabelXEvents_OnBeforeNewOPCDataEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);

            try
            {
                if (m_ConnectionPoint == null)
                {
                    Init();
                }

                IiLabelXEvents_SinkHelper pSinkHelper = new IiLabelXEvents_SinkHelper();
                pSinkHelper.m_dwCookie = 0;
                m_ConnectionPoint.Advise(pSinkHelper, out pSinkHelper.m_dwCookie);
                // Only this delegate is filled in, so this sink reacts to OnBeforeNewOPCData
                // alone.
                pSinkHelper.m_OnBeforeNewOPCDataDelegate = handler;
                m_aEventSinkHelpers.Add(pSinkHelper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Removes one OnBeforeNewOPCData subscription, releasing the connection point if it was
        /// the last sink in the shared list.
        /// </summary>
        public void remove_OnBeforeNewOPCData(IiLabelXEvents_OnBeforeNewOPCDataEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);

            try
            {
                if (m_aEventSinkHelpers != null)
                {
                    int iIdx = 0;
                    int cnt = m_aEventSinkHelpers.Count;

                    while (iIdx < cnt)
                    {
                        IiLabelXEvents_SinkHelper pSinkHelper = (IiLabelXEvents_SinkHelper)m_aEventSinkHelpers[iIdx];

                        if ((pSinkHelper.m_OnBeforeNewOPCDataDelegate != null) && pSinkHelper.m_OnBeforeNewOPCDataDelegate.Equals(handler))
                        {
                            m_aEventSinkHelpers.RemoveAt(iIdx);
                            m_ConnectionPoint.Unadvise(pSinkHelper.m_dwCookie);

                            // Uses the count taken before removal; by now the list holds cnt minus
                            // one entries.
                            if (cnt <= 1)
                            {
                                System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                            }

                            break;
                        }

                        ++iIdx;
                    }
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Subscribes a key-press handler with its own sink and cookie, initialising the connection
        /// point first if no subscription exists.
        /// </summary>
        public void add_OnKeyPress(IiLabelXEvents_OnKeyPressEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);

            try
            {
                if (m_ConnectionPoint == null)
                {
                    Init();
                }

                IiLabelXEvents_SinkHelper pSinkHelper = new IiLabelXEvents_SinkHelper();
                pSinkHelper.m_dwCookie = 0;
                m_ConnectionPoint.Advise(pSinkHelper, out pSinkHelper.m_dwCookie);
                pSinkHelper.m_OnKeyPressDelegate = handler;
                m_aEventSinkHelpers.Add(pSinkHelper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Removes one key-press subscription by delegate equality; a delegate registered for a
        /// different event type is not considered here.
        /// </summary>
        public void remove_OnKeyPress(IiLabelXEvents_OnKeyPressEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);

            try
            {
                if (m_aEventSinkHelpers != null)
                {
                    int iIdx = 0;
                    int cnt = m_aEventSinkHelpers.Count;

                    while (iIdx < cnt)
                    {
                        IiLabelXEvents_SinkHelper pSinkHelper = (IiLabelXEvents_SinkHelper)m_aEventSinkHelpers[iIdx];

                        if ((pSinkHelper.m_OnKeyPressDelegate != null) && pSinkHelper.m_OnKeyPressDelegate.Equals(handler))
                        {
                            m_aEventSinkHelpers.RemoveAt(iIdx);
                            m_ConnectionPoint.Unadvise(pSinkHelper.m_dwCookie);

                            // Releasing here means that a later add_ for any event looks the
                            // connection point up again through Init.
                            if (cnt <= 1)
                            {
                                System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                            }

                            break;
                        }

                        ++iIdx;
                    }
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Subscribes a key-down handler; the steps and locking match every other add_ method in
        /// this class.
        /// </summary>
        public void add_OnKeyDown(IiLabelXEvents_OnKeyDownEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);

            try
            {
                if (m_ConnectionPoint == null)
                {
                    Init();
                }

                IiLabelXEvents_SinkHelper pSinkHelper = new IiLabelXEvents_SinkHelper();
                pSinkHelper.m_dwCookie = 0;
                m_ConnectionPoint.Advise(pSinkHelper, out pSinkHelper.m_dwCookie);
                pSinkHelper.m_OnKeyDownDelegate = handler;
                m_aEventSinkHelpers.Add(pSinkHelper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Removes one key-down subscription; calling it when nothing was ever subscribed returns
        /// immediately because the list is null.
        /// </summary>
        public void remove_OnKeyDown(IiLabelXEvents_OnKeyDownEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);

            try
            {
                if (m_aEventSinkHelpers != null)
                {
                    int iIdx = 0;
                    int cnt = m_aEventSinkHelpers.Count;

                    while (iIdx < cnt)
                    {
                        IiLabelXEvents_SinkHelper pSinkHelper = (IiLabelXEvents_SinkHelper)m_aEventSinkHelpers[iIdx];

                        if ((pSinkHelper.m_OnKeyDownDelegate != null) && pSinkHelper.m_OnKeyDownDelegate.Equals(handler))
                        {
                            m_aEventSinkHelpers.RemoveAt(iIdx);
                            m_ConnectionPoint.Unadvise(pSinkHelper.m_dwCookie);

                            if (cnt <= 1)
                            {
                                System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                            }

                            break;
                        }

                        ++iIdx;
                    }
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Subscribes a key-up handler in the same way as the other add_ methods: lock, Init if
        /// needed, Advise a new sink, then record it.
        /// </summary>
        public void add_OnKeyUp(IiLabelXEvents_OnKeyUpEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);

            try
            {
                if (m_ConnectionPoint == null)
                {
                    Init();
                }

                IiLabelXEvents_SinkHelper pSinkHelper = new IiLabelXEvents_SinkHelper();
                pSinkHelper.m_dwCookie = 0;
                m_ConnectionPoint.Advise(pSinkHelper, out pSinkHelper.m_dwCookie);
                pSinkHelper.m_OnKeyUpDelegate = handler;
                m_aEventSinkHelpers.Add(pSinkHelper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Removes one key-up subscription and, if it was the last sink of any event, tears down
        /// the connection point.
        /// </summary>
        public void remove_OnKeyUp(IiLabelXEvents_OnKeyUpEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);

            try
            {
                if (m_aEventSinkHelpers != null)
                {
                    int iIdx = 0;
                    int cnt = m_aEventSinkHelpers.Count;

                    while (iIdx < cnt)
                    {
                        IiLabelXEvents_SinkHelper pSinkHelper = (IiLabelXEvents_SinkHelper)m_aEventSinkHelpers[iIdx];

                        if ((pSinkHelper.m_OnKeyUpDelegate != null) && pSinkHelper.m_OnKeyUpDelegate.Equals(handler))
                        {
                            m_aEventSinkHelpers.RemoveAt(iIdx);
                            m_ConnectionPoint.Unadvise(pSinkHelper.m_dwCookie);

                            if (cnt <= 1)
                            {
                                System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                            }

                            break;
                        }

                        ++iIdx;
                    }
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Casts the given object to IConnectionPointContainer, so an object that does not
        /// implement that interface makes the constructor throw InvalidCastException. No connection
        /// point is looked up yet; that waits for the first add_ call.
        /// </summary>
        public IiLabelXEvents_EventProvider(object container)
        {
            m_ConnectionPointContainer = (System.Runtime.InteropServices.ComTypes.IConnectionPointContainer)container;
        }

        /// <summary>
        /// Calls Finalize directly and then tells the garbage collector not to run the finalizer
        /// for this object again.
        /// </summary>
        public void Dispose()
        {
            Finalize();
            System.GC.SuppressFinalize(this);
        }

        /// <summary>
        /// Looks up the connection point for the interface identifier built below and starts an
        /// empty sink list. Callers run it only when m_ConnectionPoint is null, and only under the
        /// instance lock.
        /// </summary>
        private void Init()
        {
            System.Runtime.InteropServices.ComTypes.IConnectionPoint tmp;
            // The 16 bytes form the interface identifier that FindConnectionPoint uses to select
            // the connection point.
            System.Guid g = new System.Guid(new byte[] { 3, 143, 143, 144, 40, 154, 172, 79, 153, 3, 211, 219, 252, 64, 204, 243 });
            // If the container cannot supply that connection point, the call throws. The exception
            // leaves m_ConnectionPoint null and passes out of the add_ method that called Init.
            m_ConnectionPointContainer.FindConnectionPoint(ref g, out tmp);
            m_ConnectionPoint = (System.Runtime.InteropServices.ComTypes.IConnectionPoint)tmp;
            m_aEventSinkHelpers = new System.Collections.ArrayList();
        }

        /// <summary>
        /// Set once by the constructor and used by Init for every lookup, including lookups after a
        /// full teardown.
        /// </summary>
        System.Runtime.InteropServices.ComTypes.IConnectionPointContainer m_ConnectionPointContainer;
        /// <summary>
        /// Holds one sink helper per active subscription across all events. It is null whenever
        /// m_ConnectionPoint is null, and both fields are set and cleared together.
        /// </summary>
        System.Collections.ArrayList m_aEventSinkHelpers;
        /// <summary>
        /// Shared by all events. It is created lazily by Init and released when the last sink is
        /// removed.
        /// </summary>
        System.Runtime.InteropServices.ComTypes.IConnectionPoint m_ConnectionPoint;
    }

    /// <summary>
    /// With no class interface generated, COM callers see this type only through the
    /// IiSliderXEvents interface it implements. FHidden marks it hidden in type information.
    /// </summary>
    [System.Runtime.InteropServices.ClassInterfaceAttribute(System.Runtime.InteropServices.ClassInterfaceType.None)]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FHidden)]
    public sealed class IiSliderXEvents_SinkHelper : IiSliderXEvents
    {
        /// <summary>
        /// One public delegate field per event, so the code that creates a sink can fill in just
        /// the one it subscribes; any field left null makes the matching callback return without
        /// doing anything.
        /// </summary>
        public IiSliderXEvents_OnKeyPressEventHandler m_OnKeyPressDelegate;
        public IiSliderXEvents_OnPositionChangeEventHandler m_OnPositionChangeDelegate;
        public IiSliderXEvents_OnCurrentMaxChangeEventHandler m_OnCurrentMaxChangeDelegate;
        public IiSliderXEvents_OnCurrentMinChangeEventHandler m_OnCurrentMinChangeDelegate;
        public IiSliderXEvents_OnClickEventHandler m_OnClickDelegate;
        public IiSliderXEvents_OnDblClickEventHandler m_OnDblClickDelegate;
        public IiSliderXEvents_OnMouseDownEventHandler m_OnMouseDownDelegate;
        public IiSliderXEvents_OnMouseMoveEventHandler m_OnMouseMoveDelegate;
        public IiSliderXEvents_OnMouseUpEventHandler m_OnMouseUpDelegate;
        public IiSliderXEvents_OnPositionUnderMinEventHandler m_OnPositionUnderMinDelegate;
        public IiSliderXEvents_OnPositionOverMaxEventHandler m_OnPositionOverMaxDelegate;
        public IiSliderXEvents_OnCustomizeTickLabelEventHandler m_OnCustomizeTickLabelDelegate;
        public IiSliderXEvents_OnPositionChangeFinishedEventHandler m_OnPositionChangeFinishedDelegate;
        public IiSliderXEvents_OnKeyDownEventHandler m_OnKeyDownDelegate;
        public IiSliderXEvents_OnKeyUpEventHandler m_OnKeyUpDelegate;
        public IiSliderXEvents_OnPositionOverLimitEventHandler m_OnPositionOverLimitDelegate;
        public IiSliderXEvents_OnPositionUnderLimitEventHandler m_OnPositionUnderLimitDelegate;
        public IiSliderXEvents_OnPositionChangeUserEventHandler m_OnPositionChangeUserDelegate;
        public IiSliderXEvents_OnNewOPCDataEventHandler m_OnNewOPCDataDelegate;
        public IiSliderXEvents_OnBeforeNewOPCDataEventHandler m_OnBeforeNewOPCDataDelegate;

        /// <summary>
        /// Holds the cookie returned when this sink is advised. It starts at 0 and is needed later
        /// to unadvise the sink.
        /// </summary>
        public int m_dwCookie;

        /// <summary>
        /// The key code is passed by ref, so a value the handler writes into pKeyAscii goes back to
        /// the COM caller.
        /// </summary>
        public void OnKeyPress(ref short pKeyAscii)
        {
            if (m_OnKeyPressDelegate != null)
            {
                m_OnKeyPressDelegate(ref pKeyAscii);
            }
        }

        /// <summary>
        /// Events without arguments forward as plain calls; the null check lets a sink made for
        /// another event ignore this one.
        /// </summary>
        public void OnPositionChange()
        {
            if (m_OnPositionChangeDelegate != null)
            {
                m_OnPositionChangeDelegate();
            }
        }

        public void OnCurrentMaxChange()
        {
            if (m_OnCurrentMaxChangeDelegate != null)
            {
                m_OnCurrentMaxChangeDelegate();
            }
        }

        public void OnCurrentMinChange()
        {
            if (m_OnCurrentMinChangeDelegate != null)
            {
                m_OnCurrentMinChangeDelegate();
            }
        }

        public void OnClick()
        {
            if (m_OnClickDelegate != null)
            {
                m_OnClickDelegate();
            }
        }

        public void OnDblClick()
        {
            if (m_OnDblClickDelegate != null)
            {
                m_OnDblClickDelegate();
            }
        }

        /// <summary>
        /// Button, Shift and the coordinates are passed to the handler unchanged; no conversion
        /// happens in the sink.
        /// </summary>
        public void OnMouseDown(short Button, short Shift, int X, int Y)
        {
            if (m_OnMouseDownDelegate != null)
            {
                m_OnMouseDownDelegate(Button, Shift, X, Y);
            }
        }

        /// <summary>
        /// Unlike OnMouseDown and OnMouseUp, this callback carries no Shift argument, and the
        /// delegate is called with three values.
        /// </summary>
        public void OnMouseMove(short Button, int X, int Y)
        {
            if (m_OnMouseMoveDelegate != null)
            {
                m_OnMouseMoveDelegate(Button, X, Y);
            }
        }

        public void OnMouseUp(short Button, short Shift, int X, int Y)
        {
            if (m_OnMouseUpDelegate != null)
            {
                m_OnMouseUpDelegate(Button, Shift, X, Y);
            }
        }

        public void OnPositionUnderMin()
        {
            if (m_OnPositionUnderMinDelegate != null)
            {
                m_OnPositionUnderMinDelegate();
            }
        }

        public void OnPositionOverMax()
        {
            if (m_OnPositionOverMaxDelegate != null)
            {
                m_OnPositionOverMaxDelegate();
            }
        }

        /// <summary>
        /// pLabel is passed by ref, so the handler can replace the label text for the given Tick
        /// and the new string goes back to the caller.
        /// </summary>
        public void OnCustomizeTickLabel(int Tick, ref string pLabel)
        {
            if (m_OnCustomizeTickLabelDelegate != null)
            {
                m_OnCustomizeTickLabelDelegate(Tick, ref pLabel);
            }
        }

        public void OnPositionChangeFinished()
        {
            if (m_OnPositionChangeFinishedDelegate != null)
            {
                m_OnPositionChangeFinishedDelegate();
            }
        }

        /// <summary>
        /// pKeyCode is by ref and Shift by value, so only the key code can be changed by the
        /// handler.
        /// </summary>
        public void OnKeyDown(ref short pKeyCode, short Shift)
        {
            if (m_OnKeyDownDelegate != null)
            {
                m_OnKeyDownDelegate(ref pKeyCode, Shift);
            }
        }

        public void OnKeyUp(ref short pKeyCode, short Shift)
        {
            if (m_OnKeyUpDelegate != null)
            {
                m_OnKeyUpDelegate(ref pKeyCode, Shift);
            }
        }

        /// <summary>
        /// iSliderNr is forwarded unchanged; the same shape is used by OnPositionUnderLimit below.
        /// </summary>
        public void OnPositionOverLimit(int iSliderNr)
        {
            if (m_OnPositionOverLimitDelegate != null)
            {
                m_OnPositionOverLimitDelegate(iSliderNr);
            }
        }

        public void OnPositionUnderLimit(int iSliderNr)
        {
            if (m_OnPositionUnderLimitDelegate != null)
            {
                m_OnPositionUnderLimitDelegate(iSliderNr);
            }
        }

        public void OnPositionChangeUser()
        {
            if (m_OnPositionChangeUserDelegate != null)
            {
                m_OnPositionChangeUserDelegate();
            }
        }

        public void OnNewOPCData(int ItemHandle)
        {
            if (m_OnNewOPCDataDelegate != null)
            {
                m_OnNewOPCDataDelegate(ItemHandle);
            }
        }

        /// <summary>
        /// pValue is passed by ref, so a handler can replace the value object before the caller
        /// continues; ItemHandle is passed through unchanged.
        /// </summary>
        public void OnBeforeNewOPCData(int ItemHandle, ref object pValue)
        {
            if (m_OnBeforeNewOPCDataDelegate != null)
            {
                m_OnBeforeNewOPCDataDelegate(ItemHandle, ref pValue);
            }
        }

        /// <summary>
        /// The constructor is internal, so only code in this assembly can create sinks. It starts
        /// every delegate field as null and the cookie at 0, so a fresh sink ignores every callback
        /// until one field is assigned.
        /// </summary>
        internal IiSliderXEvents_SinkHelper()
        {
            m_dwCookie = 0;
            m_OnKeyPressDelegate = null;
            m_OnPositionChangeDelegate = null;
            m_OnCurrentMaxChangeDelegate = null;
            m_OnCurrentMinChangeDelegate = null;
            m_OnClickDelegate = null;
            m_OnDblClickDelegate = null;
            m_OnMouseDownDelegate = null;
            m_OnMouseMoveDelegate = null;
            m_OnMouseUpDelegate = null;
            m_OnPositionUnderMinDelegate = null;
            m_OnPositionOverMaxDelegate = null;
            m_OnCustomizeTickLabelDelegate = null;
            m_OnPositionChangeFinishedDelegate = null;
            m_OnKeyDownDelegate = null;
            m_OnKeyUpDelegate = null;
            m_OnPositionOverLimitDelegate = null;
            m_OnPositionUnderLimitDelegate = null;
            m_OnPositionChangeUserDelegate = null;
            m_OnNewOPCDataDelegate = null;
            m_OnBeforeNewOPCDataDelegate = null;
        }
    }
}

/*
 * Connects managed handlers to a COM event source through the connection-point protocol. The
 * constructor only stores the source as an IConnectionPointContainer. The first add_ call runs
 * Init, which finds the connection point for one outgoing interface and creates the shared list of
 * sink helpers. Each add_ method creates a fresh _DAX_UGEvents_SinkHelper, advises it on that
 * connection point, stores the returned cookie and the handler in the helper's field for that
 * event, and appends it to the list. Each remove_ method finds the first helper whose field for
 * that event equals the handler and unadvises it; when that was the last helper in the list, it
 * releases the connection point and resets both fields so the next add_ starts over through Init.
 * Every add_ and remove_ method holds the monitor on this instance, so the list and the connection
 * point are changed by one caller at a time.
 */
namespace QuataLia {
    internal sealed partial class _DAX_UGEvents_EventProvider : _DAX_UGEvents_Event, System.IDisposable {
        /// <summary>
        /// The event source seen through IConnectionPointContainer. Only the constructor sets it,
        /// and it is never cleared. Init queries it again each time the connection has to be
        /// rebuilt after the last helper was removed.
        /// </summary>
        private System.Runtime.InteropServices.ComTypes.IConnectionPointContainer m_ConnectionPointContainer;
        /// <summary>
        /// Every sink helper currently advised, across all events, in the order the add_ methods
        /// appended them. It stays null until the first add_ runs Init, and it goes back to null
        /// when a remove_ takes out the only remaining helper; remove_ methods treat null as
        /// nothing to remove.
        /// </summary>
        private System.Collections.ArrayList m_aEventSinkHelpers;
        /// <summary>
        /// The single connection point that all helpers are advised on. The add_ methods read a
        /// null value as the signal to call Init; remove_ methods release it and null it together
        /// with the helper list.
        /// </summary>
        private System.Runtime.InteropServices.ComTypes.IConnectionPoint m_ConnectionPoint;
        /// <summary>
        /// Looks up the connection point and starts an empty helper list. Callers run it while
        /// holding the monitor and only when m_ConnectionPoint is null, so it never replaces a live
        /// connection.
        /// </summary>
        private void Init() {
            System.Runtime.InteropServices.ComTypes.IConnectionPoint connectionPoint = null;
            System.Guid eventsIid;
            // The 16 bytes form the interface identifier of the outgoing interface whose
            // connection point is requested. Guid(byte[]) accepts only an array of exactly 16
            // bytes and throws for any other length.
            byte[] iidBytes = new byte[16] { 215, 95, 45, 47, 243, 78, 209, 17, 156, 248, 0, 128, 200, 63, 113, 47 };
            eventsIid = new System.Guid(iidBytes);
            // FindConnectionPoint takes the identifier by reference and returns the matching point
            // through the out parameter. If the source reports a failure, it arrives as an
            // exception, m_ConnectionPoint stays null, and the calling add_ method's finally block
            // still releases the monitor.
            m_ConnectionPointContainer.FindConnectionPoint(ref eventsIid, out connectionPoint);
            m_ConnectionPoint = (System.Runtime.InteropServices.ComTypes.IConnectionPoint)connectionPoint;
            // Init creates a new list every time it runs, so helpers from an earlier connection
            // are never carried into a new one. The list is assigned after the connection point,
            // and add_ uses both right after Init returns.
            m_aEventSinkHelpers = new System.Collections.ArrayList();
        }
        /// <summary>
        /// Subscribes one handler to OnCBRClicked by giving it its own advised sink helper. Two
        /// calls with the same handler create two helpers with two cookies, and one call to
        /// remove_OnCBRClicked takes away only one of them.
        /// </summary>
        public void add_OnCBRClicked(_DAX_UGEvents_OnCBRClickedEventHandler handler) {
            // Monitor.Enter paired with Exit in the finally block locks the same way as a lock
            // statement on this. It keeps one caller's Init, Advise and list update from
            // interleaving with another add_ or remove_ call on the same provider.
            System.Threading.Monitor.Enter(this);
            try {
                // The connection is set up lazily. The first subscription, or the first one after
                // the last helper was removed, rebuilds the connection point and the list through
                // Init.
                if (m_ConnectionPoint == null) {
                    Init();
                }
                // Each subscription gets a fresh helper; this file never reuses a helper across
                // handlers or events, and it sets only one delegate field on each.
                _DAX_UGEvents_SinkHelper sinkHelper = new _DAX_UGEvents_SinkHelper();
                int cookie = 0;
                // Advise registers the helper with the source and returns, through the out
                // parameter, the cookie that identifies this registration. If Advise throws, the
                // helper is never stored.
                m_ConnectionPoint.Advise(sinkHelper, out cookie);
                // The cookie is kept on the helper because Unadvise in remove_OnCBRClicked needs
                // it to cancel this exact registration and no other.
                sinkHelper.m_dwCookie = cookie;
                // Only the OnCBRClicked field is filled. remove_OnCBRClicked finds the helper by
                // this field, so a helper is matched only by the remove_ method for its own event.
                sinkHelper.m_OnCBRClickedDelegate = handler;
                // The helper is appended only after Advise has returned, so every list entry has
                // an advisory and a stored cookie.
                m_aEventSinkHelpers.Add(sinkHelper);
            } finally {
                // This runs even when Init or Advise throws, so a failed subscription never leaves
                // the monitor held.
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Unsubscribes one matching OnCBRClicked handler. It scans the shared list from the front,
        /// removes the first helper whose OnCBRClicked field equals the handler, and stops. A
        /// handler that was never added, or a call made before any add_, changes nothing.
        /// </summary>
        public void remove_OnCBRClicked(_DAX_UGEvents_OnCBRClickedEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                // A null list means either no connection was made yet or the last helper was
                // already removed, so there is nothing to unadvise.
                if (m_aEventSinkHelpers != null) {
                    // The count is read once before the loop. This is sound because the loop
                    // breaks right after its single RemoveAt, so the shortened list is never
                    // indexed with the old bound.
                    int count = m_aEventSinkHelpers.Count;
                    int index = 0;
                    // The do-while loop runs its body before testing, so this guard keeps an empty
                    // list from being indexed at position 0.
                    if (0 < count)
                        do {
                            _DAX_UGEvents_SinkHelper sinkHelper = (_DAX_UGEvents_SinkHelper)m_aEventSinkHelpers[index];
                            // Helpers created by other add_ methods leave this field null and are
                            // skipped, so only OnCBRClicked subscriptions can match here.
                            if (sinkHelper.m_OnCBRClickedDelegate != null) {
                                // Delegate Equals compares the target object and the method, so a
                                // delegate created anew from the same instance method still
                                // matches the one that was added.
                                if (sinkHelper.m_OnCBRClickedDelegate.Equals(handler))
                                {
                                    // The entry is taken out of the list first, and then its
                                    // registration is cancelled with the cookie the add_ method
                                    // saved.
                                    m_aEventSinkHelpers.RemoveAt(index);
                                    m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
                                    // count holds the size before removal, so this break keeps the
                                    // connection open whenever any other helper, for any event, is
                                    // still in the list. Example: with helpers for OnGetCell and
                                    // OnCBRClicked in the list, count is 2; the match is removed
                                    // and the method returns with the connection point still open.
                                    if (count > 1) break;
                                    // This is reached only when the list held just this one helper
                                    // (count 1). The runtime wrapper for the connection point is
                                    // released and both fields are set to null, so the next add_
                                    // call runs Init and gets a fresh connection point and list.
                                    System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                                    m_ConnectionPoint = null;
                                    m_aEventSinkHelpers = null;
                                    break;
                                }
                            }
                            // Only a non-matching helper advances the index; a match always leaves
                            // the loop through one of the two breaks.
                            index++;
                        } while (index < count);
                }
            } finally {
                // The monitor is released even if Unadvise or ReleaseComObject throws.
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Subscribes a handler to OnCBDClicked. Init runs first if no connection exists, then a
        /// new helper is advised and its cookie and m_OnCBDClickedDelegate are set before the
        /// helper joins the shared list.
        /// </summary>
        public void add_OnCBDClicked(_DAX_UGEvents_OnCBDClickedEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if (m_ConnectionPoint == null) {
                    Init();
                }
                _DAX_UGEvents_SinkHelper sinkHelper = new _DAX_UGEvents_SinkHelper();
                int cookie = 0;
                m_ConnectionPoint.Advise(sinkHelper, out cookie);
                sinkHelper.m_dwCookie = cookie;
                // This field is what remove_OnCBDClicked compares against, so the handler stored
                // here must be the same delegate, by Equals, that is later passed in for removal.
                sinkHelper.m_OnCBDClickedDelegate = handler;
                m_aEventSinkHelpers.Add(sinkHelper);
            } finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Removes the first helper whose m_OnCBDClickedDelegate equals the handler. Example: the
        /// list holds [OnCBDClicked h, OnSetCell g] and h is passed; index 0 matches, it is removed
        /// and unadvised, and since count was 2 the connection point and the remaining helper stay
        /// in place.
        /// </summary>
        public void remove_OnCBDClicked(_DAX_UGEvents_OnCBDClickedEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if (m_aEventSinkHelpers != null) {
                    int count = m_aEventSinkHelpers.Count;
                    int index = 0;
                    if (0 < count)
                        do {
                            _DAX_UGEvents_SinkHelper sinkHelper = (_DAX_UGEvents_SinkHelper)m_aEventSinkHelpers[index];
                            if (sinkHelper.m_OnCBDClickedDelegate != null) {
                                if (sinkHelper.m_OnCBDClickedDelegate.Equals(handler))
                                {
                                    m_aEventSinkHelpers.RemoveAt(index);
                                    m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
                                    if (count > 1) break;
                                    System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                                    m_ConnectionPoint = null;
                                    m_aEventSinkHelpers = null;
                                    break;
                                }
                            }
                            index++;
                        } while (index < count);
                }
            } finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Subscribes a handler to OnGetCell. Each call advises its own helper, so the source holds
        /// as many OnGetCell registrations as there are calls that have not yet been matched by
        /// remove_OnGetCell.
        /// </summary>
        public void add_OnGetCell(_DAX_UGEvents_OnGetCellEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if (m_ConnectionPoint == null) {
                    Init();
                }
                _DAX_UGEvents_SinkHelper sinkHelper = new _DAX_UGEvents_SinkHelper();
                int cookie = 0;
                m_ConnectionPoint.Advise(sinkHelper, out cookie);
                sinkHelper.m_dwCookie = cookie;
                // m_OnGetCellDelegate is the only delegate field this method sets. A helper found
                // by remove_OnGetCell therefore always came from this method.
                sinkHelper.m_OnGetCellDelegate = handler;
                m_aEventSinkHelpers.Add(sinkHelper);
            } finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Removes one OnGetCell subscription. If the handler was added twice, only the earlier
        /// helper, the one with the lower list index, is removed per call; the later one stays
        /// advised until a second call.
        /// </summary>
        public void remove_OnGetCell(_DAX_UGEvents_OnGetCellEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if (m_aEventSinkHelpers != null) {
                    int count = m_aEventSinkHelpers.Count;
                    int index = 0;
                    if (0 < count)
                        do {
                            _DAX_UGEvents_SinkHelper sinkHelper = (_DAX_UGEvents_SinkHelper)m_aEventSinkHelpers[index];
                            if (sinkHelper.m_OnGetCellDelegate != null) {
                                if (sinkHelper.m_OnGetCellDelegate.Equals(handler))
                                {
                                    m_aEventSinkHelpers.RemoveAt(index);
                                    m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
                                    if (count > 1) break;
                                    System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                                    m_ConnectionPoint = null;
                                    m_aEventSinkHelpers = null;
                                    break;
                                }
                            }
                            index++;
                        } while (index < count);
                }
            } finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Subscribes a handler to OnSetCell. While the connection point is null the method first
        /// rebuilds it, so a subscription made after every earlier handler was removed works the
        /// same as the very first one.
        /// </summary>
        public void add_OnSetCell(_DAX_UGEvents_OnSetCellEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if (m_ConnectionPoint == null) {
                    Init();
                }
                _DAX_UGEvents_SinkHelper sinkHelper = new _DAX_UGEvents_SinkHelper();
                int cookie = 0;
                m_ConnectionPoint.Advise(sinkHelper, out cookie);
                sinkHelper.m_dwCookie = cookie;
                // Storing the handler after Advise means the cookie and delegate belong to a
                // helper already registered with the source.
                sinkHelper.m_OnSetCellDelegate = handler;
                m_aEventSinkHelpers.Add(sinkHelper);
            } finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Removes the first helper whose m_OnSetCellDelegate equals the handler. Helpers for other
        /// events sit in the same list and only add to count, which matters for the teardown test
        /// after a match.
        /// </summary>
        public void remove_OnSetCell(_DAX_UGEvents_OnSetCellEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if (m_aEventSinkHelpers != null) {
                    int count = m_aEventSinkHelpers.Count;
                    int index = 0;
                    if (0 < count)
                        do {
                            _DAX_UGEvents_SinkHelper sinkHelper = (_DAX_UGEvents_SinkHelper)m_aEventSinkHelpers[index];
                            if (sinkHelper.m_OnSetCellDelegate != null) {
                                if (sinkHelper.m_OnSetCellDelegate.Equals(handler))
                                {
                                    m_aEventSinkHelpers.RemoveAt(index);
                                    m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
                                    if (count > 1) break;
                                    System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                                    m_ConnectionPoint = null;
                                    m_aEventSinkHelpers = null;
                                    break;
                                }
                            }
                            index++;
                        } while (index < count);
                }
            } finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Subscribes a handler to OnCellTypeNotify with a fresh helper and its own cookie. The
        /// monitor keeps a concurrent remove_ from tearing down the connection point between the
        /// null check and Advise.
        /// </summary>
        public void add_OnCellTypeNotify(_DAX_UGEvents_OnCellTypeNotifyEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if (m_ConnectionPoint == null) {
                    Init();
                }
                _DAX_UGEvents_SinkHelper sinkHelper = new _DAX_UGEvents_SinkHelper();
                int cookie = 0;
                m_ConnectionPoint.Advise(sinkHelper, out cookie);
                sinkHelper.m_dwCookie = cookie;
                // Only m_OnCellTypeNotifyDelegate is filled on this helper; its other delegate
                // fields are never set in this file.
                sinkHelper.m_OnCellTypeNotifyDelegate = handler;
                m_aEventSinkHelpers.Add(sinkHelper);
            } finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Removes one OnCellTypeNotify subscription. Example: the list holds one helper, for this
        /// handler, so count is 1; it is removed and unadvised, the break on count &gt; 1 is not
        /// taken, and the connection point is released and both fields are nulled.
        /// </summary>
        public void remove_OnCellTypeNotify(_DAX_UGEvents_OnCellTypeNotifyEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if (m_aEventSinkHelpers != null) {
                    int count = m_aEventSinkHelpers.Count;
                    int index = 0;
                    if (0 < count)
                        do {
                            _DAX_UGEvents_SinkHelper sinkHelper = (_DAX_UGEvents_SinkHelper)m_aEventSinkHelpers[index];
                            if (sinkHelper.m_OnCellTypeNotifyDelegate != null) {
                                if (sinkHelper.m_OnCellTypeNotifyDelegate.Equals(handler))
                                {
                                    m_aEventSinkHelpers.RemoveAt(index);
                                    m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
                                    if (count > 1) break;
                                    System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                                    m_ConnectionPoint = null;
                                    m_aEventSinkHelpers = null;
                                    break;
                                }
                            }
                            index++;
                        } while (index < count);
                }
            } finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Subscribes a handler to OnEditStart. If Advise throws, nothing is appended, and the
        /// exception propagates to the caller after the finally block releases the monitor.
        /// </summary>
        public void add_OnEditStart(_DAX_UGEvents_OnEditStartEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if (m_ConnectionPoint == null) {
                    Init();
                }
                _DAX_UGEvents_SinkHelper sinkHelper = new _DAX_UGEvents_SinkHelper();
                int cookie = 0;
                m_ConnectionPoint.Advise(sinkHelper, out cookie);
                sinkHelper.m_dwCookie = cookie;
                // remove_OnEditStart looks for a helper by this field alone, so a handler added
                // here cannot be removed through any other remove_ method.
                sinkHelper.m_OnEditStartDelegate = handler;
                m_aEventSinkHelpers.Add(sinkHelper);
            } finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Removes the first matching OnEditStart helper. A null list, an empty list, or no match
        /// all leave the method without any COM call.
        /// </summary>
        public void remove_OnEditStart(_DAX_UGEvents_OnEditStartEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if (m_aEventSinkHelpers != null) {
                    int count = m_aEventSinkHelpers.Count;
                    int index = 0;
                    if (0 < count)
                        do {
                            _DAX_UGEvents_SinkHelper sinkHelper = (_DAX_UGEvents_SinkHelper)m_aEventSinkHelpers[index];
                            if (sinkHelper.m_OnEditStartDelegate != null) {
                                if (sinkHelper.m_OnEditStartDelegate.Equals(handler))
                                {
                                    m_aEventSinkHelpers.RemoveAt(index);
                                    m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
                                    if (count > 1) break;
                                    System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                                    m_ConnectionPoint = null;
                                    m_aEventSinkHelpers = null;
                                    break;
                                }
                            }
                            index++;
                        } while (index < count);
                }
            } finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Subscribes a handler to OnKeyDown. Each call appends to the end of the shared list, so
        /// the list order records the subscription order across all events.
        /// </summary>
        public void add_OnKeyDown(_DAX_UGEvents_OnKeyDownEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if (m_ConnectionPoint == null) {
                    Init();
                }
                _DAX_UGEvents_SinkHelper sinkHelper = new _DAX_UGEvents_SinkHelper();
                int cookie = 0;
                m_ConnectionPoint.Advise(sinkHelper, out cookie);
                sinkHelper.m_dwCookie = cookie;
                // m_OnKeyDownDelegate is the field remove_OnKeyDown tests, first for null and then
                // with Equals.
                sinkHelper.m_OnKeyDownDelegate = handler;
                m_aEventSinkHelpers.Add(sinkHelper);
            } finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Removes one OnKeyDown subscription. Example: the list is [OnHint a, OnKeyDown k,
        /// OnKeyDown k]; index 0 is skipped because its OnKeyDown field is null, and index 1
        /// matches and is removed, leaving [OnHint a, OnKeyDown k] advised.
        /// </summary>
        public void remove_OnKeyDown(_DAX_UGEvents_OnKeyDownEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if (m_aEventSinkHelpers != null) {
                    int count = m_aEventSinkHelpers.Count;
                    int index = 0;
                    if (0 < count)
                        do {
                            _DAX_UGEvents_SinkHelper sinkHelper = (_DAX_UGEvents_SinkHelper)m_aEventSinkHelpers[index];
                            if (sinkHelper.m_OnKeyDownDelegate != null) {
                                if (sinkHelper.m_OnKeyDownDelegate.Equals(handler))
                                {
                                    m_aEventSinkHelpers.RemoveAt(index);
                                    m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
                                    if (count > 1) break;
                                    System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                                    m_ConnectionPoint = null;
                                    m_aEventSinkHelpers = null;
                                    break;
                                }
                            }
                            index++;
                        } while (index < count);
                }
            } finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Subscribes a handler to OnEditContinue. Passing the same handler twice is allowed and
        /// produces two separate advisories with different cookies.
        /// </summary>
        public void add_OnEditContinue(_DAX_UGEvents_OnEditContinueEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if (m_ConnectionPoint == null) {
                    Init();
                }
                _DAX_UGEvents_SinkHelper sinkHelper = new _DAX_UGEvents_SinkHelper();
                int cookie = 0;
                m_ConnectionPoint.Advise(sinkHelper, out cookie);
                sinkHelper.m_dwCookie = cookie;
                // The handler goes into m_OnEditContinueDelegate. A null handler is stored as
                // null, and remove_OnEditContinue skips helpers whose field is null, so passing
                // null there matches nothing.
                sinkHelper.m_OnEditContinueDelegate = handler;
                m_aEventSinkHelpers.Add(sinkHelper);
            } finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Removes one OnEditContinue subscription by Equals on m_OnEditContinueDelegate,
        /// unadvising with the cookie stored when it was added.
        /// </summary>
        public void remove_OnEditContinue(_DAX_UGEvents_OnEditContinueEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if (m_aEventSinkHelpers != null) {
                    int count = m_aEventSinkHelpers.Count;
                    int index = 0;
                    if (0 < count)
                        do {
                            _DAX_UGEvents_SinkHelper sinkHelper = (_DAX_UGEvents_SinkHelper)m_aEventSinkHelpers[index];
                            if (sinkHelper.m_OnEditContinueDelegate != null) {
                                if (sinkHelper.m_OnEditContinueDelegate.Equals(handler))
                                {
                                    m_aEventSinkHelpers.RemoveAt(index);
                                    m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
                                    if (count > 1) break;
                                    System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                                    m_ConnectionPoint = null;
                                    m_aEventSinkHelpers = null;
                                    break;
                                }
                            }
                            index++;
                        } while (index < count);
                }
            } finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Subscribes a handler to OnMenuCommand. Init is called only from inside the monitor, so
        /// two concurrent first subscriptions cannot each create their own connection point.
        /// </summary>
        public void add_OnMenuCommand(_DAX_UGEvents_OnMenuCommandEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if (m_ConnectionPoint == null) {
                    Init();
                }
                _DAX_UGEvents_SinkHelper sinkHelper = new _DAX_UGEvents_SinkHelper();
                int cookie = 0;
                m_ConnectionPoint.Advise(sinkHelper, out cookie);
                sinkHelper.m_dwCookie = cookie;
                // The helper carries the handler in m_OnMenuCommandDelegate and the cookie in
                // m_dwCookie; both are needed together when it is removed.
                sinkHelper.m_OnMenuCommandDelegate = handler;
                m_aEventSinkHelpers.Add(sinkHelper);
            } finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Removes one OnMenuCommand subscription. Teardown depends on the total number of helpers,
        /// not on how many OnMenuCommand handlers remain, so removing the last OnMenuCommand
        /// handler keeps the connection if any other event still has one.
        /// </summary>
        public void remove_OnMenuCommand(_DAX_UGEvents_OnMenuCommandEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if (m_aEventSinkHelpers != null) {
                    int count = m_aEventSinkHelpers.Count;
                    int index = 0;
                    if (0 < count)
                        do {
                            _DAX_UGEvents_SinkHelper sinkHelper = (_DAX_UGEvents_SinkHelper)m_aEventSinkHelpers[index];
                            if (sinkHelper.m_OnMenuCommandDelegate != null) {
                                if (sinkHelper.m_OnMenuCommandDelegate.Equals(handler))
                                {
                                    m_aEventSinkHelpers.RemoveAt(index);
                                    m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
                                    if (count > 1) break;
                                    System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                                    m_ConnectionPoint = null;
                                    m_aEventSinkHelpers = null;
                                    break;
                                }
                            }
                            index++;
                        } while (index < count);
                }
            } finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Subscribes a handler to OnHint with a fresh helper advised on the shared connection
        /// point.
        /// </summary>
        public void add_OnHint(_DAX_UGEvents_OnHintEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if (m_ConnectionPoint == null) {
                    Init();
                }
                _DAX_UGEvents_SinkHelper sinkHelper = new _DAX_UGEvents_SinkHelper();
                int cookie = 0;
                m_ConnectionPoint.Advise(sinkHelper, out cookie);
                sinkHelper.m_dwCookie = cookie;
                // Only m_OnHintDelegate is set here, which ties this helper to remove_OnHint.
                sinkHelper.m_OnHintDelegate = handler;
                m_aEventSinkHelpers.Add(sinkHelper);
            } finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Removes one OnHint subscription. Because the search stops at the first match, removal
        /// order for a repeated handler follows the order of the add_OnHint calls.
        /// </summary>
        public void remove_OnHint(_DAX_UGEvents_OnHintEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if (m_aEventSinkHelpers != null) {
                    int count = m_aEventSinkHelpers.Count;
                    int index = 0;
                    if (0 < count)
                        do {
                            _DAX_UGEvents_SinkHelper sinkHelper = (_DAX_UGEvents_SinkHelper)m_aEventSinkHelpers[index];
                            if (sinkHelper.m_OnHintDelegate != null) {
                                if (sinkHelper.m_OnHintDelegate.Equals(handler))
                                {
                                    m_aEventSinkHelpers.RemoveAt(index);
                                    m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
                                    if (count > 1) break;
                                    System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                                    m_ConnectionPoint = null;
                                    m_aEventSinkHelpers = null;
                                    break;
                                }
                            }
                            index++;
                        } while (index < count);
                }
            } finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Subscribes a handler to OnTabSelected. The connection point found by Init serves every
        /// event, so this adds one more advisory on the same point rather than opening a new one.
        /// </summary>
        public void add_OnTabSelected(_DAX_UGEvents_OnTabSelectedEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if (m_ConnectionPoint == null) {
                    Init();
                }
                _DAX_UGEvents_SinkHelper sinkHelper = new _DAX_UGEvents_SinkHelper();
                int cookie = 0;
                m_ConnectionPoint.Advise(sinkHelper, out cookie);
                sinkHelper.m_dwCookie = cookie;
                // m_OnTabSelectedDelegate receives the handler; remove_OnTabSelected compares
                // against it with Equals.
                sinkHelper.m_OnTabSelectedDelegate = handler;
                m_aEventSinkHelpers.Add(sinkHelper);
            } finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Removes one OnTabSelected subscription. Example: list [OnTabSelected t] with t passed;
        /// count 1, the match at index 0 is removed and unadvised, then the connection point is
        /// released, so a later add_ for any event calls Init again.
        /// </summary>
        public void remove_OnTabSelected(_DAX_UGEvents_OnTabSelectedEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if (m_aEventSinkHelpers != null) {
                    int count = m_aEventSinkHelpers.Count;
                    int index = 0;
                    if (0 < count)
                        do {
                            _DAX_UGEvents_SinkHelper sinkHelper = (_DAX_UGEvents_SinkHelper)m_aEventSinkHelpers[index];
                            if (sinkHelper.m_OnTabSelectedDelegate != null) {
                                if (sinkHelper.m_OnTabSelectedDelegate.Equals(handler))
                                {
                                    m_aEventSinkHelpers.RemoveAt(index);
                                    m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
                                    if (count > 1) break;
                                    System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                                    m_ConnectionPoint = null;
                                    m_aEventSinkHelpers = null;
                                    break;
                                }
                            }
                            index++;
                        } while (index < count);
                }
            } finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Subscribes a handler to OnCharDown. The cookie is written back to the helper immediately
        /// after Advise so that the helper can always be unadvised later.
        /// </summary>
        public void add_OnCharDown(_DAX_UGEvents_OnCharDownEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if (m_ConnectionPoint == null) {
                    Init();
                }
                _DAX_UGEvents_SinkHelper sinkHelper = new _DAX_UGEvents_SinkHelper();
                int cookie = 0;
                m_ConnectionPoint.Advise(sinkHelper, out cookie);
                sinkHelper.m_dwCookie = cookie;
                // The handler is stored in m_OnCharDownDelegate, the only field remove_OnCharDown
                // inspects.
                sinkHelper.m_OnCharDownDelegate = handler;
                m_aEventSinkHelpers.Add(sinkHelper);
            } finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Removes one OnCharDown subscription. A handler that was added through a different add_
        /// method does not match, because only m_OnCharDownDelegate is compared.
        /// </summary>
        public void remove_OnCharDown(_DAX_UGEvents_OnCharDownEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if (m_aEventSinkHelpers != null) {
                    int count = m_aEventSinkHelpers.Count;
                    int index = 0;
                    if (0 < count)
                        do {
                            _DAX_UGEvents_SinkHelper sinkHelper = (_DAX_UGEvents_SinkHelper)m_aEventSinkHelpers[index];
                            if (sinkHelper.m_OnCharDownDelegate != null) {
                                if (sinkHelper.m_OnCharDownDelegate.Equals(handler))
                                {
                                    m_aEventSinkHelpers.RemoveAt(index);
                                    m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
                                    if (count > 1) break;
                                    System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                                    m_ConnectionPoint = null;
                                    m_aEventSinkHelpers = null;
                                    break;
                                }
                            }
                            index++;
                        } while (index < count);
                }
            } finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Subscribes a handler to OnEditVerify. Init runs only while m_ConnectionPoint is null;
        /// otherwise the existing connection point and list are reused.
        /// </summary>
        public void add_OnEditVerify(_DAX_UGEvents_OnEditVerifyEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if (m_ConnectionPoint == null) {
                    Init();
                }
                _DAX_UGEvents_SinkHelper sinkHelper = new _DAX_UGEvents_SinkHelper();
                int cookie = 0;
                m_ConnectionPoint.Advise(sinkHelper, out cookie);
                sinkHelper.m_dwCookie = cookie;
                // m_OnEditVerifyDelegate holds the handler for later matching in
                // remove_OnEditVerify.
                sinkHelper.m_OnEditVerifyDelegate = handler;
                m_aEventSinkHelpers.Add(sinkHelper);
            } finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Removes one OnEditVerify subscription, taking the helper out of the list and then
        /// calling Unadvise with its saved cookie.
        /// </summary>
        public void remove_OnEditVerify(_DAX_UGEvents_OnEditVerifyEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if (m_aEventSinkHelpers != null) {
                    int count = m_aEventSinkHelpers.Count;
                    int index = 0;
                    if (0 < count)
                        do {
                            _DAX_UGEvents_SinkHelper sinkHelper = (_DAX_UGEvents_SinkHelper)m_aEventSinkHelpers[index];
                            if (sinkHelper.m_OnEditVerifyDelegate != null) {
                                if (sinkHelper.m_OnEditVerifyDelegate.Equals(handler))
                                {
                                    m_aEventSinkHelpers.RemoveAt(index);
                                    m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
                                    if (count > 1) break;
                                    System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                                    m_ConnectionPoint = null;
                                    m_aEventSinkHelpers = null;
                                    break;
                                }
                            }
                            index++;
                        } while (index < count);
                }
            } finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Subscribes a handler to OnEditFinish. As with every add_ method, the monitor is held
        /// from the null check through the append.
        /// </summary>
        public void add_OnEditFinish(_DAX_UGEvents_OnEditFinishEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if (m_ConnectionPoint == null) {
                    Init();
                }
                _DAX_UGEvents_SinkHelper sinkHelper = new _DAX_UGEvents_SinkHelper();
                int cookie = 0;
                m_ConnectionPoint.Advise(sinkHelper, out cookie);
                sinkHelper.m_dwCookie = cookie;
                // The handler is placed in m_OnEditFinishDelegate; remove_OnEditFinish tests this
                // field for null and then compares it with Equals.
                sinkHelper.m_OnEditFinishDelegate = handler;
                m_aEventSinkHelpers.Add(sinkHelper);
            } finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Removes one OnEditFinish subscription. If other helpers exist, count is at least 2 and
        /// the method returns right after Unadvise, leaving the connection point in place.
        /// </summary>
        public void remove_OnEditFinish(_DAX_UGEvents_OnEditFinishEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if (m_aEventSinkHelpers != null) {
                    int count = m_aEventSinkHelpers.Count;
                    int index = 0;
                    if (0 < count)
                        do {
                            _DAX_UGEvents_SinkHelper sinkHelper = (_DAX_UGEvents_SinkHelper)m_aEventSinkHelpers[index];
                            if (sinkHelper.m_OnEditFinishDelegate != null) {
                                if (sinkHelper.m_OnEditFinishDelegate.Equals(handler))
                                {
                                    m_aEventSinkHelpers.RemoveAt(index);
                                    m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
                                    if (count > 1) break;
                                    System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                                    m_ConnectionPoint = null;
                                    m_aEventSinkHelpers = null;
                                    break;
                                }
                            }
                            index++;
                        } while (index < count);
                }
            } finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Subscribes a handler to OnMenuStart with its own helper and cookie, appended after any
        /// helpers added earlier.
        /// </summary>
        public void add_OnMenuStart(_DAX_UGEvents_OnMenuStartEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if (m_ConnectionPoint == null) {
                    Init();
                }
                _DAX_UGEvents_SinkHelper sinkHelper = new _DAX_UGEvents_SinkHelper();
                int cookie = 0;
                m_ConnectionPoint.Advise(sinkHelper, out cookie);
                sinkHelper.m_dwCookie = cookie;
                // Only m_OnMenuStartDelegate is assigned, so this helper is invisible to every
                // other remove_ method.
                sinkHelper.m_OnMenuStartDelegate = handler;
                m_aEventSinkHelpers.Add(sinkHelper);
            } finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Removes one OnMenuStart subscription. Example: list [OnMenuStart m, OnMenuStart m]; the
        /// first call removes index 0 (count 2, connection kept), and a second call sees count 1,
        /// removes the remaining helper and releases the connection point.
        /// </summary>
        public void remove_OnMenuStart(_DAX_UGEvents_OnMenuStartEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if (m_aEventSinkHelpers != null) {
                    int count = m_aEventSinkHelpers.Count;
                    int index = 0;
                    if (0 < count)
                        do {
                            _DAX_UGEvents_SinkHelper sinkHelper = (_DAX_UGEvents_SinkHelper)m_aEventSinkHelpers[index];
                            if (sinkHelper.m_OnMenuStartDelegate != null) {
                                if (sinkHelper.m_OnMenuStartDelegate.Equals(handler))
                                {
                                    m_aEventSinkHelpers.RemoveAt(index);
                                    m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
                                    if (count > 1) break;
                                    System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                                    m_ConnectionPoint = null;
                                    m_aEventSinkHelpers = null;
                                    break;
                                }
                            }
                            index++;
                        } while (index < count);
                }
            } finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Subscribes a handler to OnOleDragEnter. A failure in Init or Advise leaves the list
        /// unchanged.
        /// </summary>
        public void add_OnOleDragEnter(_DAX_UGEvents_OnOleDragEnterEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if (m_ConnectionPoint == null) {
                    Init();
                }
                _DAX_UGEvents_SinkHelper sinkHelper = new _DAX_UGEvents_SinkHelper();
                int cookie = 0;
                m_ConnectionPoint.Advise(sinkHelper, out cookie);
                sinkHelper.m_dwCookie = cookie;
                // m_OnOleDragEnterDelegate is the key that remove_OnOleDragEnter searches for.
                sinkHelper.m_OnOleDragEnterDelegate = handler;
                m_aEventSinkHelpers.Add(sinkHelper);
            } finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Removes one OnOleDragEnter subscription from the shared list and cancels its advisory
        /// with the stored cookie.
        /// </summary>
        public void remove_OnOleDragEnter(_DAX_UGEvents_OnOleDragEnterEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if (m_aEventSinkHelpers != null) {
                    int count = m_aEventSinkHelpers.Count;
                    int index = 0;
                    if (0 < count)
                        do {
                            _DAX_UGEvents_SinkHelper sinkHelper = (_DAX_UGEvents_SinkHelper)m_aEventSinkHelpers[index];
                            if (sinkHelper.m_OnOleDragEnterDelegate != null) {
                                if (sinkHelper.m_OnOleDragEnterDelegate.Equals(handler))
                                {
                                    m_aEventSinkHelpers.RemoveAt(index);
                                    m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
                                    if (count > 1) break;
                                    System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                                    m_ConnectionPoint = null;
                                    m_aEventSinkHelpers = null;
                                    break;
                                }
                            }
                            index++;
                        } while (index < count);
                }
            } finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Subscribes a handler to OnOleDragOver. The helper is advised before it is recorded, so
        /// the list never holds an entry without a cookie.
        /// </summary>
        public void add_OnOleDragOver(_DAX_UGEvents_OnOleDragOverEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if (m_ConnectionPoint == null) {
                    Init();
                }
                _DAX_UGEvents_SinkHelper sinkHelper = new _DAX_UGEvents_SinkHelper();
                int cookie = 0;
                m_ConnectionPoint.Advise(sinkHelper, out cookie);
                sinkHelper.m_dwCookie = cookie;
                // Stores the handler in m_OnOleDragOverDelegate for the Equals test in
                // remove_OnOleDragOver.
                sinkHelper.m_OnOleDragOverDelegate = handler;
                m_aEventSinkHelpers.Add(sinkHelper);
            } finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Removes one OnOleDragOver subscription. Only helpers with a non-null
        /// m_OnOleDragOverDelegate are compared; all others are stepped over by incrementing the
        /// index.
        /// </summary>
        public void remove_OnOleDragOver(_DAX_UGEvents_OnOleDragOverEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if (m_aEventSinkHelpers != null) {
                    int count = m_aEventSinkHelpers.Count;
                    int index = 0;
                    if (0 < count)
                        do {
                            _DAX_UGEvents_SinkHelper sinkHelper = (_DAX_UGEvents_SinkHelper)m_aEventSinkHelpers[index];
                            if (sinkHelper.m_OnOleDragOverDelegate != null) {
                                if (sinkHelper.m_OnOleDragOverDelegate.Equals(handler))
                                {
                                    m_aEventSinkHelpers.RemoveAt(index);
                                    m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
                                    if (count > 1) break;
                                    System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                                    m_ConnectionPoint = null;
                                    m_aEventSinkHelpers = null;
                                    break;
                                }
                            }
                            index++;
                        } while (index < count);
                }
            } finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Subscribes a handler to OnOleDragDrop, creating the connection first if none is open.
        /// </summary>
        public void add_OnOleDragDrop(_DAX_UGEvents_OnOleDragDropEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if (m_ConnectionPoint == null) {
                    Init();
                }
                _DAX_UGEvents_SinkHelper sinkHelper = new _DAX_UGEvents_SinkHelper();
                int cookie = 0;
                m_ConnectionPoint.Advise(sinkHelper, out cookie);
                sinkHelper.m_dwCookie = cookie;
                // m_OnOleDragDropDelegate is the one field set on this helper.
                sinkHelper.m_OnOleDragDropDelegate = handler;
                m_aEventSinkHelpers.Add(sinkHelper);
            } finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Removes one OnOleDragDrop subscription. Calling it after every helper has been removed
        /// finds a null list and returns at once.
        /// </summary>
        public void remove_OnOleDragDrop(_DAX_UGEvents_OnOleDragDropEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if (m_aEventSinkHelpers != null) {
                    int count = m_aEventSinkHelpers.Count;
                    int index = 0;
                    if (0 < count)
                        do {
                            _DAX_UGEvents_SinkHelper sinkHelper = (_DAX_UGEvents_SinkHelper)m_aEventSinkHelpers[index];
                            if (sinkHelper.m_OnOleDragDropDelegate != null) {
                                if (sinkHelper.m_OnOleDragDropDelegate.Equals(handler))
                                {
                                    m_aEventSinkHelpers.RemoveAt(index);
                                    m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
                                    if (count > 1) break;
                                    System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                                    m_ConnectionPoint = null;
                                    m_aEventSinkHelpers = null;
                                    break;
                                }
                            }
                            index++;
                        } while (index < count);
                }
            } finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Subscribes a handler to OnVScrollHint with a separate advisory, so each handler can be
        /// cancelled on its own.
        /// </summary>
        public void add_OnVScrollHint(_DAX_UGEvents_OnVScrollHintEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if (m_ConnectionPoint == null) {
                    Init();
                }
                _DAX_UGEvents_SinkHelper sinkHelper = new _DAX_UGEvents_SinkHelper();
                int cookie = 0;
                m_ConnectionPoint.Advise(sinkHelper, out cookie);
                sinkHelper.m_dwCookie = cookie;
                // Keeps the handler in m_OnVScrollHintDelegate for matching on removal.
                sinkHelper.m_OnVScrollHintDelegate = handler;
                m_aEventSinkHelpers.Add(sinkHelper);
            } finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Removes one OnVScrollHint subscription. Example: count 3 and the match at index 2;
        /// RemoveAt(2), Unadvise, and because 3 &gt; 1 the method returns with two helpers left.
        /// </summary>
        public void remove_OnVScrollHint(_DAX_UGEvents_OnVScrollHintEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if (m_aEventSinkHelpers != null) {
                    int count = m_aEventSinkHelpers.Count;
                    int index = 0;
                    if (0 < count)
                        do {
                            _DAX_UGEvents_SinkHelper sinkHelper = (_DAX_UGEvents_SinkHelper)m_aEventSinkHelpers[index];
                            if (sinkHelper.m_OnVScrollHintDelegate != null) {
                                if (sinkHelper.m_OnVScrollHintDelegate.Equals(handler))
                                {
                                    m_aEventSinkHelpers.RemoveAt(index);
                                    m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
                                    if (count > 1) break;
                                    System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                                    m_ConnectionPoint = null;
                                    m_aEventSinkHelpers = null;
                                    break;
                                }
                            }
                            index++;
                        } while (index < count);
                }
            } finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Subscribes a handler to OnHScrollHint under the instance monitor, creating the
        /// connection point on first use.
        /// </summary>
        public void add_OnHScrollHint(_DAX_UGEvents_OnHScrollHintEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if (m_ConnectionPoint == null) {
                    Init();
                }
                _DAX_UGEvents_SinkHelper sinkHelper = new _DAX_UGEvents_SinkHelper();
                int cookie = 0;
                m_ConnectionPoint.Advise(sinkHelper, out cookie);
                sinkHelper.m_dwCookie = cookie;
                // m_OnHScrollHintDelegate is the field remove_OnHScrollHint compares.
                sinkHelper.m_OnHScrollHintDelegate = handler;
                m_aEventSinkHelpers.Add(sinkHelper);
            } finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Removes one OnHScrollHint subscription found by Equals on m_OnHScrollHintDelegate; the
        /// search stops after the first match.
        /// </summary>
        public void remove_OnHScrollHint(_DAX_UGEvents_OnHScrollHintEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if (m_aEventSinkHelpers != null) {
                    int count = m_aEventSinkHelpers.Count;
                    int index = 0;
                    if (0 < count)
                        do {
                            _DAX_UGEvents_SinkHelper sinkHelper = (_DAX_UGEvents_SinkHelper)m_aEventSinkHelpers[index];
                            if (sinkHelper.m_OnHScrollHintDelegate != null) {
                                if (sinkHelper.m_OnHScrollHintDelegate.Equals(handler))
                                {
                                    m_aEventSinkHelpers.RemoveAt(index);
                                    m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
                                    if (count > 1) break;
                                    System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                                    m_ConnectionPoint = null;
                                    m_aEventSinkHelpers = null;
                                    break;
                                }
                            }
                            index++;
                        } while (index < count);
                }
            } finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Subscribes a handler to OnMouseMove. Each call results in exactly one Advise and one
        /// appended helper.
        /// </summary>
        public void add_OnMouseMove(_DAX_UGEvents_OnMouseMoveEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if (m_ConnectionPoint == null) {
                    Init();
                }
                _DAX_UGEvents_SinkHelper sinkHelper = new _DAX_UGEvents_SinkHelper();
                int cookie = 0;
                m_ConnectionPoint.Advise(sinkHelper, out cookie);
                sinkHelper.m_dwCookie = cookie;
                // The handler is kept in m_OnMouseMoveDelegate until remove_OnMouseMove finds and
                // removes this helper.
                sinkHelper.m_OnMouseMoveDelegate = handler;
                m_aEventSinkHelpers.Add(sinkHelper);
            } finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Removes one OnMouseMove subscription. Passing a handler that is not in the list makes
        /// the loop visit every index and exit without removing or unadvising anything.
        /// </summary>
        public void remove_OnMouseMove(_DAX_UGEvents_OnMouseMoveEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if (m_aEventSinkHelpers != null) {
                    int count = m_aEventSinkHelpers.Count;
                    int index = 0;
                    if (0 < count)
                        do {
                            _DAX_UGEvents_SinkHelper sinkHelper = (_DAX_UGEvents_SinkHelper)m_aEventSinkHelpers[index];
                            if (sinkHelper.m_OnMouseMoveDelegate != null) {
                                if (sinkHelper.m_OnMouseMoveDelegate.Equals(handler))
                                {
                                    m_aEventSinkHelpers.RemoveAt(index);
                                    m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
                                    if (count > 1) break;
                                    System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                                    m_ConnectionPoint = null;
                                    m_aEventSinkHelpers = null;
                                    break;
                                }
                            }
                            index++;
                        } while (index < count);
                }
            } finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Subscribes a handler to OnSetup, advising a new helper and recording its cookie and
        /// delegate.
        /// </summary>
        public void add_OnSetup(_DAX_UGEvents_OnSetupEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if (m_ConnectionPoint == null) {
                    Init();
                }
                _DAX_UGEvents_SinkHelper sinkHelper = new _DAX_UGEvents_SinkHelper();
                int cookie = 0;
                m_ConnectionPoint.Advise(sinkHelper, out cookie);
                sinkHelper.m_dwCookie = cookie;
                // Only m_OnSetupDelegate is set, linking this helper to remove_OnSetup.
                sinkHelper.m_OnSetupDelegate = handler;
                m_aEventSinkHelpers.Add(sinkHelper);
            } finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Removes one OnSetup subscription. When it was the last helper of any kind, the
        /// connection point is released and set to null together with the list.
        /// </summary>
        public void remove_OnSetup(_DAX_UGEvents_OnSetupEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if (m_aEventSinkHelpers != null) {
                    int count = m_aEventSinkHelpers.Count;
                    int index = 0;
                    if (0 < count)
                        do {
                            _DAX_UGEvents_SinkHelper sinkHelper = (_DAX_UGEvents_SinkHelper)m_aEventSinkHelpers[index];
                            if (sinkHelper.m_OnSetupDelegate != null) {
                                if (sinkHelper.m_OnSetupDelegate.Equals(handler))
                                {
                                    m_aEventSinkHelpers.RemoveAt(index);
                                    m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
                                    if (count > 1) break;
                                    System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                                    m_ConnectionPoint = null;
                                    m_aEventSinkHelpers = null;
                                    break;
                                }
                            }
                            index++;
                        } while (index < count);
                }
            } finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Subscribes a handler to OnSheetSetup. If the connection was torn down earlier, Init
        /// finds it again through the container kept by the constructor.
        /// </summary>
        public void add_OnSheetSetup(_DAX_UGEvents_OnSheetSetupEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if (m_ConnectionPoint == null) {
                    Init();
                }
                _DAX_UGEvents_SinkHelper sinkHelper = new _DAX_UGEvents_SinkHelper();
                int cookie = 0;
                m_ConnectionPoint.Advise(sinkHelper, out cookie);
                sinkHelper.m_dwCookie = cookie;
                // m_OnSheetSetupDelegate holds the handler for comparison in remove_OnSheetSetup.
                sinkHelper.m_OnSheetSetupDelegate = handler;
                m_aEventSinkHelpers.Add(sinkHelper);
            } finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Removes one OnSheetSetup subscription, removing the list entry before calling Unadvise
        /// with its cookie.
        /// </summary>
        public void remove_OnSheetSetup(_DAX_UGEvents_OnSheetSetupEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if (m_aEventSinkHelpers != null) {
                    int count = m_aEventSinkHelpers.Count;
                    int index = 0;
                    if (0 < count)
                        do {
                            _DAX_UGEvents_SinkHelper sinkHelper = (_DAX_UGEvents_SinkHelper)m_aEventSinkHelpers[index];
                            if (sinkHelper.m_OnSheetSetupDelegate != null) {
                                if (sinkHelper.m_OnSheetSetupDelegate.Equals(handler))
                                {
                                    m_aEventSinkHelpers.RemoveAt(index);
                                    m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
                                    if (count > 1) break;
                                    System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                                    m_ConnectionPoint = null;
                                    m_aEventSinkHelpers = null;
                                    break;
                                }
                            }
                            index++;
                        } while (index < count);
                }
            } finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Subscribes a handler to OnHitBottom with a dedicated helper advised on the shared point.
        /// </summary>
        public void add_OnHitBottom(_DAX_UGEvents_OnHitBottomEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if (m_ConnectionPoint == null) {
                    Init();
                }
                _DAX_UGEvents_SinkHelper sinkHelper = new _DAX_UGEvents_SinkHelper();
                int cookie = 0;
                m_ConnectionPoint.Advise(sinkHelper, out cookie);
                sinkHelper.m_dwCookie = cookie;
                // The handler is stored in m_OnHitBottomDelegate; remove_OnHitBottom tests this
                // field alone.
                sinkHelper.m_OnHitBottomDelegate = handler;
                m_aEventSinkHelpers.Add(sinkHelper);
            } finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Removes one OnHitBottom subscription. Example: list [OnSetup s, OnHitBottom b] with b
        /// passed; index 0 is skipped, index 1 matches, and since count was 2 the connection point
        /// stays.
        /// </summary>
        public void remove_OnHitBottom(_DAX_UGEvents_OnHitBottomEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if (m_aEventSinkHelpers != null) {
                    int count = m_aEventSinkHelpers.Count;
                    int index = 0;
                    if (0 < count)
                        do {
                            _DAX_UGEvents_SinkHelper sinkHelper = (_DAX_UGEvents_SinkHelper)m_aEventSinkHelpers[index];
                            if (sinkHelper.m_OnHitBottomDelegate != null) {
                                if (sinkHelper.m_OnHitBottomDelegate.Equals(handler))
                                {
                                    m_aEventSinkHelpers.RemoveAt(index);
                                    m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
                                    if (count > 1) break;
                                    System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                                    m_ConnectionPoint = null;
                                    m_aEventSinkHelpers = null;
                                    break;
                                }
                            }
                            index++;
                        } while (index < count);
                }
            } finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Subscribes a handler to OnCanSizeCol, calling Init first when the connection point is
        /// null.
        /// </summary>
        public void add_OnCanSizeCol(_DAX_UGEvents_OnCanSizeColEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if (m_ConnectionPoint == null) {
                    Init();
                }
                _DAX_UGEvents_SinkHelper sinkHelper = new _DAX_UGEvents_SinkHelper();
                int cookie = 0;
                m_ConnectionPoint.Advise(sinkHelper, out cookie);
                sinkHelper.m_dwCookie = cookie;
                // m_OnCanSizeColDelegate is the only delegate field filled on this helper.
                sinkHelper.m_OnCanSizeColDelegate = handler;
                m_aEventSinkHelpers.Add(sinkHelper);
            } finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Removes one OnCanSizeCol subscription. A repeated handler needs one call per
        /// add_OnCanSizeCol call to remove it completely.
        /// </summary>
        public void remove_OnCanSizeCol(_DAX_UGEvents_OnCanSizeColEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if (m_aEventSinkHelpers != null) {
                    int count = m_aEventSinkHelpers.Count;
                    int index = 0;
                    if (0 < count)
                        do {
                            _DAX_UGEvents_SinkHelper sinkHelper = (_DAX_UGEvents_SinkHelper)m_aEventSinkHelpers[index];
                            if (sinkHelper.m_OnCanSizeColDelegate != null) {
                                if (sinkHelper.m_OnCanSizeColDelegate.Equals(handler))
                                {
                                    m_aEventSinkHelpers.RemoveAt(index);
                                    m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
                                    if (count > 1) break;
                                    System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                                    m_ConnectionPoint = null;
                                    m_aEventSinkHelpers = null;
                                    break;
                                }
                            }
                            index++;
                        } while (index < count);
                }
            } finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Subscribes a handler to OnCanMove; the new helper receives its cookie before it is
        /// appended to the list.
        /// </summary>
        public void add_OnCanMove(_DAX_UGEvents_OnCanMoveEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if (m_ConnectionPoint == null) {
                    Init();
                }
                _DAX_UGEvents_SinkHelper sinkHelper = new _DAX_UGEvents_SinkHelper();
                int cookie = 0;
                m_ConnectionPoint.Advise(sinkHelper, out cookie);
                sinkHelper.m_dwCookie = cookie;
                // Stores the handler in m_OnCanMoveDelegate for remove_OnCanMove to match.
                sinkHelper.m_OnCanMoveDelegate = handler;
                m_aEventSinkHelpers.Add(sinkHelper);
            } finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Removes one OnCanMove subscription by scanning from index 0 and stopping at the first
        /// helper whose m_OnCanMoveDelegate equals the handler.
        /// </summary>
        public void remove_OnCanMove(_DAX_UGEvents_OnCanMoveEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if (m_aEventSinkHelpers != null) {
                    int count = m_aEventSinkHelpers.Count;
                    int index = 0;
                    if (0 < count)
                        do {
                            _DAX_UGEvents_SinkHelper sinkHelper = (_DAX_UGEvents_SinkHelper)m_aEventSinkHelpers[index];
                            if (sinkHelper.m_OnCanMoveDelegate != null) {
                                if (sinkHelper.m_OnCanMoveDelegate.Equals(handler))
                                {
                                    m_aEventSinkHelpers.RemoveAt(index);
                                    m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
                                    if (count > 1) break;
                                    System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                                    m_ConnectionPoint = null;
                                    m_aEventSinkHelpers = null;
                                    break;
                                }
                            }
                            index++;
                        } while (index < count);
                }
            } finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Subscribes a handler to OnCanViewMove. The monitor prevents a concurrent remove_ from
        /// nulling the list between Init and Add.
        /// </summary>
        public void add_OnCanViewMove(_DAX_UGEvents_OnCanViewMoveEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if (m_ConnectionPoint == null) {
                    Init();
                }
                _DAX_UGEvents_SinkHelper sinkHelper = new _DAX_UGEvents_SinkHelper();
                int cookie = 0;
                m_ConnectionPoint.Advise(sinkHelper, out cookie);
                sinkHelper.m_dwCookie = cookie;
                // m_OnCanViewMoveDelegate holds the handler; no other delegate field of this
                // helper is set here.
                sinkHelper.m_OnCanViewMoveDelegate = handler;
                m_aEventSinkHelpers.Add(sinkHelper);
            } finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Removes one OnCanViewMove subscription. A handler added only through add_OnCanMove does
        /// not match here, even if it is the same delegate, because a different field is checked.
        /// </summary>
        public void remove_OnCanViewMove(_DAX_UGEvents_OnCanViewMoveEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if (m_aEventSinkHelpers != null) {
                    int count = m_aEventSinkHelpers.Count;
                    int index = 0;
                    if (0 < count)
                        do {
                            _DAX_UGEvents_SinkHelper sinkHelper = (_DAX_UGEvents_SinkHelper)m_aEventSinkHelpers[index];
                            if (sinkHelper.m_OnCanViewMoveDelegate != null) {
                                if (sinkHelper.m_OnCanViewMoveDelegate.Equals(handler))
                                {
                                    m_aEventSinkHelpers.RemoveAt(index);
                                    m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
                                    if (count > 1) break;
                                    System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                                    m_ConnectionPoint = null;
                                    m_aEventSinkHelpers = null;
                                    break;
                                }
                            }
                            index++;
                        } while (index < count);
                }
            } finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Subscribes a handler to OnColSizing with its own advisory and cookie.
        /// </summary>
        public void add_OnColSizing(_DAX_UGEvents_OnColSizingEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if (m_ConnectionPoint == null) {
                    Init();
                }
                _DAX_UGEvents_SinkHelper sinkHelper = new _DAX_UGEvents_SinkHelper();
                int cookie = 0;
                m_ConnectionPoint.Advise(sinkHelper, out cookie);
                sinkHelper.m_dwCookie = cookie;
                // The handler goes into m_OnColSizingDelegate, which remove_OnColSizing compares
                // with Equals.
                sinkHelper.m_OnColSizingDelegate = handler;
                m_aEventSinkHelpers.Add(sinkHelper);
            } finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Removes one OnColSizing subscription; with count 1 beforehand, it also releases the
        /// connection point and clears the list.
        /// </summary>
        public void remove_OnColSizing(_DAX_UGEvents_OnColSizingEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if (m_aEventSinkHelpers != null) {
                    int count = m_aEventSinkHelpers.Count;
                    int index = 0;
                    if (0 < count)
                        do {
                            _DAX_UGEvents_SinkHelper sinkHelper = (_DAX_UGEvents_SinkHelper)m_aEventSinkHelpers[index];
                            if (sinkHelper.m_OnColSizingDelegate != null) {
                                if (sinkHelper.m_OnColSizingDelegate.Equals(handler))
                                {
                                    m_aEventSinkHelpers.RemoveAt(index);
                                    m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
                                    if (count > 1) break;
                                    System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                                    m_ConnectionPoint = null;
                                    m_aEventSinkHelpers = null;
                                    break;
                                }
                            }
                            index++;
                        } while (index < count);
                }
            } finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Subscribes a handler to OnColSized; Init runs first when no connection point is held.
        /// </summary>
        public void add_OnColSized(_DAX_UGEvents_OnColSizedEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if (m_ConnectionPoint == null) {
                    Init();
                }
                _DAX_UGEvents_SinkHelper sinkHelper = new _DAX_UGEvents_SinkHelper();
                int cookie = 0;
                m_ConnectionPoint.Advise(sinkHelper, out cookie);
                sinkHelper.m_dwCookie = cookie;
                // m_OnColSizedDelegate is the field that identifies this helper on removal.
                sinkHelper.m_OnColSizedDelegate = handler;
                m_aEventSinkHelpers.Add(sinkHelper);
            } finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Removes one OnColSized subscription. Example: list [OnColSizing z, OnColSized d] with d
        /// passed; the match is at index 1 and count is 2, so only that helper is unadvised.
        /// </summary>
        public void remove_OnColSized(_DAX_UGEvents_OnColSizedEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if (m_aEventSinkHelpers != null) {
                    int count = m_aEventSinkHelpers.Count;
                    int index = 0;
                    if (0 < count)
                        do {
                            _DAX_UGEvents_SinkHelper sinkHelper = (_DAX_UGEvents_SinkHelper)m_aEventSinkHelpers[index];
                            if (sinkHelper.m_OnColSizedDelegate != null) {
                                if (sinkHelper.m_OnColSizedDelegate.Equals(handler))
                                {
                                    m_aEventSinkHelpers.RemoveAt(index);
                                    m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
                                    if (count > 1) break;
                                    System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                                    m_ConnectionPoint = null;
                                    m_aEventSinkHelpers = null;
                                    break;
                                }
                            }
                            index++;
                        } while (index < count);
                }
            } finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Subscribes a handler to OnCanSizeRow by advising a new helper and appending it to the
        /// shared list.
        /// </summary>
        public void add_OnCanSizeRow(_DAX_UGEvents_OnCanSizeRowEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if (m_ConnectionPoint == null) {
                    Init();
                }
                _DAX_UGEvents_SinkHelper sinkHelper = new _DAX_UGEvents_SinkHelper();
                int cookie = 0;
                m_ConnectionPoint.Advise(sinkHelper, out cookie);
                sinkHelper.m_dwCookie = cookie;
                // Only m_OnCanSizeRowDelegate is assigned on this helper.
                sinkHelper.m_OnCanSizeRowDelegate = handler;
                m_aEventSinkHelpers.Add(sinkHelper);
            } finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Removes one OnCanSizeRow subscription. No match leaves both the list and the connection
        /// point untouched.
        /// </summary>
        public void remove_OnCanSizeRow(_DAX_UGEvents_OnCanSizeRowEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if (m_aEventSinkHelpers != null) {
                    int count = m_aEventSinkHelpers.Count;
                    int index = 0;
                    if (0 < count)
                        do {
                            _DAX_UGEvents_SinkHelper sinkHelper = (_DAX_UGEvents_SinkHelper)m_aEventSinkHelpers[index];
                            if (sinkHelper.m_OnCanSizeRowDelegate != null) {
                                if (sinkHelper.m_OnCanSizeRowDelegate.Equals(handler))
                                {
                                    m_aEventSinkHelpers.RemoveAt(index);
                                    m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
                                    if (count > 1) break;
                                    System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                                    m_ConnectionPoint = null;
                                    m_aEventSinkHelpers = null;
                                    break;
                                }
                            }
                            index++;
                        } while (index < count);
                }
            } finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Subscribes a handler to OnRowSizing, reusing the current connection point or building
        /// one through Init.
        /// </summary>
        public void add_OnRowSizing(_DAX_UGEvents_OnRowSizingEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if (m_ConnectionPoint == null) {
                    Init();
                }
                _DAX_UGEvents_SinkHelper sinkHelper = new _DAX_UGEvents_SinkHelper();
                int cookie = 0;
                m_ConnectionPoint.Advise(sinkHelper, out cookie);
                sinkHelper.m_dwCookie = cookie;
                // m_OnRowSizingDelegate holds the handler for remove_OnRowSizing.
                sinkHelper.m_OnRowSizingDelegate = handler;
                m_aEventSinkHelpers.Add(sinkHelper);
            } finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Removes one OnRowSizing subscription by Equals on m_OnRowSizingDelegate and cancels it
        /// with the helper's cookie.
        /// </summary>
        public void remove_OnRowSizing(_DAX_UGEvents_OnRowSizingEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if (m_aEventSinkHelpers != null) {
                    int count = m_aEventSinkHelpers.Count;
                    int index = 0;
                    if (0 < count)
                        do {
                            _DAX_UGEvents_SinkHelper sinkHelper = (_DAX_UGEvents_SinkHelper)m_aEventSinkHelpers[index];
                            if (sinkHelper.m_OnRowSizingDelegate != null) {
                                if (sinkHelper.m_OnRowSizingDelegate.Equals(handler))
                                {
                                    m_aEventSinkHelpers.RemoveAt(index);
                                    m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
                                    if (count > 1) break;
                                    System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                                    m_ConnectionPoint = null;
                                    m_aEventSinkHelpers = null;
                                    break;
                                }
                            }
                            index++;
                        } while (index < count);
                }
            } finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Subscribes a handler to OnRowSized. Each call advises a new helper, even when the
        /// handler is already subscribed.
        /// </summary>
        public void add_OnRowSized(_DAX_UGEvents_OnRowSizedEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if (m_ConnectionPoint == null) {
                    Init();
                }
                _DAX_UGEvents_SinkHelper sinkHelper = new _DAX_UGEvents_SinkHelper();
                int cookie = 0;
                m_ConnectionPoint.Advise(sinkHelper, out cookie);
                sinkHelper.m_dwCookie = cookie;
                // The handler is stored in m_OnRowSizedDelegate, the field remove_OnRowSized
                // inspects.
                sinkHelper.m_OnRowSizedDelegate = handler;
                m_aEventSinkHelpers.Add(sinkHelper);
            } finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Removes one OnRowSized subscription. The pre-removal count decides teardown: 1 releases
        /// the connection point, anything larger keeps it.
        /// </summary>
        public void remove_OnRowSized(_DAX_UGEvents_OnRowSizedEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if (m_aEventSinkHelpers != null) {
                    int count = m_aEventSinkHelpers.Count;
                    int index = 0;
                    if (0 < count)
                        do {
                            _DAX_UGEvents_SinkHelper sinkHelper = (_DAX_UGEvents_SinkHelper)m_aEventSinkHelpers[index];
                            if (sinkHelper.m_OnRowSizedDelegate != null) {
                                if (sinkHelper.m_OnRowSizedDelegate.Equals(handler))
                                {
                                    m_aEventSinkHelpers.RemoveAt(index);
                                    m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
                                    if (count > 1) break;
                                    System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                                    m_ConnectionPoint = null;
                                    m_aEventSinkHelpers = null;
                                    break;
                                }
                            }
                            index++;
                        } while (index < count);
                }
            } finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Subscribes a handler to OnCanSizeTopHeading with a helper advised under the instance
        /// monitor.
        /// </summary>
        public void add_OnCanSizeTopHeading(_DAX_UGEvents_OnCanSizeTopHeadingEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if (m_ConnectionPoint == null) {
                    Init();
                }
                _DAX_UGEvents_SinkHelper sinkHelper = new _DAX_UGEvents_SinkHelper();
                int cookie = 0;
                m_ConnectionPoint.Advise(sinkHelper, out cookie);
                sinkHelper.m_dwCookie = cookie;
                // m_OnCanSizeTopHeadingDelegate is the only delegate field this method fills.
                sinkHelper.m_OnCanSizeTopHeadingDelegate = handler;
                m_aEventSinkHelpers.Add(sinkHelper);
            } finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Removes one OnCanSizeTopHeading subscription. Example: list [OnCanSizeTopHeading h] with
        /// h passed; count 1, so after Unadvise the connection point is released and both fields
        /// become null.
        /// </summary>
        public void remove_OnCanSizeTopHeading(_DAX_UGEvents_OnCanSizeTopHeadingEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if (m_aEventSinkHelpers != null) {
                    int count = m_aEventSinkHelpers.Count;
                    int index = 0;
                    if (0 < count)
                        do {
                            _DAX_UGEvents_SinkHelper sinkHelper = (_DAX_UGEvents_SinkHelper)m_aEventSinkHelpers[index];
                            if (sinkHelper.m_OnCanSizeTopHeadingDelegate != null) {
                                if (sinkHelper.m_OnCanSizeTopHeadingDelegate.Equals(handler))
                                {
                                    m_aEventSinkHelpers.RemoveAt(index);
                                    m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
                                    if (count > 1) break;
                                    System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                                    m_ConnectionPoint = null;
                                    m_aEventSinkHelpers = null;
                                    break;
                                }
                            }
                            index++;
                        } while (index < count);
                }
            } finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Subscribes a handler to OnCanSizeSideHeading; the cookie from Advise is stored on the
        /// helper for later Unadvise.
        /// </summary>
        public void add_OnCanSizeSideHeading(_DAX_UGEvents_OnCanSizeSideHeadingEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if (m_ConnectionPoint == null) {
                    Init();
                }
                _DAX_UGEvents_SinkHelper sinkHelper = new _DAX_UGEvents_SinkHelper();
                int cookie = 0;
                m_ConnectionPoint.Advise(sinkHelper, out cookie);
                sinkHelper.m_dwCookie = cookie;
                // The handler is kept in m_OnCanSizeSideHeadingDelegate for matching.
                sinkHelper.m_OnCanSizeSideHeadingDelegate = handler;
                m_aEventSinkHelpers.Add(sinkHelper);
            } finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Removes one OnCanSizeSideHeading subscription, skipping helpers whose
        /// m_OnCanSizeSideHeadingDelegate is null.
        /// </summary>
        public void remove_OnCanSizeSideHeading(_DAX_UGEvents_OnCanSizeSideHeadingEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if (m_aEventSinkHelpers != null) {
                    int count = m_aEventSinkHelpers.Count;
                    int index = 0;
                    if (0 < count)
                        do {
                            _DAX_UGEvents_SinkHelper sinkHelper = (_DAX_UGEvents_SinkHelper)m_aEventSinkHelpers[index];
                            if (sinkHelper.m_OnCanSizeSideHeadingDelegate != null) {
                                if (sinkHelper.m_OnCanSizeSideHeadingDelegate.Equals(handler))
                                {
                                    m_aEventSinkHelpers.RemoveAt(index);
                                    m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
                                    if (count > 1) break;
                                    System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                                    m_ConnectionPoint = null;
                                    m_aEventSinkHelpers = null;
                                    break;
                                }
                            }
                            index++;
                        } while (index < count);
                }
            } finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Subscribes a handler to OnTopHdgSizing, creating the connection point first if it is
        /// null.
        /// </summary>
        public void add_OnTopHdgSizing(_DAX_UGEvents_OnTopHdgSizingEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if (m_ConnectionPoint == null) {
                    Init();
                }
                _DAX_UGEvents_SinkHelper sinkHelper = new _DAX_UGEvents_SinkHelper();
                int cookie = 0;
                m_ConnectionPoint.Advise(sinkHelper, out cookie);
                sinkHelper.m_dwCookie = cookie;
                // m_OnTopHdgSizingDelegate carries the handler; remove_OnTopHdgSizing compares it
                // with Equals.
                sinkHelper.m_OnTopHdgSizingDelegate = handler;
                m_aEventSinkHelpers.Add(sinkHelper);
            } finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Removes one OnTopHdgSizing subscription, the earliest matching one in list order.
        /// </summary>
        public void remove_OnTopHdgSizing(_DAX_UGEvents_OnTopHdgSizingEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if (m_aEventSinkHelpers != null) {
                    int count = m_aEventSinkHelpers.Count;
                    int index = 0;
                    if (0 < count)
                        do {
                            _DAX_UGEvents_SinkHelper sinkHelper = (_DAX_UGEvents_SinkHelper)m_aEventSinkHelpers[index];
                            if (sinkHelper.m_OnTopHdgSizingDelegate != null) {
                                if (sinkHelper.m_OnTopHdgSizingDelegate.Equals(handler))
                                {
                                    m_aEventSinkHelpers.RemoveAt(index);
                                    m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
                                    if (count > 1) break;
                                    System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                                    m_ConnectionPoint = null;
                                    m_aEventSinkHelpers = null;
                                    break;
                                }
                            }
                            index++;
                        } while (index < count);
                }
            } finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Subscribes a handler to OnSideHdgSizing with its own advisory on the shared point.
        /// </summary>
        public void add_OnSideHdgSizing(_DAX_UGEvents_OnSideHdgSizingEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if (m_ConnectionPoint == null) {
                    Init();
                }
                _DAX_UGEvents_SinkHelper sinkHelper = new _DAX_UGEvents_SinkHelper();
                int cookie = 0;
                m_ConnectionPoint.Advise(sinkHelper, out cookie);
                sinkHelper.m_dwCookie = cookie;
                // Only m_OnSideHdgSizingDelegate is set, binding this helper to
                // remove_OnSideHdgSizing.
                sinkHelper.m_OnSideHdgSizingDelegate = handler;
                m_aEventSinkHelpers.Add(sinkHelper);
            } finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Removes one OnSideHdgSizing subscription. If this was the only helper, the next add_ for
        /// any event rebuilds the connection through Init.
        /// </summary>
        public void remove_OnSideHdgSizing(_DAX_UGEvents_OnSideHdgSizingEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if (m_aEventSinkHelpers != null) {
                    int count = m_aEventSinkHelpers.Count;
                    int index = 0;
                    if (0 < count)
                        do {
                            _DAX_UGEvents_SinkHelper sinkHelper = (_DAX_UGEvents_SinkHelper)m_aEventSinkHelpers[index];
                            if (sinkHelper.m_OnSideHdgSizingDelegate != null) {
                                if (sinkHelper.m_OnSideHdgSizingDelegate.Equals(handler))
                                {
                                    m_aEventSinkHelpers.RemoveAt(index);
                                    m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
                                    if (count > 1) break;
                                    System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                                    m_ConnectionPoint = null;
                                    m_aEventSinkHelpers = null;
                                    break;
                                }
                            }
                            index++;
                        } while (index < count);
                }
            } finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Subscribes a handler to OnTopHdgSized; the helper is appended only after Advise has
        /// returned a cookie.
        /// </summary>
        public void add_OnTopHdgSized(_DAX_UGEvents_OnTopHdgSizedEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if (m_ConnectionPoint == null) {
                    Init();
                }
                _DAX_UGEvents_SinkHelper sinkHelper = new _DAX_UGEvents_SinkHelper();
                int cookie = 0;
                m_ConnectionPoint.Advise(sinkHelper, out cookie);
                sinkHelper.m_dwCookie = cookie;
                // m_OnTopHdgSizedDelegate stores the handler for later matching.
                sinkHelper.m_OnTopHdgSizedDelegate = handler;
                m_aEventSinkHelpers.Add(sinkHelper);
            } finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Removes one OnTopHdgSized subscription. Example: list [OnTopHdgSized a, OnSideHdgSized
        /// b, OnTopHdgSized a]; index 0 matches and is removed, and the third entry stays advised.
        /// </summary>
        public void remove_OnTopHdgSized(_DAX_UGEvents_OnTopHdgSizedEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if (m_aEventSinkHelpers != null) {
                    int count = m_aEventSinkHelpers.Count;
                    int index = 0;
                    if (0 < count)
                        do {
                            _DAX_UGEvents_SinkHelper sinkHelper = (_DAX_UGEvents_SinkHelper)m_aEventSinkHelpers[index];
                            if (sinkHelper.m_OnTopHdgSizedDelegate != null) {
                                if (sinkHelper.m_OnTopHdgSizedDelegate.Equals(handler))
                                {
                                    m_aEventSinkHelpers.RemoveAt(index);
                                    m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
                                    if (count > 1) break;
                                    System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                                    m_ConnectionPoint = null;
                                    m_aEventSinkHelpers = null;
                                    break;
                                }
                            }
                            index++;
                        } while (index < count);
                }
            } finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Subscribes a handler to OnSideHdgSized, running Init when the connection point is null.
        /// </summary>
        public void add_OnSideHdgSized(_DAX_UGEvents_OnSideHdgSizedEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if (m_ConnectionPoint == null) {
                    Init();
                }
                _DAX_UGEvents_SinkHelper sinkHelper = new _DAX_UGEvents_SinkHelper();
                int cookie = 0;
                m_ConnectionPoint.Advise(sinkHelper, out cookie);
                sinkHelper.m_dwCookie = cookie;
                // The handler is placed in m_OnSideHdgSizedDelegate, the key for
                // remove_OnSideHdgSized.
                sinkHelper.m_OnSideHdgSizedDelegate = handler;
                m_aEventSinkHelpers.Add(sinkHelper);
            } finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Removes one OnSideHdgSized subscription and unadvises it with its own cookie, leaving
        /// other advisories alone.
        /// </summary>
        public void remove_OnSideHdgSized(_DAX_UGEvents_OnSideHdgSizedEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if (m_aEventSinkHelpers != null) {
                    int count = m_aEventSinkHelpers.Count;
                    int index = 0;
                    if (0 < count)
                        do {
                            _DAX_UGEvents_SinkHelper sinkHelper = (_DAX_UGEvents_SinkHelper)m_aEventSinkHelpers[index];
                            if (sinkHelper.m_OnSideHdgSizedDelegate != null) {
                                if (sinkHelper.m_OnSideHdgSizedDelegate.Equals(handler))
                                {
                                    m_aEventSinkHelpers.RemoveAt(index);
                                    m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
                                    if (count > 1) break;
                                    System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                                    m_ConnectionPoint = null;
                                    m_aEventSinkHelpers = null;
                                    break;
                                }
                            }
                            index++;
                        } while (index < count);
                }
            } finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Subscribes a handler to OnColChange by advising a fresh helper on the shared connection
        /// point.
        /// </summary>
        public void add_OnColChange(_DAX_UGEvents_OnColChangeEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if (m_ConnectionPoint == null) {
                    Init();
                }
                _DAX_UGEvents_SinkHelper sinkHelper = new _DAX_UGEvents_SinkHelper();
                int cookie = 0;
                m_ConnectionPoint.Advise(sinkHelper, out cookie);
                sinkHelper.m_dwCookie = cookie;
                // m_OnColChangeDelegate is the only field this helper is matched by.
                sinkHelper.m_OnColChangeDelegate = handler;
                m_aEventSinkHelpers.Add(sinkHelper);
            } finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Removes one OnColChange subscription. A null list, which exists before the first add_
        /// and after the last removal, makes the call return immediately.
        /// </summary>
        public void remove_OnColChange(_DAX_UGEvents_OnColChangeEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if (m_aEventSinkHelpers != null) {
                    int count = m_aEventSinkHelpers.Count;
                    int index = 0;
                    if (0 < count)
                        do {
                            _DAX_UGEvents_SinkHelper sinkHelper = (_DAX_UGEvents_SinkHelper)m_aEventSinkHelpers[index];
                            if (sinkHelper.m_OnColChangeDelegate != null) {
                                if (sinkHelper.m_OnColChangeDelegate.Equals(handler))
                                {
                                    m_aEventSinkHelpers.RemoveAt(index);
                                    m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
                                    if (count > 1) break;
                                    System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                                    m_ConnectionPoint = null;
                                    m_aEventSinkHelpers = null;
                                    break;
                                }
                            }
                            index++;
                        } while (index < count);
                }
            } finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Subscribes a handler to OnRowChange, holding the monitor through Init, Advise and Add.
        /// </summary>
        public void add_OnRowChange(_DAX_UGEvents_OnRowChangeEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if (m_ConnectionPoint == null) {
                    Init();
                }
                _DAX_UGEvents_SinkHelper sinkHelper = new _DAX_UGEvents_SinkHelper();
                int cookie = 0;
                m_ConnectionPoint.Advise(sinkHelper, out cookie);
                sinkHelper.m_dwCookie = cookie;
                // The handler is stored in m_OnRowChangeDelegate for comparison on removal.
                sinkHelper.m_OnRowChangeDelegate = handler;
                m_aEventSinkHelpers.Add(sinkHelper);
            } finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Removes one OnRowChange subscription. Example: count 4 with the match at index 0;
        /// RemoveAt(0) shifts the others down, and the loop breaks at once, so the shift does not
        /// disturb it.
        /// </summary>
        public void remove_OnRowChange(_DAX_UGEvents_OnRowChangeEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if (m_aEventSinkHelpers != null) {
                    int count = m_aEventSinkHelpers.Count;
                    int index = 0;
                    if (0 < count)
                        do {
                            _DAX_UGEvents_SinkHelper sinkHelper = (_DAX_UGEvents_SinkHelper)m_aEventSinkHelpers[index];
                            if (sinkHelper.m_OnRowChangeDelegate != null) {
                                if (sinkHelper.m_OnRowChangeDelegate.Equals(handler))
                                {
                                    m_aEventSinkHelpers.RemoveAt(index);
                                    m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
                                    if (count > 1) break;
                                    System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                                    m_ConnectionPoint = null;
                                    m_aEventSinkHelpers = null;
                                    break;
                                }
                            }
                            index++;
                        } while (index < count);
                }
            } finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Subscribes a handler to OnCellChange with its own helper, cookie and list entry.
        /// </summary>
        public void add_OnCellChange(_DAX_UGEvents_OnCellChangeEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if (m_ConnectionPoint == null) {
                    Init();
                }
                _DAX_UGEvents_SinkHelper sinkHelper = new _DAX_UGEvents_SinkHelper();
                int cookie = 0;
                m_ConnectionPoint.Advise(sinkHelper, out cookie);
                sinkHelper.m_dwCookie = cookie;
                // m_OnCellChangeDelegate holds the handler; remove_OnCellChange finds the helper
                // through it.
                sinkHelper.m_OnCellChangeDelegate = handler;
                m_aEventSinkHelpers.Add(sinkHelper);
            } finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Removes one OnCellChange subscription, comparing delegates with Equals and stopping at
        /// the first match.
        /// </summary>
        public void remove_OnCellChange(_DAX_UGEvents_OnCellChangeEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if (m_aEventSinkHelpers != null) {
                    int count = m_aEventSinkHelpers.Count;
                    int index = 0;
                    if (0 < count)
                        do {
                            _DAX_UGEvents_SinkHelper sinkHelper = (_DAX_UGEvents_SinkHelper)m_aEventSinkHelpers[index];
                            if (sinkHelper.m_OnCellChangeDelegate != null) {
                                if (sinkHelper.m_OnCellChangeDelegate.Equals(handler))
                                {
                                    m_aEventSinkHelpers.RemoveAt(index);
                                    m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
                                    if (count > 1) break;
                                    System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                                    m_ConnectionPoint = null;
                                    m_aEventSinkHelpers = null;
                                    break;
                                }
                            }
                            index++;
                        } while (index < count);
                }
            } finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Subscribes a handler to OnLeftColChange; Init builds the connection first if
        /// m_ConnectionPoint is null.
        /// </summary>
        public void add_OnLeftColChange(_DAX_UGEvents_OnLeftColChangeEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if (m_ConnectionPoint == null) {
                    Init();
                }
                _DAX_UGEvents_SinkHelper sinkHelper = new _DAX_UGEvents_SinkHelper();
                int cookie = 0;
                m_ConnectionPoint.Advise(sinkHelper, out cookie);
                sinkHelper.m_dwCookie = cookie;
                // Only m_OnLeftColChangeDelegate is set on this helper.
                sinkHelper.m_OnLeftColChangeDelegate = handler;
                m_aEventSinkHelpers.Add(sinkHelper);
            } finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Removes one OnLeftColChange subscription. Helpers for every other event are skipped
        /// because their m_OnLeftColChangeDelegate is null.
        /// </summary>
        public void remove_OnLeftColChange(_DAX_UGEvents_OnLeftColChangeEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if (m_aEventSinkHelpers != null) {
                    int count = m_aEventSinkHelpers.Count;
                    int index = 0;
                    if (0 < count)
                        do {
                            _DAX_UGEvents_SinkHelper sinkHelper = (_DAX_UGEvents_SinkHelper)m_aEventSinkHelpers[index];
                            if (sinkHelper.m_OnLeftColChangeDelegate != null) {
                                if (sinkHelper.m_OnLeftColChangeDelegate.Equals(handler))
                                {
                                    m_aEventSinkHelpers.RemoveAt(index);
                                    m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
                                    if (count > 1) break;
                                    System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                                    m_ConnectionPoint = null;
                                    m_aEventSinkHelpers = null;
                                    break;
                                }
                            }
                            index++;
                        } while (index < count);
                }
            } finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Subscribes a handler to OnTopRowChange; a duplicate call advises a second helper instead
        /// of being ignored.
        /// </summary>
        public void add_OnTopRowChange(_DAX_UGEvents_OnTopRowChangeEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if (m_ConnectionPoint == null) {
                    Init();
                }
                _DAX_UGEvents_SinkHelper sinkHelper = new _DAX_UGEvents_SinkHelper();
                int cookie = 0;
                m_ConnectionPoint.Advise(sinkHelper, out cookie);
                sinkHelper.m_dwCookie = cookie;
                // m_OnTopRowChangeDelegate keeps the handler for remove_OnTopRowChange.
                sinkHelper.m_OnTopRowChangeDelegate = handler;
                m_aEventSinkHelpers.Add(sinkHelper);
            } finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Removes one OnTopRowChange subscription, unadvising it and releasing the connection
        /// point only if it was the sole helper.
        /// </summary>
        public void remove_OnTopRowChange(_DAX_UGEvents_OnTopRowChangeEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if (m_aEventSinkHelpers != null) {
                    int count = m_aEventSinkHelpers.Count;
                    int index = 0;
                    if (0 < count)
                        do {
                            _DAX_UGEvents_SinkHelper sinkHelper = (_DAX_UGEvents_SinkHelper)m_aEventSinkHelpers[index];
                            if (sinkHelper.m_OnTopRowChangeDelegate != null) {
                                if (sinkHelper.m_OnTopRowChangeDelegate.Equals(handler))
                                {
                                    m_aEventSinkHelpers.RemoveAt(index);
                                    m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
                                    if (count > 1) break;
                                    System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                                    m_ConnectionPoint = null;
                                    m_aEventSinkHelpers = null;
                                    break;
                                }
                            }
                            index++;
                        } while (index < count);
                }
            } finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Subscribes a handler to OnLClicked by advising a new helper and recording its cookie.
        /// </summary>
        public void add_OnLClicked(_DAX_UGEvents_OnLClickedEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if (m_ConnectionPoint == null) {
                    Init();
                }
                _DAX_UGEvents_SinkHelper sinkHelper = new _DAX_UGEvents_SinkHelper();
                int cookie = 0;
                m_ConnectionPoint.Advise(sinkHelper, out cookie);
                sinkHelper.m_dwCookie = cookie;
                // The handler is stored in m_OnLClickedDelegate, which only remove_OnLClicked
                // inspects.
                sinkHelper.m_OnLClickedDelegate = handler;
                m_aEventSinkHelpers.Add(sinkHelper);
            } finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Removes one OnLClicked subscription. Example: list [OnRClicked r, OnLClicked l] with r
        /// passed here; no helper's m_OnLClickedDelegate equals r, so nothing changes.
        /// </summary>
        public void remove_OnLClicked(_DAX_UGEvents_OnLClickedEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if (m_aEventSinkHelpers != null) {
                    int count = m_aEventSinkHelpers.Count;
                    int index = 0;
                    if (0 < count)
                        do {
                            _DAX_UGEvents_SinkHelper sinkHelper = (_DAX_UGEvents_SinkHelper)m_aEventSinkHelpers[index];
                            if (sinkHelper.m_OnLClickedDelegate != null) {
                                if (sinkHelper.m_OnLClickedDelegate.Equals(handler))
                                {
                                    m_aEventSinkHelpers.RemoveAt(index);
                                    m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
                                    if (count > 1) break;
                                    System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                                    m_ConnectionPoint = null;
                                    m_aEventSinkHelpers = null;
                                    break;
                                }
                            }
                            index++;
                        } while (index < count);
                }
            } finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Subscribes a handler to OnRClicked, reusing the open connection point when there is one.
        /// </summary>
        public void add_OnRClicked(_DAX_UGEvents_OnRClickedEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if (m_ConnectionPoint == null) {
                    Init();
                }
                _DAX_UGEvents_SinkHelper sinkHelper = new _DAX_UGEvents_SinkHelper();
                int cookie = 0;
                m_ConnectionPoint.Advise(sinkHelper, out cookie);
                sinkHelper.m_dwCookie = cookie;
                // m_OnRClickedDelegate carries the handler for later matching.
                sinkHelper.m_OnRClickedDelegate = handler;
                m_aEventSinkHelpers.Add(sinkHelper);
            } finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Removes one OnRClicked subscription. The helper leaves the list before its advisory is
        /// cancelled with the stored cookie.
        /// </summary>
        public void remove_OnRClicked(_DAX_UGEvents_OnRClickedEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if (m_aEventSinkHelpers != null) {
                    int count = m_aEventSinkHelpers.Count;
                    int index = 0;
                    if (0 < count)
                        do {
                            _DAX_UGEvents_SinkHelper sinkHelper = (_DAX_UGEvents_SinkHelper)m_aEventSinkHelpers[index];
                            if (sinkHelper.m_OnRClickedDelegate != null) {
                                if (sinkHelper.m_OnRClickedDelegate.Equals(handler))
                                {
                                    m_aEventSinkHelpers.RemoveAt(index);
                                    m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
                                    if (count > 1) break;
                                    System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                                    m_ConnectionPoint = null;
                                    m_aEventSinkHelpers = null;
                                    break;
                                }
                            }
                            index++;
                        } while (index < count);
                }
            } finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Subscribes a handler to OnDClicked with a separate advisory per call.
        /// </summary>
        public void add_OnDClicked(_DAX_UGEvents_OnDClickedEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if (m_ConnectionPoint == null) {
                    Init();
                }
                _DAX_UGEvents_SinkHelper sinkHelper = new _DAX_UGEvents_SinkHelper();
                int cookie = 0;
                m_ConnectionPoint.Advise(sinkHelper, out cookie);
                sinkHelper.m_dwCookie = cookie;
                // Only m_OnDClickedDelegate is filled, so this helper is matched solely by
                // remove_OnDClicked.
                sinkHelper.m_OnDClickedDelegate = handler;
                m_aEventSinkHelpers.Add(sinkHelper);
            } finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Removes one OnDClicked subscription. When count was 1 beforehand, the connection point
        /// is released and both shared fields are reset to null.
        /// </summary>
        public void remove_OnDClicked(_DAX_UGEvents_OnDClickedEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if (m_aEventSinkHelpers != null) {
                    int count = m_aEventSinkHelpers.Count;
                    int index = 0;
                    if (0 < count)
                        do {
                            _DAX_UGEvents_SinkHelper sinkHelper = (_DAX_UGEvents_SinkHelper)m_aEventSinkHelpers[index];
                            if (sinkHelper.m_OnDClickedDelegate != null) {
                                if (sinkHelper.m_OnDClickedDelegate.Equals(handler))
                                {
                                    m_aEventSinkHelpers.RemoveAt(index);
                                    m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
                                    if (count > 1) break;
                                    System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                                    m_ConnectionPoint = null;
                                    m_aEventSinkHelpers = null;
                                    break;
                                }
                            }
                            index++;
                        } while (index < count);
                }
            } finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Subscribes a handler to OnTHLClicked; Init runs first if the connection point is null.
        /// </summary>
        public void add_OnTHLClicked(_DAX_UGEvents_OnTHLClickedEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if (m_ConnectionPoint == null) {
                    Init();
                }
                _DAX_UGEvents_SinkHelper sinkHelper = new _DAX_UGEvents_SinkHelper();
                int cookie = 0;
                m_ConnectionPoint.Advise(sinkHelper, out cookie);
                sinkHelper.m_dwCookie = cookie;
                // m_OnTHLClickedDelegate holds the handler for comparison in remove_OnTHLClicked.
                sinkHelper.m_OnTHLClickedDelegate = handler;
                m_aEventSinkHelpers.Add(sinkHelper);
            } finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Removes one OnTHLClicked subscription, the first in list order whose delegate equals the
        /// handler.
        /// </summary>
        public void remove_OnTHLClicked(_DAX_UGEvents_OnTHLClickedEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if (m_aEventSinkHelpers != null) {
                    int count = m_aEventSinkHelpers.Count;
                    int index = 0;
                    if (0 < count)
                        do {
                            _DAX_UGEvents_SinkHelper sinkHelper = (_DAX_UGEvents_SinkHelper)m_aEventSinkHelpers[index];
                            if (sinkHelper.m_OnTHLClickedDelegate != null) {
                                if (sinkHelper.m_OnTHLClickedDelegate.Equals(handler))
                                {
                                    m_aEventSinkHelpers.RemoveAt(index);
                                    m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
                                    if (count > 1) break;
                                    System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                                    m_ConnectionPoint = null;
                                    m_aEventSinkHelpers = null;
                                    break;
                                }
                            }
                            index++;
                        } while (index < count);
                }
            } finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Subscribes a handler to OnTHRClicked, appending its advised helper to the end of the
        /// shared list.
        /// </summary>
        public void add_OnTHRClicked(_DAX_UGEvents_OnTHRClickedEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if (m_ConnectionPoint == null) {
                    Init();
                }
                _DAX_UGEvents_SinkHelper sinkHelper = new _DAX_UGEvents_SinkHelper();
                int cookie = 0;
                m_ConnectionPoint.Advise(sinkHelper, out cookie);
                sinkHelper.m_dwCookie = cookie;
                // The handler is stored in m_OnTHRClickedDelegate; no other delegate field is set.
                sinkHelper.m_OnTHRClickedDelegate = handler;
                m_aEventSinkHelpers.Add(sinkHelper);
            } finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Removes one OnTHRClicked subscription. Example: list [OnTHRClicked x] with a different
        /// delegate y passed; Equals fails, the index reaches count 1, and the loop ends with
        /// nothing removed.
        /// </summary>
        public void remove_OnTHRClicked(_DAX_UGEvents_OnTHRClickedEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if (m_aEventSinkHelpers != null) {
                    int count = m_aEventSinkHelpers.Count;
                    int index = 0;
                    if (0 < count)
                        do {
                            _DAX_UGEvents_SinkHelper sinkHelper = (_DAX_UGEvents_SinkHelper)m_aEventSinkHelpers[index];
                            if (sinkHelper.m_OnTHRClickedDelegate != null) {
                                if (sinkHelper.m_OnTHRClickedDelegate.Equals(handler))
                                {
                                    m_aEventSinkHelpers.RemoveAt(index);
                                    m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
                                    if (count > 1) break;
                                    System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                                    m_ConnectionPoint = null;
                                    m_aEventSinkHelpers = null;
                                    break;
                                }
                            }
                            index++;
                        } while (index < count);
                }
            } finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Subscribes a handler to OnTHDClicked with its own helper and cookie, under the instance
        /// monitor.
        /// </summary>
        public void add_OnTHDClicked(_DAX_UGEvents_OnTHDClickedEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if (m_ConnectionPoint == null) {
                    Init();
                }
                _DAX_UGEvents_SinkHelper sinkHelper = new _DAX_UGEvents_SinkHelper();
                int cookie = 0;
                m_ConnectionPoint.Advise(sinkHelper, out cookie);
                sinkHelper.m_dwCookie = cookie;
                // m_OnTHDClickedDelegate is the field remove_OnTHDClicked searches.
                sinkHelper.m_OnTHDClickedDelegate = handler;
                m_aEventSinkHelpers.Add(sinkHelper);
            } finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Removes one OnTHDClicked subscription and cancels its advisory; the connection point is
        /// kept while other helpers remain.
        /// </summary>
        public void remove_OnTHDClicked(_DAX_UGEvents_OnTHDClickedEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if (m_aEventSinkHelpers != null) {
                    int count = m_aEventSinkHelpers.Count;
                    int index = 0;
                    if (0 < count)
                        do {
                            _DAX_UGEvents_SinkHelper sinkHelper = (_DAX_UGEvents_SinkHelper)m_aEventSinkHelpers[index];
                            if (sinkHelper.m_OnTHDClickedDelegate != null) {
                                if (sinkHelper.m_OnTHDClickedDelegate.Equals(handler))
                                {
                                    m_aEventSinkHelpers.RemoveAt(index);
                                    m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
                                    if (count > 1) break;
                                    System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                                    m_ConnectionPoint = null;
                                    m_aEventSinkHelpers = null;
                                    break;
                                }
                            }
                            index++;
                        } while (index < count);
                }
            } finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Subscribes a handler to OnSHLClicked, building the connection through Init if none is
        /// held.
        /// </summary>
        public void add_OnSHLClicked(_DAX_UGEvents_OnSHLClickedEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if (m_ConnectionPoint == null) {
                    Init();
                }
                _DAX_UGEvents_SinkHelper sinkHelper = new _DAX_UGEvents_SinkHelper();
                int cookie = 0;
                m_ConnectionPoint.Advise(sinkHelper, out cookie);
                sinkHelper.m_dwCookie = cookie;
                // The handler goes into m_OnSHLClickedDelegate for later matching.
                sinkHelper.m_OnSHLClickedDelegate = handler;
                m_aEventSinkHelpers.Add(sinkHelper);
            } finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Removes one OnSHLClicked subscription found by Equals on m_OnSHLClickedDelegate.
        /// </summary>
        public void remove_OnSHLClicked(_DAX_UGEvents_OnSHLClickedEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if (m_aEventSinkHelpers != null) {
                    int count = m_aEventSinkHelpers.Count;
                    int index = 0;
                    if (0 < count)
                        do {
                            _DAX_UGEvents_SinkHelper sinkHelper = (_DAX_UGEvents_SinkHelper)m_aEventSinkHelpers[index];
                            if (sinkHelper.m_OnSHLClickedDelegate != null) {
                                if (sinkHelper.m_OnSHLClickedDelegate.Equals(handler))
                                {
                                    m_aEventSinkHelpers.RemoveAt(index);
                                    m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
                                    if (count > 1) break;
                                    System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                                    m_ConnectionPoint = null;
                                    m_aEventSinkHelpers = null;
                                    break;
                                }
                            }
                            index++;
                        } while (index < count);
                }
            } finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Subscribes a handler to OnSHRClicked; if Advise throws, no helper is added and the
        /// monitor is still released.
        /// </summary>
        public void add_OnSHRClicked(_DAX_UGEvents_OnSHRClickedEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if (m_ConnectionPoint == null) {
                    Init();
                }
                _DAX_UGEvents_SinkHelper sinkHelper = new _DAX_UGEvents_SinkHelper();
                int cookie = 0;
                m_ConnectionPoint.Advise(sinkHelper, out cookie);
                sinkHelper.m_dwCookie = cookie;
                // Only m_OnSHRClickedDelegate is assigned on this helper.
                sinkHelper.m_OnSHRClickedDelegate = handler;
                m_aEventSinkHelpers.Add(sinkHelper);
            } finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Removes one OnSHRClicked subscription. A second identical handler, if one was added,
        /// remains advised until a further call.
        /// </summary>
        public void remove_OnSHRClicked(_DAX_UGEvents_OnSHRClickedEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if (m_aEventSinkHelpers != null) {
                    int count = m_aEventSinkHelpers.Count;
                    int index = 0;
                    if (0 < count)
                        do {
                            _DAX_UGEvents_SinkHelper sinkHelper = (_DAX_UGEvents_SinkHelper)m_aEventSinkHelpers[index];
                            if (sinkHelper.m_OnSHRClickedDelegate != null) {
                                if (sinkHelper.m_OnSHRClickedDelegate.Equals(handler))
                                {
                                    m_aEventSinkHelpers.RemoveAt(index);
                                    m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
                                    if (count > 1) break;
                                    System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                                    m_ConnectionPoint = null;
                                    m_aEventSinkHelpers = null;
                                    break;
                                }
                            }
                            index++;
                        } while (index < count);
                }
            } finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Subscribes a handler to OnSHDClicked with a new advised helper appended to the list.
        /// </summary>
        public void add_OnSHDClicked(_DAX_UGEvents_OnSHDClickedEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if (m_ConnectionPoint == null) {
                    Init();
                }
                _DAX_UGEvents_SinkHelper sinkHelper = new _DAX_UGEvents_SinkHelper();
                int cookie = 0;
                m_ConnectionPoint.Advise(sinkHelper, out cookie);
                sinkHelper.m_dwCookie = cookie;
                // m_OnSHDClickedDelegate holds the handler that remove_OnSHDClicked compares.
                sinkHelper.m_OnSHDClickedDelegate = handler;
                m_aEventSinkHelpers.Add(sinkHelper);
            } finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Removes one OnSHDClicked subscription. With count 1 beforehand, it also releases the
        /// connection point so the next add_ starts over through Init.
        /// </summary>
        public void remove_OnSHDClicked(_DAX_UGEvents_OnSHDClickedEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if (m_aEventSinkHelpers != null) {
                    int count = m_aEventSinkHelpers.Count;
                    int index = 0;
                    if (0 < count)
                        do {
                            _DAX_UGEvents_SinkHelper sinkHelper = (_DAX_UGEvents_SinkHelper)m_aEventSinkHelpers[index];
                            if (sinkHelper.m_OnSHDClickedDelegate != null) {
                                if (sinkHelper.m_OnSHDClickedDelegate.Equals(handler))
                                {
                                    m_aEventSinkHelpers.RemoveAt(index);
                                    m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
                                    if (count > 1) break;
                                    System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                                    m_ConnectionPoint = null;
                                    m_aEventSinkHelpers = null;
                                    break;
                                }
                            }
                            index++;
                        } while (index < count);
                }
            } finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Subscribes a handler to OnCBLClicked, creating the connection point on first use and
        /// advising a fresh helper.
        /// </summary>
        public void add_OnCBLClicked(_DAX_UGEvents_OnCBLClickedEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if (m_ConnectionPoint == null) {
                    Init();
                }
                _DAX_UGEvents_SinkHelper sinkHelper = new _DAX_UGEvents_SinkHelper();
                int cookie = 0;
                m_ConnectionPoint.Advise(sinkHelper, out cookie);
                sinkHelper.m_dwCookie = cookie;
                // The handler is stored in m_OnCBLClickedDelegate, the field remove_OnCBLClicked
                // inspects.
                sinkHelper.m_OnCBLClickedDelegate = handler;
                m_aEventSinkHelpers.Add(sinkHelper);
            } finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Removes one OnCBLClicked subscription. Example: list [OnCBLClicked c, OnKeyDown k] with
        /// c passed; index 0 matches, count is 2, so the OnKeyDown helper and the connection point
        /// stay.
        /// </summary>
        public void remove_OnCBLClicked(_DAX_UGEvents_OnCBLClickedEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if (m_aEventSinkHelpers != null) {
                    int count = m_aEventSinkHelpers.Count;
                    int index = 0;
                    if (0 < count)
                        do {
                            _DAX_UGEvents_SinkHelper sinkHelper = (_DAX_UGEvents_SinkHelper)m_aEventSinkHelpers[index];
                            if (sinkHelper.m_OnCBLClickedDelegate != null) {
                                if (sinkHelper.m_OnCBLClickedDelegate.Equals(handler))
                                {
                                    m_aEventSinkHelpers.RemoveAt(index);
                                    m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
                                    if (count > 1) break;
                                    System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                                    m_ConnectionPoint = null;
                                    m_aEventSinkHelpers = null;
                                    break;
                                }
                            }
                            index++;
                        } while (index < count);
                }
            } finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Stores the event source as a connection-point container and makes no COM call to find a
        /// connection point; that waits until the first add_ runs Init. A source object that does
        /// not implement IConnectionPointContainer makes the cast throw InvalidCastException.
        /// </summary>
        public _DAX_UGEvents_EventProvider(object eventSource) {
            m_ConnectionPointContainer = (System.Runtime.InteropServices.ComTypes.IConnectionPointContainer)eventSource;
        }
        /// <summary>
        /// Calls Finalize on this instance directly, then GC.SuppressFinalize stops the garbage
        /// collector from running the finalizer again for this object.
        /// </summary>
        public void Dispose() {
            Finalize();
            System.GC.SuppressFinalize(this);
        }
    }
}

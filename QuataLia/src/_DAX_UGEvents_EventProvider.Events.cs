namespace QuataLia {
    // A method named Finalize is what Dispose calls; it is not the runtime's finalizer.
#pragma warning disable 0465
    internal sealed partial class _DAX_UGEvents_EventProvider {
        /// <summary>
        /// Ends the provider's use of the connection: every listed sink is unadvised and the
        /// connection point released, so the next add connects afresh. A failure, such as a
        /// control that is already gone, is passed over, because there is nothing left to undo.
        /// </summary>
        private void Finalize() {
            // The lock is on the provider instance itself. The finally block releases it even when
            // Unadvise or ReleaseComObject throws, so a failed teardown never leaves the object
            // locked.
            System.Threading.Monitor.Enter(this);
            try {
                // A null connection point means nothing is connected or teardown already ran. The
                // fields are cleared only inside this branch, so a second call to Finalize does
                // nothing.
                if (m_ConnectionPoint != null) {
                    // Each element is cast to _DAX_UGEvents_SinkHelper as the loop runs, so an
                    // element of another type throws InvalidCastException, which the catch below
                    // swallows.
                    foreach (_DAX_UGEvents_SinkHelper sinkHelper in m_aEventSinkHelpers) {
                        // Every sink was advised under the cookie it stores, so Unadvise with that
                        // cookie detaches exactly that sink. If one Unadvise throws, the loop
                        // stops, the catch swallows the error and the sinks after it stay advised.
                        m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
                    }
                    // Sinks are unadvised before the connection point is released, so they are
                    // already detached if the release fails. ReleaseComObject throws
                    // ArgumentException for an object that is not a COM object; the catch then
                    // skips the two assignments below, leaving both fields as they were.
                    System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                    // Clearing the connection point is what makes later calls skip the block
                    // above.
                    m_ConnectionPoint = null;
                    // The sink list is dropped with it, since its cookies were issued by the
                    // connection point just released.
                    m_aEventSinkHelpers = null;
                }
            } catch (System.Exception) {
            } finally {
                // Exit pairs with the Enter above on the same object and runs on every path,
                // including after a swallowed exception.
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Each event of _DAX_UGEvents_Event goes to its add_ and remove_ methods.
        /// </summary>
        event _DAX_UGEvents_OnSetupEventHandler _DAX_UGEvents_Event.OnSetup { add { add_OnSetup(value); } remove { remove_OnSetup(value); } }
        /// <summary>
        /// Each accessor passes the delegate unchanged. What happens on a null delegate, a handler
        /// added twice or one removed without being added is therefore decided entirely by the add_
        /// or remove_ method it calls.
        /// </summary>
        event _DAX_UGEvents_OnSheetSetupEventHandler _DAX_UGEvents_Event.OnSheetSetup { add { add_OnSheetSetup(value); } remove { remove_OnSheetSetup(value); } }
        event _DAX_UGEvents_OnHitBottomEventHandler _DAX_UGEvents_Event.OnHitBottom { add { add_OnHitBottom(value); } remove { remove_OnHitBottom(value); } }
        event _DAX_UGEvents_OnCanSizeColEventHandler _DAX_UGEvents_Event.OnCanSizeCol { add { add_OnCanSizeCol(value); } remove { remove_OnCanSizeCol(value); } }
        event _DAX_UGEvents_OnCanMoveEventHandler _DAX_UGEvents_Event.OnCanMove { add { add_OnCanMove(value); } remove { remove_OnCanMove(value); } }
        event _DAX_UGEvents_OnCanViewMoveEventHandler _DAX_UGEvents_Event.OnCanViewMove { add { add_OnCanViewMove(value); } remove { remove_OnCanViewMove(value); } }
        /// <summary>
        /// This handler takes its size by ref, so a handler can write a value back to whoever
        /// raised the event through the sink; the tests show a width of 40 coming back as 42.
        /// </summary>
        event _DAX_UGEvents_OnColSizingEventHandler _DAX_UGEvents_Event.OnColSizing { add { add_OnColSizing(value); } remove { remove_OnColSizing(value); } }
        event _DAX_UGEvents_OnColSizedEventHandler _DAX_UGEvents_Event.OnColSized { add { add_OnColSized(value); } remove { remove_OnColSized(value); } }
        event _DAX_UGEvents_OnCanSizeRowEventHandler _DAX_UGEvents_Event.OnCanSizeRow { add { add_OnCanSizeRow(value); } remove { remove_OnCanSizeRow(value); } }
        event _DAX_UGEvents_OnRowSizingEventHandler _DAX_UGEvents_Event.OnRowSizing { add { add_OnRowSizing(value); } remove { remove_OnRowSizing(value); } }
        event _DAX_UGEvents_OnRowSizedEventHandler _DAX_UGEvents_Event.OnRowSized { add { add_OnRowSized(value); } remove { remove_OnRowSized(value); } }
        event _DAX_UGEvents_OnCanSizeTopHeadingEventHandler _DAX_UGEvents_Event.OnCanSizeTopHeading { add { add_OnCanSizeTopHeading(value); } remove { remove_OnCanSizeTopHeading(value); } }
        event _DAX_UGEvents_OnCanSizeSideHeadingEventHandler _DAX_UGEvents_Event.OnCanSizeSideHeading { add { add_OnCanSizeSideHeading(value); } remove { remove_OnCanSizeSideHeading(value); } }
        event _DAX_UGEvents_OnTopHdgSizingEventHandler _DAX_UGEvents_Event.OnTopHdgSizing { add { add_OnTopHdgSizing(value); } remove { remove_OnTopHdgSizing(value); } }
        event _DAX_UGEvents_OnSideHdgSizingEventHandler _DAX_UGEvents_Event.OnSideHdgSizing { add { add_OnSideHdgSizing(value); } remove { remove_OnSideHdgSizing(value); } }
        event _DAX_UGEvents_OnTopHdgSizedEventHandler _DAX_UGEvents_Event.OnTopHdgSized { add { add_OnTopHdgSized(value); } remove { remove_OnTopHdgSized(value); } }
        event _DAX_UGEvents_OnSideHdgSizedEventHandler _DAX_UGEvents_Event.OnSideHdgSized { add { add_OnSideHdgSized(value); } remove { remove_OnSideHdgSized(value); } }
        /// <summary>
        /// Every event has its own add_ and remove_ pair, so subscribing to one event does not
        /// touch the handlers of any other; the tests show a sink ignoring events it has no handler
        /// for.
        /// </summary>
        event _DAX_UGEvents_OnColChangeEventHandler _DAX_UGEvents_Event.OnColChange { add { add_OnColChange(value); } remove { remove_OnColChange(value); } }
        event _DAX_UGEvents_OnRowChangeEventHandler _DAX_UGEvents_Event.OnRowChange { add { add_OnRowChange(value); } remove { remove_OnRowChange(value); } }
        event _DAX_UGEvents_OnCellChangeEventHandler _DAX_UGEvents_Event.OnCellChange { add { add_OnCellChange(value); } remove { remove_OnCellChange(value); } }
        event _DAX_UGEvents_OnLeftColChangeEventHandler _DAX_UGEvents_Event.OnLeftColChange { add { add_OnLeftColChange(value); } remove { remove_OnLeftColChange(value); } }
        event _DAX_UGEvents_OnTopRowChangeEventHandler _DAX_UGEvents_Event.OnTopRowChange { add { add_OnTopRowChange(value); } remove { remove_OnTopRowChange(value); } }
        event _DAX_UGEvents_OnLClickedEventHandler _DAX_UGEvents_Event.OnLClicked { add { add_OnLClicked(value); } remove { remove_OnLClicked(value); } }
        event _DAX_UGEvents_OnRClickedEventHandler _DAX_UGEvents_Event.OnRClicked { add { add_OnRClicked(value); } remove { remove_OnRClicked(value); } }
        event _DAX_UGEvents_OnDClickedEventHandler _DAX_UGEvents_Event.OnDClicked { add { add_OnDClicked(value); } remove { remove_OnDClicked(value); } }
        event _DAX_UGEvents_OnTHLClickedEventHandler _DAX_UGEvents_Event.OnTHLClicked { add { add_OnTHLClicked(value); } remove { remove_OnTHLClicked(value); } }
        event _DAX_UGEvents_OnTHRClickedEventHandler _DAX_UGEvents_Event.OnTHRClicked { add { add_OnTHRClicked(value); } remove { remove_OnTHRClicked(value); } }
        event _DAX_UGEvents_OnTHDClickedEventHandler _DAX_UGEvents_Event.OnTHDClicked { add { add_OnTHDClicked(value); } remove { remove_OnTHDClicked(value); } }
        event _DAX_UGEvents_OnSHLClickedEventHandler _DAX_UGEvents_Event.OnSHLClicked { add { add_OnSHLClicked(value); } remove { remove_OnSHLClicked(value); } }
        event _DAX_UGEvents_OnSHRClickedEventHandler _DAX_UGEvents_Event.OnSHRClicked { add { add_OnSHRClicked(value); } remove { remove_OnSHRClicked(value); } }
        event _DAX_UGEvents_OnSHDClickedEventHandler _DAX_UGEvents_Event.OnSHDClicked { add { add_OnSHDClicked(value); } remove { remove_OnSHDClicked(value); } }
        event _DAX_UGEvents_OnCBLClickedEventHandler _DAX_UGEvents_Event.OnCBLClicked { add { add_OnCBLClicked(value); } remove { remove_OnCBLClicked(value); } }
        event _DAX_UGEvents_OnCBRClickedEventHandler _DAX_UGEvents_Event.OnCBRClicked { add { add_OnCBRClicked(value); } remove { remove_OnCBRClicked(value); } }
        event _DAX_UGEvents_OnCBDClickedEventHandler _DAX_UGEvents_Event.OnCBDClicked { add { add_OnCBDClicked(value); } remove { remove_OnCBDClicked(value); } }
        /// <summary>
        /// None of these accessors locks anything itself; any synchronization for OnGetCell and the
        /// rest lies in the methods they call.
        /// </summary>
        event _DAX_UGEvents_OnGetCellEventHandler _DAX_UGEvents_Event.OnGetCell { add { add_OnGetCell(value); } remove { remove_OnGetCell(value); } }
        event _DAX_UGEvents_OnSetCellEventHandler _DAX_UGEvents_Event.OnSetCell { add { add_OnSetCell(value); } remove { remove_OnSetCell(value); } }
        event _DAX_UGEvents_OnCellTypeNotifyEventHandler _DAX_UGEvents_Event.OnCellTypeNotify { add { add_OnCellTypeNotify(value); } remove { remove_OnCellTypeNotify(value); } }
        event _DAX_UGEvents_OnEditStartEventHandler _DAX_UGEvents_Event.OnEditStart { add { add_OnEditStart(value); } remove { remove_OnEditStart(value); } }
        event _DAX_UGEvents_OnKeyDownEventHandler _DAX_UGEvents_Event.OnKeyDown { add { add_OnKeyDown(value); } remove { remove_OnKeyDown(value); } }
        event _DAX_UGEvents_OnEditContinueEventHandler _DAX_UGEvents_Event.OnEditContinue { add { add_OnEditContinue(value); } remove { remove_OnEditContinue(value); } }
        event _DAX_UGEvents_OnMenuCommandEventHandler _DAX_UGEvents_Event.OnMenuCommand { add { add_OnMenuCommand(value); } remove { remove_OnMenuCommand(value); } }
        event _DAX_UGEvents_OnHintEventHandler _DAX_UGEvents_Event.OnHint { add { add_OnHint(value); } remove { remove_OnHint(value); } }
        event _DAX_UGEvents_OnTabSelectedEventHandler _DAX_UGEvents_Event.OnTabSelected { add { add_OnTabSelected(value); } remove { remove_OnTabSelected(value); } }
        event _DAX_UGEvents_OnCharDownEventHandler _DAX_UGEvents_Event.OnCharDown { add { add_OnCharDown(value); } remove { remove_OnCharDown(value); } }
        event _DAX_UGEvents_OnEditVerifyEventHandler _DAX_UGEvents_Event.OnEditVerify { add { add_OnEditVerify(value); } remove { remove_OnEditVerify(value); } }
        event _DAX_UGEvents_OnEditFinishEventHandler _DAX_UGEvents_Event.OnEditFinish { add { add_OnEditFinish(value); } remove { remove_OnEditFinish(value); } }
        event _DAX_UGEvents_OnMenuStartEventHandler _DAX_UGEvents_Event.OnMenuStart { add { add_OnMenuStart(value); } remove { remove_OnMenuStart(value); } }
        event _DAX_UGEvents_OnOleDragEnterEventHandler _DAX_UGEvents_Event.OnOleDragEnter { add { add_OnOleDragEnter(value); } remove { remove_OnOleDragEnter(value); } }
        event _DAX_UGEvents_OnOleDragOverEventHandler _DAX_UGEvents_Event.OnOleDragOver { add { add_OnOleDragOver(value); } remove { remove_OnOleDragOver(value); } }
        event _DAX_UGEvents_OnOleDragDropEventHandler _DAX_UGEvents_Event.OnOleDragDrop { add { add_OnOleDragDrop(value); } remove { remove_OnOleDragDrop(value); } }
        event _DAX_UGEvents_OnVScrollHintEventHandler _DAX_UGEvents_Event.OnVScrollHint { add { add_OnVScrollHint(value); } remove { remove_OnVScrollHint(value); } }
        event _DAX_UGEvents_OnHScrollHintEventHandler _DAX_UGEvents_Event.OnHScrollHint { add { add_OnHScrollHint(value); } remove { remove_OnHScrollHint(value); } }
        /// <summary>
        /// OnMouseMove ends the list. An event added to _DAX_UGEvents_Event needs a line of the
        /// same form here, because a class must implement every interface event, and an explicit
        /// one needs both add and remove.
        /// </summary>
        event _DAX_UGEvents_OnMouseMoveEventHandler _DAX_UGEvents_Event.OnMouseMove { add { add_OnMouseMove(value); } remove { remove_OnMouseMove(value); } }
    }
#pragma warning restore 0465
}

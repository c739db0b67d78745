/*
 * Receives grid callbacks through the QuataLia._DAX_UGEvents interface and forwards each one to
 * the AxTGUG instance given at construction. Each callback packs its arguments into a matching
 * _DAX_UGEvents_...Event object, or a plain EventArgs for OnSetup, and passes it with parent as
 * sender to the matching RaiseOnOn... method on that instance. Callbacks with a ref parameter read
 * the field back from the event object after the raise returns, so handlers can change the
 * permission, size, key or cancel flag the caller sees. By-value arguments only travel toward the
 * handlers. The parent reference is the only state, and every callback depends on it.
 */
using System;
using System.Runtime.InteropServices;

namespace AxQuataLia
{
    /// <summary> Handles the events.
    /// </summary>
    [ClassInterface(ClassInterfaceType.None)]    
    public class AxTGUGEventMulticaster : QuataLia._DAX_UGEvents 
    {
        /// <summary>
        /// Target of every forwarded callback and also the sender passed with each raise; it is set
        /// once in the constructor and never reassigned.
        /// </summary>
        private AxTGUG parent;

        /// <summary>
        /// No null check is made here, so a null parent only shows up later, as a
        /// NullReferenceException on the first callback that reaches a RaiseOnOn... call.
        /// </summary>
        public AxTGUGEventMulticaster(AxTGUG parent)
        {
            this.parent = parent;
        }

	// event OnCBRClicked
        public virtual void OnCBRClicked(bool updn, bool processed)
        {
            // Both flags are passed by value, so any change a handler makes to e.processed or
            // e.updn does not reach the caller.
            _DAX_UGEvents_OnCBRClickedEvent e = new _DAX_UGEvents_OnCBRClickedEvent(updn, processed);
            parent.RaiseOnOnCBRClicked(parent, e);
        }

	// event OnCBDClicked
        public virtual void OnCBDClicked(bool processed)
        {
            _DAX_UGEvents_OnCBDClickedEvent e = new _DAX_UGEvents_OnCBDClickedEvent(processed);
            parent.RaiseOnOnCBDClicked(parent, e);
        }

	// event OnGetCell
        public virtual void OnGetCell(short col, int row)
        {
            // Only the cell coordinates go out, and nothing is read back from e after the raise,
            // so this callback reports no value to the caller.
            _DAX_UGEvents_OnGetCellEvent e = new _DAX_UGEvents_OnGetCellEvent(col, row);
            parent.RaiseOnOnGetCell(parent, e);
        }

	// event OnSetCell
        public virtual void OnSetCell(short col, int row)
        {
            _DAX_UGEvents_OnSetCellEvent e = new _DAX_UGEvents_OnSetCellEvent(col, row);
            parent.RaiseOnOnSetCell(parent, e);
        }

	// event OnCellTypeNotify
        public virtual void OnCellTypeNotify(int cellTypeID, short col, int row, int message, int param)
        {
            // All five values are forwarded unchanged; message and param are plain integers whose
            // meaning is left to the handlers.
            _DAX_UGEvents_OnCellTypeNotifyEvent e = new _DAX_UGEvents_OnCellTypeNotifyEvent(cellTypeID, col, row, message, param);
            parent.RaiseOnOnCellTypeNotify(parent, e);
        }

	// event OnEditStart
        public virtual void OnEditStart(short col, int row, ref bool allow)
        {
            // The event object is seeded with the caller's current allow, so handlers see the
            // incoming decision and may overwrite it.
            _DAX_UGEvents_OnEditStartEvent e = new _DAX_UGEvents_OnEditStartEvent(col, row, allow);
            parent.RaiseOnOnEditStart(parent, e);
            // The copy-back must come after the raise; if it came first, any handler's change
            // would be lost. For example, allow arrives true and a handler sets e.allow to false,
            // so the caller receives false and the edit is refused.
            allow = e.allow;
        }

	// event OnKeyDown
        public virtual void OnKeyDown(short key, bool processed)
        {
            _DAX_UGEvents_OnKeyDownEvent e = new _DAX_UGEvents_OnKeyDownEvent(key, processed);
            parent.RaiseOnOnKeyDown(parent, e);
        }

	// event OnEditContinue
        public virtual void OnEditContinue(short col, int row, short newCol, int newRow, ref bool allow)
        {
            // Both the current cell and the target cell go to the handlers, and as in OnEditStart
            // only allow is returned.
            _DAX_UGEvents_OnEditContinueEvent e = new _DAX_UGEvents_OnEditContinueEvent(col, row, newCol, newRow, allow);
            parent.RaiseOnOnEditContinue(parent, e);
            allow = e.allow;
        }

	// event OnMenuCommand
        public virtual void OnMenuCommand(short col, int row, short section, short item)
        {
            _DAX_UGEvents_OnMenuCommandEvent e = new _DAX_UGEvents_OnMenuCommandEvent(col, row, section, item);
            parent.RaiseOnOnMenuCommand(parent, e);
        }

	// event OnHint
        public virtual void OnHint(short col, int row)
        {
            _DAX_UGEvents_OnHintEvent e = new _DAX_UGEvents_OnHintEvent(col, row);
            parent.RaiseOnOnHint(parent, e);
        }

	// event OnTabSelected
        public virtual void OnTabSelected(short tabID)
        {
            _DAX_UGEvents_OnTabSelectedEvent e = new _DAX_UGEvents_OnTabSelectedEvent(tabID);
            parent.RaiseOnOnTabSelected(parent, e);
        }

	// event OnCharDown
        public virtual void OnCharDown(short key, bool processed)
        {
            _DAX_UGEvents_OnCharDownEvent e = new _DAX_UGEvents_OnCharDownEvent(key, processed);
            parent.RaiseOnOnCharDown(parent, e);
        }

	// event OnEditVerify
        public virtual void OnEditVerify(short col, int row, ref short key)
        {
            // key is in-out, so handlers can substitute or change the key code before the caller
            // uses it.
            _DAX_UGEvents_OnEditVerifyEvent e = new _DAX_UGEvents_OnEditVerifyEvent(col, row, key);
            parent.RaiseOnOnEditVerify(parent, e);
            // Writes back whatever short value e.key holds after all handlers have run. For
            // example, if a handler maps key 97 to 65, the caller continues with 65.
            key = e.key;
        }

	// event OnEditFinish
        public virtual void OnEditFinish(short col, int row, string text, ref bool cancelFlag)
        {
            // text is passed by value, so only cancelFlag can flow back; changing e.text in a
            // handler has no effect on the caller.
            _DAX_UGEvents_OnEditFinishEvent e = new _DAX_UGEvents_OnEditFinishEvent(col, row, text, cancelFlag);
            parent.RaiseOnOnEditFinish(parent, e);
            // Reading the flag after the raise lets any handler cancel the finish. For example,
            // cancelFlag arrives false, a handler sets it true, and the caller receives true.
            cancelFlag = e.cancelFlag;
        }

	// event OnMenuStart
        public virtual void OnMenuStart(short col, int row, short section, ref bool allow)
        {
            _DAX_UGEvents_OnMenuStartEvent e = new _DAX_UGEvents_OnMenuStartEvent(col, row, section, allow);
            parent.RaiseOnOnMenuStart(parent, e);
            allow = e.allow;
        }

	// event OnOleDragEnter
        public virtual void OnOleDragEnter(object dataObj, ref bool allow)
        {
            // dataObj is passed through as an untyped object, without inspection or conversion,
            // and handlers decide from it whether the drag is accepted through allow.
            _DAX_UGEvents_OnOleDragEnterEvent e = new _DAX_UGEvents_OnOleDragEnterEvent(dataObj, allow);
            parent.RaiseOnOnOleDragEnter(parent, e);
            allow = e.allow;
        }

	// event OnOleDragOver
        public virtual void OnOleDragOver(object dataObj, short col, int row, ref bool allow)
        {
            // Same accept-or-refuse pattern as OnOleDragEnter, but with the cell under the pointer
            // added.
            _DAX_UGEvents_OnOleDragOverEvent e = new _DAX_UGEvents_OnOleDragOverEvent(dataObj, col, row, allow);
            parent.RaiseOnOnOleDragOver(parent, e);
            allow = e.allow;
        }

	// event OnOleDragDrop
        public virtual void OnOleDragDrop(object dataObj, short col, int row, ref bool allow)
        {
            // The drop result returns through allow in the same way as the other drag callbacks.
            _DAX_UGEvents_OnOleDragDropEvent e = new _DAX_UGEvents_OnOleDragDropEvent(dataObj, col, row, allow);
            parent.RaiseOnOnOleDragDrop(parent, e);
            allow = e.allow;
        }

	// event OnVScrollHint
        public virtual void OnVScrollHint(int row)
        {
            // Row and column hints carry a single coordinate each and return nothing.
            _DAX_UGEvents_OnVScrollHintEvent e = new _DAX_UGEvents_OnVScrollHintEvent(row);
            parent.RaiseOnOnVScrollHint(parent, e);
        }

	// event OnHScrollHint
        public virtual void OnHScrollHint(short col)
        {
            _DAX_UGEvents_OnHScrollHintEvent e = new _DAX_UGEvents_OnHScrollHintEvent(col);
            parent.RaiseOnOnHScrollHint(parent, e);
        }

	// event OnMouseMove
        public virtual void OnMouseMove(short col, int row, short nflags, bool processed)
        {
            _DAX_UGEvents_OnMouseMoveEvent e = new _DAX_UGEvents_OnMouseMoveEvent(col, row, nflags, processed);
            parent.RaiseOnOnMouseMove(parent, e);
        }

	// event OnSetup
        public virtual void OnSetup()
        {
            // OnSetup carries no arguments, so a bare EventArgs is raised rather than a dedicated
            // event type.
            System.EventArgs e = new System.EventArgs();
            parent.RaiseOnOnSetup(parent, e);
        }

	// event OnSheetSetup
        public virtual void OnSheetSetup(short sheetNum)
        {
            _DAX_UGEvents_OnSheetSetupEvent e = new _DAX_UGEvents_OnSheetSetupEvent(sheetNum);
            parent.RaiseOnOnSheetSetup(parent, e);
        }

	// event OnHitBottom
        public virtual void OnHitBottom(int numRows, int rowsPast, int rowsFound)
        {
            // The three counts go out together, and nothing is read back.
            _DAX_UGEvents_OnHitBottomEvent e = new _DAX_UGEvents_OnHitBottomEvent(numRows, rowsPast, rowsFound);
            parent.RaiseOnOnHitBottom(parent, e);
        }

	// event OnCanSizeCol
        public virtual void OnCanSizeCol(short col, ref bool state)
        {
            // The can-size callbacks all share one pattern: state comes in, handlers may flip it,
            // and the value left in e.state is returned.
            _DAX_UGEvents_OnCanSizeColEvent e = new _DAX_UGEvents_OnCanSizeColEvent(col, state);
            parent.RaiseOnOnCanSizeCol(parent, e);
            state = e.state;
        }

	// event OnCanMove
        public virtual void OnCanMove(short col, int row, short newCol, int newRow, ref bool state)
        {
            // Both the move and view-move checks pass old and new coordinates, and only state
            // flows back.
            _DAX_UGEvents_OnCanMoveEvent e = new _DAX_UGEvents_OnCanMoveEvent(col, row, newCol, newRow, state);
            parent.RaiseOnOnCanMove(parent, e);
            state = e.state;
        }

	// event OnCanViewMove
        public virtual void OnCanViewMove(short col, int row, short newCol, int newRow, ref bool state)
        {
            _DAX_UGEvents_OnCanViewMoveEvent e = new _DAX_UGEvents_OnCanViewMoveEvent(col, row, newCol, newRow, state);
            parent.RaiseOnOnCanViewMove(parent, e);
            state = e.state;
        }

	// event OnColSizing
        public virtual void OnColSizing(short col, ref short width)
        {
            // During sizing, width is in-out, so a handler can clamp the proposed width. For
            // example, 500 arrives, a handler sets e.width to 300, and 300 goes back.
            _DAX_UGEvents_OnColSizingEvent e = new _DAX_UGEvents_OnColSizingEvent(col, width);
            parent.RaiseOnOnColSizing(parent, e);
            width = e.width;
        }

	// event OnColSized
        public virtual void OnColSized(short col, ref short width)
        {
            // The final width after sizing is also read back, so handlers can still adjust it at
            // this stage.
            _DAX_UGEvents_OnColSizedEvent e = new _DAX_UGEvents_OnColSizedEvent(col, width);
            parent.RaiseOnOnColSized(parent, e);
            width = e.width;
        }

	// event OnCanSizeRow
        public virtual void OnCanSizeRow(int row, ref bool state)
        {
            _DAX_UGEvents_OnCanSizeRowEvent e = new _DAX_UGEvents_OnCanSizeRowEvent(row, state);
            parent.RaiseOnOnCanSizeRow(parent, e);
            state = e.state;
        }

	// event OnRowSizing
        public virtual void OnRowSizing(int row, ref short height)
        {
            // Row heights follow the same in-out pattern as column widths, using short values.
            _DAX_UGEvents_OnRowSizingEvent e = new _DAX_UGEvents_OnRowSizingEvent(row, height);
            parent.RaiseOnOnRowSizing(parent, e);
            height = e.height;
        }

	// event OnRowSized
        public virtual void OnRowSized(int row, ref short height)
        {
            _DAX_UGEvents_OnRowSizedEvent e = new _DAX_UGEvents_OnRowSizedEvent(row, height);
            parent.RaiseOnOnRowSized(parent, e);
            height = e.height;
        }

	// event OnCanSizeTopHeading
        public virtual void OnCanSizeTopHeading(ref bool state)
        {
            // Heading permission callbacks carry only state, with no coordinates.
            _DAX_UGEvents_OnCanSizeTopHeadingEvent e = new _DAX_UGEvents_OnCanSizeTopHeadingEvent(state);
            parent.RaiseOnOnCanSizeTopHeading(parent, e);
            state = e.state;
        }

	// event OnCanSizeSideHeading
        public virtual void OnCanSizeSideHeading(ref bool state)
        {
            _DAX_UGEvents_OnCanSizeSideHeadingEvent e = new _DAX_UGEvents_OnCanSizeSideHeadingEvent(state);
            parent.RaiseOnOnCanSizeSideHeading(parent, e);
            state = e.state;
        }

	// event OnTopHdgSizing
        public virtual void OnTopHdgSizing(ref short height)
        {
            // Heading height and width during sizing are returned from e exactly as for rows and
            // columns.
            _DAX_UGEvents_OnTopHdgSizingEvent e = new _DAX_UGEvents_OnTopHdgSizingEvent(height);
            parent.RaiseOnOnTopHdgSizing(parent, e);
            height = e.height;
        }

	// event OnSideHdgSizing
        public virtual void OnSideHdgSizing(ref short width)
        {
            _DAX_UGEvents_OnSideHdgSizingEvent e = new _DAX_UGEvents_OnSideHdgSizingEvent(width);
            parent.RaiseOnOnSideHdgSizing(parent, e);
            width = e.width;
        }

	// event OnTopHdgSized
        public virtual void OnTopHdgSized(ref short height)
        {
            // The sized heading callbacks also copy their value back after the raise.
            _DAX_UGEvents_OnTopHdgSizedEvent e = new _DAX_UGEvents_OnTopHdgSizedEvent(height);
            parent.RaiseOnOnTopHdgSized(parent, e);
            height = e.height;
        }

	// event OnSideHdgSized
        public virtual void OnSideHdgSized(ref short width)
        {
            _DAX_UGEvents_OnSideHdgSizedEvent e = new _DAX_UGEvents_OnSideHdgSizedEvent(width);
            parent.RaiseOnOnSideHdgSized(parent, e);
            width = e.width;
        }

	// event OnColChange
        public virtual void OnColChange(short col, short newCol)
        {
            // Change notifications pass old and new positions by value and return nothing.
            _DAX_UGEvents_OnColChangeEvent e = new _DAX_UGEvents_OnColChangeEvent(col, newCol);
            parent.RaiseOnOnColChange(parent, e);
        }

	// event OnRowChange
        public virtual void OnRowChange(int row, int newRow)
        {
            _DAX_UGEvents_OnRowChangeEvent e = new _DAX_UGEvents_OnRowChangeEvent(row, newRow);
            parent.RaiseOnOnRowChange(parent, e);
        }

	// event OnCellChange
        public virtual void OnCellChange(short col, int row, short newCol, int newRow)
        {
            // Both coordinates of the old and the new cell are forwarded together.
            _DAX_UGEvents_OnCellChangeEvent e = new _DAX_UGEvents_OnCellChangeEvent(col, row, newCol, newRow);
            parent.RaiseOnOnCellChange(parent, e);
        }

	// event OnLeftColChange
        public virtual void OnLeftColChange(short col, short newCol)
        {
            _DAX_UGEvents_OnLeftColChangeEvent e = new _DAX_UGEvents_OnLeftColChangeEvent(col, newCol);
            parent.RaiseOnOnLeftColChange(parent, e);
        }

	// event OnTopRowChange
        public virtual void OnTopRowChange(int row, int newRow)
        {
            _DAX_UGEvents_OnTopRowChangeEvent e = new _DAX_UGEvents_OnTopRowChangeEvent(row, newRow);
            parent.RaiseOnOnTopRowChange(parent, e);
        }

	// event OnLClicked
        public virtual void OnLClicked(short col, int row, bool updn, bool processed)
        {
            // Click callbacks forward updn and processed by value, so handlers cannot alter them
            // for the caller.
            _DAX_UGEvents_OnLClickedEvent e = new _DAX_UGEvents_OnLClickedEvent(col, row, updn, processed);
            parent.RaiseOnOnLClicked(parent, e);
        }

	// event OnRClicked
        public virtual void OnRClicked(short col, int row, bool updn, bool processed)
        {
            _DAX_UGEvents_OnRClickedEvent e = new _DAX_UGEvents_OnRClickedEvent(col, row, updn, processed);
            parent.RaiseOnOnRClicked(parent, e);
        }

	// event OnDClicked
        public virtual void OnDClicked(short col, int row, bool processed)
        {
            _DAX_UGEvents_OnDClickedEvent e = new _DAX_UGEvents_OnDClickedEvent(col, row, processed);
            parent.RaiseOnOnDClicked(parent, e);
        }

	// event OnTHLClicked
        public virtual void OnTHLClicked(short col, short row, bool updn, bool processed)
        {
            // Top-heading click callbacks take row as a short, while cell and side-heading clicks
            // take an int row.
            _DAX_UGEvents_OnTHLClickedEvent e = new _DAX_UGEvents_OnTHLClickedEvent(col, row, updn, processed);
            parent.RaiseOnOnTHLClicked(parent, e);
        }

	// event OnTHRClicked
        public virtual void OnTHRClicked(short col, short row, bool updn, bool processed)
        {
            _DAX_UGEvents_OnTHRClickedEvent e = new _DAX_UGEvents_OnTHRClickedEvent(col, row, updn, processed);
            parent.RaiseOnOnTHRClicked(parent, e);
        }

	// event OnTHDClicked
        public virtual void OnTHDClicked(short col, short row, bool processed)
        {
            _DAX_UGEvents_OnTHDClickedEvent e = new _DAX_UGEvents_OnTHDClickedEvent(col, row, processed);
            parent.RaiseOnOnTHDClicked(parent, e);
        }

	// event OnSHLClicked
        public virtual void OnSHLClicked(short col, int row, bool updn, bool processed)
        {
            // Side-heading click callbacks use the same argument layout as cell clicks.
            _DAX_UGEvents_OnSHLClickedEvent e = new _DAX_UGEvents_OnSHLClickedEvent(col, row, updn, processed);
            parent.RaiseOnOnSHLClicked(parent, e);
        }

	// event OnSHRClicked
        public virtual void OnSHRClicked(short col, int row, bool updn, bool processed)
        {
            _DAX_UGEvents_OnSHRClickedEvent e = new _DAX_UGEvents_OnSHRClickedEvent(col, row, updn, processed);
            parent.RaiseOnOnSHRClicked(parent, e);
        }

	// event OnSHDClicked
        public virtual void OnSHDClicked(short col, int row, bool processed)
        {
            _DAX_UGEvents_OnSHDClickedEvent e = new _DAX_UGEvents_OnSHDClickedEvent(col, row, processed);
            parent.RaiseOnOnSHDClicked(parent, e);
        }

	// event OnCBLClicked
        public virtual void OnCBLClicked(bool updn, bool processed)
        {
            // Corner-button clicks carry no coordinates, only the two flags, mirroring
            // OnCBRClicked.
            _DAX_UGEvents_OnCBLClickedEvent e = new _DAX_UGEvents_OnCBLClickedEvent(updn, processed);
            parent.RaiseOnOnCBLClicked(parent, e);
        }
    }
}

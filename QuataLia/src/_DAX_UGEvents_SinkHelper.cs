/*
 * Receives grid callbacks through the _DAX_UGEvents interface and forwards each one to a .NET
 * delegate held in a matching public field. Each interface method checks its own field and either
 * invokes the delegate with the same arguments in the same order or returns at once doing nothing.
 * Instances can only be created inside the assembly through the internal constructor, which leaves
 * every handler unset. Afterwards, anyone holding the object can assign or swap delegates between
 * calls, because the fields are public. Arguments passed by ref carry a handler's changes back to
 * the caller; without a handler they come back exactly as passed.
 */
namespace QuataLia
{
    using System;
    using System.Runtime.InteropServices;

    /// <summary>
    /// ClassInterfaceType.None keeps the runtime from generating a class interface, so COM clients
    /// reach this object only through the _DAX_UGEvents interface it implements. FHidden marks the
    /// type as hidden in type library browsers.
    /// </summary>
    [TypeLibType(TypeLibTypeFlags.FHidden), ClassInterface(ClassInterfaceType.None)]
    public sealed class _DAX_UGEvents_SinkHelper : _DAX_UGEvents
    {
        /// <summary>
        /// Public integer set to zero by the constructor; no other member of this class reads or
        /// writes it, so any later value is stored there by whoever holds the instance.
        /// </summary>
        public int m_dwCookie;
        /// <summary>
        /// Each delegate field below pairs with one interface method of the same event name. A null
        /// field turns that method into a no-op, and a non-null one receives the arguments
        /// unchanged. These are plain fields, not events, so assigning one replaces any earlier
        /// handler. A delegate combined with += is invoked in its invocation order.
        /// </summary>
        public _DAX_UGEvents_OnCBDClickedEventHandler m_OnCBDClickedDelegate;
        public _DAX_UGEvents_OnCBLClickedEventHandler m_OnCBLClickedDelegate;
        public _DAX_UGEvents_OnCBRClickedEventHandler m_OnCBRClickedDelegate;
        public _DAX_UGEvents_OnCanMoveEventHandler m_OnCanMoveDelegate;
        public _DAX_UGEvents_OnCanSizeColEventHandler m_OnCanSizeColDelegate;
        public _DAX_UGEvents_OnCanSizeRowEventHandler m_OnCanSizeRowDelegate;
        public _DAX_UGEvents_OnCanSizeSideHeadingEventHandler m_OnCanSizeSideHeadingDelegate;
        public _DAX_UGEvents_OnCanSizeTopHeadingEventHandler m_OnCanSizeTopHeadingDelegate;
        public _DAX_UGEvents_OnCanViewMoveEventHandler m_OnCanViewMoveDelegate;
        public _DAX_UGEvents_OnCellChangeEventHandler m_OnCellChangeDelegate;
        public _DAX_UGEvents_OnCellTypeNotifyEventHandler m_OnCellTypeNotifyDelegate;
        public _DAX_UGEvents_OnCharDownEventHandler m_OnCharDownDelegate;
        public _DAX_UGEvents_OnColChangeEventHandler m_OnColChangeDelegate;
        public _DAX_UGEvents_OnColSizedEventHandler m_OnColSizedDelegate;
        public _DAX_UGEvents_OnColSizingEventHandler m_OnColSizingDelegate;
        public _DAX_UGEvents_OnDClickedEventHandler m_OnDClickedDelegate;
        public _DAX_UGEvents_OnEditContinueEventHandler m_OnEditContinueDelegate;
        public _DAX_UGEvents_OnEditFinishEventHandler m_OnEditFinishDelegate;
        public _DAX_UGEvents_OnEditStartEventHandler m_OnEditStartDelegate;
        public _DAX_UGEvents_OnEditVerifyEventHandler m_OnEditVerifyDelegate;
        public _DAX_UGEvents_OnGetCellEventHandler m_OnGetCellDelegate;
        public _DAX_UGEvents_OnHScrollHintEventHandler m_OnHScrollHintDelegate;
        public _DAX_UGEvents_OnHintEventHandler m_OnHintDelegate;
        public _DAX_UGEvents_OnHitBottomEventHandler m_OnHitBottomDelegate;
        public _DAX_UGEvents_OnKeyDownEventHandler m_OnKeyDownDelegate;
        public _DAX_UGEvents_OnLClickedEventHandler m_OnLClickedDelegate;
        public _DAX_UGEvents_OnLeftColChangeEventHandler m_OnLeftColChangeDelegate;
        public _DAX_UGEvents_OnMenuCommandEventHandler m_OnMenuCommandDelegate;
        public _DAX_UGEvents_OnMenuStartEventHandler m_OnMenuStartDelegate;
        public _DAX_UGEvents_OnMouseMoveEventHandler m_OnMouseMoveDelegate;
        public _DAX_UGEvents_OnOleDragDropEventHandler m_OnOleDragDropDelegate;
        public _DAX_UGEvents_OnOleDragEnterEventHandler m_OnOleDragEnterDelegate;
        public _DAX_UGEvents_OnOleDragOverEventHandler m_OnOleDragOverDelegate;
        public _DAX_UGEvents_OnRClickedEventHandler m_OnRClickedDelegate;
        public _DAX_UGEvents_OnRowChangeEventHandler m_OnRowChangeDelegate;
        public _DAX_UGEvents_OnRowSizedEventHandler m_OnRowSizedDelegate;
        public _DAX_UGEvents_OnRowSizingEventHandler m_OnRowSizingDelegate;
        public _DAX_UGEvents_OnSHDClickedEventHandler m_OnSHDClickedDelegate;
        public _DAX_UGEvents_OnSHLClickedEventHandler m_OnSHLClickedDelegate;
        public _DAX_UGEvents_OnSHRClickedEventHandler m_OnSHRClickedDelegate;
        public _DAX_UGEvents_OnSetCellEventHandler m_OnSetCellDelegate;
        public _DAX_UGEvents_OnSetupEventHandler m_OnSetupDelegate;
        public _DAX_UGEvents_OnSheetSetupEventHandler m_OnSheetSetupDelegate;
        public _DAX_UGEvents_OnSideHdgSizedEventHandler m_OnSideHdgSizedDelegate;
        public _DAX_UGEvents_OnSideHdgSizingEventHandler m_OnSideHdgSizingDelegate;
        public _DAX_UGEvents_OnTHDClickedEventHandler m_OnTHDClickedDelegate;
        public _DAX_UGEvents_OnTHLClickedEventHandler m_OnTHLClickedDelegate;
        public _DAX_UGEvents_OnTHRClickedEventHandler m_OnTHRClickedDelegate;
        public _DAX_UGEvents_OnTabSelectedEventHandler m_OnTabSelectedDelegate;
        public _DAX_UGEvents_OnTopHdgSizedEventHandler m_OnTopHdgSizedDelegate;
        public _DAX_UGEvents_OnTopHdgSizingEventHandler m_OnTopHdgSizingDelegate;
        public _DAX_UGEvents_OnTopRowChangeEventHandler m_OnTopRowChangeDelegate;
        public _DAX_UGEvents_OnVScrollHintEventHandler m_OnVScrollHintDelegate;

        /// <summary>
        /// Clears all 53 delegate fields and the integer, so a new helper ignores every callback
        /// until handlers are assigned. The assignments follow a different order than the
        /// declarations; that has no effect, since each line touches a separate field.
        /// </summary>
        internal _DAX_UGEvents_SinkHelper()
        {
            this.m_dwCookie = 0;
            this.m_OnCBRClickedDelegate = null;
            this.m_OnCBDClickedDelegate = null;
            this.m_OnGetCellDelegate = null;
            this.m_OnSetCellDelegate = null;
            this.m_OnCellTypeNotifyDelegate = null;
            this.m_OnEditStartDelegate = null;
            this.m_OnKeyDownDelegate = null;
            this.m_OnEditContinueDelegate = null;
            this.m_OnMenuCommandDelegate = null;
            this.m_OnHintDelegate = null;
            this.m_OnTabSelectedDelegate = null;
            this.m_OnCharDownDelegate = null;
            this.m_OnEditVerifyDelegate = null;
            this.m_OnEditFinishDelegate = null;
            this.m_OnMenuStartDelegate = null;
            this.m_OnOleDragEnterDelegate = null;
            this.m_OnOleDragOverDelegate = null;
            this.m_OnOleDragDropDelegate = null;
            this.m_OnVScrollHintDelegate = null;
            this.m_OnHScrollHintDelegate = null;
            this.m_OnMouseMoveDelegate = null;
            this.m_OnSetupDelegate = null;
            this.m_OnSheetSetupDelegate = null;
            this.m_OnHitBottomDelegate = null;
            this.m_OnCanSizeColDelegate = null;
            this.m_OnCanMoveDelegate = null;
            this.m_OnCanViewMoveDelegate = null;
            this.m_OnColSizingDelegate = null;
            this.m_OnColSizedDelegate = null;
            this.m_OnCanSizeRowDelegate = null;
            this.m_OnRowSizingDelegate = null;
            this.m_OnRowSizedDelegate = null;
            this.m_OnCanSizeTopHeadingDelegate = null;
            this.m_OnCanSizeSideHeadingDelegate = null;
            this.m_OnTopHdgSizingDelegate = null;
            this.m_OnSideHdgSizingDelegate = null;
            this.m_OnTopHdgSizedDelegate = null;
            this.m_OnSideHdgSizedDelegate = null;
            this.m_OnColChangeDelegate = null;
            this.m_OnRowChangeDelegate = null;
            this.m_OnCellChangeDelegate = null;
            this.m_OnLeftColChangeDelegate = null;
            this.m_OnTopRowChangeDelegate = null;
            this.m_OnLClickedDelegate = null;
            this.m_OnRClickedDelegate = null;
            this.m_OnDClickedDelegate = null;
            this.m_OnTHLClickedDelegate = null;
            this.m_OnTHRClickedDelegate = null;
            this.m_OnTHDClickedDelegate = null;
            this.m_OnSHLClickedDelegate = null;
            this.m_OnSHRClickedDelegate = null;
            this.m_OnSHDClickedDelegate = null;
            this.m_OnCBLClickedDelegate = null;
        }

        /// <summary>
        /// Pattern shared by every method below: read the matching field, invoke it if set,
        /// otherwise return. Nothing is returned to the caller, and an exception thrown by the
        /// handler is not caught here, so it propagates back to whoever raised the event.
        /// </summary>
        public void OnCBDClicked(bool fMainGrid)
        {
            if (this.m_OnCBDClickedDelegate != null)
            {
                this.m_OnCBDClickedDelegate(fMainGrid);
            }
            else
            {
                return;
            }
            return;
        }

        /// <summary>
        /// fMainGrid and bSheetChanged are passed by value, so nothing a handler does to them
        /// reaches the caller; the same holds for every later bool parameter that lacks ref.
        /// </summary>
        public void OnCBLClicked(bool fMainGrid, bool bSheetChanged)
        {
            if (this.m_OnCBLClickedDelegate != null)
            {
                this.m_OnCBLClickedDelegate(fMainGrid, bSheetChanged);
            }
            else
            {
                return;
            }
            return;
        }

        public void OnCBRClicked(bool fMainGrid, bool bSheetChanged)
        {
            if (this.m_OnCBRClickedDelegate != null)
            {
                this.m_OnCBRClickedDelegate(fMainGrid, bSheetChanged);
            }
            else
            {
                return;
            }
            return;
        }

        /// <summary>
        /// Allow is ref: the caller's value goes into the handler, and whatever the handler leaves
        /// in it is what the caller reads afterwards. Example: the caller passes true for a move
        /// from column 2, row 5 to column 3, row 5; a handler that sets false hands false back.
        /// With no handler, true comes back. If several handlers are combined, each sees the value
        /// left by the one before it.
        /// </summary>
        public void OnCanMove(short OldCol, int OldRow, short NewCol, int NewRow, ref bool Allow)
        {
            if (this.m_OnCanMoveDelegate != null)
            {
                this.m_OnCanMoveDelegate(OldCol, OldRow, NewCol, NewRow, ref Allow);
            }
            else
            {
                return;
            }
            return;
        }

        /// <summary>
        /// OK follows the same ref rule as Allow in OnCanMove. Here the index is a short, while
        /// OnCanSizeRow takes an int row, matching the signature each method implements.
        /// </summary>
        public void OnCanSizeCol(short col, ref bool OK)
        {
            if (this.m_OnCanSizeColDelegate != null)
            {
                this.m_OnCanSizeColDelegate(col, ref OK);
            }
            else
            {
                return;
            }
            return;
        }

        public void OnCanSizeRow(int row, ref bool OK)
        {
            if (this.m_OnCanSizeRowDelegate != null)
            {
                this.m_OnCanSizeRowDelegate(row, ref OK);
            }
            else
            {
                return;
            }
            return;
        }

        /// <summary>
        /// Only the ref flag is passed, so a handler decides without any position in its arguments;
        /// the OnCanSizeTopHeading method below has the same shape but uses its own field.
        /// </summary>
        public void OnCanSizeSideHeading(ref bool OK)
        {
            if (this.m_OnCanSizeSideHeadingDelegate != null)
            {
                this.m_OnCanSizeSideHeadingDelegate(ref OK);
            }
            else
            {
                return;
            }
            return;
        }

        public void OnCanSizeTopHeading(ref bool OK)
        {
            if (this.m_OnCanSizeTopHeadingDelegate != null)
            {
                this.m_OnCanSizeTopHeadingDelegate(ref OK);
            }
            else
            {
                return;
            }
            return;
        }

        /// <summary>
        /// Same parameters and ref behaviour as OnCanMove, but routed to a separate field, so a
        /// handler assigned to m_OnCanMoveDelegate is not called here.
        /// </summary>
        public void OnCanViewMove(short OldCol, int OldRow, short NewCol, int NewRow, ref bool Allow)
        {
            if (this.m_OnCanViewMoveDelegate != null)
            {
                this.m_OnCanViewMoveDelegate(OldCol, OldRow, NewCol, NewRow, ref Allow);
            }
            else
            {
                return;
            }
            return;
        }

        /// <summary>
        /// Unlike OnCanMove, there is no ref flag, so a handler here only sees the old and new
        /// positions and cannot send a decision back through the arguments.
        /// </summary>
        public void OnCellChange(short OldCol, int OldRow, short NewCol, int NewRow)
        {
            if (this.m_OnCellChangeDelegate != null)
            {
                this.m_OnCellChangeDelegate(OldCol, OldRow, NewCol, NewRow);
            }
            else
            {
                return;
            }
            return;
        }

        /// <summary>
        /// All five integers pass straight through by value; this method does not interpret ID, Msg
        /// or Param in any way.
        /// </summary>
        public void OnCellTypeNotify(int ID, short Col, int Row, int Msg, int Param)
        {
            if (this.m_OnCellTypeNotifyDelegate != null)
            {
                this.m_OnCellTypeNotifyDelegate(ID, Col, Row, Msg, Param);
            }
            else
            {
                return;
            }
            return;
        }

        /// <summary>
        /// Processed arrives by value, so a handler cannot return a changed value through it; Char
        /// is the 16-bit short declared by the interface.
        /// </summary>
        public void OnCharDown(short Char, bool Processed)
        {
            if (this.m_OnCharDownDelegate != null)
            {
                this.m_OnCharDownDelegate(Char, Processed);
            }
            else
            {
                return;
            }
            return;
        }

        /// <summary>
        /// Only column indices are passed; row changes arrive through OnRowChange and combined
        /// moves through OnCellChange, each tied to its own field.
        /// </summary>
        public void OnColChange(short OldCol, short NewCol)
        {
            if (this.m_OnColChangeDelegate != null)
            {
                this.m_OnColChangeDelegate(OldCol, NewCol);
            }
            else
            {
                return;
            }
            return;
        }

        /// <summary>
        /// NewWidth is a ref short, so a handler may replace the width and the caller reads the
        /// replacement. Example: the caller passes 120 and the handler sets 90, so the caller sees
        /// 90; with no handler it sees 120. Any value assigned must fit a short, from -32768 to
        /// 32767.
        /// </summary>
        public void OnColSized(short Col, ref short NewWidth)
        {
            if (this.m_OnColSizedDelegate != null)
            {
                this.m_OnColSizedDelegate(Col, ref NewWidth);
            }
            else
            {
                return;
            }
            return;
        }

        /// <summary>
        /// Same ref contract as OnColSized, but bound to m_OnColSizingDelegate; the two fields are
        /// independent, so a handler on one never runs for the other.
        /// </summary>
        public void OnColSizing(short Col, ref short NewWidth)
        {
            if (this.m_OnColSizingDelegate != null)
            {
                this.m_OnColSizingDelegate(Col, ref NewWidth);
            }
            else
            {
                return;
            }
            return;
        }

        public void OnDClicked(short Col, int Row, bool Processed)
        {
            if (this.m_OnDClickedDelegate != null)
            {
                this.m_OnDClickedDelegate(Col, Row, Processed);
            }
            else
            {
                return;
            }
            return;
        }

        /// <summary>
        /// rtn is a ref bool that a handler can overwrite before control returns; with no handler
        /// the caller's original value comes back unchanged.
        /// </summary>
        public void OnEditContinue(short oldcol, int oldrow, short newcol, int newrow, ref bool rtn)
        {
            if (this.m_OnEditContinueDelegate != null)
            {
                this.m_OnEditContinueDelegate(oldcol, oldrow, newcol, newrow, ref rtn);
            }
            else
            {
                return;
            }
            return;
        }

        /// <summary>
        /// Val is handed over as the string the caller supplied. Cancel is ref, so setting it in
        /// the handler is the only way this call reports back to the caller.
        /// </summary>
        public void OnEditFinish(short Col, int Row, string Val, ref bool Cancel)
        {
            if (this.m_OnEditFinishDelegate != null)
            {
                this.m_OnEditFinishDelegate(Col, Row, Val, ref Cancel);
            }
            else
            {
                return;
            }
            return;
        }

        /// <summary>
        /// edit travels by ref: a handler on m_OnEditStartDelegate can flip it, and the caller
        /// reads the flipped value once this returns.
        /// </summary>
        public void OnEditStart(short Col, int Row, ref bool edit)
        {
            if (this.m_OnEditStartDelegate != null)
            {
                this.m_OnEditStartDelegate(Col, Row, ref edit);
            }
            else
            {
                return;
            }
            return;
        }

        /// <summary>
        /// Len is a ref short: a handler may rewrite it, for example from 10 to 8, and the caller
        /// then reads 8. With no handler the caller keeps 10.
        /// </summary>
        public void OnEditVerify(short Col, int Row, ref short Len)
        {
            if (this.m_OnEditVerifyDelegate != null)
            {
                this.m_OnEditVerifyDelegate(Col, Row, ref Len);
            }
            else
            {
                return;
            }
            return;
        }

        /// <summary>
        /// Column and row go by value and there is no ref parameter, so nothing can flow back to
        /// the caller through this call's arguments.
        /// </summary>
        public void OnGetCell(short Col, int Row)
        {
            if (this.m_OnGetCellDelegate != null)
            {
                this.m_OnGetCellDelegate(Col, Row);
            }
            else
            {
                return;
            }
            return;
        }

        /// <summary>
        /// Takes a single short column, while the vertical counterpart OnVScrollHint takes an int
        /// row, following the short-column, int-row pattern used across this class.
        /// </summary>
        public void OnHScrollHint(short Col)
        {
            if (this.m_OnHScrollHintDelegate != null)
            {
                this.m_OnHScrollHintDelegate(Col);
            }
            else
            {
                return;
            }
            return;
        }

        public void OnHint(short Col, int Row)
        {
            if (this.m_OnHintDelegate != null)
            {
                this.m_OnHintDelegate(Col, Row);
            }
            else
            {
                return;
            }
            return;
        }

        /// <summary>
        /// The three integers are forwarded by value in the same order; the helper does no
        /// arithmetic or range check on Rows, NumVisible or RowsExposed.
        /// </summary>
        public void OnHitBottom(int Rows, int NumVisible, int RowsExposed)
        {
            if (this.m_OnHitBottomDelegate != null)
            {
                this.m_OnHitBottomDelegate(Rows, NumVisible, RowsExposed);
            }
            else
            {
                return;
            }
            return;
        }

        /// <summary>
        /// KeyCode and Processed go by value, like the parameters of OnCharDown, but through a
        /// separate field, so each key callback needs its own handler.
        /// </summary>
        public void OnKeyDown(short KeyCode, bool Processed)
        {
            if (this.m_OnKeyDownDelegate != null)
            {
                this.m_OnKeyDownDelegate(KeyCode, Processed);
            }
            else
            {
                return;
            }
            return;
        }

        /// <summary>
        /// ButtonDown and Processed are both by value. The same four-parameter shape recurs in
        /// OnRClicked, OnSHLClicked and OnSHRClicked, and in OnTHLClicked and OnTHRClicked with a
        /// short Row. Each uses its own field.
        /// </summary>
        public void OnLClicked(short Col, int Row, bool ButtonDown, bool Processed)
        {
            if (this.m_OnLClickedDelegate != null)
            {
                this.m_OnLClickedDelegate(Col, Row, ButtonDown, Processed);
            }
            else
            {
                return;
            }
            return;
        }

        public void OnLeftColChange(short OldCol, short NewCol)
        {
            if (this.m_OnLeftColChangeDelegate != null)
            {
                this.m_OnLeftColChangeDelegate(OldCol, NewCol);
            }
            else
            {
                return;
            }
            return;
        }

        /// <summary>
        /// Section and Item are shorts forwarded unchanged. There is no ref parameter, unlike
        /// OnMenuStart below.
        /// </summary>
        public void OnMenuCommand(short Col, int Row, short Section, short Item)
        {
            if (this.m_OnMenuCommandDelegate != null)
            {
                this.m_OnMenuCommandDelegate(Col, Row, Section, Item);
            }
            else
            {
                return;
            }
            return;
        }

        /// <summary>
        /// Cancel is ref, so a handler that sets it to true hands true back to the caller; with no
        /// handler the caller's own value returns.
        /// </summary>
        public void OnMenuStart(short Col, int Row, short Section, ref bool Cancel)
        {
            if (this.m_OnMenuStartDelegate != null)
            {
                this.m_OnMenuStartDelegate(Col, Row, Section, ref Cancel);
            }
            else
            {
                return;
            }
            return;
        }

        /// <summary>
        /// MouseFlags arrives as a short and is passed through without being decoded or checked.
        /// </summary>
        public void OnMouseMove(short Col, int Row, short MouseFlags, bool ColInBand)
        {
            if (this.m_OnMouseMoveDelegate != null)
            {
                this.m_OnMouseMoveDelegate(Col, Row, MouseFlags, ColInBand);
            }
            else
            {
                return;
            }
            return;
        }

        /// <summary>
        /// DataObject is passed on as received, with no cast or type check, so the handler must
        /// work out what it holds. Cancel is ref, as in OnMenuStart.
        /// </summary>
        public void OnOleDragDrop(object DataObject, short Col, int Row, ref bool Cancel)
        {
            if (this.m_OnOleDragDropDelegate != null)
            {
                this.m_OnOleDragDropDelegate(DataObject, Col, Row, ref Cancel);
            }
            else
            {
                return;
            }
            return;
        }

        /// <summary>
        /// As in the other drag methods, the data object passes through untouched, but the ref flag
        /// here is named Allow and no cell position is supplied.
        /// </summary>
        public void OnOleDragEnter(object DataObject, ref bool Allow)
        {
            if (this.m_OnOleDragEnterDelegate != null)
            {
                this.m_OnOleDragEnterDelegate(DataObject, ref Allow);
            }
            else
            {
                return;
            }
            return;
        }

        /// <summary>
        /// Same shape as OnOleDragDrop but bound to m_OnOleDragOverDelegate, so the two can have
        /// different handlers, or one can be null while the other is set.
        /// </summary>
        public void OnOleDragOver(object DataObject, short Col, int Row, ref bool Cancel)
        {
            if (this.m_OnOleDragOverDelegate != null)
            {
                this.m_OnOleDragOverDelegate(DataObject, Col, Row, ref Cancel);
            }
            else
            {
                return;
            }
            return;
        }

        public void OnRClicked(short Col, int Row, bool ButtonDown, bool Processed)
        {
            if (this.m_OnRClickedDelegate != null)
            {
                this.m_OnRClickedDelegate(Col, Row, ButtonDown, Processed);
            }
            else
            {
                return;
            }
            return;
        }

        /// <summary>
        /// Both row indices are ints, while the matching OnColChange uses shorts for columns.
        /// </summary>
        public void OnRowChange(int OldRow, int NewRow)
        {
            if (this.m_OnRowChangeDelegate != null)
            {
                this.m_OnRowChangeDelegate(OldRow, NewRow);
            }
            else
            {
                return;
            }
            return;
        }

        /// <summary>
        /// NewHeight is a ref short like NewWidth in OnColSized: a handler can substitute a height
        /// that the caller then reads, and with no handler the passed height comes back.
        /// </summary>
        public void OnRowSized(int Row, ref short NewHeight)
        {
            if (this.m_OnRowSizedDelegate != null)
            {
                this.m_OnRowSizedDelegate(Row, ref NewHeight);
            }
            else
            {
                return;
            }
            return;
        }

        public void OnRowSizing(int Row, ref short NewHeight)
        {
            if (this.m_OnRowSizingDelegate != null)
            {
                this.m_OnRowSizingDelegate(Row, ref NewHeight);
            }
            else
            {
                return;
            }
            return;
        }

        /// <summary>
        /// Same three-parameter shape as OnDClicked, with Processed passed by value.
        /// </summary>
        public void OnSHDClicked(short Col, int Row, bool Processed)
        {
            if (this.m_OnSHDClickedDelegate != null)
            {
                this.m_OnSHDClickedDelegate(Col, Row, Processed);
            }
            else
            {
                return;
            }
            return;
        }

        public void OnSHLClicked(short Col, int Row, bool ButtonDown, bool Processed)
        {
            if (this.m_OnSHLClickedDelegate != null)
            {
                this.m_OnSHLClickedDelegate(Col, Row, ButtonDown, Processed);
            }
            else
            {
                return;
            }
            return;
        }

        public void OnSHRClicked(short Col, int Row, bool ButtonDown, bool Processed)
        {
            if (this.m_OnSHRClickedDelegate != null)
            {
                this.m_OnSHRClickedDelegate(Col, Row, ButtonDown, Processed);
            }
            else
            {
                return;
            }
            return;
        }

        public void OnSetCell(short Col, int Row)
        {
            if (this.m_OnSetCellDelegate != null)
            {
                this.m_OnSetCellDelegate(Col, Row);
            }
            else
            {
                return;
            }
            return;
        }

        /// <summary>
        /// Has no parameters: with a handler set it simply calls it, and with none it returns with
        /// no effect.
        /// </summary>
        public void OnSetup()
        {
            if (this.m_OnSetupDelegate != null)
            {
                this.m_OnSetupDelegate();
            }
            else
            {
                return;
            }
            return;
        }

        /// <summary>
        /// Sheetnumber is a short passed by value and is not stored by the helper.
        /// </summary>
        public void OnSheetSetup(short Sheetnumber)
        {
            if (this.m_OnSheetSetupDelegate != null)
            {
                this.m_OnSheetSetupDelegate(Sheetnumber);
            }
            else
            {
                return;
            }
            return;
        }

        /// <summary>
        /// Width is ref, so the width the handler leaves is what the caller reads; with no handler
        /// it comes back unchanged.
        /// </summary>
        public void OnSideHdgSized(ref short Width)
        {
            if (this.m_OnSideHdgSizedDelegate != null)
            {
                this.m_OnSideHdgSizedDelegate(ref Width);
            }
            else
            {
                return;
            }
            return;
        }

        /// <summary>
        /// Sizing and sized callbacks for the side heading use two separate fields, so each needs
        /// its own handler assigned.
        /// </summary>
        public void OnSideHdgSizing(ref short Width)
        {
            if (this.m_OnSideHdgSizingDelegate != null)
            {
                this.m_OnSideHdgSizingDelegate(ref Width);
            }
            else
            {
                return;
            }
            return;
        }

        /// <summary>
        /// Row is a short here, not the int used by OnDClicked and OnSHDClicked, because this is
        /// the type the interface method declares; any row passed keeps that 16-bit range.
        /// </summary>
        public void OnTHDClicked(short Col, short Row, bool Processed)
        {
            if (this.m_OnTHDClickedDelegate != null)
            {
                this.m_OnTHDClickedDelegate(Col, Row, Processed);
            }
            else
            {
                return;
            }
            return;
        }

        public void OnTHLClicked(short Col, short Row, bool ButtonDown, bool Processed)
        {
            if (this.m_OnTHLClickedDelegate != null)
            {
                this.m_OnTHLClickedDelegate(Col, Row, ButtonDown, Processed);
            }
            else
            {
                return;
            }
            return;
        }

        public void OnTHRClicked(short Col, short Row, bool ButtonDown, bool Processed)
        {
            if (this.m_OnTHRClickedDelegate != null)
            {
                this.m_OnTHRClickedDelegate(Col, Row, ButtonDown, Processed);
            }
            else
            {
                return;
            }
            return;
        }

        /// <summary>
        /// newNumber goes to the handler by value; the helper keeps no record of the selected tab.
        /// </summary>
        public void OnTabSelected(short newNumber)
        {
            if (this.m_OnTabSelectedDelegate != null)
            {
                this.m_OnTabSelectedDelegate(newNumber);
            }
            else
            {
                return;
            }
            return;
        }

        /// <summary>
        /// Height is ref, like Width in OnSideHdgSized: the value the handler leaves is returned to
        /// the caller.
        /// </summary>
        public void OnTopHdgSized(ref short Height)
        {
            if (this.m_OnTopHdgSizedDelegate != null)
            {
                this.m_OnTopHdgSizedDelegate(ref Height);
            }
            else
            {
                return;
            }
            return;
        }

        public void OnTopHdgSizing(ref short Height)
        {
            if (this.m_OnTopHdgSizingDelegate != null)
            {
                this.m_OnTopHdgSizingDelegate(ref Height);
            }
            else
            {
                return;
            }
            return;
        }

        /// <summary>
        /// Same pair of int rows as OnRowChange, but routed through m_OnTopRowChangeDelegate, so a
        /// handler on one does not run for the other.
        /// </summary>
        public void OnTopRowChange(int OldRow, int NewRow)
        {
            if (this.m_OnTopRowChangeDelegate != null)
            {
                this.m_OnTopRowChangeDelegate(OldRow, NewRow);
            }
            else
            {
                return;
            }
            return;
        }

        /// <summary>
        /// Passes the int row to the handler, or returns with no effect when the field is null.
        /// </summary>
        public void OnVScrollHint(int Row)
        {
            if (this.m_OnVScrollHintDelegate != null)
            {
                this.m_OnVScrollHintDelegate(Row);
            }
            else
            {
                return;
            }
            return;
        }
    }
}

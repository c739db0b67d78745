/*
 * Declares handler delegates and plain argument classes for grid events. Each argument class holds
 * public, writable fields, and its constructor copies its parameters into them one to one, with no
 * checks, defaults or derived values. A delegate takes a sender and one of these instances.
 * Because the classes are reference types, every handler in a multicast invocation works on the
 * same object, and any flag a handler changes stays visible to the code that made the call. Column
 * indexes are short and row indexes are int, except in the top heading click classes, where row is
 * short too.
 */
namespace AxQuataLia
{
    using System.Windows.Forms;



    /// <summary>
    /// Event delegate for CBDClicked events.
    /// </summary>
    public delegate void _DAX_UGEvents_OnCBDClickedEventHandler(object sender, _DAX_UGEvents_OnCBDClickedEvent e);

    /// <summary>
    /// Event delegate for CBLClicked events.
    /// </summary>
    public delegate void _DAX_UGEvents_OnCBLClickedEventHandler(object sender, _DAX_UGEvents_OnCBLClickedEvent e);

    /// <summary>
    /// Event delegate for CBRClicked events.
    /// </summary>
    public delegate void _DAX_UGEvents_OnCBRClickedEventHandler(object sender, _DAX_UGEvents_OnCBRClickedEvent e);

    /// <summary>
    /// Event delegate for CanMove events.
    /// </summary>
    public delegate void _DAX_UGEvents_OnCanMoveEventHandler(object sender, _DAX_UGEvents_OnCanMoveEvent e);

    /// <summary>
    /// Event delegate for CanSizeCol events.
    /// </summary>
    public delegate void _DAX_UGEvents_OnCanSizeColEventHandler(object sender, _DAX_UGEvents_OnCanSizeColEvent e);

    /// <summary>
    /// Event delegate for CanSizeRow events.
    /// </summary>
    public delegate void _DAX_UGEvents_OnCanSizeRowEventHandler(object sender, _DAX_UGEvents_OnCanSizeRowEvent e);

    /// <summary>
    /// Event delegate for CanSizeSideHeading events.
    /// </summary>
    public delegate void _DAX_UGEvents_OnCanSizeSideHeadingEventHandler(object sender, _DAX_UGEvents_OnCanSizeSideHeadingEvent e);

    /// <summary>
    /// Event delegate for CanSizeTopHeading events.
    /// </summary>
    public delegate void _DAX_UGEvents_OnCanSizeTopHeadingEventHandler(object sender, _DAX_UGEvents_OnCanSizeTopHeadingEvent e);

    /// <summary>
    /// Event delegate for CanViewMove events.
    /// </summary>
    public delegate void _DAX_UGEvents_OnCanViewMoveEventHandler(object sender, _DAX_UGEvents_OnCanViewMoveEvent e);

    /// <summary>
    /// Event delegate for CellChange events.
    /// </summary>
    public delegate void _DAX_UGEvents_OnCellChangeEventHandler(object sender, _DAX_UGEvents_OnCellChangeEvent e);

    /// <summary>
    /// Event delegate for CellTypeNotify events.
    /// </summary>
    public delegate void _DAX_UGEvents_OnCellTypeNotifyEventHandler(object sender, _DAX_UGEvents_OnCellTypeNotifyEvent e);

    /// <summary>
    /// Event delegate for CharDown events.
    /// </summary>
    public delegate void _DAX_UGEvents_OnCharDownEventHandler(object sender, _DAX_UGEvents_OnCharDownEvent e);

    /// <summary>
    /// Event delegate for ColChange events.
    /// </summary>
    public delegate void _DAX_UGEvents_OnColChangeEventHandler(object sender, _DAX_UGEvents_OnColChangeEvent e);

    /// <summary>
    /// Event delegate for ColSized events.
    /// </summary>
    public delegate void _DAX_UGEvents_OnColSizedEventHandler(object sender, _DAX_UGEvents_OnColSizedEvent e);

    /// <summary>
    /// Event delegate for ColSizing events.
    /// </summary>
    public delegate void _DAX_UGEvents_OnColSizingEventHandler(object sender, _DAX_UGEvents_OnColSizingEvent e);

    /// <summary>
    /// Event delegate for DClicked events.
    /// </summary>
    public delegate void _DAX_UGEvents_OnDClickedEventHandler(object sender, _DAX_UGEvents_OnDClickedEvent e);

    /// <summary>
    /// Event delegate for EditContinue events.
    /// </summary>
    public delegate void _DAX_UGEvents_OnEditContinueEventHandler(object sender, _DAX_UGEvents_OnEditContinueEvent e);

    /// <summary>
    /// Event delegate for EditFinish events.
    /// </summary>
    public delegate void _DAX_UGEvents_OnEditFinishEventHandler(object sender, _DAX_UGEvents_OnEditFinishEvent e);

    /// <summary>
    /// Event delegate for EditStart events.
    /// </summary>
    public delegate void _DAX_UGEvents_OnEditStartEventHandler(object sender, _DAX_UGEvents_OnEditStartEvent e);

    /// <summary>
    /// Event delegate for EditVerify events.
    /// </summary>
    public delegate void _DAX_UGEvents_OnEditVerifyEventHandler(object sender, _DAX_UGEvents_OnEditVerifyEvent e);

    /// <summary>
    /// Arguments for _DAX_UGEvents_OnCBRClickedEventHandler. It carries two bools and no cell
    /// position, unlike the cell click classes further down.
    /// </summary>
    public class _DAX_UGEvents_OnCBRClickedEvent
    {
        /// <summary>
        /// Stored exactly as passed; nothing in this class gives updn a meaning.
        /// </summary>
        public bool updn;

        /// <summary>
        /// Public and writable, so a handler can set processed after construction. The caller holds
        /// the same reference and sees the new value once the delegate returns.
        /// </summary>
        public bool processed;

        /// <summary>
        /// There is no parameterless constructor, so every instance starts with explicit values for
        /// both flags.
        /// </summary>
        public _DAX_UGEvents_OnCBRClickedEvent(bool updn, bool processed)
        {
            this.updn = updn;
            this.processed = processed;
        }
    }

    /// <summary>
    /// Arguments for _DAX_UGEvents_OnCBDClickedEventHandler. This is the smallest class here: one
    /// writable flag and nothing else.
    /// </summary>
    public class _DAX_UGEvents_OnCBDClickedEvent
    {
        public bool processed;

        public _DAX_UGEvents_OnCBDClickedEvent(bool processed)
        {
            this.processed = processed;
        }
    }

    /// <summary>
    /// Carries a cell position only, with no value field. Because col is short, columns are limited
    /// to 32767 on the positive side, while row as int allows far more rows.
    /// </summary>
    public class _DAX_UGEvents_OnGetCellEvent
    {
        public short col;

        public int row;

        /// <summary>
        /// No range check: negative or out-of-grid indexes are stored unchanged.
        /// </summary>
        public _DAX_UGEvents_OnGetCellEvent(short col, int row)
        {
            this.col = col;
            this.row = row;
        }
    }

    /// <summary>
    /// Same fields as the GetCell arguments. Since it is a distinct type, one cannot be passed
    /// where the other is expected.
    /// </summary>
    public class _DAX_UGEvents_OnSetCellEvent
    {
        public short col;

        public int row;

        public _DAX_UGEvents_OnSetCellEvent(short col, int row)
        {
            this.col = col;
            this.row = row;
        }
    }

    /// <summary>
    /// Arguments for _DAX_UGEvents_OnCellTypeNotifyEventHandler. message and param are stored as
    /// plain ints without interpretation.
    /// </summary>
    public class _DAX_UGEvents_OnCellTypeNotifyEvent
    {
        public int cellTypeID;

        public short col;

        public int row;

        public int message;

        public int param;

        /// <summary>
        /// Parameter order is cellTypeID, col, row, message, param. col is the only short, so an
        /// int column such as 5 needs an explicit cast, as in (short)5.
        /// </summary>
        public _DAX_UGEvents_OnCellTypeNotifyEvent(int cellTypeID, short col, int row, int message, int param)
        {
            this.cellTypeID = cellTypeID;
            this.col = col;
            this.row = row;
            this.message = message;
            this.param = param;
        }
    }

    /// <summary>
    /// Arguments for _DAX_UGEvents_OnEditStartEventHandler. It holds a position plus an allow flag
    /// that takes its initial value from the caller.
    /// </summary>
    public class _DAX_UGEvents_OnEditStartEvent
    {
        public short col;

        public int row;

        /// <summary>
        /// Writable, so a handler can change allow from true to false on the shared instance.
        /// </summary>
        public bool allow;

        public _DAX_UGEvents_OnEditStartEvent(short col, int row, bool allow)
        {
            this.col = col;
            this.row = row;
            this.allow = allow;
        }
    }

    /// <summary>
    /// key is a raw short, not typed as a Windows Forms key enumeration. Comparing it to one needs
    /// a cast.
    /// </summary>
    public class _DAX_UGEvents_OnKeyDownEvent
    {
        public short key;

        public bool processed;

        public _DAX_UGEvents_OnKeyDownEvent(short key, bool processed)
        {
            this.key = key;
            this.processed = processed;
        }
    }

    /// <summary>
    /// Holds both the current and the target position. For example, col 2, row 10, newCol 3, newRow
    /// 10 describes a step one column to the right in the same row.
    /// </summary>
    public class _DAX_UGEvents_OnEditContinueEvent
    {
        public short col;

        public int row;

        public short newCol;

        public int newRow;

        public bool allow;

        /// <summary>
        /// Passing an int row where col is expected fails to compile, because int does not convert
        /// to short implicitly. Two short variables in swapped order would still compile.
        /// </summary>
        public _DAX_UGEvents_OnEditContinueEvent(short col, int row, short newCol, int newRow, bool allow)
        {
            this.col = col;
            this.row = row;
            this.newCol = newCol;
            this.newRow = newRow;
            this.allow = allow;
        }
    }

    /// <summary>
    /// Position plus section and item. All four are shorts except row, which is int as in the other
    /// cell classes.
    /// </summary>
    public class _DAX_UGEvents_OnMenuCommandEvent
    {
        public short col;

        public int row;

        public short section;

        public short item;

        public _DAX_UGEvents_OnMenuCommandEvent(short col, int row, short section, short item)
        {
            this.col = col;
            this.row = row;
            this.section = section;
            this.item = item;
        }
    }

    /// <summary>
    /// Position only; no flag lets a handler report anything back.
    /// </summary>
    public class _DAX_UGEvents_OnHintEvent
    {
        public short col;

        public int row;

        public _DAX_UGEvents_OnHintEvent(short col, int row)
        {
            this.col = col;
            this.row = row;
        }
    }

    /// <summary>
    /// A single short identifier with no position.
    /// </summary>
    public class _DAX_UGEvents_OnTabSelectedEvent
    {
        public short tabID;

        public _DAX_UGEvents_OnTabSelectedEvent(short tabID)
        {
            this.tabID = tabID;
        }
    }

    /// <summary>
    /// Arguments for _DAX_UGEvents_OnCharDownEventHandler. Its fields and constructor match the
    /// KeyDown arguments, but it is a separate type.
    /// </summary>
    public class _DAX_UGEvents_OnCharDownEvent
    {
        public short key;

        public bool processed;

        public _DAX_UGEvents_OnCharDownEvent(short key, bool processed)
        {
            this.key = key;
            this.processed = processed;
        }
    }

    /// <summary>
    /// Arguments for _DAX_UGEvents_OnEditVerifyEventHandler. It has no processed or allow flag, so
    /// a handler can only change the stored key itself.
    /// </summary>
    public class _DAX_UGEvents_OnEditVerifyEvent
    {
        public short col;

        public int row;

        public short key;

        public _DAX_UGEvents_OnEditVerifyEvent(short col, int row, short key)
        {
            this.col = col;
            this.row = row;
            this.key = key;
        }
    }

    /// <summary>
    /// Arguments for _DAX_UGEvents_OnEditFinishEventHandler.
    /// </summary>
    public class _DAX_UGEvents_OnEditFinishEvent
    {
        public short col;

        public int row;

        /// <summary>
        /// Stored as passed, so null or empty text reaches handlers unchanged.
        /// </summary>
        public string text;

        /// <summary>
        /// Writable, so a handler can change cancelFlag on the shared instance.
        /// </summary>
        public bool cancelFlag;

        public _DAX_UGEvents_OnEditFinishEvent(short col, int row, string text, bool cancelFlag)
        {
            this.col = col;
            this.row = row;
            this.text = text;
            this.cancelFlag = cancelFlag;
        }
    }

    /// <summary>
    /// Like the MenuCommand arguments without item, plus a writable allow flag.
    /// </summary>
    public class _DAX_UGEvents_OnMenuStartEvent
    {
        public short col;

        public int row;

        public short section;

        public bool allow;

        public _DAX_UGEvents_OnMenuStartEvent(short col, int row, short section, bool allow)
        {
            this.col = col;
            this.row = row;
            this.section = section;
            this.allow = allow;
        }
    }

    /// <summary>
    /// dataObj is typed object, so a handler must cast or test it before use. This class carries no
    /// cell position, unlike the DragOver and DragDrop classes.
    /// </summary>
    public class _DAX_UGEvents_OnOleDragEnterEvent
    {
        public object dataObj;

        public bool allow;

        public _DAX_UGEvents_OnOleDragEnterEvent(object dataObj, bool allow)
        {
            this.dataObj = dataObj;
            this.allow = allow;
        }
    }

    /// <summary>
    /// Identical in fields and constructor signature to the DragDrop arguments. The two differ only
    /// by type.
    /// </summary>
    public class _DAX_UGEvents_OnOleDragOverEvent
    {
        public object dataObj;

        public short col;

        public int row;

        public bool allow;

        public _DAX_UGEvents_OnOleDragOverEvent(object dataObj, short col, int row, bool allow)
        {
            this.dataObj = dataObj;
            this.col = col;
            this.row = row;
            this.allow = allow;
        }
    }

    public class _DAX_UGEvents_OnOleDragDropEvent
    {
        public object dataObj;

        public short col;

        public int row;

        public bool allow;

        public _DAX_UGEvents_OnOleDragDropEvent(object dataObj, short col, int row, bool allow)
        {
            this.dataObj = dataObj;
            this.col = col;
            this.row = row;
            this.allow = allow;
        }
    }

    /// <summary>
    /// Carries a row index only; its horizontal counterpart below carries a column only.
    /// </summary>
    public class _DAX_UGEvents_OnVScrollHintEvent
    {
        public int row;

        public _DAX_UGEvents_OnVScrollHintEvent(int row)
        {
            this.row = row;
        }
    }

    public class _DAX_UGEvents_OnHScrollHintEvent
    {
        public short col;

        public _DAX_UGEvents_OnHScrollHintEvent(short col)
        {
            this.col = col;
        }
    }

    /// <summary>
    /// nflags is stored as one short; no bits are split out or checked here.
    /// </summary>
    public class _DAX_UGEvents_OnMouseMoveEvent
    {
        public short col;

        public int row;

        public short nflags;

        public bool processed;

        public _DAX_UGEvents_OnMouseMoveEvent(short col, int row, short nflags, bool processed)
        {
            this.col = col;
            this.row = row;
            this.nflags = nflags;
            this.processed = processed;
        }
    }

    /// <summary>
    /// A single short sheet number with no range check.
    /// </summary>
    public class _DAX_UGEvents_OnSheetSetupEvent
    {
        public short sheetNum;

        public _DAX_UGEvents_OnSheetSetupEvent(short sheetNum)
        {
            this.sheetNum = sheetNum;
        }
    }

    /// <summary>
    /// Three independent ints. No relation between them is enforced; for example, rowsFound may
    /// exceed numRows.
    /// </summary>
    public class _DAX_UGEvents_OnHitBottomEvent
    {
        public int numRows;

        public int rowsPast;

        public int rowsFound;

        public _DAX_UGEvents_OnHitBottomEvent(int numRows, int rowsPast, int rowsFound)
        {
            this.numRows = numRows;
            this.rowsPast = rowsPast;
            this.rowsFound = rowsFound;
        }
    }

    /// <summary>
    /// Arguments for _DAX_UGEvents_OnCanSizeColEventHandler. state starts as the caller's value and
    /// is writable by handlers.
    /// </summary>
    public class _DAX_UGEvents_OnCanSizeColEvent
    {
        public short col;

        public bool state;

        public _DAX_UGEvents_OnCanSizeColEvent(short col, bool state)
        {
            this.col = col;
            this.state = state;
        }
    }

    /// <summary>
    /// Arguments for _DAX_UGEvents_OnCanMoveEventHandler. It has the same five fields as the
    /// CanViewMove class, with the decision flag named state rather than allow.
    /// </summary>
    public class _DAX_UGEvents_OnCanMoveEvent
    {
        public short col;

        public int row;

        public short newCol;

        public int newRow;

        public bool state;

        /// <summary>
        /// Order is col, row, newCol, newRow, state; the type pattern short, int, short, int
        /// repeats for the old and new positions.
        /// </summary>
        public _DAX_UGEvents_OnCanMoveEvent(short col, int row, short newCol, int newRow, bool state)
        {
            this.col = col;
            this.row = row;
            this.newCol = newCol;
            this.newRow = newRow;
            this.state = state;
        }
    }

    /// <summary>
    /// Arguments for _DAX_UGEvents_OnCanViewMoveEventHandler. It is field for field the same as the
    /// CanMove class.
    /// </summary>
    public class _DAX_UGEvents_OnCanViewMoveEvent
    {
        public short col;

        public int row;

        public short newCol;

        public int newRow;

        public bool state;

        public _DAX_UGEvents_OnCanViewMoveEvent(short col, int row, short newCol, int newRow, bool state)
        {
            this.col = col;
            this.row = row;
            this.newCol = newCol;
            this.newRow = newRow;
            this.state = state;
        }
    }

    /// <summary>
    /// Arguments for _DAX_UGEvents_OnColSizingEventHandler. width is short, so widths above 32767
    /// cannot be represented.
    /// </summary>
    public class _DAX_UGEvents_OnColSizingEvent
    {
        public short col;

        public short width;

        public _DAX_UGEvents_OnColSizingEvent(short col, short width)
        {
            this.col = col;
            this.width = width;
        }
    }

    /// <summary>
    /// Arguments for _DAX_UGEvents_OnColSizedEventHandler. It has the same layout as the ColSizing
    /// class.
    /// </summary>
    public class _DAX_UGEvents_OnColSizedEvent
    {
        public short col;

        public short width;

        public _DAX_UGEvents_OnColSizedEvent(short col, short width)
        {
            this.col = col;
            this.width = width;
        }
    }

    /// <summary>
    /// Arguments for _DAX_UGEvents_OnCanSizeRowEventHandler. It holds an int row and a writable
    /// state flag.
    /// </summary>
    public class _DAX_UGEvents_OnCanSizeRowEvent
    {
        public int row;

        public bool state;

        public _DAX_UGEvents_OnCanSizeRowEvent(int row, bool state)
        {
            this.row = row;
            this.state = state;
        }
    }

    /// <summary>
    /// row is int but height is short, so one constructor call mixes both widths.
    /// </summary>
    public class _DAX_UGEvents_OnRowSizingEvent
    {
        public int row;

        public short height;

        public _DAX_UGEvents_OnRowSizingEvent(int row, short height)
        {
            this.row = row;
            this.height = height;
        }
    }

    /// <summary>
    /// Same layout as the RowSizing class.
    /// </summary>
    public class _DAX_UGEvents_OnRowSizedEvent
    {
        public int row;

        public short height;

        public _DAX_UGEvents_OnRowSizedEvent(int row, short height)
        {
            this.row = row;
            this.height = height;
        }
    }

    /// <summary>
    /// Arguments for _DAX_UGEvents_OnCanSizeTopHeadingEventHandler. It holds one writable flag.
    /// </summary>
    public class _DAX_UGEvents_OnCanSizeTopHeadingEvent
    {
        public bool state;

        public _DAX_UGEvents_OnCanSizeTopHeadingEvent(bool state)
        {
            this.state = state;
        }
    }

    /// <summary>
    /// Arguments for _DAX_UGEvents_OnCanSizeSideHeadingEventHandler. It has the same single-flag
    /// shape as the top heading class.
    /// </summary>
    public class _DAX_UGEvents_OnCanSizeSideHeadingEvent
    {
        public bool state;

        public _DAX_UGEvents_OnCanSizeSideHeadingEvent(bool state)
        {
            this.state = state;
        }
    }

    /// <summary>
    /// Holds one short height.
    /// </summary>
    public class _DAX_UGEvents_OnTopHdgSizingEvent
    {
        public short height;

        public _DAX_UGEvents_OnTopHdgSizingEvent(short height)
        {
            this.height = height;
        }
    }

    /// <summary>
    /// Holds one short width.
    /// </summary>
    public class _DAX_UGEvents_OnSideHdgSizingEvent
    {
        public short width;

        public _DAX_UGEvents_OnSideHdgSizingEvent(short width)
        {
            this.width = width;
        }
    }

    /// <summary>
    /// Holds one short height, the same layout as the sizing class above.
    /// </summary>
    public class _DAX_UGEvents_OnTopHdgSizedEvent
    {
        public short height;

        public _DAX_UGEvents_OnTopHdgSizedEvent(short height)
        {
            this.height = height;
        }
    }

    /// <summary>
    /// Holds one short width, the same layout as the sizing class above.
    /// </summary>
    public class _DAX_UGEvents_OnSideHdgSizedEvent
    {
        public short width;

        public _DAX_UGEvents_OnSideHdgSizedEvent(short width)
        {
            this.width = width;
        }
    }

    /// <summary>
    /// Arguments for _DAX_UGEvents_OnColChangeEventHandler. It holds the old and new column, both
    /// short.
    /// </summary>
    public class _DAX_UGEvents_OnColChangeEvent
    {
        public short col;

        public short newCol;

        public _DAX_UGEvents_OnColChangeEvent(short col, short newCol)
        {
            this.col = col;
            this.newCol = newCol;
        }
    }

    /// <summary>
    /// Row counterpart of the column change class, using ints.
    /// </summary>
    public class _DAX_UGEvents_OnRowChangeEvent
    {
        public int row;

        public int newRow;

        public _DAX_UGEvents_OnRowChangeEvent(int row, int newRow)
        {
            this.row = row;
            this.newRow = newRow;
        }
    }

    /// <summary>
    /// Arguments for _DAX_UGEvents_OnCellChangeEventHandler. It holds old and new positions and has
    /// no flag.
    /// </summary>
    public class _DAX_UGEvents_OnCellChangeEvent
    {
        public short col;

        public int row;

        public short newCol;

        public int newRow;

        public _DAX_UGEvents_OnCellChangeEvent(short col, int row, short newCol, int newRow)
        {
            this.col = col;
            this.row = row;
            this.newCol = newCol;
            this.newRow = newRow;
        }
    }

    /// <summary>
    /// Same shape as the ColChange class but a distinct type.
    /// </summary>
    public class _DAX_UGEvents_OnLeftColChangeEvent
    {
        public short col;

        public short newCol;

        public _DAX_UGEvents_OnLeftColChangeEvent(short col, short newCol)
        {
            this.col = col;
            this.newCol = newCol;
        }
    }

    /// <summary>
    /// Same shape as the RowChange class but a distinct type.
    /// </summary>
    public class _DAX_UGEvents_OnTopRowChangeEvent
    {
        public int row;

        public int newRow;

        public _DAX_UGEvents_OnTopRowChangeEvent(int row, int newRow)
        {
            this.row = row;
            this.newRow = newRow;
        }
    }

    /// <summary>
    /// Cell position plus updn and a writable processed flag.
    /// </summary>
    public class _DAX_UGEvents_OnLClickedEvent
    {
        public short col;

        public int row;

        public bool updn;

        public bool processed;

        public _DAX_UGEvents_OnLClickedEvent(short col, int row, bool updn, bool processed)
        {
            this.col = col;
            this.row = row;
            this.updn = updn;
            this.processed = processed;
        }
    }

    /// <summary>
    /// Same fields and order as the LClicked class.
    /// </summary>
    public class _DAX_UGEvents_OnRClickedEvent
    {
        public short col;

        public int row;

        public bool updn;

        public bool processed;

        public _DAX_UGEvents_OnRClickedEvent(short col, int row, bool updn, bool processed)
        {
            this.col = col;
            this.row = row;
            this.updn = updn;
            this.processed = processed;
        }
    }

    /// <summary>
    /// Arguments for _DAX_UGEvents_OnDClickedEventHandler. It has no updn field, unlike the single
    /// click classes.
    /// </summary>
    public class _DAX_UGEvents_OnDClickedEvent
    {
        public short col;

        public int row;

        public bool processed;

        public _DAX_UGEvents_OnDClickedEvent(short col, int row, bool processed)
        {
            this.col = col;
            this.row = row;
            this.processed = processed;
        }
    }

    /// <summary>
    /// Here row is short, not int. An int row above 32767 must be cast and wraps in the default
    /// unchecked context: 40000 becomes -25536.
    /// </summary>
    public class _DAX_UGEvents_OnTHLClickedEvent
    {
        public short col;

        public short row;

        public bool updn;

        public bool processed;

        public _DAX_UGEvents_OnTHLClickedEvent(short col, short row, bool updn, bool processed)
        {
            this.col = col;
            this.row = row;
            this.updn = updn;
            this.processed = processed;
        }
    }

    /// <summary>
    /// Same short row as the THL class, with the same wrap on cast.
    /// </summary>
    public class _DAX_UGEvents_OnTHRClickedEvent
    {
        public short col;

        public short row;

        public bool updn;

        public bool processed;

        public _DAX_UGEvents_OnTHRClickedEvent(short col, short row, bool updn, bool processed)
        {
            this.col = col;
            this.row = row;
            this.updn = updn;
            this.processed = processed;
        }
    }

    /// <summary>
    /// Short row and no updn field, mirroring how the DClicked class relates to the single click
    /// classes.
    /// </summary>
    public class _DAX_UGEvents_OnTHDClickedEvent
    {
        public short col;

        public short row;

        public bool processed;

        public _DAX_UGEvents_OnTHDClickedEvent(short col, short row, bool processed)
        {
            this.col = col;
            this.row = row;
            this.processed = processed;
        }
    }

    /// <summary>
    /// Back to an int row like the cell click classes, alongside updn and processed.
    /// </summary>
    public class _DAX_UGEvents_OnSHLClickedEvent
    {
        public short col;

        public int row;

        public bool updn;

        public bool processed;

        public _DAX_UGEvents_OnSHLClickedEvent(short col, int row, bool updn, bool processed)
        {
            this.col = col;
            this.row = row;
            this.updn = updn;
            this.processed = processed;
        }
    }

    /// <summary>
    /// Same fields and order as the SHL class.
    /// </summary>
    public class _DAX_UGEvents_OnSHRClickedEvent
    {
        public short col;

        public int row;

        public bool updn;

        public bool processed;

        public _DAX_UGEvents_OnSHRClickedEvent(short col, int row, bool updn, bool processed)
        {
            this.col = col;
            this.row = row;
            this.updn = updn;
            this.processed = processed;
        }
    }

    /// <summary>
    /// Int row and no updn field.
    /// </summary>
    public class _DAX_UGEvents_OnSHDClickedEvent
    {
        public short col;

        public int row;

        public bool processed;

        public _DAX_UGEvents_OnSHDClickedEvent(short col, int row, bool processed)
        {
            this.col = col;
            this.row = row;
            this.processed = processed;
        }
    }

    /// <summary>
    /// Arguments for _DAX_UGEvents_OnCBLClickedEventHandler. It has the same two flags as the CBR
    /// class and no position.
    /// </summary>
    public class _DAX_UGEvents_OnCBLClickedEvent
    {
        public bool updn;

        public bool processed;

        public _DAX_UGEvents_OnCBLClickedEvent(bool updn, bool processed)
        {
            this.updn = updn;
            this.processed = processed;
        }
    }
}

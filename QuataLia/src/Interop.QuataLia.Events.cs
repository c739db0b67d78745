/*
 * Declares the managed side of a COM event source whose events report on columns, rows, headings,
 * sheets and tabs. The pieces are the dispatch-only source interface _DAX_UGEvents, one delegate
 * type for each of its methods, and the _DAX_UGEvents_Event interface that exposes those methods
 * as .NET events. The source interface is InterfaceIsIDispatch, so the COM object raises each
 * event through IDispatch::Invoke using the method's DispId; a method is found by that number, not
 * by where it is declared. Each delegate copies its method's parameter list, including ref
 * parameters and MarshalAs attributes, so a handler has the same signature the COM side calls.
 * Column indices are short and row indices int, except in the top-heading click events, where the
 * row is also short.
 */
namespace QuataLia
{
    using System.Diagnostics.CodeAnalysis;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    using System.Runtime.InteropServices.ComTypes;
    
    
    /// <summary>
    ///_DAX_UGEvents
    ///</summary>
    [ComImport()]
    [GuidAttribute("2F2D5FD7-4EF3-11D1-9CF8-0080C83F712F")]
    [InterfaceTypeAttribute(ComInterfaceType.InterfaceIsIDispatch)]
    [TypeLibTypeAttribute(TypeLibTypeFlags.FDispatchable)]
    public interface _DAX_UGEvents
    {
        
        /// <summary>
        ///OnSetup
        ///</summary>
        [DispIdAttribute(1)]
        [MethodImplAttribute(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [PreserveSig()]
        void OnSetup();
        
        /// <summary>
        ///OnSheetSetup
        ///</summary>
        [DispIdAttribute(2)]
        [MethodImplAttribute(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [PreserveSig()]
        void OnSheetSetup(short sheetNum);
        
        /// <summary>
        ///OnHitBottom
        ///</summary>
        [DispIdAttribute(3)]
        [MethodImplAttribute(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [PreserveSig()]
        void OnHitBottom(int numRows, int rowsPast, int rowsFound);
        
        /// <summary>
        ///OnCanSizeCol
        ///</summary>
        [DispIdAttribute(4)]
        [MethodImplAttribute(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [PreserveSig()]
        void OnCanSizeCol(short Col, ref bool state);
        
        /// <summary>
        ///OnCanMove
        ///</summary>
        [DispIdAttribute(5)]
        [MethodImplAttribute(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [PreserveSig()]
        void OnCanMove(short Col, int Row, short newCol, int newRow, ref bool state);
        
        /// <summary>
        ///OnCanViewMove
        ///</summary>
        [DispIdAttribute(6)]
        [MethodImplAttribute(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [PreserveSig()]
        void OnCanViewMove(short Col, int Row, short newCol, int newRow, ref bool state);
        
        /// <summary>
        ///OnColSizing
        ///</summary>
        [DispIdAttribute(7)]
        [MethodImplAttribute(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [PreserveSig()]
        void OnColSizing(short Col, ref short width);
        
        /// <summary>
        ///OnColSized
        ///</summary>
        [DispIdAttribute(8)]
        [MethodImplAttribute(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [PreserveSig()]
        void OnColSized(short Col, ref short width);
        
        /// <summary>
        ///OnCanSizeRow
        ///</summary>
        [DispIdAttribute(9)]
        [MethodImplAttribute(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [PreserveSig()]
        void OnCanSizeRow(int Row, ref bool state);
        
        /// <summary>
        ///OnRowSizing
        ///</summary>
        [DispIdAttribute(10)]
        [MethodImplAttribute(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [PreserveSig()]
        void OnRowSizing(int Row, ref short height);
        
        /// <summary>
        ///OnRowSized
        ///</summary>
        [DispIdAttribute(11)]
        [MethodImplAttribute(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [PreserveSig()]
        void OnRowSized(int Row, ref short height);
        
        /// <summary>
        ///OnCanSizeTopHeading
        ///</summary>
        [DispIdAttribute(12)]
        [MethodImplAttribute(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [PreserveSig()]
        void OnCanSizeTopHeading(ref bool state);
        
        /// <summary>
        ///OnCanSizeSideHeading
        ///</summary>
        [DispIdAttribute(13)]
        [MethodImplAttribute(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [PreserveSig()]
        void OnCanSizeSideHeading(ref bool state);
        
        /// <summary>
        ///OnTopHdgSizing
        ///</summary>
        [DispIdAttribute(14)]
        [MethodImplAttribute(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [PreserveSig()]
        void OnTopHdgSizing(ref short height);
        
        /// <summary>
        ///OnSideHdgSizing
        ///</summary>
        [DispIdAttribute(15)]
        [MethodImplAttribute(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [PreserveSig()]
        void OnSideHdgSizing(ref short width);
        
        /// <summary>
        ///OnTopHdgSized
        ///</summary>
        [DispIdAttribute(16)]
        [MethodImplAttribute(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [PreserveSig()]
        void OnTopHdgSized(ref short height);
        
        /// <summary>
        ///OnSideHdgSized
        ///</summary>
        [DispIdAttribute(17)]
        [MethodImplAttribute(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [PreserveSig()]
        void OnSideHdgSized(ref short width);
        
        /// <summary>
        ///OnColChange
        ///</summary>
        [DispIdAttribute(18)]
        [MethodImplAttribute(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [PreserveSig()]
        void OnColChange(short Col, short newCol);
        
        /// <summary>
        ///OnRowChange
        ///</summary>
        [DispIdAttribute(19)]
        [MethodImplAttribute(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [PreserveSig()]
        void OnRowChange(int Row, int newRow);
        
        /// <summary>
        ///OnCellChange
        ///</summary>
        [DispIdAttribute(20)]
        [MethodImplAttribute(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [PreserveSig()]
        void OnCellChange(short Col, int Row, short newCol, int newRow);
        
        /// <summary>
        ///OnLeftColChange
        ///</summary>
        [DispIdAttribute(21)]
        [MethodImplAttribute(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [PreserveSig()]
        void OnLeftColChange(short Col, short newCol);
        
        /// <summary>
        ///OnTopRowChange
        ///</summary>
        [DispIdAttribute(22)]
        [MethodImplAttribute(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [PreserveSig()]
        void OnTopRowChange(int Row, int newRow);
        
        /// <summary>
        ///OnLClicked
        ///</summary>
        [DispIdAttribute(23)]
        [MethodImplAttribute(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [PreserveSig()]
        void OnLClicked(short Col, int Row, bool updn, bool processed);
        
        /// <summary>
        ///OnRClicked
        ///</summary>
        [DispIdAttribute(24)]
        [MethodImplAttribute(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [PreserveSig()]
        void OnRClicked(short Col, int Row, bool updn, bool processed);
        
        /// <summary>
        ///OnDClicked
        ///</summary>
        [DispIdAttribute(25)]
        [MethodImplAttribute(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [PreserveSig()]
        void OnDClicked(short Col, int Row, bool processed);
        
        /// <summary>
        ///OnTHLClicked
        ///</summary>
        [DispIdAttribute(26)]
        [MethodImplAttribute(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [PreserveSig()]
        void OnTHLClicked(short Col, short Row, bool updn, bool processed);
        
        /// <summary>
        ///OnTHRClicked
        ///</summary>
        [DispIdAttribute(27)]
        [MethodImplAttribute(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [PreserveSig()]
        void OnTHRClicked(short Col, short Row, bool updn, bool processed);
        
        /// <summary>
        ///OnTHDClicked
        ///</summary>
        [DispIdAttribute(28)]
        [MethodImplAttribute(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [PreserveSig()]
        void OnTHDClicked(short Col, short Row, bool processed);
        
        /// <summary>
        ///OnSHLClicked
        ///</summary>
        [DispIdAttribute(29)]
        [MethodImplAttribute(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [PreserveSig()]
        void OnSHLClicked(short Col, int Row, bool updn, bool processed);
        
        /// <summary>
        ///OnSHRClicked
        ///</summary>
        [DispIdAttribute(30)]
        [MethodImplAttribute(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [PreserveSig()]
        void OnSHRClicked(short Col, int Row, bool updn, bool processed);
        
        /// <summary>
        ///OnSHDClicked
        ///</summary>
        [DispIdAttribute(31)]
        [MethodImplAttribute(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [PreserveSig()]
        void OnSHDClicked(short Col, int Row, bool processed);
        
        /// <summary>
        ///OnCBLClicked
        ///</summary>
        [DispIdAttribute(32)]
        [MethodImplAttribute(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [PreserveSig()]
        void OnCBLClicked(bool updn, bool processed);
        
        /// <summary>
        ///OnCBRClicked
        ///</summary>
        [DispIdAttribute(33)]
        [MethodImplAttribute(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [PreserveSig()]
        void OnCBRClicked(bool updn, bool processed);
        
        /// <summary>
        ///OnCBDClicked
        ///</summary>
        [DispIdAttribute(34)]
        [MethodImplAttribute(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [PreserveSig()]
        void OnCBDClicked(bool processed);
        
        /// <summary>
        ///OnGetCell
        ///</summary>
        [DispIdAttribute(36)]
        [MethodImplAttribute(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [PreserveSig()]
        void OnGetCell(short Col, int Row);
        
        /// <summary>
        ///OnSetCell
        ///</summary>
        [DispIdAttribute(37)]
        [MethodImplAttribute(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [PreserveSig()]
        void OnSetCell(short Col, int Row);
        
        /// <summary>
        ///OnCellTypeNotify
        ///</summary>
        [DispIdAttribute(38)]
        [MethodImplAttribute(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [PreserveSig()]
        void OnCellTypeNotify(int cellTypeID, short Col, int Row, int message, int param);
        
        /// <summary>
        ///OnEditStart
        ///</summary>
        [DispIdAttribute(39)]
        [MethodImplAttribute(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [PreserveSig()]
        void OnEditStart(short Col, int Row, ref bool allow);
        
        /// <summary>
        ///OnKeyDown
        ///</summary>
        [DispIdAttribute(35)]
        [MethodImplAttribute(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [PreserveSig()]
        void OnKeyDown(short key, bool processed);
        
        /// <summary>
        ///OnEditContinue
        ///</summary>
        [DispIdAttribute(40)]
        [MethodImplAttribute(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [PreserveSig()]
        void OnEditContinue(short Col, int Row, short newCol, int newRow, ref bool allow);
        
        /// <summary>
        ///OnMenuCommand
        ///</summary>
        [DispIdAttribute(41)]
        [MethodImplAttribute(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [PreserveSig()]
        void OnMenuCommand(short Col, int Row, short section, short item);
        
        /// <summary>
        ///OnHint
        ///</summary>
        [DispIdAttribute(42)]
        [MethodImplAttribute(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [PreserveSig()]
        void OnHint(short Col, int Row);
        
        /// <summary>
        ///OnTabSelected
        ///</summary>
        [DispIdAttribute(43)]
        [MethodImplAttribute(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [PreserveSig()]
        void OnTabSelected(short tabID);
        
        /// <summary>
        ///OnCharDown
        ///</summary>
        [DispIdAttribute(44)]
        [MethodImplAttribute(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [PreserveSig()]
        void OnCharDown(short key, bool processed);
        
        /// <summary>
        ///OnEditVerify
        ///</summary>
        [DispIdAttribute(45)]
        [MethodImplAttribute(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [PreserveSig()]
        void OnEditVerify(short Col, int Row, ref short key);
        
        /// <summary>
        ///OnEditFinish
        ///</summary>
        [DispIdAttribute(46)]
        [MethodImplAttribute(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [PreserveSig()]
        void OnEditFinish(
            short Col, 
            int Row, 
            [MarshalAs(UnmanagedType.BStr)] string text, 
            ref bool cancelFlag);
        
        /// <summary>
        ///OnMenuStart
        ///</summary>
        [DispIdAttribute(47)]
        [MethodImplAttribute(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [PreserveSig()]
        void OnMenuStart(short Col, int Row, short section, ref bool allow);
        
        /// <summary>
        ///OnOleDragEnter
        ///</summary>
        [DispIdAttribute(48)]
        [MethodImplAttribute(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [PreserveSig()]
        void OnOleDragEnter(
            [MarshalAs(UnmanagedType.IUnknown)] object dataObj, 
            ref bool allow);
        
        /// <summary>
        ///OnOleDragOver
        ///</summary>
        [DispIdAttribute(49)]
        [MethodImplAttribute(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [PreserveSig()]
        void OnOleDragOver(
            [MarshalAs(UnmanagedType.IUnknown)] object dataObj, 
            short Col, 
            int Row, 
            ref bool allow);
        
        /// <summary>
        ///OnOleDragDrop
        ///</summary>
        [DispIdAttribute(50)]
        [MethodImplAttribute(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [PreserveSig()]
        void OnOleDragDrop(
            [MarshalAs(UnmanagedType.IUnknown)] object dataObj, 
            short Col, 
            int Row, 
            ref bool allow);
        
        /// <summary>
        ///OnVScrollHint
        ///</summary>
        [DispIdAttribute(51)]
        [MethodImplAttribute(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [PreserveSig()]
        void OnVScrollHint(int Row);
        
        /// <summary>
        ///OnHScrollHint
        ///</summary>
        [DispIdAttribute(52)]
        [MethodImplAttribute(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [PreserveSig()]
        void OnHScrollHint(short Col);
        
        /// <summary>
        ///OnMouseMove
        ///</summary>
        [DispIdAttribute(53)]
        [MethodImplAttribute(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [PreserveSig()]
        void OnMouseMove(short Col, int Row, short nflags, bool processed);
    }
    
    /// <summary>
    /// processed is passed by value, so a handler can read it but nothing it assigns reaches the
    /// caller; in these delegates only ref parameters carry a value back.
    /// </summary>
    [ComVisibleAttribute(false)]
    public delegate void _DAX_UGEvents_OnCBDClickedEventHandler(bool processed);
    
    /// <summary>
    /// updn and processed are both by value, so this delegate is a notification only; a handler
    /// cannot change how the click is treated through its arguments.
    /// </summary>
    [ComVisibleAttribute(false)]
    public delegate void _DAX_UGEvents_OnCBLClickedEventHandler(bool updn, bool processed);
    
    /// <summary>
    /// Same parameter shape as the left-click delegate above, but it is a separate type. A delegate
    /// instance of one type cannot be assigned to the other event without creating a new delegate,
    /// although one method can be attached to both.
    /// </summary>
    [ComVisibleAttribute(false)]
    public delegate void _DAX_UGEvents_OnCBRClickedEventHandler(bool updn, bool processed);
    
    /// <summary>
    /// state is ref, so the value a handler leaves in it is what the caller reads after the event
    /// returns. When several handlers are attached, they all share the same ref slot in list order,
    /// so each sees the previous handler's value and the last write wins.
    /// </summary>
    [ComVisibleAttribute(false)]
    public delegate void _DAX_UGEvents_OnCanMoveEventHandler(
        short Col, 
        int Row, 
        short newCol, 
        int newRow, 
        ref bool state);
    
    /// <summary>
    /// Col is short, matching the source interface. A handler that computes a column from an int
    /// must narrow it explicitly, and values above 32767 do not fit.
    /// </summary>
    [ComVisibleAttribute(false)]
    public delegate void _DAX_UGEvents_OnCanSizeColEventHandler(short Col, ref bool state);
    
    /// <summary>
    /// Row is int while columns are short. This split holds for every cell-addressed delegate here
    /// except the top-heading click ones.
    /// </summary>
    [ComVisibleAttribute(false)]
    public delegate void _DAX_UGEvents_OnCanSizeRowEventHandler(int Row, ref bool state);
    
    /// <summary>
    /// The only parameter is the ref flag, so the answer depends on handler logic alone, with no
    /// position to inspect; with no handler attached, the flag keeps whatever value the caller
    /// passed in.
    /// </summary>
    [ComVisibleAttribute(false)]
    public delegate void _DAX_UGEvents_OnCanSizeSideHeadingEventHandler(ref bool state);
    
    /// <summary>
    /// Same shape as the side-heading delegate above. The two stay distinct types so that each
    /// event has its own handler type, as in the event interface below.
    /// </summary>
    [ComVisibleAttribute(false)]
    public delegate void _DAX_UGEvents_OnCanSizeTopHeadingEventHandler(ref bool state);
    
    /// <summary>
    /// Identical parameter list to the OnCanMove delegate: the current cell, the target cell, and a
    /// ref state a handler may overwrite to give its answer. Being a separate type keeps handlers
    /// for the two events from being swapped by accident.
    /// </summary>
    [ComVisibleAttribute(false)]
    public delegate void _DAX_UGEvents_OnCanViewMoveEventHandler(
        short Col, 
        int Row, 
        short newCol, 
        int newRow, 
        ref bool state);
    
    /// <summary>
    /// Carries both the old and the new cell with no ref parameter, so a handler can observe the
    /// move but not veto or redirect it through its arguments.
    /// </summary>
    [ComVisibleAttribute(false)]
    public delegate void _DAX_UGEvents_OnCellChangeEventHandler(
        short Col, 
        int Row, 
        short newCol, 
        int newRow);
    
    /// <summary>
    /// message and param arrive as plain ints with no typed wrapper, together with cellTypeID and
    /// the cell position; any interpretation is left to the handler.
    /// </summary>
    [ComVisibleAttribute(false)]
    public delegate void _DAX_UGEvents_OnCellTypeNotifyEventHandler(
        int cellTypeID, 
        short Col, 
        int Row, 
        int message, 
        int param);
    
    /// <summary>
    /// key is a short passed by value, so a handler can inspect the character but cannot replace it
    /// here, unlike OnEditVerify's ref key.
    /// </summary>
    [ComVisibleAttribute(false)]
    public delegate void _DAX_UGEvents_OnCharDownEventHandler(short key, bool processed);
    
    /// <summary>
    /// Old and new column indices, both short, by value; a pure notification.
    /// </summary>
    [ComVisibleAttribute(false)]
    public delegate void _DAX_UGEvents_OnColChangeEventHandler(short Col, short newCol);
    
    /// <summary>
    /// width is ref, so a handler may write back a different width; the same ref-slot sharing
    /// across multiple handlers applies as for the ref state flags.
    /// </summary>
    [ComVisibleAttribute(false)]
    public delegate void _DAX_UGEvents_OnColSizedEventHandler(short Col, ref short width);
    
    /// <summary>
    /// Same signature as the Sized delegate above, with width again by ref, so a handler can adjust
    /// the width; the two differ only in type identity.
    /// </summary>
    [ComVisibleAttribute(false)]
    public delegate void _DAX_UGEvents_OnColSizingEventHandler(short Col, ref short width);
    
    /// <summary>
    /// Unlike the single-click delegates, there is no updn parameter; only the cell and the
    /// by-value processed flag are delivered.
    /// </summary>
    [ComVisibleAttribute(false)]
    public delegate void _DAX_UGEvents_OnDClickedEventHandler(short Col, int Row, bool processed);
    
    /// <summary>
    /// Reports the cell being left and the one being entered. A handler can set allow through its
    /// ref parameter, and the caller reads the final value after all handlers run.
    /// </summary>
    [ComVisibleAttribute(false)]
    public delegate void _DAX_UGEvents_OnEditContinueEventHandler(
        short Col, 
        int Row, 
        short newCol, 
        int newRow, 
        ref bool allow);
    
    /// <summary>
    /// text repeats the interface's BStr marshaling so the delegate matches the source signature
    /// exactly. The string is by value, so edits to it stay local; cancelFlag is the only value a
    /// handler can return.
    /// </summary>
    [ComVisibleAttribute(false)]
    public delegate void _DAX_UGEvents_OnEditFinishEventHandler(
        short Col, 
        int Row, 
        [MarshalAs(UnmanagedType.BStr)] string text, 
        ref bool cancelFlag);
    
    /// <summary>
    /// allow is ref and starts with the caller's value; a handler that does not assign it leaves
    /// that value unchanged.
    /// </summary>
    [ComVisibleAttribute(false)]
    public delegate void _DAX_UGEvents_OnEditStartEventHandler(short Col, int Row, ref bool allow);
    
    /// <summary>
    /// key is ref short, so a handler can substitute another key code or keep the one given, for
    /// the cell at Col and Row.
    /// </summary>
    [ComVisibleAttribute(false)]
    public delegate void _DAX_UGEvents_OnEditVerifyEventHandler(short Col, int Row, ref short key);
    
    /// <summary>
    /// Only a cell position, no value parameter, so any cell data has to be exchanged by the
    /// handler through other means.
    /// </summary>
    [ComVisibleAttribute(false)]
    public delegate void _DAX_UGEvents_OnGetCellEventHandler(short Col, int Row);
    
    /// <summary>
    /// A single short column index, matching the short column type used elsewhere.
    /// </summary>
    [ComVisibleAttribute(false)]
    public delegate void _DAX_UGEvents_OnHScrollHintEventHandler(short Col);
    
    /// <summary>
    /// Column and row of the cell, by value; nothing returns through the arguments.
    /// </summary>
    [ComVisibleAttribute(false)]
    public delegate void _DAX_UGEvents_OnHintEventHandler(short Col, int Row);
    
    /// <summary>
    /// Three int counts passed by value. A handler receives them as given and has no ref parameter
    /// to return an answer through.
    /// </summary>
    [ComVisibleAttribute(false)]
    public delegate void _DAX_UGEvents_OnHitBottomEventHandler(int numRows, int rowsPast, int rowsFound);
    
    /// <summary>
    /// Same signature as the OnCharDown delegate, short key and by-value processed, yet a distinct
    /// type.
    /// </summary>
    [ComVisibleAttribute(false)]
    public delegate void _DAX_UGEvents_OnKeyDownEventHandler(short key, bool processed);
    
    /// <summary>
    /// updn and processed are by value, so the handler reports nothing back through this delegate.
    /// </summary>
    [ComVisibleAttribute(false)]
    public delegate void _DAX_UGEvents_OnLClickedEventHandler(
        short Col, 
        int Row, 
        bool updn, 
        bool processed);
    
    /// <summary>
    /// Old and new column, both short; a notification with no ref parameter.
    /// </summary>
    [ComVisibleAttribute(false)]
    public delegate void _DAX_UGEvents_OnLeftColChangeEventHandler(short Col, short newCol);
    
    /// <summary>
    /// section and item are both short and by value, together with the cell position; the event
    /// carries no ref flag.
    /// </summary>
    [ComVisibleAttribute(false)]
    public delegate void _DAX_UGEvents_OnMenuCommandEventHandler(
        short Col, 
        int Row, 
        short section, 
        short item);
    
    /// <summary>
    /// allow is ref, so the handler's final assignment is what the caller reads; section is by
    /// value.
    /// </summary>
    [ComVisibleAttribute(false)]
    public delegate void _DAX_UGEvents_OnMenuStartEventHandler(
        short Col, 
        int Row, 
        short section, 
        ref bool allow);
    
    /// <summary>
    /// nflags is a short passed as given with no decoding, alongside the cell and a by-value
    /// processed flag.
    /// </summary>
    [ComVisibleAttribute(false)]
    public delegate void _DAX_UGEvents_OnMouseMoveEventHandler(
        short Col, 
        int Row, 
        short nflags, 
        bool processed);
    
    /// <summary>
    /// dataObj is marshaled as IUnknown, so a handler receives a plain object wrapping the COM
    /// pointer. To use it, the handler must cast it to a COM interface the object implements.
    /// </summary>
    [ComVisibleAttribute(false)]
    public delegate void _DAX_UGEvents_OnOleDragDropEventHandler(
        [MarshalAs(UnmanagedType.IUnknown)] object dataObj, 
        short Col, 
        int Row, 
        ref bool allow);
    
    /// <summary>
    /// The only delegate of the three drag events without a cell position; it carries just the data
    /// object and the ref allow flag.
    /// </summary>
    [ComVisibleAttribute(false)]
    public delegate void _DAX_UGEvents_OnOleDragEnterEventHandler(
        [MarshalAs(UnmanagedType.IUnknown)] object dataObj, 
        ref bool allow);
    
    /// <summary>
    /// Same parameter list as the drag-drop delegate, with the data object, the cell and a ref
    /// allow a handler can set.
    /// </summary>
    [ComVisibleAttribute(false)]
    public delegate void _DAX_UGEvents_OnOleDragOverEventHandler(
        [MarshalAs(UnmanagedType.IUnknown)] object dataObj, 
        short Col, 
        int Row, 
        ref bool allow);
    
    /// <summary>
    /// Mirrors the left-click delegate's parameters, with updn and processed by value.
    /// </summary>
    [ComVisibleAttribute(false)]
    public delegate void _DAX_UGEvents_OnRClickedEventHandler(
        short Col, 
        int Row, 
        bool updn, 
        bool processed);
    
    /// <summary>
    /// Old and new row, both int.
    /// </summary>
    [ComVisibleAttribute(false)]
    public delegate void _DAX_UGEvents_OnRowChangeEventHandler(int Row, int newRow);
    
    /// <summary>
    /// height is ref short, so a handler may write back a different height; rows use short for
    /// sizes even though row indices are int.
    /// </summary>
    [ComVisibleAttribute(false)]
    public delegate void _DAX_UGEvents_OnRowSizedEventHandler(int Row, ref short height);
    
    /// <summary>
    /// Same signature as the RowSized delegate, with a ref height the handler can change.
    /// </summary>
    [ComVisibleAttribute(false)]
    public delegate void _DAX_UGEvents_OnRowSizingEventHandler(int Row, ref short height);
    
    /// <summary>
    /// Side-heading double click uses an int Row, matching cell events rather than the top-heading
    /// events.
    /// </summary>
    [ComVisibleAttribute(false)]
    public delegate void _DAX_UGEvents_OnSHDClickedEventHandler(short Col, int Row, bool processed);
    
    /// <summary>
    /// Side-heading left click, with the int row and by-value flags.
    /// </summary>
    [ComVisibleAttribute(false)]
    public delegate void _DAX_UGEvents_OnSHLClickedEventHandler(
        short Col, 
        int Row, 
        bool updn, 
        bool processed);
    
    /// <summary>
    /// Side-heading right click; same shape as the left-click delegate above.
    /// </summary>
    [ComVisibleAttribute(false)]
    public delegate void _DAX_UGEvents_OnSHRClickedEventHandler(
        short Col, 
        int Row, 
        bool updn, 
        bool processed);
    
    /// <summary>
    /// Cell position only, as in OnGetCell; no value travels through the arguments.
    /// </summary>
    [ComVisibleAttribute(false)]
    public delegate void _DAX_UGEvents_OnSetCellEventHandler(short Col, int Row);
    
    /// <summary>
    /// Takes no arguments at all, so the only thing a handler learns from it is that the call
    /// happened.
    /// </summary>
    [ComVisibleAttribute(false)]
    public delegate void _DAX_UGEvents_OnSetupEventHandler();
    
    /// <summary>
    /// sheetNum is a short passed by value.
    /// </summary>
    [ComVisibleAttribute(false)]
    public delegate void _DAX_UGEvents_OnSheetSetupEventHandler(short sheetNum);
    
    /// <summary>
    /// width is ref short, so a handler can adjust the side-heading width.
    /// </summary>
    [ComVisibleAttribute(false)]
    public delegate void _DAX_UGEvents_OnSideHdgSizedEventHandler(ref short width);
    
    /// <summary>
    /// Same shape as the SideHdgSized delegate; a handler can rewrite width through the ref
    /// parameter.
    /// </summary>
    [ComVisibleAttribute(false)]
    public delegate void _DAX_UGEvents_OnSideHdgSizingEventHandler(ref short width);
    
    /// <summary>
    /// Row is short here, unlike the cell and side-heading click delegates where it is int, so one
    /// handler method cannot serve both kinds of event unchanged.
    /// </summary>
    [ComVisibleAttribute(false)]
    public delegate void _DAX_UGEvents_OnTHDClickedEventHandler(short Col, short Row, bool processed);
    
    /// <summary>
    /// Top-heading left click: both Col and Row are short, while updn and processed are by value.
    /// </summary>
    [ComVisibleAttribute(false)]
    public delegate void _DAX_UGEvents_OnTHLClickedEventHandler(
        short Col, 
        short Row, 
        bool updn, 
        bool processed);
    
    /// <summary>
    /// Top-heading right click, with the same short Col and short Row as the left-click delegate.
    /// </summary>
    [ComVisibleAttribute(false)]
    public delegate void _DAX_UGEvents_OnTHRClickedEventHandler(
        short Col, 
        short Row, 
        bool updn, 
        bool processed);
    
    /// <summary>
    /// tabID is a short passed by value.
    /// </summary>
    [ComVisibleAttribute(false)]
    public delegate void _DAX_UGEvents_OnTabSelectedEventHandler(short tabID);
    
    /// <summary>
    /// height is ref short, so a handler can change the top-heading height.
    /// </summary>
    [ComVisibleAttribute(false)]
    public delegate void _DAX_UGEvents_OnTopHdgSizedEventHandler(ref short height);
    
    /// <summary>
    /// Same shape as the TopHdgSized delegate, again with a writable ref height.
    /// </summary>
    [ComVisibleAttribute(false)]
    public delegate void _DAX_UGEvents_OnTopHdgSizingEventHandler(ref short height);
    
    /// <summary>
    /// Old and new row, both int; a notification only.
    /// </summary>
    [ComVisibleAttribute(false)]
    public delegate void _DAX_UGEvents_OnTopRowChangeEventHandler(int Row, int newRow);
    
    /// <summary>
    /// A single int row index passed by value.
    /// </summary>
    [ComVisibleAttribute(false)]
    public delegate void _DAX_UGEvents_OnVScrollHintEventHandler(int Row);
    
    /// <summary>
    /// The events of _DAX_UGEvents as .NET events, one per method, typed by the delegates above.
    /// ComEventInterface names the source interface and the provider that connects to it: a
    /// subscription on a TGUGClass is handed to a _DAX_UGEvents_EventProvider through this mark.
    /// </summary>
    [ComEventInterfaceAttribute(typeof(_DAX_UGEvents), typeof(_DAX_UGEvents_EventProvider))]
    [TypeLibTypeAttribute(TypeLibTypeFlags.FHidden)]
    [ComVisibleAttribute(false)]
    public interface _DAX_UGEvents_Event
    {
        /// <summary>
        /// The events follow the source interface's declaration order, and each is typed by the
        /// delegate named after its method. Subscribing to one of them has no effect on the others.
        /// </summary>
        event _DAX_UGEvents_OnSetupEventHandler OnSetup;
        event _DAX_UGEvents_OnSheetSetupEventHandler OnSheetSetup;
        event _DAX_UGEvents_OnHitBottomEventHandler OnHitBottom;
        /// <summary>
        /// The ref state is handed to handlers by reference, so an unsubscribed event leaves the
        /// caller's own state unchanged.
        /// </summary>
        event _DAX_UGEvents_OnCanSizeColEventHandler OnCanSizeCol;
        event _DAX_UGEvents_OnCanMoveEventHandler OnCanMove;
        event _DAX_UGEvents_OnCanViewMoveEventHandler OnCanViewMove;
        event _DAX_UGEvents_OnColSizingEventHandler OnColSizing;
        event _DAX_UGEvents_OnColSizedEventHandler OnColSized;
        event _DAX_UGEvents_OnCanSizeRowEventHandler OnCanSizeRow;
        /// <summary>
        /// Sizing and Sized events for rows, columns and headings each use a ref size, so handlers
        /// of either one can rewrite the value.
        /// </summary>
        event _DAX_UGEvents_OnRowSizingEventHandler OnRowSizing;
        event _DAX_UGEvents_OnRowSizedEventHandler OnRowSized;
        event _DAX_UGEvents_OnCanSizeTopHeadingEventHandler OnCanSizeTopHeading;
        event _DAX_UGEvents_OnCanSizeSideHeadingEventHandler OnCanSizeSideHeading;
        event _DAX_UGEvents_OnTopHdgSizingEventHandler OnTopHdgSizing;
        event _DAX_UGEvents_OnSideHdgSizingEventHandler OnSideHdgSizing;
        event _DAX_UGEvents_OnTopHdgSizedEventHandler OnTopHdgSized;
        event _DAX_UGEvents_OnSideHdgSizedEventHandler OnSideHdgSized;
        event _DAX_UGEvents_OnColChangeEventHandler OnColChange;
        event _DAX_UGEvents_OnRowChangeEventHandler OnRowChange;
        /// <summary>
        /// OnCellChange reports both coordinates at once, while OnColChange and OnRowChange each
        /// carry one axis.
        /// </summary>
        event _DAX_UGEvents_OnCellChangeEventHandler OnCellChange;
        event _DAX_UGEvents_OnLeftColChangeEventHandler OnLeftColChange;
        event _DAX_UGEvents_OnTopRowChangeEventHandler OnTopRowChange;
        event _DAX_UGEvents_OnLClickedEventHandler OnLClicked;
        event _DAX_UGEvents_OnRClickedEventHandler OnRClicked;
        event _DAX_UGEvents_OnDClickedEventHandler OnDClicked;
        /// <summary>
        /// The three top-heading click events are the only ones with a short Row in their handler
        /// types.
        /// </summary>
        event _DAX_UGEvents_OnTHLClickedEventHandler OnTHLClicked;
        event _DAX_UGEvents_OnTHRClickedEventHandler OnTHRClicked;
        event _DAX_UGEvents_OnTHDClickedEventHandler OnTHDClicked;
        event _DAX_UGEvents_OnSHLClickedEventHandler OnSHLClicked;
        event _DAX_UGEvents_OnSHRClickedEventHandler OnSHRClicked;
        event _DAX_UGEvents_OnSHDClickedEventHandler OnSHDClicked;
        event _DAX_UGEvents_OnCBLClickedEventHandler OnCBLClicked;
        event _DAX_UGEvents_OnCBRClickedEventHandler OnCBRClicked;
        /// <summary>
        /// In the source interface the DispIds run up to 34 here and resume at 36, because 35
        /// belongs to OnKeyDown, declared further down.
        /// </summary>
        event _DAX_UGEvents_OnCBDClickedEventHandler OnCBDClicked;
        event _DAX_UGEvents_OnGetCellEventHandler OnGetCell;
        event _DAX_UGEvents_OnSetCellEventHandler OnSetCell;
        event _DAX_UGEvents_OnCellTypeNotifyEventHandler OnCellTypeNotify;
        event _DAX_UGEvents_OnEditStartEventHandler OnEditStart;
        /// <summary>
        /// OnKeyDown sits between OnEditStart and OnEditContinue, as in the source interface, but
        /// its DispId is 35. It is matched by that number, so moving it in either list does not
        /// change which calls reach it.
        /// </summary>
        event _DAX_UGEvents_OnKeyDownEventHandler OnKeyDown;
        event _DAX_UGEvents_OnEditContinueEventHandler OnEditContinue;
        event _DAX_UGEvents_OnMenuCommandEventHandler OnMenuCommand;
        event _DAX_UGEvents_OnHintEventHandler OnHint;
        event _DAX_UGEvents_OnTabSelectedEventHandler OnTabSelected;
        event _DAX_UGEvents_OnCharDownEventHandler OnCharDown;
        /// <summary>
        /// OnEditFinish's handler receives the edited text through BStr marshaling, and only
        /// cancelFlag is returned.
        /// </summary>
        event _DAX_UGEvents_OnEditVerifyEventHandler OnEditVerify;
        event _DAX_UGEvents_OnEditFinishEventHandler OnEditFinish;
        event _DAX_UGEvents_OnMenuStartEventHandler OnMenuStart;
        /// <summary>
        /// The three OLE drag events all pass the data object as IUnknown; OnOleDragEnter is the
        /// one without a cell position.
        /// </summary>
        event _DAX_UGEvents_OnOleDragEnterEventHandler OnOleDragEnter;
        event _DAX_UGEvents_OnOleDragOverEventHandler OnOleDragOver;
        event _DAX_UGEvents_OnOleDragDropEventHandler OnOleDragDrop;
        event _DAX_UGEvents_OnVScrollHintEventHandler OnVScrollHint;
        event _DAX_UGEvents_OnHScrollHintEventHandler OnHScrollHint;
        /// <summary>
        /// The last event is OnMouseMove, with DispId 53, the highest used in the source interface.
        /// </summary>
        event _DAX_UGEvents_OnMouseMoveEventHandler OnMouseMove;
    }
}

/*
 * Exposes a licensed COM grid control as a class whose every property, method and event is extern,
 * so creating an instance asks COM for the object registered under the class GUID, and each member
 * call is carried by the runtime to that object. Each member is bound to the control by its
 * DispId. Strings cross as BSTR, colours as unsigned OLE_COLOR values, rows mostly as int and
 * columns as short. Many Cell calls name no cell, so their target comes from state inside the
 * control, while the Quick and indexed members name the cell in their arguments. Events flow the
 * other way, from the control to subscribed handlers.
 */
namespace QuataLia {
    using System.Runtime.InteropServices;
    using System.Runtime.CompilerServices;
    using System;
    
    
    /// <summary>
    ///The TGUGClass class is a wrapper for the COM component having the interface TGUG,and the source _DAX_UGEvents.
    ///</summary>
    [System.Runtime.InteropServices.ComImport()]
    [System.Runtime.InteropServices.TypeLibType(System.Runtime.InteropServices.TypeLibTypeFlags.FCanCreate | System.Runtime.InteropServices.TypeLibTypeFlags.FLicensed | System.Runtime.InteropServices.TypeLibTypeFlags.FControl)]
    [System.Runtime.InteropServices.Guid("2F2D5FD8-4EF3-11D1-9CF8-0080C83F712F")]
    [System.Runtime.InteropServices.ClassInterface(System.Runtime.InteropServices.ClassInterfaceType.None)]
    [System.Runtime.InteropServices.ComSourceInterfaces("QuataLia._DAX_UGEvents\0\0")]
    public class TGUGClass : _DAX_UG, TGUG, _DAX_UGEvents_Event {
        
        /// <summary>
        /// The control's properties, on the same DispIds as _DAX_UG.
        /// </summary>
        [DispId(1)]
        public virtual extern string FontName
        {
            // The getter and setter share DispId 1 as the get and put halves of one property
            // rather than using separate ids. Each read returns a freshly allocated managed
            // string, so compare results with string equality, not by reference.
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            // Each assignment is one call into the control and nothing is buffered in this class.
            // Setting FontName and then Font is two independent calls, and this class does nothing
            // to keep them in agreement.
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }
        
        /// <summary>
        /// FontSize crosses as a 16-bit short, so a size held as int or float must be range-checked
        /// before the cast. In an unchecked context (short)40000 becomes 40000 - 65536 = -25536 and
        /// reaches the control as a negative size.
        /// </summary>
        [DispId(2)]
        public virtual extern short FontSize
        {
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
            get;
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
            set;
        }
        
        /// <summary>
        /// For COM interop members a bool is marshaled by default as VARIANT_BOOL, 0 for false and
        /// -1 for true. On the way back any nonzero value reads as true, so callers see an ordinary
        /// C# bool in both directions.
        /// </summary>
        [DispId(3)]
        public virtual extern bool FontBold
        {
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
            get;
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
            set;
        }
        
        [DispId(4)]
        public virtual extern bool FontItalic
        {
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
            get;
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
            set;
        }
        
        /// <summary>
        /// RowSource carries an IRowCursor interface pointer. Reading it gives a runtime callable
        /// wrapper that holds a COM reference to the object until the wrapper is released or
        /// collected, and assigning null sends a null interface pointer.
        /// </summary>
        [DispId(5)]
        public virtual extern IRowCursor RowSource
        {
            // The runtime keeps one wrapper per COM object identity, so two reads that return the
            // same underlying object yield the same managed wrapper instance.
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
            [param: MarshalAs(UnmanagedType.Interface)]
            set;
        }
        
        [DispId(6)]
        public virtual extern bool OfficeCursors
        {
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
            get;
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
            set;
        }
        
        /// <summary>
        /// Rows is a read-write int. Like every property here it is read live from the control on
        /// each access, so a value read earlier can be stale after any call that changes the grid.
        /// </summary>
        [DispId(7)]
        public virtual extern int Rows
        {
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
            get;
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
            set;
        }
        
        /// <summary>
        /// Cols is a short while Rows is an int, so an int column count must be cast before it is
        /// assigned. In an unchecked context (short)32768 wraps to -32768, so reject values above
        /// 32767 before the cast.
        /// </summary>
        [DispId(8)]
        public virtual extern short Cols
        {
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
            get;
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
            set;
        }
        
        /// <summary>
        /// RowCount and ColumnCount (ids 9 and 10) are dispatch members distinct from Rows and Cols
        /// (ids 7 and 8) and have the same types. This class does not relate the two pairs, so any
        /// link between them lies in the control.
        /// </summary>
        [DispId(9)]
        public virtual extern int RowCount
        {
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
            get;
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
            set;
        }
        
        [DispId(10)]
        public virtual extern short ColumnCount
        {
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
            get;
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
            set;
        }
        
        /// <summary>
        /// Row and Col describe one position through two separate members. Setting both is two
        /// calls, and between them the control has received the new row but not yet the new column.
        /// </summary>
        [DispId(11)]
        public virtual extern int Row
        {
            // Nothing is cached on the managed side, so two reads of Row can differ if the control
            // moved between them.
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
            get;
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
            set;
        }
        
        [DispId(12)]
        public virtual extern short Col
        {
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
            get;
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
            set;
        }
        
        [DispId(13)]
        public virtual extern bool RowMode
        {
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
            get;
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
            set;
        }
        
        /// <summary>
        /// The colour is an OLE_COLOR held as uint, and an RGB value packs as 0x00BBGGRR. Pure red
        /// is 0x000000FF = 255 and pure blue is 0x00FF0000 = 16711680, which is not the 0xAARRGGBB
        /// order of Color.ToArgb. Convert a System.Drawing.Color with ColorTranslator.ToOle and
        /// cast the int result to uint.
        /// </summary>
        [DispId(14)]
        [ComAliasName("stdole.OLE_COLOR")]
        public virtual extern uint AlternateRowBackColor
        {
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
            get;
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
            set;
        }
        
        /// <summary>
        /// EnterBehavior, GradientColHeading and GradientRowHeading are bare shorts with no enum in
        /// this class. The meaning of each number rests with the control, and the compiler cannot
        /// catch an invalid one.
        /// </summary>
        [DispId(15)]
        public virtual extern short EnterBehavior
        {
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
            get;
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
            set;
        }
        
        [DispId(16)]
        public virtual extern short GradientColHeading
        {
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
            get;
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
            set;
        }
        
        [DispId(17)]
        public virtual extern short GradientRowHeading
        {
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
            get;
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
            set;
        }
        
        /// <summary>
        /// FormatString and FormatColType are BSTR properties that are read and written whole. To
        /// change part of one, read it, edit the managed copy and assign the result back.
        /// </summary>
        [DispId(18)]
        public virtual extern string FormatString
        {
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }
        
        [DispId(19)]
        public virtual extern string FormatColType
        {
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }
        
        /// <summary>
        /// DispId -512 is the standard OLE id for a Font property, so containers that look for a
        /// stock font reach this member. Its value is a stdole.StdFont COM object, not a
        /// System.Drawing.Font, and it is a member separate from FontName, FontSize, FontBold and
        /// FontItalic at ids 1 to 4.
        /// </summary>
        [DispId(-512)]
        public virtual extern stdole.StdFont Font
        {
            // The getter returns a wrapper around whatever font object the control hands back.
            // Changing properties through that wrapper changes that COM object, not a managed
            // copy.
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
            // The setter passes the font's interface pointer, so the control receives a reference
            // to the same COM object the caller holds.
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
            [param: MarshalAs(UnmanagedType.Interface)]
            set;
        }
        
        /// <summary>
        /// DispIds in this class are bound to the control's dispatch members. Renumbering any entry
        /// calls a different member without any compile error.
        /// </summary>
        [DispId(20)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool GetColumnDefault(short Col);
        
        /// <summary>
        /// PreserveSig hands the control's own return value straight back to the caller. A false
        /// result is reported as a value, not as an exception, so callers must check it.
        /// </summary>
        [DispId(21)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool SetColumnDefault(short Col);
        
        /// <summary>
        /// GetGridDefault and SetGridDefault take no arguments and return only a bool, so whatever
        /// they read or write is held inside the control. GetHeadingDefault and SetHeadingDefault
        /// at ids 24 and 25 have the same shape.
        /// </summary>
        [DispId(22)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool GetGridDefault();
        
        [DispId(23)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool SetGridDefault();
        
        [DispId(24)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool GetHeadingDefault();
        
        [DispId(25)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool SetHeadingDefault();
        
        /// <summary>
        /// propFlag and propFlags are int bit sets, and the bit meanings belong to the control.
        /// Pass values through unchanged and do not narrow them to short.
        /// </summary>
        [DispId(26)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool CellIsPropertySet(int propFlag);
        
        /// <summary>
        /// Takes the same int bit set as CellIsPropertySet. A flag written as a hexadecimal literal
        /// at or above 0x80000000 is a uint in C# and needs an unchecked cast, which turns
        /// 0x80000000 into -2147483648.
        /// </summary>
        [DispId(27)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool CellClearProperty(int propFlag);
        
        /// <summary>
        /// Returns the whole bit set as one int. To change single bits, read it, adjust it with
        /// &amp; and |, and pass the result to SetPropertyFlags, so the bits left alone go back
        /// with the values just read.
        /// </summary>
        [DispId(28)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern int GetPropertyFlags();
        
        [DispId(29)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool SetPropertyFlags(int propFlags);
        
        /// <summary>
        /// All string parameters are marshaled as BSTR, so each call copies the managed string into
        /// a freshly allocated COM string.
        /// </summary>
        [DispId(30)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool CellSetText([MarshalAs(UnmanagedType.BStr)] string text);
        
        /// <summary>
        /// The returned BSTR is copied into a new managed string, so changing the result does not
        /// touch the grid.
        /// </summary>
        [DispId(31)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string CellGetText();
        
        /// <summary>
        /// Takes one BSTR like CellSetText and names no row or column, so the cell it acts on is
        /// decided by state inside the control, not by anything passed here.
        /// </summary>
        [DispId(32)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool CellAppendText([MarshalAs(UnmanagedType.BStr)] string text);
        
        /// <summary>
        /// The length comes back as a short, so any text longer than 32767 units cannot be reported
        /// correctly through this call.
        /// </summary>
        [DispId(33)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern short CellGetTextLength();
        
        /// <summary>
        /// CellSetMask and CellGetMask are two plain methods at ids 34 and 35 rather than one
        /// property. Reading back a mask just written is therefore a second round trip to the
        /// control.
        /// </summary>
        [DispId(34)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool CellSetMask([MarshalAs(UnmanagedType.BStr)] string text);
        
        [DispId(35)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string CellGetMask();
        
        /// <summary>
        /// CellSetLabel (id 36) and CellSetLabelText (id 222) are separate members with the same
        /// single BSTR parameter, and QuickSetLabel and QuickSetLabelText are likewise separate.
        /// The name alone does not show which id is called, so check the DispId when choosing.
        /// </summary>
        [DispId(36)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool CellSetLabel([MarshalAs(UnmanagedType.BStr)] string text);
        
        [DispId(37)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string CellGetLabel();
        
        /// <summary>
        /// The bool argument and the bool result are separate values. The result is only what the
        /// call returns, and the stored state is read back with CellGetBool at id 39.
        /// </summary>
        [DispId(38)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool CellSetBool(bool state);
        
        [DispId(39)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool CellGetBool();
        
        /// <summary>
        /// The number crosses as an 8-byte double. Converting a long loses exactness above 2^53, so
        /// 9007199254740993 arrives as 9007199254740992, and a decimal is rounded to the nearest
        /// double.
        /// </summary>
        [DispId(40)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool CellSetNumber(double number);
        
        /// <summary>
        /// The double comes back as the method result with no bool beside it, so any check that the
        /// value is usable falls to the caller.
        /// </summary>
        [DispId(41)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern double CellGetNumber();
        
        /// <summary>
        /// Data type codes are bare shorts with no enum here, and CellGetDataType at id 43 returns
        /// the same kind of short.
        /// </summary>
        [DispId(42)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool CellSetDataType(short type);
        
        [DispId(43)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern short CellGetDataType();
        
        /// <summary>
        /// OLE_COLOR travels as an unsigned 32-bit value. Pass it as uint so the high byte is not
        /// treated as a sign bit.
        /// </summary>
        [DispId(44)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool CellSetTextColor([ComAliasName("stdole.OLE_COLOR")] uint color);
        
        /// <summary>
        /// To turn the uint into a System.Drawing.Color, use ColorTranslator.FromOle with an
        /// unchecked cast to int. Values at or above 0x80000000 become negative, so 0x80000001
        /// passes as -2147483647.
        /// </summary>
        [DispId(45)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [return: ComAliasName("stdole.OLE_COLOR")]
        public virtual extern uint CellGetTextColor();
        
        [DispId(46)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool CellSetBackColor([ComAliasName("stdole.OLE_COLOR")] uint color);
        
        [DispId(47)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [return: ComAliasName("stdole.OLE_COLOR")]
        public virtual extern uint CellGetBackColor();
        
        /// <summary>
        /// The H colour set at ids 48 to 51 is separate from the plain text and back colour calls
        /// at ids 44 to 47. Each of them takes or returns the same uint OLE_COLOR.
        /// </summary>
        [DispId(48)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool CellSetHTextColor([ComAliasName("stdole.OLE_COLOR")] uint color);
        
        [DispId(49)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [return: ComAliasName("stdole.OLE_COLOR")]
        public virtual extern uint CellGetHTextColor();
        
        [DispId(50)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool CellSetHBackColor([ComAliasName("stdole.OLE_COLOR")] uint color);
        
        [DispId(51)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [return: ComAliasName("stdole.OLE_COLOR")]
        public virtual extern uint CellGetHBackColor();
        
        /// <summary>
        /// Alignment is a bare short code. QuickSetAlignment takes the same kind of short as its
        /// last argument, so a value read here can be passed on without conversion.
        /// </summary>
        [DispId(52)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool CellSetAlignment(short align);
        
        [DispId(53)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern short CellGetAlignment();
        
        /// <summary>
        /// Font ids are shorts. get_CellFont and set_CellFont at DispId 260 carry the same short
        /// for an explicit row and column, without relying on the control's own cell state.
        /// </summary>
        [DispId(54)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool CellSetFont(short fontID);
        
        [DispId(55)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern short CellGetFont();
        
        [DispId(56)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool CellSetBitmap(short bitmapID);
        
        [DispId(57)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern short CellGetBitmap();
        
        /// <summary>
        /// The parameter is typed int here, but QuickSetBorder takes its border flags as a short.
        /// Flags above 32767 cannot be passed through the quick variant.
        /// </summary>
        [DispId(58)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool CellSetBorder(int borderFlgas);
        
        /// <summary>
        /// Returns the border as an int, so a value read here needs a cast to short before it is
        /// passed to QuickSetBorder, and 32768 would arrive there as -32768.
        /// </summary>
        [DispId(59)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern int CellGetBorder();
        
        [DispId(60)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool CellSetReadOnly(bool state);
        
        [DispId(61)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool CellGetReadOnly();
        
        /// <summary>
        /// Takes the cell type id as an int, though AddCellType returns ids as short and
        /// RemoveCellType takes a short. A short widens to int with its value kept, so 5 stays 5
        /// and -1 stays -1, but an int id above 32767 cannot go back through RemoveCellType.
        /// </summary>
        [DispId(62)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool CellSetCellType(int typeID);
        
        [DispId(63)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern int CellGetCellType();
        
        /// <summary>
        /// CellSetCellTypeEx and CellGetCellTypeEx use int, and QuickSetCellTypeEx takes the same
        /// int for an explicit cell, so the value moves between them without a cast.
        /// </summary>
        [DispId(64)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool CellSetCellTypeEx(int typeEx);
        
        [DispId(65)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern int CellGetCellTypeEx();
        
        /// <summary>
        /// Takes no cell, so editing starts wherever the control's own state places it. StartEdit2
        /// names the cell, and StartEdit3 adds a short key.
        /// </summary>
        [DispId(66)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool StartEdit();
        
        /// <summary>
        /// Row counts and row indexes are int, while column counts and column indexes are short.
        /// Column arguments are therefore limited to 0..32767, and a wider value must be
        /// range-checked before casting.
        /// </summary>
        [DispId(67)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool SetNumberRows(int numRows);
        
        /// <summary>
        /// GetNumberRows returns an int and GetNumberColumns a short. Each is a separate call from
        /// the Rows, Cols, RowCount and ColumnCount properties at ids 7 to 10.
        /// </summary>
        [DispId(68)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern int GetNumberRows();
        
        [DispId(69)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool SetNumberColumns(short numCols);
        
        [DispId(70)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern short GetNumberColumns();
        
        /// <summary>
        /// SetDefColWidth and SetDefRowHeight take one short each, and this class has no getters
        /// for either, so keep the value yourself if it is needed later.
        /// </summary>
        [DispId(71)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool SetDefColWidth(short width);
        
        /// <summary>
        /// Both the column and the width are shorts. A width measured as an int or float must be
        /// clamped to the short range before the cast, or a large value wraps to a negative one.
        /// </summary>
        [DispId(72)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool SetColWidth(short Col, short width);
        
        [DispId(73)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern short GetColWidth(short Col);
        
        [DispId(74)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool SetDefRowHeight(short rowHeight);
        
        /// <summary>
        /// The row is an int but the height is a short. A loop over rows can pass its int index
        /// directly, while the height still needs a cast, and GetRowHeight returns the same short.
        /// </summary>
        [DispId(75)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool SetRowHeight(int Row, short height);
        
        [DispId(76)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern short GetRowHeight(int Row);
        
        /// <summary>
        /// SetUniformRowHeight and GetUniformRowHeight act as the set and get of one bool through
        /// two plain methods at ids 77 and 78.
        /// </summary>
        [DispId(77)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool SetUniformRowHeight(bool state);
        
        [DispId(78)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool GetUniformRowHeight();
        
        /// <summary>
        /// GetCurrentColumn and GetCurrentRow are separate calls, so a position read as a pair is
        /// two snapshots. GetCurrentColumn returns a short and GetCurrentRow an int.
        /// </summary>
        [DispId(79)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern short GetCurrentColumn();
        
        [DispId(80)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern int GetCurrentRow();
        
        /// <summary>
        /// GetLeftColumn, GetTopRow, GetRightColumn and GetBottomRow each make their own call.
        /// Reading all four gives four snapshots, which need not describe one view if the control
        /// scrolls between them.
        /// </summary>
        [DispId(81)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern short GetLeftColumn();
        
        [DispId(82)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern int GetTopRow();
        
        [DispId(83)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern short GetRightColumn();
        
        [DispId(84)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern int GetBottomRow();
        
        /// <summary>
        /// InsertColumn and DeleteColumn take a short index while AppendColumn takes none. The row
        /// calls that follow have the same shape with an int index.
        /// </summary>
        [DispId(85)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool InsertColumn(short Col);
        
        [DispId(86)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool AppendColumn();
        
        [DispId(87)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool DeleteColumn(short Col);
        
        [DispId(88)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool InsertRow(int Row);
        
        /// <summary>
        /// AppendRow (id 89), AddRow (id 177) and InsertRow (id 88) are separate dispatch members,
        /// and this class does not route any of them through another.
        /// </summary>
        [DispId(89)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool AppendRow();
        
        [DispId(90)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool DeleteRow(int Row);
        
        /// <summary>
        /// The row count for THNumberRows is a short, unlike the int used for body rows.
        /// </summary>
        [DispId(91)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool SetTHNumberRows(short numRows);
        
        /// <summary>
        /// SetSHNumberColumns and SetSHColWidth take short counts and columns, like the body column
        /// calls. This class has no matching getters for these two.
        /// </summary>
        [DispId(92)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool SetSHNumberColumns(short numCols);
        
        [DispId(93)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool SetSHColWidth(short Col, short width);
        
        /// <summary>
        /// Row is a short here rather than the int used for body rows, so only values up to 32767
        /// can be passed.
        /// </summary>
        [DispId(94)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool SetTHRowHeight(short Row, short height);
        
        /// <summary>
        /// FindFirst and FindNext take the same text and flags. Give FindNext the same values that
        /// were given to FindFirst.
        /// </summary>
        [DispId(95)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool FindFirst([MarshalAs(UnmanagedType.BStr)] string text, short flags);
        
        [DispId(96)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool FindNext([MarshalAs(UnmanagedType.BStr)] string text, short flags);
        
        [DispId(97)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool FindDialog();
        
        [DispId(98)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool ReplaceDialog();
        
        /// <summary>
        /// Sort flags are a bare short with no enum here, and the column is a short index like the
        /// other column arguments. The column comes first and the flags second.
        /// </summary>
        [DispId(99)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool SortBy(short Col, short flags);
        
        /// <summary>
        /// SetTHHeight and SetSHWidth each set one size as a short, and GetTHHeight and GetSHWidth
        /// sit at the following ids. A value set can be read back as the same short type.
        /// </summary>
        [DispId(100)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool SetTHHeight(short height);
        
        [DispId(101)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern short GetTHHeight();
        
        [DispId(102)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool SetSHWidth(short width);
        
        [DispId(103)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern short GetSHWidth();
        
        /// <summary>
        /// Setter and getter names do not always match. SetVSWidth (id 104) is followed by
        /// GetVScrollWidth (id 105), and SetHScrollHeight by GetHScrollHeight, so pair them by
        /// DispId as well as by name. All sizes here are shorts.
        /// </summary>
        [DispId(104)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool SetVSWidth(short width);
        
        [DispId(105)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern short GetVScrollWidth();
        
        [DispId(106)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool SetHScrollHeight(short height);
        
        [DispId(107)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern short GetHScrollHeight();
        
        /// <summary>
        /// GetColTranslation (id 108) and SetColTranslation (id 211) sit far apart in the class,
        /// but both work with short column numbers. A value read here can be passed back as
        /// transCol without a cast.
        /// </summary>
        [DispId(108)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern short GetColTranslation(short Col);
        
        /// <summary>
        /// EnableJoins, EnableCellOverLap, EnableColSwapping, EnableExcelBorders, EnableMenu and
        /// EnableHints each take one bool and return a bool. This class offers no getter to read
        /// those settings back.
        /// </summary>
        [DispId(109)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool EnableJoins(bool state);
        
        /// <summary>
        /// Each Set...Mode call and each ballistic call takes a bare short whose meaning belongs to
        /// the control. This class has no matching getters for them, so an application that needs
        /// the current setting must keep its own copy.
        /// </summary>
        [DispId(110)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool SetCurrentCellMode(short mode);
        
        [DispId(111)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool SetHighlightRow(short mode);
        
        [DispId(112)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool SetMultiSelectMode(short mode);
        
        [DispId(113)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool SetPaintMode(short mode);
        
        [DispId(114)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool SetVScrollMode(short mode);
        
        [DispId(115)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool SetHScrollMode(short mode);
        
        [DispId(116)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool HideCurrentCell();
        
        [DispId(117)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool SetBallisticMode(short mode);
        
        [DispId(118)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool SetBallisticDelay(short delay);
        
        [DispId(119)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool SetBallisticKeyMode(short mode);
        
        [DispId(120)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool SetBallisticKeyDelay(short delay);
        
        [DispId(121)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool SetDoubleBufferMode(short mode);
        
        /// <summary>
        /// LockColumns takes a short count and LockRows an int count, following the split of short
        /// for columns and int for rows.
        /// </summary>
        [DispId(122)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool LockColumns(short numCols);
        
        [DispId(123)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool LockRows(int numRows);
        
        [DispId(124)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool EnableCellOverLap(bool state);
        
        [DispId(125)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool EnableColSwapping(bool state);
        
        [DispId(126)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool EnableExcelBorders(bool state);
        
        /// <summary>
        /// The Move calls take a short flag value. The Adjust calls take a signed offset, int for
        /// rows and short for columns, so a negative offset such as -3 passes unchanged.
        /// </summary>
        [DispId(127)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool MoveTopRow(short moveFlags);
        
        [DispId(128)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool MoveCurrentRow(short moveFlags);
        
        [DispId(129)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool AdjustTopRow(int offset);
        
        [DispId(130)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool AdjustCurrentRow(int offset);
        
        /// <summary>
        /// GotoRow, SetTopRow and SetCurrentRow each take one int row but are separate ids, 131 to
        /// 133. Their column counterparts GotoColumn, SetLeftColumn and SetCurrentColumn take a
        /// short.
        /// </summary>
        [DispId(131)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool GotoRow(int Row);
        
        [DispId(132)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool SetTopRow(int Row);
        
        [DispId(133)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool SetCurrentRow(int Row);
        
        [DispId(134)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool MoveLeftColumn(short moveFlags);
        
        [DispId(135)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool AdjustLeftColumn(short offset);
        
        [DispId(136)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool MoveCurrentCol(short moveFlags);
        
        [DispId(137)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool AdjustCurrentColumn(short offset);
        
        [DispId(138)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool GotoColumn(short Col);
        
        [DispId(139)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool SetLeftColumn(short Col);
        
        [DispId(140)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool SetCurrentColumn(short Col);
        
        /// <summary>
        /// typeConnect is an int and the returned id is a short. Callers should keep the returned
        /// id for later calls that take a cell type id, such as RemoveCellType.
        /// </summary>
        [DispId(141)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern short AddCellType(int typeConnect);
        
        [DispId(142)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool RemoveCellType(short typeID);
        
        /// <summary>
        /// Takes the same int as AddCellType and returns a short of the same kind as AddCellType's
        /// result, so either result can be passed to RemoveCellType.
        /// </summary>
        [DispId(143)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern short GetCellTypeID(int typeConnect);
        
        /// <summary>
        /// The returned short is the font id that CellSetFont and QuickSetFont expect.
        /// </summary>
        [DispId(144)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern short AddFont([MarshalAs(UnmanagedType.BStr)] string faceName, short height, short weight);
        
        [DispId(145)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool RedrawColumn(short Col);
        
        [DispId(146)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool RedrawRow(int Row);
        
        /// <summary>
        /// RedrawAll takes nothing, while RedrawColumn, RedrawRow, RedrawCell and RedrawRange name
        /// their area in the arguments. Redraw at id 246 takes only a bool and is a different
        /// member.
        /// </summary>
        [DispId(147)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool RedrawAll();
        
        [DispId(148)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool ClearSelections();
        
        /// <summary>
        /// CopySelected, CutSelected and Paste take no arguments, so what they act on is decided
        /// entirely by state held inside the control.
        /// </summary>
        [DispId(149)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool CopySelected();
        
        [DispId(150)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool CutSelected();
        
        [DispId(151)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool Paste();
        
        /// <summary>
        /// The column range is two shorts, start then end. BestFit at id 153 takes the same pair
        /// followed by calcRange and flags, which are also shorts.
        /// </summary>
        [DispId(152)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool FitToWindow(short startCol, short endCol);
        
        [DispId(153)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool BestFit(short startCol, short endCol, short calcRange, short flags);
        
        [DispId(154)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool EmptyMenu();
        
        /// <summary>
        /// The caller chooses menuID and passes it in, because AddMenuItem returns only a bool.
        /// RemoveMenuItem later takes that same short, unlike fonts and bitmaps, whose ids come
        /// back from AddFont and AddBitmap.
        /// </summary>
        [DispId(155)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool AddMenuItem([MarshalAs(UnmanagedType.BStr)] string menuText, short menuID);
        
        [DispId(156)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool EnableMenu(bool state);
        
        [DispId(157)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool RemoveMenuItem(short menuID);
        
        /// <summary>
        /// As with menus, the caller chooses the tab id instead of receiving one. DeleteTab,
        /// SetCurrentTab, GetTabCaption and SetTabCaption all take that short tabID.
        /// </summary>
        [DispId(158)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool AddTab([MarshalAs(UnmanagedType.BStr)] string text, short tabID);
        
        [DispId(159)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool DeleteTab(short tabID);
        
        [DispId(160)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool SetCurrentTab(short tabID);
        
        [DispId(161)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern short GetCurrentTab();
        
        [DispId(162)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool SetTabWidth(short width);
        
        /// <summary>
        /// SetNumberSheets (id 163) and SetSheetNumber (id 165) differ only in word order and both
        /// take one short, so calling the wrong one still compiles. GetNumberSheets and
        /// GetSheetNumber mirror them.
        /// </summary>
        [DispId(163)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool SetNumberSheets(short numSheets);
        
        [DispId(164)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern short GetNumberSheets();
        
        [DispId(165)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool SetSheetNumber(short num);
        
        [DispId(166)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern short GetSheetNumber();
        
        [DispId(167)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool EnableHints(bool state);
        
        /// <summary>
        /// The returned short is the bitmap id that CellSetBitmap, QuickSetBitmap and RemoveBitmap
        /// take.
        /// </summary>
        [DispId(168)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern short AddBitmap([MarshalAs(UnmanagedType.BStr)] string fileName);
        
        [DispId(169)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool StartOleDragDrop();
        
        /// <summary>
        /// This returns void, so nothing tells the caller whether the call succeeded.
        /// </summary>
        [DispId(170)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern void OleDragDropTarget(bool state);
        
        [DispId(171)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern void SetHint([MarshalAs(UnmanagedType.BStr)] string hintString);
        
        [DispId(172)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern void UseMaskedEdit(bool state);
        
        /// <summary>
        /// PrintDlg and PrintPreview take no range, while PrintRangeDlg and PrintRangePreview at
        /// ids 189 and 190 take the four range bounds.
        /// </summary>
        [DispId(173)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool PrintDlg();
        
        [DispId(174)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool PrintPreview();
        
        /// <summary>
        /// value is an int whose meaning depends on option. PrintGetOption returns the same int for
        /// the same option.
        /// </summary>
        [DispId(175)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool PrintSetOption(short option, int value);
        
        [DispId(176)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern int PrintGetOption(short option);
        
        [DispId(177)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool AddRow();
        
        /// <summary>
        /// GetCell and SetCell return only a bool and carry no cell content, so any data they move
        /// stays inside the control between calls. GetCellIndirect at id 184 has the same signature
        /// but is a separate member.
        /// </summary>
        [DispId(178)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool GetCell(int Row, short Col);
        
        [DispId(179)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool SetCell(int Row, short Col);
        
        /// <summary>
        /// DeleteCell names its cell explicitly, unlike the Cell calls that rely on the control's
        /// own state.
        /// </summary>
        [DispId(180)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool DeleteCell(int Row, short Col);
        
        /// <summary>
        /// Row and Col are passed by ref, so the control writes the next position back into the
        /// caller's variables. Call EnumFirstSelected first so those variables start from a valid
        /// position.
        /// </summary>
        [DispId(181)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool ENumNextSelected(ref int Row, ref short Col);
        
        /// <summary>
        /// Row and Col are passed by ref and receive the first selected cell. The bool result
        /// reports whether a position was written.
        /// </summary>
        [DispId(182)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool EnumFirstSelected(ref int Row, ref short Col);
        
        /// <summary>
        /// The screen coordinates are shorts. Points outside -32768..32767 must be clamped before
        /// the call.
        /// </summary>
        [DispId(183)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool GetCellFromPoint(short xPt, short yPt, ref int Row, ref short Col);
        
        [DispId(184)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool GetCellIndirect(int Row, short Col);
        
        /// <summary>
        /// All four rectangle edges are ref shorts filled in by the control. Their values are only
        /// meaningful when the call returns true.
        /// </summary>
        [DispId(185)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool GetCellRect(int Row, short Col, ref short left, ref short top, ref short right, ref short bottom);
        
        /// <summary>
        /// GotoCell, Select and StartEdit2 take the same int row and short column but are separate
        /// ids, 186, 209 and 213.
        /// </summary>
        [DispId(186)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool GotoCell(int Row, short Col);
        
        /// <summary>
        /// Tests one cell per call, so checking a large area costs one call per cell.
        /// EnumFirstSelected and ENumNextSelected return positions through ref arguments instead.
        /// </summary>
        [DispId(187)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool IsSelected(int Row, short Col);
        
        /// <summary>
        /// A range is given as start row, start column, end row, end column, with the rows as int
        /// and the columns as short. SelectRange, RedrawRange and the print range calls use the
        /// same order.
        /// </summary>
        [DispId(188)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool JoinCells(int startRow, short startCol, int endRow, short endCol);
        
        [DispId(189)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool PrintRangeDlg(int startRow, short startCol, int endRow, short endCol);
        
        [DispId(190)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool PrintRangePreview(int startRow, short startCol, int endRow, short endCol);
        
        /// <summary>
        /// text is passed by ref as a BSTR and replaced by the control. Whatever value was passed
        /// in is overwritten.
        /// </summary>
        [DispId(191)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool QuickGetText(int Row, short Col, [MarshalAs(UnmanagedType.BStr)] ref string text);
        
        /// <summary>
        /// The Quick calls name the cell first, as an int row then a short column, and take the
        /// value last. Swapping row and column still compiles when both are held in short
        /// variables, because a short widens to int without a cast.
        /// </summary>
        [DispId(192)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool QuickSetAlignment(int Row, short Col, short alignmentFlags);
        
        /// <summary>
        /// The colour is the last argument, a uint OLE_COLOR after the row and column. The H and
        /// border colour Quick calls use the same order.
        /// </summary>
        [DispId(193)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool QuickSetBackColor(int Row, short Col, [ComAliasName("stdole.OLE_COLOR")] uint color);
        
        [DispId(194)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool QuickSetBitmap(int Row, short Col, short bitmapID);
        
        [DispId(195)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool QuickSetBorder(int Row, short Col, short borderFlags);
        
        [DispId(196)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool QuickSetCellTypeEx(int Row, short Col, int cellTypeEx);
        
        [DispId(197)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool QuickSetFont(int Row, short Col, short fontID);
        
        [DispId(198)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool QuickSetHBackColor(int Row, short Col, [ComAliasName("stdole.OLE_COLOR")] uint color);
        
        [DispId(199)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool QuickSetHTextColor(int Row, short Col, [ComAliasName("stdole.OLE_COLOR")] uint color);
        
        [DispId(200)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool QuickSetLabel(int Row, short Col, [MarshalAs(UnmanagedType.BStr)] string label);
        
        /// <summary>
        /// Sets a mask for an explicit cell, while CellSetMask names none. Both send the mask as a
        /// BSTR.
        /// </summary>
        [DispId(201)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool QuickSetMask(int Row, short Col, [MarshalAs(UnmanagedType.BStr)] string mask);
        
        /// <summary>
        /// Carries the number as a double like CellSetNumber, but for an explicit cell, so it does
        /// not depend on cell state inside the control.
        /// </summary>
        [DispId(202)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool QuickSetNumber(int Row, short Col, double number);
        
        /// <summary>
        /// Takes only the four bounds and no value, so whatever it applies to the range comes from
        /// state inside the control. SetCellRange at id 208 has the same signature.
        /// </summary>
        [DispId(203)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool QuickSetRange(int startRow, short startCol, int endRow, short endCol);
        
        /// <summary>
        /// Four members write text at an explicit cell: QuickSetText (id 204), SetText (id 212),
        /// set_TextMatrix (id 257) and set_CellText (id 259). The first two return a bool, and the
        /// two property setters return void.
        /// </summary>
        [DispId(204)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool QuickSetText(int Row, short Col, [MarshalAs(UnmanagedType.BStr)] string text);
        
        [DispId(205)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool QuickSetTextColor(int Row, short Col, [ComAliasName("stdole.OLE_COLOR")] uint color);
        
        [DispId(206)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool RedrawCell(int Row, short Col);
        
        [DispId(207)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool RedrawRange(int startRow, short startCol, int endRow, short endCol);
        
        [DispId(208)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool SetCellRange(int startRow, short startCol, int endRow, short endCol);
        
        [DispId(209)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool Select(int Row, short Col);
        
        [DispId(210)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool SelectRange(int startRow, short startCol, int endRow, short endCol);
        
        [DispId(211)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool SetColTranslation(short Col, short transCol);
        
        [DispId(212)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool SetText(int Row, short Col, [MarshalAs(UnmanagedType.BStr)] string text);
        
        /// <summary>
        /// StartEdit2 starts from an explicit cell instead of the control's own state. StartEdit3
        /// adds key as a short, so a char must be cast, and (short)'A' is 65.
        /// </summary>
        [DispId(213)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool StartEdit2(int Row, short Col);
        
        [DispId(214)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool StartEdit3(int Row, short Col, short key);
        
        /// <summary>
        /// UnJoinCells takes one cell, not the four bounds JoinCells takes. GetJoinRange can supply
        /// the bounds when they are needed.
        /// </summary>
        [DispId(215)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool UnJoinCells(int Row, short Col);
        
        /// <summary>
        /// Like CellSetCellType, this takes the type id as an int, so a short id from AddCellType
        /// widens with its value kept; the cell is named explicitly.
        /// </summary>
        [DispId(216)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool QuickSetCellType(int Row, short Col, int cellTypeID);
        
        /// <summary>
        /// Getter and setter share DispId 256 as one indexed property, the text colour of a cell.
        /// </summary>
        [DispId(256)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [return: ComAliasName("stdole.OLE_COLOR")]
        public virtual extern uint get_CellForeColor(int Row, short Col);
        
        /// <summary>
        /// To C# these get_ and set_ members are plain methods. They are called as
        /// get_CellForeColor(row, col) and set_CellForeColor(row, col, color), not with property
        /// syntax.
        /// </summary>
        [DispId(256)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern void set_CellForeColor(int Row, short Col, [ComAliasName("stdole.OLE_COLOR")] uint p2);
        
        /// <summary>
        /// get_TextMatrix and set_TextMatrix share DispId 257 as the getter and setter of one
        /// indexed property. Both must keep the same DispId.
        /// </summary>
        [DispId(257)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string get_TextMatrix(int Row, short Col);
        
        /// <summary>
        /// p2 is the value being assigned. It comes last, after the Row and Col indexes.
        /// </summary>
        [DispId(257)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern void set_TextMatrix(int Row, short Col, [MarshalAs(UnmanagedType.BStr)] string p2);
        
        /// <summary>
        /// Getter and setter share DispId 258 as one indexed property.
        /// </summary>
        [DispId(258)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [return: ComAliasName("stdole.OLE_COLOR")]
        public virtual extern uint get_CellBackColor(int Row, short Col);
        
        /// <summary>
        /// The colour p2 is a uint OLE_COLOR placed after the row and column, as in
        /// set_CellForeColor.
        /// </summary>
        [DispId(258)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern void set_CellBackColor(int Row, short Col, [ComAliasName("stdole.OLE_COLOR")] uint p2);
        
        /// <summary>
        /// Getter and setter share DispId 259 as one indexed property.
        /// </summary>
        [DispId(259)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string get_CellText(int Row, short Col);
        
        /// <summary>
        /// Returns void, unlike QuickSetText and SetText, which also write text to an explicit cell
        /// but return a bool.
        /// </summary>
        [DispId(259)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern void set_CellText(int Row, short Col, [MarshalAs(UnmanagedType.BStr)] string p2);
        
        /// <summary>
        /// Getter and setter share DispId 260. The value is a font id of the kind returned by
        /// AddFont.
        /// </summary>
        [DispId(260)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern short get_CellFont(int Row, short Col);
        
        /// <summary>
        /// p2 is a short font id, the same kind that AddFont and AddFontTrueType return.
        /// </summary>
        [DispId(260)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern void set_CellFont(int Row, short Col, short p2);
        
        /// <summary>
        /// The DispIds resume at 217 here, after the indexed properties numbered from 257. The
        /// numbering is not in declaration order, so the DispId rather than the position identifies
        /// each member.
        /// </summary>
        [DispId(217)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern void MoveFirst();
        
        /// <summary>
        /// MoveFirst, MoveLast, MoveNext and MovePrevious take nothing and return void. Whatever
        /// they change can only be seen by reading it back with a later call.
        /// </summary>
        [DispId(218)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern void MoveLast();
        
        [DispId(219)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern void MoveNext();
        
        [DispId(220)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern void MovePrevious();
        
        /// <summary>
        /// Despite the Quick prefix, this takes no row or column. It is a method at id 221,
        /// separate from the AlternateRowBackColor property at id 14, though both carry a uint
        /// OLE_COLOR.
        /// </summary>
        [DispId(221)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool QuickSetAlternateRowBackColor([ComAliasName("stdole.OLE_COLOR")] uint color);
        
        [DispId(222)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool CellSetLabelText([MarshalAs(UnmanagedType.BStr)] string text);
        
        [DispId(223)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool QuickSetLabelText(int Row, short Col, [MarshalAs(UnmanagedType.BStr)] string text);
        
        /// <summary>
        /// The style arguments are shorts, in the order italic, underline, strikeOut, orientation.
        /// Swapping them would silently apply the wrong style.
        /// </summary>
        [DispId(224)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern short AddFontTrueType([MarshalAs(UnmanagedType.BStr)] string FontName, short height, short weight, short italic, short underline, short strikeOut, short orientation);
        
        /// <summary>
        /// QuickSetBorderColor names its cell explicitly. CellSetBorderColor at id 226 takes only
        /// the colour and relies on the control's own cell state.
        /// </summary>
        [DispId(225)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool QuickSetBorderColor(int Row, short Col, [ComAliasName("stdole.OLE_COLOR")] uint color);
        
        [DispId(226)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool CellSetBorderColor([ComAliasName("stdole.OLE_COLOR")] uint color);
        
        /// <summary>
        /// This returns void, unlike the other CellSet calls, so there is no success flag to check.
        /// </summary>
        [DispId(227)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern void CellSetIndentLeft(short nIndentLeft);
        
        /// <summary>
        /// CellSetNumberDecimals returns a bool, while CellSetIndentLeft just before it returns
        /// void, though both take one short. CellGetNumberDecimals returns the same short.
        /// </summary>
        [DispId(228)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool CellSetNumberDecimals(short nDecimals);
        
        [DispId(229)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern short CellGetNumberDecimals();
        
        /// <summary>
        /// The date parts are passed as separate shorts, so years above 32767 cannot be
        /// represented.
        /// </summary>
        [DispId(230)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool CellSetDateTime(short year, short month, short day, short hour, short minute, short second);
        
        /// <summary>
        /// Takes the same year, month and day shorts as CellSetDateTime, without the time parts.
        /// DateTime exposes these fields as int, so each must be cast, as in (short)d.Year.
        /// </summary>
        [DispId(231)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool CellSetDate(short year, short month, short day);
        
        /// <summary>
        /// The three row variants at ids 232 to 234 share one signature: two uint OLE_COLOR values
        /// and then a short. Only the suffix picks the member, so a wrong suffix compiles and
        /// reaches a different id.
        /// </summary>
        [DispId(232)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool SetRowHeaderColor([ComAliasName("stdole.OLE_COLOR")] uint startcolor, [ComAliasName("stdole.OLE_COLOR")] uint endcolor, short direct);
        
        [DispId(233)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool SetRowHeaderColor1([ComAliasName("stdole.OLE_COLOR")] uint startcolor, [ComAliasName("stdole.OLE_COLOR")] uint endcolor, short direct);
        
        [DispId(234)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool SetRowHeaderColor2([ComAliasName("stdole.OLE_COLOR")] uint startcolor, [ComAliasName("stdole.OLE_COLOR")] uint endcolor, short direct);
        
        /// <summary>
        /// Takes the two colours without the short that follows them in the row and column header
        /// colour calls.
        /// </summary>
        [DispId(235)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool SetComboButtonColor([ComAliasName("stdole.OLE_COLOR")] uint startcolor, [ComAliasName("stdole.OLE_COLOR")] uint endcolor);
        
        /// <summary>
        /// Getter and setter share DispId 261. The value travels as a double.
        /// </summary>
        [DispId(261)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern double get_value(int Row, short Col);
        
        /// <summary>
        /// p2 is the double being assigned. get_value and set_value at DispId 261 are separate from
        /// QuickSetNumber and CellSetNumber, which return a bool.
        /// </summary>
        [DispId(261)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern void set_value(int Row, short Col, double p2);
        
        /// <summary>
        /// Row is a short here, even though body row indexes elsewhere are int.
        /// </summary>
        [DispId(236)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool SetColHeaderColor(short Row, short startCol, short endCol, [ComAliasName("stdole.OLE_COLOR")] uint startcolor, [ComAliasName("stdole.OLE_COLOR")] uint endcolor, short direct);
        
        /// <summary>
        /// SetColHeaderColor and its nine numbered variants at ids 236 to 245 share one signature,
        /// so the suffix alone selects the member. In each call the column range comes before the
        /// two colours, and the short comes last.
        /// </summary>
        [DispId(237)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool SetColHeaderColor1(short Row, short startCol, short endCol, [ComAliasName("stdole.OLE_COLOR")] uint startcolor, [ComAliasName("stdole.OLE_COLOR")] uint endcolor, short direct);
        
        [DispId(238)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool SetColHeaderColor2(short Row, short startCol, short endCol, [ComAliasName("stdole.OLE_COLOR")] uint startcolor, [ComAliasName("stdole.OLE_COLOR")] uint endcolor, short direct);
        
        [DispId(239)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool SetColHeaderColor3(short Row, short startCol, short endCol, [ComAliasName("stdole.OLE_COLOR")] uint startcolor, [ComAliasName("stdole.OLE_COLOR")] uint endcolor, short direct);
        
        [DispId(240)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool SetColHeaderColor4(short Row, short startCol, short endCol, [ComAliasName("stdole.OLE_COLOR")] uint startcolor, [ComAliasName("stdole.OLE_COLOR")] uint endcolor, short direct);
        
        [DispId(241)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool SetColHeaderColor5(short Row, short startCol, short endCol, [ComAliasName("stdole.OLE_COLOR")] uint startcolor, [ComAliasName("stdole.OLE_COLOR")] uint endcolor, short direct);
        
        [DispId(242)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool SetColHeaderColor6(short Row, short startCol, short endCol, [ComAliasName("stdole.OLE_COLOR")] uint startcolor, [ComAliasName("stdole.OLE_COLOR")] uint endcolor, short direct);
        
        [DispId(243)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool SetColHeaderColor7(short Row, short startCol, short endCol, [ComAliasName("stdole.OLE_COLOR")] uint startcolor, [ComAliasName("stdole.OLE_COLOR")] uint endcolor, short direct);
        
        [DispId(244)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool SetColHeaderColor8(short Row, short startCol, short endCol, [ComAliasName("stdole.OLE_COLOR")] uint startcolor, [ComAliasName("stdole.OLE_COLOR")] uint endcolor, short direct);
        
        [DispId(245)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool SetColHeaderColor9(short Row, short startCol, short endCol, [ComAliasName("stdole.OLE_COLOR")] uint startcolor, [ComAliasName("stdole.OLE_COLOR")] uint endcolor, short direct);
        
        [DispId(246)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool Redraw(bool enabled);
        
        /// <summary>
        /// Getter and setter share DispId 262 as one indexed property.
        /// </summary>
        [DispId(262)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string get_SQLFormat(int Row, short Col);
        
        /// <summary>
        /// p2 is the BSTR being assigned, after the row and column. SetSQLDateQuote, just below, is
        /// a plain void method that names no cell.
        /// </summary>
        [DispId(262)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern void set_SQLFormat(int Row, short Col, [MarshalAs(UnmanagedType.BStr)] string p2);
        
        [DispId(247)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern void SetSQLDateQuote([MarshalAs(UnmanagedType.BStr)] string text);
        
        [DispId(248)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool RemoveBitmap(short id);
        
        /// <summary>
        /// Takes no id and returns one bool for the whole operation, whereas RemoveBitmap takes a
        /// single short id from AddBitmap.
        /// </summary>
        [DispId(249)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool RemoveBitmapAll();
        
        [DispId(250)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool ClearGridAll();
        
        /// <summary>
        /// ClearRowAll takes no row index, so any row it acts on is chosen by state inside the
        /// control. ClearGridAll likewise takes nothing.
        /// </summary>
        [DispId(251)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool ClearRowAll();
        
        /// <summary>
        /// All four arguments are ref. Row and Col supply the cell, and all four receive the join
        /// bounds when the call returns true.
        /// </summary>
        [DispId(252)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool GetJoinRange(ref int Row, ref short Col, ref int endRow, ref short endCol);
        
        /// <summary>
        /// text is passed by ref and overwritten with the tab caption.
        /// </summary>
        [DispId(253)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool GetTabCaption(short tabID, [MarshalAs(UnmanagedType.BStr)] ref string text);
        
        /// <summary>
        /// The tab id is the short the caller chose in AddTab. GetTabCount returns a short count
        /// and GetCurrentTab a short id, so the two results are different kinds of number.
        /// </summary>
        [DispId(254)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool SetTabCaption(short tabID, [MarshalAs(UnmanagedType.BStr)] string text);
        
        [DispId(255)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern short GetTabCount();
        
        /// <summary>
        /// DispId -552 is the standard OLE dispatch id for AboutBox.
        /// </summary>
        [DispId(-552)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern void AboutBox();
        
        /// <summary>
        /// The events of _DAX_UGEvents_Event. The runtime hands each subscription to a
        /// _DAX_UGEvents_EventProvider, as that interface's ComEventInterface names it.
        /// </summary>
        public virtual extern event _DAX_UGEvents_OnSetupEventHandler OnSetup;
        /// <summary>
        /// Every event here is extern like the methods, so the class has no delegate field behind
        /// them. The subscribed handlers cannot be inspected from this class.
        /// </summary>
        public virtual extern event _DAX_UGEvents_OnSheetSetupEventHandler OnSheetSetup;
        public virtual extern event _DAX_UGEvents_OnHitBottomEventHandler OnHitBottom;
        public virtual extern event _DAX_UGEvents_OnCanSizeColEventHandler OnCanSizeCol;
        public virtual extern event _DAX_UGEvents_OnCanMoveEventHandler OnCanMove;
        public virtual extern event _DAX_UGEvents_OnCanViewMoveEventHandler OnCanViewMove;
        /// <summary>
        /// Each event has its own delegate type, not a shared EventHandler, so a handler's
        /// parameters follow that event's delegate. One method can be attached to two events only
        /// if it matches both delegate signatures.
        /// </summary>
        public virtual extern event _DAX_UGEvents_OnColSizingEventHandler OnColSizing;
        public virtual extern event _DAX_UGEvents_OnColSizedEventHandler OnColSized;
        public virtual extern event _DAX_UGEvents_OnCanSizeRowEventHandler OnCanSizeRow;
        public virtual extern event _DAX_UGEvents_OnRowSizingEventHandler OnRowSizing;
        public virtual extern event _DAX_UGEvents_OnRowSizedEventHandler OnRowSized;
        public virtual extern event _DAX_UGEvents_OnCanSizeTopHeadingEventHandler OnCanSizeTopHeading;
        public virtual extern event _DAX_UGEvents_OnCanSizeSideHeadingEventHandler OnCanSizeSideHeading;
        public virtual extern event _DAX_UGEvents_OnTopHdgSizingEventHandler OnTopHdgSizing;
        public virtual extern event _DAX_UGEvents_OnSideHdgSizingEventHandler OnSideHdgSizing;
        public virtual extern event _DAX_UGEvents_OnTopHdgSizedEventHandler OnTopHdgSized;
        public virtual extern event _DAX_UGEvents_OnSideHdgSizedEventHandler OnSideHdgSized;
        public virtual extern event _DAX_UGEvents_OnColChangeEventHandler OnColChange;
        public virtual extern event _DAX_UGEvents_OnRowChangeEventHandler OnRowChange;
        public virtual extern event _DAX_UGEvents_OnCellChangeEventHandler OnCellChange;
        public virtual extern event _DAX_UGEvents_OnLeftColChangeEventHandler OnLeftColChange;
        public virtual extern event _DAX_UGEvents_OnTopRowChangeEventHandler OnTopRowChange;
        /// <summary>
        /// The Clicked events come in sets of three, OnLClicked, OnRClicked and OnDClicked,
        /// repeated with TH, SH and CB prefixes. Each is a separate event, so a handler attached to
        /// one receives nothing from the others.
        /// </summary>
        public virtual extern event _DAX_UGEvents_OnLClickedEventHandler OnLClicked;
        public virtual extern event _DAX_UGEvents_OnRClickedEventHandler OnRClicked;
        public virtual extern event _DAX_UGEvents_OnDClickedEventHandler OnDClicked;
        public virtual extern event _DAX_UGEvents_OnTHLClickedEventHandler OnTHLClicked;
        public virtual extern event _DAX_UGEvents_OnTHRClickedEventHandler OnTHRClicked;
        public virtual extern event _DAX_UGEvents_OnTHDClickedEventHandler OnTHDClicked;
        public virtual extern event _DAX_UGEvents_OnSHLClickedEventHandler OnSHLClicked;
        public virtual extern event _DAX_UGEvents_OnSHRClickedEventHandler OnSHRClicked;
        public virtual extern event _DAX_UGEvents_OnSHDClickedEventHandler OnSHDClicked;
        public virtual extern event _DAX_UGEvents_OnCBLClickedEventHandler OnCBLClicked;
        public virtual extern event _DAX_UGEvents_OnCBRClickedEventHandler OnCBRClicked;
        public virtual extern event _DAX_UGEvents_OnCBDClickedEventHandler OnCBDClicked;
        /// <summary>
        /// OnGetCell and OnSetCell are events raised by the control. They are separate from the
        /// GetCell and SetCell methods at ids 178 and 179, which the caller invokes.
        /// </summary>
        public virtual extern event _DAX_UGEvents_OnGetCellEventHandler OnGetCell;
        public virtual extern event _DAX_UGEvents_OnSetCellEventHandler OnSetCell;
        public virtual extern event _DAX_UGEvents_OnCellTypeNotifyEventHandler OnCellTypeNotify;
        /// <summary>
        /// OnEditStart, OnEditContinue, OnEditVerify and OnEditFinish are separate events. Code
        /// that follows one edit across them must keep its own state between handlers.
        /// </summary>
        public virtual extern event _DAX_UGEvents_OnEditStartEventHandler OnEditStart;
        public virtual extern event _DAX_UGEvents_OnKeyDownEventHandler OnKeyDown;
        public virtual extern event _DAX_UGEvents_OnEditContinueEventHandler OnEditContinue;
        public virtual extern event _DAX_UGEvents_OnMenuCommandEventHandler OnMenuCommand;
        public virtual extern event _DAX_UGEvents_OnHintEventHandler OnHint;
        public virtual extern event _DAX_UGEvents_OnTabSelectedEventHandler OnTabSelected;
        public virtual extern event _DAX_UGEvents_OnCharDownEventHandler OnCharDown;
        public virtual extern event _DAX_UGEvents_OnEditVerifyEventHandler OnEditVerify;
        public virtual extern event _DAX_UGEvents_OnEditFinishEventHandler OnEditFinish;
        public virtual extern event _DAX_UGEvents_OnMenuStartEventHandler OnMenuStart;
        public virtual extern event _DAX_UGEvents_OnOleDragEnterEventHandler OnOleDragEnter;
        public virtual extern event _DAX_UGEvents_OnOleDragOverEventHandler OnOleDragOver;
        public virtual extern event _DAX_UGEvents_OnOleDragDropEventHandler OnOleDragDrop;
        public virtual extern event _DAX_UGEvents_OnVScrollHintEventHandler OnVScrollHint;
        public virtual extern event _DAX_UGEvents_OnHScrollHintEventHandler OnHScrollHint;
        /// <summary>
        /// Every handler added to this event runs each time the control raises it, so work in the
        /// handler is repeated once per raise.
        /// </summary>
        public virtual extern event _DAX_UGEvents_OnMouseMoveEventHandler OnMouseMove;
    }
}

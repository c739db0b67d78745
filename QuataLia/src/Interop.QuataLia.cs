/*
 * Lets .NET code drive a native grid control through late-bound IDispatch calls: each member has a
 * DispId, and the runtime turns a managed call into IDispatch::Invoke with that id. On the way,
 * strings become BSTRs, bools become VARIANT_BOOLs and colours become 32-bit OLE_COLOR values.
 * Callers work through TGUG, whose CoClass attribute maps construction to TGUGClass, while _DAX_UG
 * holds the methods and properties. Cell* members take no row or column, so the control picks the
 * cell they touch; Quick* and indexed get_/set_ members name the cell in every call. Ids returned
 * by AddFont, AddFontTrueType, AddBitmap and AddCellType are the only link between creating a
 * resource and the later calls that use it.
 */
namespace QuataLia
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    
    
    /// <summary>
    /// Dispatchable and hidden: the interface is reached only through IDispatch and is not shown
    /// to browsers of the type library.
    /// </summary>
    [TypeLibType(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FHidden)]
    [Guid("2F2D5FD6-4EF3-11D1-9CF8-0080C83F712F")]
    [ComImport()]
    [InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    public interface _DAX_UG
    {
        
        /// <summary>
        /// The control's properties, DispIds 1 to 19 and the standard font id -512. Strings travel
        /// as BSTRs, colours as OLE_COLOR, the row source and the font as interfaces.
        /// </summary>
        [DispId(1)]
        string FontName
        {
            // The getter goes to the control as a property get on DispId 1. The BSTR it returns is
            // turned into a new managed string on each read, so two reads yield two separate
            // string objects even when the text is the same.
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            // The setter is sent as a property put on the same DispId 1. The control receives a
            // BSTR built from the managed string for this call only; it never holds a reference to
            // the managed string itself.
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }
        
        /// <summary>
        /// FontSize is a signed 16-bit value, so only -32768 to 32767 can be written. An int must
        /// be cast first, and an unchecked cast of 40000 reaches the control as -25536 rather than
        /// failing.
        /// </summary>
        [DispId(2)]
        short FontSize
        {
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            set;
        }
        
        /// <summary>
        /// The bool crosses as a VARIANT_BOOL, where true is -1 and false is 0. The marshaler
        /// converts in both directions, and any non-zero value the control returns is read back as
        /// true.
        /// </summary>
        [DispId(3)]
        bool FontBold
        {
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            set;
        }
        
        [DispId(4)]
        bool FontItalic
        {
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            set;
        }
        
        /// <summary>
        /// The row source is held as IRowCursor, an IUnknown-based type with no methods. Managed
        /// code can store the object it gets back or hand one over, but it can call nothing on it
        /// through this type.
        /// </summary>
        [DispId(5)]
        IRowCursor RowSource
        {
            // Reading RowSource returns the control's object wrapped in a runtime callable wrapper
            // typed as IRowCursor. Casting that wrapper to another COM interface makes the runtime
            // issue a QueryInterface on the underlying object, and the cast fails if the object
            // does not support it.
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: MarshalAs(UnmanagedType.Interface)]
            set;
        }
        
        [DispId(6)]
        bool OfficeCursors
        {
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            set;
        }
        
        /// <summary>
        /// Rows is an int and can reach 2147483647, but the matching column property Cols is a
        /// short capped at 32767. Code moving a count between a row member and a column member must
        /// narrow explicitly.
        /// </summary>
        [DispId(7)]
        int Rows
        {
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            set;
        }
        
        /// <summary>
        /// A column figure above 32767 cannot be represented here. For example, an int of 33000
        /// cast unchecked to short becomes -32536, and that negative value is what the control
        /// receives.
        /// </summary>
        [DispId(8)]
        short Cols
        {
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            set;
        }
        
        /// <summary>
        /// RowCount (DispId 9) and Rows (DispId 7) have the same int type but separate ids, so the
        /// control sees them as two distinct properties. Reading one and writing the other are two
        /// separate Invoke calls.
        /// </summary>
        [DispId(9)]
        int RowCount
        {
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            set;
        }
        
        [DispId(10)]
        short ColumnCount
        {
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            set;
        }
        
        /// <summary>
        /// Row is an int, like the row arguments of GotoRow, SetCurrentRow and the Quick* members.
        /// A value read here can be passed to them without any conversion.
        /// </summary>
        [DispId(11)]
        int Row
        {
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            set;
        }
        
        /// <summary>
        /// Col is a short, matching every column argument in this interface. A value read here can
        /// be passed directly to GotoColumn, SetCurrentColumn or any Quick* member.
        /// </summary>
        [DispId(12)]
        short Col
        {
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            set;
        }
        
        [DispId(13)]
        bool RowMode
        {
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            set;
        }
        
        /// <summary>
        /// ComAliasName only records the OLE_COLOR type in the metadata and changes no bits. A
        /// value read here can therefore be passed unchanged to QuickSetAlternateRowBackColor,
        /// which takes the same aliased uint.
        /// </summary>
        [DispId(14)]
        [ComAliasName("stdole.OLE_COLOR")]
        uint AlternateRowBackColor
        {
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            set;
        }
        
        /// <summary>
        /// EnterBehavior is a plain short with no enum over it. Every value in the short range,
        /// including negative ones, reaches the control unchanged, and nothing on the managed side
        /// checks it.
        /// </summary>
        [DispId(15)]
        short EnterBehavior
        {
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            set;
        }
        
        /// <summary>
        /// Both gradient properties, for column headings and row headings, are raw shorts. Their
        /// values are forwarded as given, so only the control decides which values it accepts.
        /// </summary>
        [DispId(16)]
        short GradientColHeading
        {
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            set;
        }
        
        [DispId(17)]
        short GradientRowHeading
        {
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            set;
        }
        
        /// <summary>
        /// FormatString is read and written as a BSTR, like FormatColType on DispId 19. Each access
        /// is a separate Invoke that allocates a new BSTR.
        /// </summary>
        [DispId(18)]
        string FormatString
        {
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }
        
        [DispId(19)]
        string FormatColType
        {
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }
        
        /// <summary>
        /// -512 is the standard DISPID_FONT. Here the font is passed as a stdole.StdFont interface,
        /// while FontName, FontSize, FontBold and FontItalic are separate properties on DispIds 1
        /// to 4.
        /// </summary>
        [DispId(-512)]
        stdole.StdFont Font
        {
            // The getter returns the control's font object wrapped as stdole.StdFont. Reading its
            // members goes through that COM object, not through a managed copy.
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: MarshalAs(UnmanagedType.Interface)]
            set;
        }
        
        /// <summary>
        /// Each DispId is part of the binding contract with the native control. Changing a number
        /// silently sends calls to a different member or makes Invoke fail.
        /// </summary>
        [DispId(20)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool GetColumnDefault(short Col);
        
        /// <summary>
        /// The column, grid and heading Get/Set default pairs pass no formatting data and return
        /// only a bool. Any values they move stay inside the control rather than travelling through
        /// their arguments.
        /// </summary>
        [DispId(21)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool SetColumnDefault(short Col);
        
        [DispId(22)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool GetGridDefault();
        
        [DispId(23)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool SetGridDefault();
        
        [DispId(24)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool GetHeadingDefault();
        
        [DispId(25)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool SetHeadingDefault();
        
        /// <summary>
        /// propFlag is a 32-bit mask, the same width that GetPropertyFlags returns and
        /// SetPropertyFlags takes. This lets a caller test or clear a single bit on the current
        /// cell with the same kind of value it reads back.
        /// </summary>
        [DispId(26)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool CellIsPropertySet(int propFlag);
        
        [DispId(27)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool CellClearProperty(int propFlag);
        
        /// <summary>
        /// GetPropertyFlags and SetPropertyFlags use the same int width, so a read, modify and
        /// write round trip loses no bits. For example, reading 3, ORing in 4 with the | operator
        /// and writing back sends 7.
        /// </summary>
        [DispId(28)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        int GetPropertyFlags();
        
        [DispId(29)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool SetPropertyFlags(int propFlags);
        
        /// <summary>
        /// Strings cross the boundary as BSTRs. The marshaler allocates and frees the native copy
        /// on each call, so per-cell text calls inside large loops pay an allocation for every
        /// call.
        /// </summary>
        [DispId(30)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool CellSetText([MarshalAs(UnmanagedType.BStr)] string text);
        
        /// <summary>
        /// The returned BSTR is copied into a managed string and the marshaler frees the native
        /// copy. A null BSTR from the control becomes a null string, so callers that call Length or
        /// compare values should allow for null.
        /// </summary>
        [DispId(31)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string CellGetText();
        
        /// <summary>
        /// Like CellSetText, CellAppendText sends one BSTR per call. Building a long cell value
        /// from many pieces costs one Invoke and one allocation for each piece.
        /// </summary>
        [DispId(32)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool CellAppendText([MarshalAs(UnmanagedType.BStr)] string text);
        
        /// <summary>
        /// The length is returned as a short, so no value above 32767 can be reported. Code that
        /// sizes buffers from it should treat a negative result as out of range rather than as a
        /// length.
        /// </summary>
        [DispId(33)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        short CellGetTextLength();
        
        /// <summary>
        /// The mask is passed and read back as a BSTR, like the cell text. CellGetMask returns a
        /// new managed string on each call.
        /// </summary>
        [DispId(34)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool CellSetMask([MarshalAs(UnmanagedType.BStr)] string text);
        
        [DispId(35)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string CellGetMask();
        
        [DispId(36)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool CellSetLabel([MarshalAs(UnmanagedType.BStr)] string text);
        
        [DispId(37)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string CellGetLabel();
        
        /// <summary>
        /// CellSetBool and CellGetBool carry the value as a VARIANT_BOOL, as with the font flags.
        /// The returned bool of CellSetBool is the success flag, while the cell value comes from
        /// CellGetBool.
        /// </summary>
        [DispId(38)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool CellSetBool(bool state);
        
        [DispId(39)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool CellGetBool();
        
        /// <summary>
        /// The number crosses as a double. Integers up to 9007199254740992 (2 to the power 53)
        /// survive exactly, but a larger long such as 9007199254740993 is rounded on conversion
        /// before it ever reaches the control.
        /// </summary>
        [DispId(40)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool CellSetNumber(double number);
        
        [DispId(41)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        double CellGetNumber();
        
        /// <summary>
        /// The data type is a raw short passed straight through, and CellGetDataType returns the
        /// same width. A value read can be written back unchanged.
        /// </summary>
        [DispId(42)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool CellSetDataType(short type);
        
        [DispId(43)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        short CellGetDataType();
        
        /// <summary>
        /// OLE_COLOR is carried as an unsigned 32-bit value. A System.Drawing.Color must be
        /// converted, for example with ColorTranslator.ToOle, before being passed; its ToArgb value
        /// is a different layout.
        /// </summary>
        [DispId(44)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool CellSetTextColor([ComAliasName("stdole.OLE_COLOR")] uint color);
        
        [DispId(45)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: ComAliasName("stdole.OLE_COLOR")]
        uint CellGetTextColor();
        
        /// <summary>
        /// ColorTranslator.ToOle returns an int, so it needs a cast to uint here. For Color.Red it
        /// yields 255 (0x000000FF), whereas Color.Red.ToArgb() is 0xFFFF0000, which would be read
        /// as a quite different OLE_COLOR.
        /// </summary>
        [DispId(46)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool CellSetBackColor([ComAliasName("stdole.OLE_COLOR")] uint color);
        
        [DispId(47)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: ComAliasName("stdole.OLE_COLOR")]
        uint CellGetBackColor();
        
        /// <summary>
        /// The H colour members use the same uint OLE_COLOR layout as CellSetTextColor and
        /// CellSetBackColor. Values made with ColorTranslator.ToOle apply to all of them alike.
        /// </summary>
        [DispId(48)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool CellSetHTextColor([ComAliasName("stdole.OLE_COLOR")] uint color);
        
        [DispId(49)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: ComAliasName("stdole.OLE_COLOR")]
        uint CellGetHTextColor();
        
        [DispId(50)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool CellSetHBackColor([ComAliasName("stdole.OLE_COLOR")] uint color);
        
        [DispId(51)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: ComAliasName("stdole.OLE_COLOR")]
        uint CellGetHBackColor();
        
        /// <summary>
        /// CellSetAlignment and QuickSetAlignment both take the alignment as a short. A value read
        /// with CellGetAlignment can be passed to either one without conversion.
        /// </summary>
        [DispId(52)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool CellSetAlignment(short align);
        
        [DispId(53)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        short CellGetAlignment();
        
        /// <summary>
        /// The font id is forwarded as given. Nothing on the managed side checks that it came from
        /// AddFont or AddFontTrueType, so a stale or zero id still reaches the control.
        /// </summary>
        [DispId(54)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool CellSetFont(short fontID);
        
        [DispId(55)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        short CellGetFont();
        
        /// <summary>
        /// The bitmap id is not checked before the call. After RemoveBitmap or RemoveBitmapAll, a
        /// previously returned id can still be passed here, and only the control's bool result
        /// shows what happened.
        /// </summary>
        [DispId(56)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool CellSetBitmap(short bitmapID);
        
        [DispId(57)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        short CellGetBitmap();
        
        /// <summary>
        /// The parameter is a border flag mask held in an int. QuickSetBorder takes the same idea
        /// as a short, so masks needing bits above 15 cannot go through the quick variant.
        /// </summary>
        [DispId(58)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool CellSetBorder(int borderFlgas);
        
        /// <summary>
        /// CellGetBorder returns the full 32-bit mask that CellSetBorder accepts. A value read here
        /// fits back into CellSetBorder but not always into QuickSetBorder.
        /// </summary>
        [DispId(59)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        int CellGetBorder();
        
        [DispId(60)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool CellSetReadOnly(bool state);
        
        [DispId(61)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool CellGetReadOnly();
        
        /// <summary>
        /// CellSetCellType takes an int while AddCellType returns a short. The implicit widening
        /// keeps the value, so id 5 stays 5 and -1 stays -1.
        /// </summary>
        [DispId(62)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool CellSetCellType(int typeID);
        
        [DispId(63)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        int CellGetCellType();
        
        /// <summary>
        /// CellSetCellTypeEx and CellGetCellTypeEx use int, the same width as QuickSetCellTypeEx. A
        /// value can therefore move between the cell-based and the row/column-based forms
        /// unchanged.
        /// </summary>
        [DispId(64)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool CellSetCellTypeEx(int typeEx);
        
        [DispId(65)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        int CellGetCellTypeEx();
        
        /// <summary>
        /// StartEdit takes no position, so it acts on a cell the control chooses. StartEdit2 and
        /// StartEdit3 name the row and column explicitly.
        /// </summary>
        [DispId(66)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool StartEdit();
        
        /// <summary>
        /// Rows are counted in int and columns in short. Both setters accept the numeric range of
        /// their type, and the result reports success as a bool rather than throwing.
        /// </summary>
        [DispId(67)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool SetNumberRows(int numRows);
        
        /// <summary>
        /// GetNumberRows returns the int that SetNumberRows takes. As with every getter here, it is
        /// a fresh Invoke, so nothing is cached on the managed side.
        /// </summary>
        [DispId(68)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        int GetNumberRows();
        
        [DispId(69)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool SetNumberColumns(short numCols);
        
        [DispId(70)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        short GetNumberColumns();
        
        /// <summary>
        /// The default width is a short, like every width in this interface. The widest value it
        /// can carry is 32767.
        /// </summary>
        [DispId(71)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool SetDefColWidth(short width);
        
        /// <summary>
        /// Both arguments are shorts, so swapping them still compiles. SetColWidth(120, 3) would
        /// target column 120 with width 3, not column 3 with width 120.
        /// </summary>
        [DispId(72)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool SetColWidth(short Col, short width);
        
        [DispId(73)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        short GetColWidth(short Col);
        
        [DispId(74)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool SetDefRowHeight(short rowHeight);
        
        /// <summary>
        /// The row is an int and the height a short, so passing two int variables in swapped order
        /// fails to compile. This differs from SetColWidth and SetTHRowHeight, where both arguments
        /// are short.
        /// </summary>
        [DispId(75)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool SetRowHeight(int Row, short height);
        
        [DispId(76)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        short GetRowHeight(int Row);
        
        /// <summary>
        /// SetUniformRowHeight and GetUniformRowHeight carry one VARIANT_BOOL. In the setter the
        /// return value is a success flag; in the getter it is the setting itself.
        /// </summary>
        [DispId(77)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool SetUniformRowHeight(bool state);
        
        [DispId(78)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool GetUniformRowHeight();
        
        /// <summary>
        /// Column positions come back as short and row positions as int, the same split used by
        /// Cols and Rows. Store them in variables of matching types to avoid casts.
        /// </summary>
        [DispId(79)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        short GetCurrentColumn();
        
        [DispId(80)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        int GetCurrentRow();
        
        /// <summary>
        /// GetLeftColumn, GetTopRow, GetRightColumn and GetBottomRow each make a separate Invoke.
        /// Reading all four gives values taken at four slightly different moments, not one atomic
        /// snapshot.
        /// </summary>
        [DispId(81)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        short GetLeftColumn();
        
        [DispId(82)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        int GetTopRow();
        
        [DispId(83)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        short GetRightColumn();
        
        [DispId(84)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        int GetBottomRow();
        
        /// <summary>
        /// InsertColumn and DeleteColumn name a short column, while AppendColumn takes none. All
        /// three report their outcome only through the bool result.
        /// </summary>
        [DispId(85)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool InsertColumn(short Col);
        
        [DispId(86)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool AppendColumn();
        
        [DispId(87)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool DeleteColumn(short Col);
        
        /// <summary>
        /// InsertRow and DeleteRow take an int row, matching Rows. AppendRow and AddRow take no
        /// argument.
        /// </summary>
        [DispId(88)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool InsertRow(int Row);
        
        [DispId(89)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool AppendRow();
        
        [DispId(90)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool DeleteRow(int Row);
        
        /// <summary>
        /// TH and SH sizes are short, unlike the main grid's int row count. This side area cannot
        /// exceed 32767 rows or columns.
        /// </summary>
        [DispId(91)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool SetTHNumberRows(short numRows);
        
        /// <summary>
        /// SetSHNumberColumns takes a short, like SetTHNumberRows. A count above 32767 cannot be
        /// expressed.
        /// </summary>
        [DispId(92)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool SetSHNumberColumns(short numCols);
        
        [DispId(93)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool SetSHColWidth(short Col, short width);
        
        /// <summary>
        /// Both arguments of SetTHRowHeight are shorts, so a swapped call compiles silently.
        /// SetTHRowHeight(20, 1) targets row 20 with height 1.
        /// </summary>
        [DispId(94)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool SetTHRowHeight(short Row, short height);
        
        /// <summary>
        /// FindFirst and FindNext take the same text and flag arguments. Passing different values
        /// to FindNext than to the preceding FindFirst changes what is being searched for.
        /// </summary>
        [DispId(95)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool FindFirst([MarshalAs(UnmanagedType.BStr)] string text, short flags);
        
        [DispId(96)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool FindNext([MarshalAs(UnmanagedType.BStr)] string text, short flags);
        
        /// <summary>
        /// FindDialog and ReplaceDialog take no arguments. Their bool result is the only value
        /// returned to managed code.
        /// </summary>
        [DispId(97)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool FindDialog();
        
        [DispId(98)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool ReplaceDialog();
        
        /// <summary>
        /// SortBy takes the column and a flags short, both forwarded unchanged. The flag bits are
        /// not checked or combined on the managed side.
        /// </summary>
        [DispId(99)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool SortBy(short Col, short flags);
        
        /// <summary>
        /// The TH height is set and read as a short, and GetTHHeight returns the value in the same
        /// width that SetTHHeight took.
        /// </summary>
        [DispId(100)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool SetTHHeight(short height);
        
        [DispId(101)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        short GetTHHeight();
        
        [DispId(102)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool SetSHWidth(short width);
        
        [DispId(103)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        short GetSHWidth();
        
        /// <summary>
        /// SetVSWidth takes a short width, and GetVScrollWidth returns a short on its own DispId
        /// 105.
        /// </summary>
        [DispId(104)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool SetVSWidth(short width);
        
        [DispId(105)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        short GetVScrollWidth();
        
        [DispId(106)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool SetHScrollHeight(short height);
        
        [DispId(107)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        short GetHScrollHeight();
        
        /// <summary>
        /// GetColTranslation and SetColTranslation on DispId 211 both work with short column
        /// numbers. A value read here can be written back through SetColTranslation unchanged.
        /// </summary>
        [DispId(108)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        short GetColTranslation(short Col);
        
        /// <summary>
        /// EnableJoins takes a VARIANT_BOOL. JoinCells, UnJoinCells and GetJoinRange are separate
        /// members with their own DispIds.
        /// </summary>
        [DispId(109)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool EnableJoins(bool state);
        
        /// <summary>
        /// The mode setters from here to SetDoubleBufferMode all take a raw short. None has a
        /// matching getter in this interface, so the current mode cannot be read back through it.
        /// </summary>
        [DispId(110)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool SetCurrentCellMode(short mode);
        
        [DispId(111)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool SetHighlightRow(short mode);
        
        [DispId(112)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool SetMultiSelectMode(short mode);
        
        [DispId(113)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool SetPaintMode(short mode);
        
        [DispId(114)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool SetVScrollMode(short mode);
        
        [DispId(115)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool SetHScrollMode(short mode);
        
        [DispId(116)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool HideCurrentCell();
        
        /// <summary>
        /// The ballistic mode and delay setters, for mouse and key alike, take shorts. A delay
        /// therefore cannot exceed 32767 in whatever unit the control uses.
        /// </summary>
        [DispId(117)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool SetBallisticMode(short mode);
        
        [DispId(118)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool SetBallisticDelay(short delay);
        
        [DispId(119)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool SetBallisticKeyMode(short mode);
        
        [DispId(120)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool SetBallisticKeyDelay(short delay);
        
        [DispId(121)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool SetDoubleBufferMode(short mode);
        
        /// <summary>
        /// LockColumns counts columns in a short and LockRows counts rows in an int, matching the
        /// column and row widths used elsewhere.
        /// </summary>
        [DispId(122)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool LockColumns(short numCols);
        
        [DispId(123)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool LockRows(int numRows);
        
        [DispId(124)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool EnableCellOverLap(bool state);
        
        [DispId(125)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool EnableColSwapping(bool state);
        
        [DispId(126)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool EnableExcelBorders(bool state);
        
        /// <summary>
        /// The Move* members take a flags short, while the Adjust* members take a signed offset. A
        /// flag value passed to an Adjust* member, or the reverse, still compiles but means
        /// something else.
        /// </summary>
        [DispId(127)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool MoveTopRow(short moveFlags);
        
        [DispId(128)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool MoveCurrentRow(short moveFlags);
        
        /// <summary>
        /// The offset is signed, so -5 and 5 both go through as given. Row offsets are int; the
        /// column offsets of AdjustLeftColumn and AdjustCurrentColumn are short.
        /// </summary>
        [DispId(129)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool AdjustTopRow(int offset);
        
        [DispId(130)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool AdjustCurrentRow(int offset);
        
        /// <summary>
        /// GotoRow, SetTopRow and SetCurrentRow each take an absolute int row, unlike
        /// AdjustCurrentRow, which takes an offset from the current position.
        /// </summary>
        [DispId(131)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool GotoRow(int Row);
        
        [DispId(132)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool SetTopRow(int Row);
        
        [DispId(133)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool SetCurrentRow(int Row);
        
        /// <summary>
        /// The column counterparts of the row movers take shorts throughout, for moveFlags, offsets
        /// and column numbers alike.
        /// </summary>
        [DispId(134)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool MoveLeftColumn(short moveFlags);
        
        [DispId(135)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool AdjustLeftColumn(short offset);
        
        [DispId(136)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool MoveCurrentCol(short moveFlags);
        
        [DispId(137)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool AdjustCurrentColumn(short offset);
        
        [DispId(138)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool GotoColumn(short Col);
        
        [DispId(139)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool SetLeftColumn(short Col);
        
        [DispId(140)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool SetCurrentColumn(short Col);
        
        /// <summary>
        /// The type connection is passed as an int, and the id returned is a short. That short is
        /// what CellSetCellType, QuickSetCellType and RemoveCellType expect later.
        /// </summary>
        [DispId(141)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        short AddCellType(int typeConnect);
        
        /// <summary>
        /// RemoveCellType takes the short id from AddCellType. It does not take the int typeConnect
        /// that was used to register it.
        /// </summary>
        [DispId(142)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool RemoveCellType(short typeID);
        
        /// <summary>
        /// GetCellTypeID takes the same int typeConnect as AddCellType. It returns a short id in
        /// the same range as AddCellType's result.
        /// </summary>
        [DispId(143)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        short GetCellTypeID(int typeConnect);
        
        /// <summary>
        /// Returns a short font id for use with CellSetFont, QuickSetFont and the CellFont
        /// property. Height and weight are also limited to the short range.
        /// </summary>
        [DispId(144)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        short AddFont([MarshalAs(UnmanagedType.BStr)] string faceName, short height, short weight);
        
        /// <summary>
        /// RedrawColumn takes a short and RedrawRow an int; RedrawCell and RedrawRange on DispIds
        /// 206 and 207 name cells directly.
        /// </summary>
        [DispId(145)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool RedrawColumn(short Col);
        
        [DispId(146)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool RedrawRow(int Row);
        
        [DispId(147)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool RedrawAll();
        
        /// <summary>
        /// ClearSelections, CopySelected, CutSelected and Paste take no arguments. They report only
        /// a bool.
        /// </summary>
        [DispId(148)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool ClearSelections();
        
        [DispId(149)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool CopySelected();
        
        [DispId(150)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool CutSelected();
        
        [DispId(151)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool Paste();
        
        /// <summary>
        /// FitToWindow takes a start column and an end column, both short, in that order.
        /// </summary>
        [DispId(152)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool FitToWindow(short startCol, short endCol);
        
        /// <summary>
        /// Both column bounds are short. calcRange and flags are passed through unchanged as
        /// shorts.
        /// </summary>
        [DispId(153)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool BestFit(short startCol, short endCol, short calcRange, short flags);
        
        /// <summary>
        /// EmptyMenu takes no id. AddMenuItem and RemoveMenuItem work with caller-chosen short menu
        /// ids.
        /// </summary>
        [DispId(154)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool EmptyMenu();
        
        /// <summary>
        /// The menu id is chosen by the caller, unlike font and bitmap ids, which the control
        /// returns. RemoveMenuItem needs the same short value.
        /// </summary>
        [DispId(155)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool AddMenuItem([MarshalAs(UnmanagedType.BStr)] string menuText, short menuID);
        
        [DispId(156)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool EnableMenu(bool state);
        
        [DispId(157)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool RemoveMenuItem(short menuID);
        
        /// <summary>
        /// Tab ids are supplied by the caller here, not returned. DeleteTab, SetCurrentTab,
        /// GetTabCaption and SetTabCaption take that same short.
        /// </summary>
        [DispId(158)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool AddTab([MarshalAs(UnmanagedType.BStr)] string text, short tabID);
        
        [DispId(159)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool DeleteTab(short tabID);
        
        [DispId(160)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool SetCurrentTab(short tabID);
        
        [DispId(161)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        short GetCurrentTab();
        
        [DispId(162)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool SetTabWidth(short width);
        
        /// <summary>
        /// SetNumberSheets and GetNumberSheets carry a short count. SetSheetNumber and
        /// GetSheetNumber carry a short sheet number.
        /// </summary>
        [DispId(163)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool SetNumberSheets(short numSheets);
        
        [DispId(164)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        short GetNumberSheets();
        
        [DispId(165)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool SetSheetNumber(short num);
        
        [DispId(166)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        short GetSheetNumber();
        
        /// <summary>
        /// EnableHints returns a bool, while SetHint on DispId 171 returns nothing, so only the
        /// former reports an outcome.
        /// </summary>
        [DispId(167)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool EnableHints(bool state);
        
        /// <summary>
        /// The file name travels as a BSTR. The short result is the bitmap id accepted by
        /// CellSetBitmap, QuickSetBitmap and RemoveBitmap.
        /// </summary>
        [DispId(168)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        short AddBitmap([MarshalAs(UnmanagedType.BStr)] string fileName);
        
        [DispId(169)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool StartOleDragDrop();
        
        /// <summary>
        /// These void members return nothing, so the caller gets no success flag from them, unlike
        /// most members here.
        /// </summary>
        [DispId(170)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void OleDragDropTarget(bool state);
        
        /// <summary>
        /// The hint text crosses as a BSTR, and the call returns nothing.
        /// </summary>
        [DispId(171)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SetHint([MarshalAs(UnmanagedType.BStr)] string hintString);
        
        [DispId(172)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void UseMaskedEdit(bool state);
        
        [DispId(173)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool PrintDlg();
        
        [DispId(174)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool PrintPreview();
        
        /// <summary>
        /// The option selector is a short and the value an int. PrintGetOption takes the same short
        /// selector and returns the int.
        /// </summary>
        [DispId(175)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool PrintSetOption(short option, int value);
        
        [DispId(176)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        int PrintGetOption(short option);
        
        [DispId(177)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool AddRow();
        
        /// <summary>
        /// GetCell and SetCell take the row and column by value and return only a bool. No cell
        /// contents come back through their arguments.
        /// </summary>
        [DispId(178)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool GetCell(int Row, short Col);
        
        [DispId(179)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool SetCell(int Row, short Col);
        
        /// <summary>
        /// DeleteCell names a cell by an int row and a short column. The bool result is its only
        /// output.
        /// </summary>
        [DispId(180)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool DeleteCell(int Row, short Col);
        
        /// <summary>
        /// Row and Col are passed by reference, and the control writes the found position back into
        /// them. Callers must pass variables, not constants, and read them again after each call.
        /// </summary>
        [DispId(181)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool ENumNextSelected(ref int Row, ref short Col);
        
        /// <summary>
        /// The first/next pair uses in/out row and column arguments. The bool result is the only
        /// signal that a value was written.
        /// </summary>
        [DispId(182)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool EnumFirstSelected(ref int Row, ref short Col);
        
        /// <summary>
        /// The point coordinates are short. The found cell comes back through the ref Row and Col
        /// arguments.
        /// </summary>
        [DispId(183)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool GetCellFromPoint(short xPt, short yPt, ref int Row, ref short Col);
        
        /// <summary>
        /// Unlike GetCellFromPoint, the row and column here are passed by value. Nothing is written
        /// back into the caller's variables, and the bool result is the only output.
        /// </summary>
        [DispId(184)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool GetCellIndirect(int Row, short Col);
        
        /// <summary>
        /// The four edges of the rectangle come back through ref short arguments. The coordinates
        /// are therefore limited to the 16-bit range.
        /// </summary>
        [DispId(185)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool GetCellRect(int Row, short Col, ref short left, ref short top, ref short right, ref short bottom);
        
        /// <summary>
        /// GotoCell and IsSelected use the usual int row and short column. In IsSelected, the bool
        /// result is the answer itself, not a success flag.
        /// </summary>
        [DispId(186)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool GotoCell(int Row, short Col);
        
        [DispId(187)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool IsSelected(int Row, short Col);
        
        /// <summary>
        /// Ranges are given as a start row and column followed by an end row and column. The same
        /// four-argument order is used by every Range member below.
        /// </summary>
        [DispId(188)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool JoinCells(int startRow, short startCol, int endRow, short endCol);
        
        /// <summary>
        /// PrintRangeDlg and PrintRangePreview take a range in the same start/end order as
        /// JoinCells and SelectRange.
        /// </summary>
        [DispId(189)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool PrintRangeDlg(int startRow, short startCol, int endRow, short endCol);
        
        [DispId(190)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool PrintRangePreview(int startRow, short startCol, int endRow, short endCol);
        
        /// <summary>
        /// The text is returned through a ref BSTR. The marshaler replaces the managed string
        /// reference with a new string on return.
        /// </summary>
        [DispId(191)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool QuickGetText(int Row, short Col, [MarshalAs(UnmanagedType.BStr)] ref string text);
        
        /// <summary>
        /// The alignment flags are a short, the same width as CellSetAlignment. The Quick* form
        /// names the cell instead of relying on the control's choice.
        /// </summary>
        [DispId(192)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool QuickSetAlignment(int Row, short Col, short alignmentFlags);
        
        [DispId(193)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool QuickSetBackColor(int Row, short Col, [ComAliasName("stdole.OLE_COLOR")] uint color);
        
        [DispId(194)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool QuickSetBitmap(int Row, short Col, short bitmapID);
        
        /// <summary>
        /// The border mask here is a short. A mask of 0x10000 fits CellSetBorder's int, but cast to
        /// short it becomes 0, so the bit is lost before the call.
        /// </summary>
        [DispId(195)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool QuickSetBorder(int Row, short Col, short borderFlags);
        
        /// <summary>
        /// QuickSetCellTypeEx takes an int, the same width as CellSetCellTypeEx and
        /// CellGetCellTypeEx.
        /// </summary>
        [DispId(196)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool QuickSetCellTypeEx(int Row, short Col, int cellTypeEx);
        
        [DispId(197)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool QuickSetFont(int Row, short Col, short fontID);
        
        [DispId(198)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool QuickSetHBackColor(int Row, short Col, [ComAliasName("stdole.OLE_COLOR")] uint color);
        
        [DispId(199)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool QuickSetHTextColor(int Row, short Col, [ComAliasName("stdole.OLE_COLOR")] uint color);
        
        [DispId(200)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool QuickSetLabel(int Row, short Col, [MarshalAs(UnmanagedType.BStr)] string label);
        
        [DispId(201)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool QuickSetMask(int Row, short Col, [MarshalAs(UnmanagedType.BStr)] string mask);
        
        /// <summary>
        /// The number is a double, as in CellSetNumber. The same 9007199254740992 exactness limit
        /// for integers applies.
        /// </summary>
        [DispId(202)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool QuickSetNumber(int Row, short Col, double number);
        
        /// <summary>
        /// QuickSetRange takes two corners in start/end order. Like every Range member, it returns
        /// a single bool for the whole range.
        /// </summary>
        [DispId(203)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool QuickSetRange(int startRow, short startCol, int endRow, short endCol);
        
        /// <summary>
        /// QuickSetText and SetText on DispId 212 share the signature (int Row, short Col, string).
        /// They are dispatched by different ids, so the control receives different calls.
        /// </summary>
        [DispId(204)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool QuickSetText(int Row, short Col, [MarshalAs(UnmanagedType.BStr)] string text);
        
        [DispId(205)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool QuickSetTextColor(int Row, short Col, [ComAliasName("stdole.OLE_COLOR")] uint color);
        
        [DispId(206)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool RedrawCell(int Row, short Col);
        
        [DispId(207)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool RedrawRange(int startRow, short startCol, int endRow, short endCol);
        
        /// <summary>
        /// SetCellRange and SelectRange use the same corner order as QuickSetRange.
        /// </summary>
        [DispId(208)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool SetCellRange(int startRow, short startCol, int endRow, short endCol);
        
        [DispId(209)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool Select(int Row, short Col);
        
        [DispId(210)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool SelectRange(int startRow, short startCol, int endRow, short endCol);
        
        [DispId(211)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool SetColTranslation(short Col, short transCol);
        
        [DispId(212)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool SetText(int Row, short Col, [MarshalAs(UnmanagedType.BStr)] string text);
        
        /// <summary>
        /// StartEdit2 names the cell. StartEdit3 also passes a short key value that is forwarded
        /// unchanged.
        /// </summary>
        [DispId(213)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool StartEdit2(int Row, short Col);
        
        [DispId(214)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool StartEdit3(int Row, short Col, short key);
        
        [DispId(215)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool UnJoinCells(int Row, short Col);
        
        /// <summary>
        /// QuickSetCellType takes an int, so a short id from AddCellType widens implicitly. For
        /// example, id 7 passes as 7.
        /// </summary>
        [DispId(216)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool QuickSetCellType(int Row, short Col, int cellTypeID);
        
        /// <summary>
        /// The text colour of one cell, an indexed OLE_COLOR property on DispId 256.
        /// </summary>
        [DispId(256)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [SpecialName]
        [return: ComAliasName("stdole.OLE_COLOR")]
        uint get_CellForeColor(int Row, short Col);
        
        /// <summary>
        /// The setter sends a property put on DispId 256 with the row and column as index
        /// arguments. Since no C# property wraps it, callers invoke get_CellForeColor and
        /// set_CellForeColor as ordinary methods.
        /// </summary>
        [DispId(256)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [SpecialName]
        void set_CellForeColor(int Row, short Col, [ComAliasName("stdole.OLE_COLOR")] uint p2);
        
        /// <summary>
        /// get_ and set_ with the same DispId, marked SpecialName, form one indexed property
        /// (TextMatrix) taking a row and column. The setter's last argument p2 is the assigned
        /// value.
        /// </summary>
        [DispId(257)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [SpecialName]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_TextMatrix(int Row, short Col);
        
        /// <summary>
        /// The setter passes the new text as its last argument, p2, after the row and column.
        /// Writing "A1" to row 2, column 3 is set_TextMatrix(2, 3, "A1").
        /// </summary>
        [DispId(257)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [SpecialName]
        void set_TextMatrix(int Row, short Col, [MarshalAs(UnmanagedType.BStr)] string p2);
        
        /// <summary>
        /// This accessor pair shares DispId 258. The getter and setter must keep the same id and
        /// the same index arguments.
        /// </summary>
        [DispId(258)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [SpecialName]
        [return: ComAliasName("stdole.OLE_COLOR")]
        uint get_CellBackColor(int Row, short Col);
        
        /// <summary>
        /// set_CellBackColor takes a uint OLE_COLOR in p2. For red, pass
        /// (uint)ColorTranslator.ToOle(Color.Red), which is 255.
        /// </summary>
        [DispId(258)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [SpecialName]
        void set_CellBackColor(int Row, short Col, [ComAliasName("stdole.OLE_COLOR")] uint p2);
        
        /// <summary>
        /// The cell text is read through DispId 259 with an int row and a short column. The BSTR
        /// becomes a new managed string on each call.
        /// </summary>
        [DispId(259)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [SpecialName]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_CellText(int Row, short Col);
        
        [DispId(259)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [SpecialName]
        void set_CellText(int Row, short Col, [MarshalAs(UnmanagedType.BStr)] string p2);
        
        /// <summary>
        /// The font property carries the short font id that AddFont and AddFontTrueType return.
        /// </summary>
        [DispId(260)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [SpecialName]
        short get_CellFont(int Row, short Col);
        
        /// <summary>
        /// The id in p2 is a short and is not checked on the managed side. An id not returned by
        /// AddFont or AddFontTrueType still reaches the control.
        /// </summary>
        [DispId(260)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [SpecialName]
        void set_CellFont(int Row, short Col, short p2);
        
        /// <summary>
        /// DispIds 217 onward follow the property ids 257 to 262 in the source. Only the id matters
        /// for dispatch, so this placement does not change behaviour.
        /// </summary>
        [DispId(217)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void MoveFirst();
        
        [DispId(218)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void MoveLast();
        
        /// <summary>
        /// MoveFirst, MoveLast, MoveNext and MovePrevious take no arguments and return nothing. A
        /// caller cannot see from these calls whether a move took place.
        /// </summary>
        [DispId(219)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void MoveNext();
        
        [DispId(220)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void MovePrevious();
        
        /// <summary>
        /// QuickSetAlternateRowBackColor takes the same aliased uint as the AlternateRowBackColor
        /// property, but it is a separate method on DispId 221.
        /// </summary>
        [DispId(221)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool QuickSetAlternateRowBackColor([ComAliasName("stdole.OLE_COLOR")] uint color);
        
        /// <summary>
        /// CellSetLabelText and CellSetLabel on DispId 36 both take a single BSTR. They are
        /// dispatched by different ids.
        /// </summary>
        [DispId(222)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool CellSetLabelText([MarshalAs(UnmanagedType.BStr)] string text);
        
        [DispId(223)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool QuickSetLabelText(int Row, short Col, [MarshalAs(UnmanagedType.BStr)] string text);
        
        /// <summary>
        /// The style options italic, underline, strikeOut and orientation are all passed as shorts.
        /// The result is a short font id, like the one from AddFont.
        /// </summary>
        [DispId(224)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        short AddFontTrueType([MarshalAs(UnmanagedType.BStr)] string FontName, short height, short weight, short italic, short underline, short strikeOut, short orientation);
        
        /// <summary>
        /// QuickSetBorderColor names the cell, while CellSetBorderColor on DispId 226 does not.
        /// Both take the same uint OLE_COLOR.
        /// </summary>
        [DispId(225)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool QuickSetBorderColor(int Row, short Col, [ComAliasName("stdole.OLE_COLOR")] uint color);
        
        [DispId(226)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool CellSetBorderColor([ComAliasName("stdole.OLE_COLOR")] uint color);
        
        /// <summary>
        /// CellSetIndentLeft returns nothing, unlike the neighbouring Cell* setters. The caller
        /// gets no success flag.
        /// </summary>
        [DispId(227)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void CellSetIndentLeft(short nIndentLeft);
        
        /// <summary>
        /// The decimal count is a short. CellGetNumberDecimals returns the same width, so a value
        /// read can be written back unchanged.
        /// </summary>
        [DispId(228)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool CellSetNumberDecimals(short nDecimals);
        
        [DispId(229)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        short CellGetNumberDecimals();
        
        /// <summary>
        /// Each date and time part is a separate short. Year, month, day, hour, minute and second
        /// are passed in that order.
        /// </summary>
        [DispId(230)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool CellSetDateTime(short year, short month, short day, short hour, short minute, short second);
        
        /// <summary>
        /// CellSetDate takes year, month and day as shorts, in that order, without the time parts
        /// of CellSetDateTime.
        /// </summary>
        [DispId(231)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool CellSetDate(short year, short month, short day);
        
        /// <summary>
        /// The start and end colours plus the short direct form one call. The numbered variants
        /// take the same arguments under separate DispIds, 233 and 234.
        /// </summary>
        [DispId(232)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool SetRowHeaderColor([ComAliasName("stdole.OLE_COLOR")] uint startcolor, [ComAliasName("stdole.OLE_COLOR")] uint endcolor, short direct);
        
        /// <summary>
        /// SetRowHeaderColor1 and SetRowHeaderColor2 repeat the signature of SetRowHeaderColor.
        /// Only the DispId tells the control which one was called.
        /// </summary>
        [DispId(233)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool SetRowHeaderColor1([ComAliasName("stdole.OLE_COLOR")] uint startcolor, [ComAliasName("stdole.OLE_COLOR")] uint endcolor, short direct);
        
        [DispId(234)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool SetRowHeaderColor2([ComAliasName("stdole.OLE_COLOR")] uint startcolor, [ComAliasName("stdole.OLE_COLOR")] uint endcolor, short direct);
        
        /// <summary>
        /// SetComboButtonColor takes a start and an end colour but, unlike the header colour
        /// members, no direct short.
        /// </summary>
        [DispId(235)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool SetComboButtonColor([ComAliasName("stdole.OLE_COLOR")] uint startcolor, [ComAliasName("stdole.OLE_COLOR")] uint endcolor);
        
        /// <summary>
        /// The value property exposes a cell as a double, indexed by row and column. It shares
        /// DispId 261 with its setter.
        /// </summary>
        [DispId(261)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [SpecialName]
        double get_value(int Row, short Col);
        
        /// <summary>
        /// The setter puts the double in p2 after the row and column. Integers above
        /// 9007199254740992 lose exactness before the call, as with CellSetNumber.
        /// </summary>
        [DispId(261)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [SpecialName]
        void set_value(int Row, short Col, double p2);
        
        /// <summary>
        /// Here Row is a short, unlike the int rows elsewhere, so only header rows up to 32767 can
        /// be addressed. The variants numbered 1 to 9 repeat this signature under DispIds 237 to
        /// 245.
        /// </summary>
        [DispId(236)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool SetColHeaderColor(short Row, short startCol, short endCol, [ComAliasName("stdole.OLE_COLOR")] uint startcolor, [ComAliasName("stdole.OLE_COLOR")] uint endcolor, short direct);
        
        /// <summary>
        /// Each numbered variant keeps the argument order of SetColHeaderColor: row, start column,
        /// end column, start colour, end colour, direct. Two shorts swapped, such as the start and
        /// end columns, still compile.
        /// </summary>
        [DispId(237)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool SetColHeaderColor1(short Row, short startCol, short endCol, [ComAliasName("stdole.OLE_COLOR")] uint startcolor, [ComAliasName("stdole.OLE_COLOR")] uint endcolor, short direct);
        
        [DispId(238)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool SetColHeaderColor2(short Row, short startCol, short endCol, [ComAliasName("stdole.OLE_COLOR")] uint startcolor, [ComAliasName("stdole.OLE_COLOR")] uint endcolor, short direct);
        
        [DispId(239)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool SetColHeaderColor3(short Row, short startCol, short endCol, [ComAliasName("stdole.OLE_COLOR")] uint startcolor, [ComAliasName("stdole.OLE_COLOR")] uint endcolor, short direct);
        
        [DispId(240)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool SetColHeaderColor4(short Row, short startCol, short endCol, [ComAliasName("stdole.OLE_COLOR")] uint startcolor, [ComAliasName("stdole.OLE_COLOR")] uint endcolor, short direct);
        
        [DispId(241)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool SetColHeaderColor5(short Row, short startCol, short endCol, [ComAliasName("stdole.OLE_COLOR")] uint startcolor, [ComAliasName("stdole.OLE_COLOR")] uint endcolor, short direct);
        
        [DispId(242)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool SetColHeaderColor6(short Row, short startCol, short endCol, [ComAliasName("stdole.OLE_COLOR")] uint startcolor, [ComAliasName("stdole.OLE_COLOR")] uint endcolor, short direct);
        
        [DispId(243)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool SetColHeaderColor7(short Row, short startCol, short endCol, [ComAliasName("stdole.OLE_COLOR")] uint startcolor, [ComAliasName("stdole.OLE_COLOR")] uint endcolor, short direct);
        
        [DispId(244)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool SetColHeaderColor8(short Row, short startCol, short endCol, [ComAliasName("stdole.OLE_COLOR")] uint startcolor, [ComAliasName("stdole.OLE_COLOR")] uint endcolor, short direct);
        
        [DispId(245)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool SetColHeaderColor9(short Row, short startCol, short endCol, [ComAliasName("stdole.OLE_COLOR")] uint startcolor, [ComAliasName("stdole.OLE_COLOR")] uint endcolor, short direct);
        
        /// <summary>
        /// Redraw takes a single VARIANT_BOOL. Its bool result is a success flag, not the current
        /// state.
        /// </summary>
        [DispId(246)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool Redraw(bool enabled);
        
        /// <summary>
        /// SQLFormat is a string property indexed by row and column, with the getter and setter on
        /// DispId 262.
        /// </summary>
        [DispId(262)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [SpecialName]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_SQLFormat(int Row, short Col);
        
        /// <summary>
        /// The setter writes the string in p2 for the named row and column on DispId 262.
        /// </summary>
        [DispId(262)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [SpecialName]
        void set_SQLFormat(int Row, short Col, [MarshalAs(UnmanagedType.BStr)] string p2);
        
        /// <summary>
        /// SetSQLDateQuote returns nothing. The text crosses as a BSTR.
        /// </summary>
        [DispId(247)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SetSQLDateQuote([MarshalAs(UnmanagedType.BStr)] string text);
        
        /// <summary>
        /// RemoveBitmap takes the short id that AddBitmap returned, and RemoveBitmapAll on DispId
        /// 249 takes none.
        /// </summary>
        [DispId(248)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool RemoveBitmap(short id);
        
        [DispId(249)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool RemoveBitmapAll();
        
        /// <summary>
        /// ClearGridAll and ClearRowAll take no arguments and report only a bool.
        /// </summary>
        [DispId(250)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool ClearGridAll();
        
        [DispId(251)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool ClearRowAll();
        
        /// <summary>
        /// All four bounds are in/out ref arguments. The row and column passed in are replaced by
        /// the start of the joined range, and endRow and endCol receive its end.
        /// </summary>
        [DispId(252)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool GetJoinRange(ref int Row, ref short Col, ref int endRow, ref short endCol);
        
        /// <summary>
        /// The caption comes back through a ref BSTR, with the bool result as the success signal.
        /// </summary>
        [DispId(253)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool GetTabCaption(short tabID, [MarshalAs(UnmanagedType.BStr)] ref string text);
        
        /// <summary>
        /// SetTabCaption passes the text by value. GetTabCaption instead uses a ref BSTR to return
        /// it.
        /// </summary>
        [DispId(254)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool SetTabCaption(short tabID, [MarshalAs(UnmanagedType.BStr)] string text);
        
        /// <summary>
        /// GetTabCount returns a short, so it can report at most 32767 tabs.
        /// </summary>
        [DispId(255)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        short GetTabCount();
        
        /// <summary>
        /// DispId -552 is the standard DISPID_ABOUTBOX. Containers call it to show the control's
        /// about box, so the value must not be renumbered.
        /// </summary>
        [DispId(-552)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void AboutBox();
    }
    
    /// <summary>
    /// The control's coclass interface: _DAX_UG with the events of _DAX_UGEvents. CoClass lets
    /// "new TGUG()" create a TGUGClass, the control itself.
    /// </summary>
    [ComImport()]
    [Guid("2F2D5FD6-4EF3-11D1-9CF8-0080C83F712F")]
    [CoClass(typeof(TGUGClass))]
    public interface TGUG : _DAX_UG, _DAX_UGEvents_Event
    {
    }
    
    /// <summary>
    /// The row cursor that a data source hands to RowSource. Nothing here calls its members, so it
    /// declares none.
    /// </summary>
    [InterfaceType(ComInterfaceType.InterfaceIsIUnknown)]
    public interface IRowCursor
    {
    }
}

/*
 * Hosts a COM ActiveX grid control inside Windows Forms by deriving from AxHost and forwarding
 * each property and method to the control's dispatch interface, which is held in the ocx field.
 * AxHost creates the control from the class ID given to the base constructor. It then calls
 * AttachInterfaces to fill ocx and CreateSink to connect an event multicaster to the control's
 * event connection point. Until ocx is set, every forwarding member except Font throws
 * InvalidActiveXStateException, so callers must wait until the host has created the control.
 * Incoming events reach subscribers through the internal RaiseOnOn methods, each of which invokes
 * the delegate stored for its event, and a few members convert between System.Drawing types and
 * OLE font or color values on the way through.
 */
using System;
using System.Runtime.InteropServices;
using System.Windows.Forms;
using System.ComponentModel;
using System.Drawing;
using System.Drawing.Design;
using ComTypes = System.Runtime.InteropServices.ComTypes;
namespace AxQuataLia
{
   /// <summary>
   /// The ClsidAttribute value and the string handed to the base constructor name the same COM
   /// class, so they must change together. DefaultEvent makes OnSetup the event a designer wires up
   /// when the control is double-clicked, and DesignTimeVisible lets the control appear on design
   /// surfaces.
   /// </summary>
   [ System.ComponentModel.DesignTimeVisible( true ), System.Windows.Forms.AxHost.ClsidAttribute( "{2f2d5fd8-4ef3-11d1-9cf8-0080c83f712f}" ), System.ComponentModel.DefaultEvent( "OnSetup" ) ]
   public class AxTGUG : System.Windows.Forms.AxHost
   {
      /// <summary>
      /// AxHost takes the class ID here, without the braces used in the attribute, and instantiates
      /// the COM control afterwards rather than inside this constructor. ocx is therefore still
      /// null when construction finishes, and any forwarding call made at that point throws.
      /// </summary>
      public AxTGUG() : base( "2f2d5fd8-4ef3-11d1-9cf8-0080c83f712f" )
      {
         // Registers AboutBox as the delegate AxHost uses for its about-box request, so that route
         // also passes through the null check in AboutBox and throws the same state exception if
         // the control has not been created yet.
         this.SetAboutBoxDelegate( new System.Windows.Forms.AxHost.AboutBoxDelegate( AboutBox ) );
      }
      #region Exposed properties
      /// <summary>
      /// Browsable(false) keeps RowSource out of the property grid, and Hidden stops the designer
      /// from writing it into designer-written initialization code. DispId binds the property to
      /// dispatch ID 5 on the control's interface, so the number must match the control's type
      /// library.
      /// </summary>
      [ System.ComponentModel.Browsable( false ), System.ComponentModel.DesignerSerializationVisibility( System.ComponentModel.DesignerSerializationVisibility.Hidden ), System.Runtime.InteropServices.DispId( 5 ) ]
      public virtual QuataLia.IRowCursor RowSource
      {
         get
         {
            // ocx is null until AttachInterfaces has run, and it stays null if the cast there
            // failed. Reading before the control exists therefore throws
            // InvalidActiveXStateException carrying the member name and PropertyGet, instead of a
            // NullReferenceException from the dereference below.
            if( ocx == null )
            {
               throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "RowSource", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet );
            }
            return ocx.RowSource;
         }
         set
         {
            if( ocx == null )
            {
               // The setter raises the same state error but tagged PropertySet, so a handler
               // inspecting the exception can tell a failed write from a failed read of the same
               // property.
               throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "RowSource", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet );
            }
            ocx.RowSource = value;
         }
      }
      /// <summary>
      /// Unlike RowSource, this property has no Browsable(false), so it stays visible in the
      /// property grid. The Hidden serialization setting still means that a value chosen there is
      /// not written out as a code assignment.
      /// </summary>
      [ System.ComponentModel.DesignerSerializationVisibility( System.ComponentModel.DesignerSerializationVisibility.Hidden ), System.Runtime.InteropServices.DispId( 6 ) ]
      public virtual bool OfficeCursors
      {
         get
         {
            if( ocx == null )
            {
               throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "OfficeCursors", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet );
            }
            return ocx.OfficeCursors;
         }
         set
         {
            if( ocx == null )
            {
               throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "OfficeCursors", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet );
            }
            ocx.OfficeCursors = value;
         }
      }
      /// <summary>
      /// FontName, FontSize, FontBold and FontItalic talk to the control directly and never touch
      /// base.Font. Whether the Font property then reports the change depends solely on what the
      /// control returns from its own Font member.
      /// </summary>
      [ System.ComponentModel.DesignerSerializationVisibility( System.ComponentModel.DesignerSerializationVisibility.Hidden ), System.Runtime.InteropServices.DispId( 1 ) ]
      public virtual string FontName
      {
         get
         {
            if( ocx == null )
            {
               throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "FontName", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet );
            }
            return ocx.FontName;
         }
         set
         {
            if( ocx == null )
            {
               throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "FontName", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet );
            }
            ocx.FontName = value;
         }
      }
      /// <summary>
      /// The size travels as a short, so this property cannot express values above 32767. Any
      /// narrowing from a larger number has to happen in the caller, because a plain cast wraps
      /// instead of clamping: (short)40000 yields -25536.
      /// </summary>
      [ System.ComponentModel.DesignerSerializationVisibility( System.ComponentModel.DesignerSerializationVisibility.Hidden ), System.Runtime.InteropServices.DispId( 2 ) ]
      public virtual short FontSize
      {
         get
         {
            if( ocx == null )
            {
               throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "FontSize", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet );
            }
            return ocx.FontSize;
         }
         set
         {
            if( ocx == null )
            {
               throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "FontSize", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet );
            }
            ocx.FontSize = value;
         }
      }
      /// <summary>
      /// Only this one flag is written. Name, size and italic are not sent alongside it, so each
      /// font attribute can be changed independently of the others.
      /// </summary>
      [ System.ComponentModel.DesignerSerializationVisibility( System.ComponentModel.DesignerSerializationVisibility.Hidden ), System.Runtime.InteropServices.DispId( 3 ) ]
      public virtual bool FontBold
      {
         get
         {
            if( ocx == null )
            {
               throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "FontBold", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet );
            }
            return ocx.FontBold;
         }
         set
         {
            if( ocx == null )
            {
               throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "FontBold", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet );
            }
            ocx.FontBold = value;
         }
      }
      [ System.ComponentModel.DesignerSerializationVisibility( System.ComponentModel.DesignerSerializationVisibility.Hidden ), System.Runtime.InteropServices.DispId( 4 ) ]
      public virtual bool FontItalic
      {
         get
         {
            if( ocx == null )
            {
               throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "FontItalic", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet );
            }
            return ocx.FontItalic;
         }
         set
         {
            if( ocx == null )
            {
               throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "FontItalic", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet );
            }
            ocx.FontItalic = value;
         }
      }
      /// <summary>
      /// Dispatch ID -512 together with the stdole.StdFont alias marks this as the control's font
      /// object. That object is an OLE font rather than a System.Drawing.Font, which is why both
      /// accessors convert instead of passing the value through.
      /// </summary>
      [ System.ComponentModel.Browsable( true ), System.ComponentModel.DesignerSerializationVisibility( System.ComponentModel.DesignerSerializationVisibility.Hidden ), System.Runtime.InteropServices.DispId( -512 ), System.Runtime.InteropServices.ComAliasName( "stdole.StdFont" ) ]
      public override System.Drawing.Font Font
      {
         get
         {
            // Font is the one property that does not throw when ocx is missing: it falls back to
            // base.Font. It also falls back while PropsValid reports that the host's properties
            // are not ready, so early layout or designer reads get the managed font instead of an
            // exception.
            if( ocx != null && PropsValid() )
            {
               // Converts the control's OLE font to a System.Drawing.Font on every read. Nothing
               // here caches the result, so each read crosses into the control and produces a
               // fresh conversion.
               return System.Windows.Forms.AxHost.GetFontFromIFont( ocx.Font );
            }
            return base.Font;
         }
         set
         {
            // base.Font is assigned first, so the managed side holds the new font even when no
            // control exists yet. That stored value is what the getter returns until ocx is
            // available and PropsValid passes.
            base.Font = value;
            // With no control, the assignment stops here. Nothing in this class later pushes the
            // stored base font to the control once ocx is set, so a font set before creation
            // reaches the control only if it is set again.
            if( ocx != null )
            {
               // GetIFontFromFont turns the managed font into an OLE font object. The cast to
               // stdole.StdFont is needed because the control's Font member is typed as that class
               // rather than as the IFont interface.
               ocx.Font = (stdole.StdFont) System.Windows.Forms.AxHost.GetIFontFromFont( value );
            }
         }
      }
      /// <summary>
      /// Rows is an int while Cols is a short. This is the same split as the row and col parameters
      /// throughout the wrapper methods, so row values above 32767 are expressible but column
      /// values are not.
      /// </summary>
      [ System.ComponentModel.DesignerSerializationVisibility( System.ComponentModel.DesignerSerializationVisibility.Hidden ), System.Runtime.InteropServices.DispId( 7 ) ]
      public virtual int Rows
      {
         get
         {
            if( ocx == null )
            {
               throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "Rows", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet );
            }
            return ocx.Rows;
         }
         set
         {
            if( ocx == null )
            {
               throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "Rows", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet );
            }
            ocx.Rows = value;
         }
      }
      [ System.ComponentModel.DesignerSerializationVisibility( System.ComponentModel.DesignerSerializationVisibility.Hidden ), System.Runtime.InteropServices.DispId( 8 ) ]
      public virtual short Cols
      {
         get
         {
            if( ocx == null )
            {
               throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "Cols", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet );
            }
            return ocx.Cols;
         }
         set
         {
            if( ocx == null )
            {
               throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "Cols", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet );
            }
            ocx.Cols = value;
         }
      }
      /// <summary>
      /// RowCount and ColumnCount repeat the int/short split of Rows and Cols under their own
      /// dispatch IDs, 9 and 10. This class never relates them to IDs 7 and 8, so any link between
      /// the two pairs exists only inside the control.
      /// </summary>
      [ System.ComponentModel.DesignerSerializationVisibility( System.ComponentModel.DesignerSerializationVisibility.Hidden ), System.Runtime.InteropServices.DispId( 9 ) ]
      public virtual int RowCount
      {
         get
         {
            if( ocx == null )
            {
               throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "RowCount", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet );
            }
            return ocx.RowCount;
         }
         set
         {
            if( ocx == null )
            {
               throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "RowCount", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet );
            }
            ocx.RowCount = value;
         }
      }
      [ System.ComponentModel.DesignerSerializationVisibility( System.ComponentModel.DesignerSerializationVisibility.Hidden ), System.Runtime.InteropServices.DispId( 10 ) ]
      public virtual short ColumnCount
      {
         get
         {
            if( ocx == null )
            {
               throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "ColumnCount", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet );
            }
            return ocx.ColumnCount;
         }
         set
         {
            if( ocx == null )
            {
               throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "ColumnCount", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet );
            }
            ocx.ColumnCount = value;
         }
      }
      /// <summary>
      /// Row and Col are forwarded one at a time, so moving to a new cell by setting both issues
      /// two separate calls. Whatever the control does after the first assignment happens before
      /// the second one arrives.
      /// </summary>
      [ System.ComponentModel.DesignerSerializationVisibility( System.ComponentModel.DesignerSerializationVisibility.Hidden ), System.Runtime.InteropServices.DispId( 11 ) ]
      public virtual int Row
      {
         get
         {
            if( ocx == null )
            {
               throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "Row", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet );
            }
            return ocx.Row;
         }
         set
         {
            if( ocx == null )
            {
               throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "Row", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet );
            }
            ocx.Row = value;
         }
      }
      [ System.ComponentModel.DesignerSerializationVisibility( System.ComponentModel.DesignerSerializationVisibility.Hidden ), System.Runtime.InteropServices.DispId( 12 ) ]
      public virtual short Col
      {
         get
         {
            if( ocx == null )
            {
               throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "Col", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet );
            }
            return ocx.Col;
         }
         set
         {
            if( ocx == null )
            {
               throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "Col", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet );
            }
            ocx.Col = value;
         }
      }
      /// <summary>
      /// A plain boolean forwarded in both directions. No change notification is raised on this
      /// side, so code that needs the current mode must read it back from the control.
      /// </summary>
      [ System.ComponentModel.DesignerSerializationVisibility( System.ComponentModel.DesignerSerializationVisibility.Hidden ), System.Runtime.InteropServices.DispId( 13 ) ]
      public virtual bool RowMode
      {
         get
         {
            if( ocx == null )
            {
               throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "RowMode", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet );
            }
            return ocx.RowMode;
         }
         set
         {
            if( ocx == null )
            {
               throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "RowMode", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet );
            }
            ocx.RowMode = value;
         }
      }
      /// <summary>
      /// The ComAliasName marks the control's value as a 32-bit unsigned OLE color, while the
      /// managed side exposes System.Drawing.Color. Both accessors therefore convert at the
      /// boundary.
      /// </summary>
      [ System.ComponentModel.DesignerSerializationVisibility( System.ComponentModel.DesignerSerializationVisibility.Hidden ), System.Runtime.InteropServices.DispId( 14 ), System.Runtime.InteropServices.ComAliasName( "System.UInt32" ) ]
      public virtual System.Drawing.Color AlternateRowBackColor
      {
         get
         {
            if( ocx == null )
            {
               throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "AlternateRowBackColor", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet );
            }
            // GetColorFromOleColor reads the value as 0x00BBGGRR: for example, 0x000000FF comes
            // back as red (255, 0, 0) and 0x00FF0000 as blue. Values whose top byte is 0x80 are
            // treated as system color indexes and returned as that system color.
            return System.Windows.Forms.AxHost.GetColorFromOleColor( ocx.AlternateRowBackColor );
         }
         set
         {
            if( ocx == null )
            {
               throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "AlternateRowBackColor", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet );
            }
            // GetOleColorFromColor drops alpha and packs red into the low byte, so
            // Color.FromArgb(128, 255, 0, 0) is sent as 0x000000FF. Transparency set on the
            // managed color never reaches the control, and reading back returns an opaque color.
            ocx.AlternateRowBackColor = System.Windows.Forms.AxHost.GetOleColorFromColor( value );
         }
      }
      /// <summary>
      /// The short is handed over unchecked. Which numbers the control accepts, and what it does
      /// with others, is not constrained anywhere in this class.
      /// </summary>
      [ System.ComponentModel.DesignerSerializationVisibility( System.ComponentModel.DesignerSerializationVisibility.Hidden ), System.Runtime.InteropServices.DispId( 15 ) ]
      public virtual short EnterBehavior
      {
         get
         {
            if( ocx == null )
            {
               throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "EnterBehavior", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet );
            }
            return ocx.EnterBehavior;
         }
         set
         {
            if( ocx == null )
            {
               throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "EnterBehavior", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet );
            }
            ocx.EnterBehavior = value;
         }
      }
      /// <summary>
      /// Both gradient settings are shorts, each sent straight through under its own dispatch ID,
      /// 16 or 17. Setting one does not touch the other on this side.
      /// </summary>
      [ System.ComponentModel.DesignerSerializationVisibility( System.ComponentModel.DesignerSerializationVisibility.Hidden ), System.Runtime.InteropServices.DispId( 16 ) ]
      public virtual short GradientColHeading
      {
         get
         {
            if( ocx == null )
            {
               throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "GradientColHeading", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet );
            }
            return ocx.GradientColHeading;
         }
         set
         {
            if( ocx == null )
            {
               throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "GradientColHeading", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet );
            }
            ocx.GradientColHeading = value;
         }
      }
      [ System.ComponentModel.DesignerSerializationVisibility( System.ComponentModel.DesignerSerializationVisibility.Hidden ), System.Runtime.InteropServices.DispId( 17 ) ]
      public virtual short GradientRowHeading
      {
         get
         {
            if( ocx == null )
            {
               throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "GradientRowHeading", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet );
            }
            return ocx.GradientRowHeading;
         }
         set
         {
            if( ocx == null )
            {
               throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "GradientRowHeading", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet );
            }
            ocx.GradientRowHeading = value;
         }
      }
      /// <summary>
      /// FormatString and FormatColType are strings passed through verbatim. This class neither
      /// parses nor validates them, so a value the control cannot use shows up only in the
      /// control's behaviour or as an exception from the COM call.
      /// </summary>
      [ System.ComponentModel.DesignerSerializationVisibility( System.ComponentModel.DesignerSerializationVisibility.Hidden ), System.Runtime.InteropServices.DispId( 18 ) ]
      public virtual string FormatString
      {
         get
         {
            if( ocx == null )
            {
               throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "FormatString", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet );
            }
            return ocx.FormatString;
         }
         set
         {
            if( ocx == null )
            {
               throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "FormatString", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet );
            }
            ocx.FormatString = value;
         }
      }
      [ System.ComponentModel.DesignerSerializationVisibility( System.ComponentModel.DesignerSerializationVisibility.Hidden ), System.Runtime.InteropServices.DispId( 19 ) ]
      public virtual string FormatColType
      {
         get
         {
            if( ocx == null )
            {
               throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "FormatColType", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet );
            }
            return ocx.FormatColType;
         }
         set
         {
            if( ocx == null )
            {
               throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "FormatColType", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet );
            }
            ocx.FormatColType = value;
         }
      }
      #endregion
      #region Event source
      /// <summary>
      /// The control's dispatch interface, assigned only in AttachInterfaces. Every guard in this
      /// class tests it, and no code here resets it to null, so once set, all members keep
      /// forwarding to that same instance.
      /// </summary>
      private QuataLia._DAX_UG ocx = null;
      /// <summary>
      /// Receiver object created in CreateSink with a reference to this control. It is handed to
      /// the connection point as the implementation of the control's event interface.
      /// </summary>
      private AxTGUGEventMulticaster eventMulticaster = null;
      /// <summary>
      /// Connection handle returned when the sink is advised. DetachSink disconnects through it,
      /// and it stays null if CreateSink never got past constructing the cookie.
      /// </summary>
      private System.Windows.Forms.AxHost.ConnectionPointCookie cookie = null;
      /// <summary>
      /// Each private delegate field holds the subscribers of the matching public event. The
      /// RaiseOnOn method for that event reads the field directly, bypassing the add and remove
      /// accessors.
      /// </summary>
      private _DAX_UGEvents_OnCBRClickedEventHandler onCBRClicked;
      /// <summary>
      /// Add and remove are marked Synchronized, which makes each accessor lock on this instance
      /// while it runs. Two threads subscribing at once therefore cannot lose a handler while the
      /// delegates are being combined.
      /// </summary>
      public event _DAX_UGEvents_OnCBRClickedEventHandler OnCBRClicked { [System.Runtime.CompilerServices.MethodImpl( System.Runtime.CompilerServices.MethodImplOptions.Synchronized )] add { this.onCBRClicked += value;  } [System.Runtime.CompilerServices.MethodImpl( System.Runtime.CompilerServices.MethodImplOptions.Synchronized )] remove { this.onCBRClicked -= value;  } }
      private _DAX_UGEvents_OnCBDClickedEventHandler onCBDClicked;
      public event _DAX_UGEvents_OnCBDClickedEventHandler OnCBDClicked { [System.Runtime.CompilerServices.MethodImpl( System.Runtime.CompilerServices.MethodImplOptions.Synchronized )] add { this.onCBDClicked += value;  } [System.Runtime.CompilerServices.MethodImpl( System.Runtime.CompilerServices.MethodImplOptions.Synchronized )] remove { this.onCBDClicked -= value;  } }
      private _DAX_UGEvents_OnGetCellEventHandler onGetCell;
      public event _DAX_UGEvents_OnGetCellEventHandler OnGetCell { [System.Runtime.CompilerServices.MethodImpl( System.Runtime.CompilerServices.MethodImplOptions.Synchronized )] add { this.onGetCell += value;  } [System.Runtime.CompilerServices.MethodImpl( System.Runtime.CompilerServices.MethodImplOptions.Synchronized )] remove { this.onGetCell -= value;  } }
      private _DAX_UGEvents_OnSetCellEventHandler onSetCell;
      public event _DAX_UGEvents_OnSetCellEventHandler OnSetCell { [System.Runtime.CompilerServices.MethodImpl( System.Runtime.CompilerServices.MethodImplOptions.Synchronized )] add { this.onSetCell += value;  } [System.Runtime.CompilerServices.MethodImpl( System.Runtime.CompilerServices.MethodImplOptions.Synchronized )] remove { this.onSetCell -= value;  } }
      private _DAX_UGEvents_OnCellTypeNotifyEventHandler onCellTypeNotify;
      public event _DAX_UGEvents_OnCellTypeNotifyEventHandler OnCellTypeNotify { [System.Runtime.CompilerServices.MethodImpl( System.Runtime.CompilerServices.MethodImplOptions.Synchronized )] add { this.onCellTypeNotify += value;  } [System.Runtime.CompilerServices.MethodImpl( System.Runtime.CompilerServices.MethodImplOptions.Synchronized )] remove { this.onCellTypeNotify -= value;  } }
      private _DAX_UGEvents_OnEditStartEventHandler onEditStart;
      public event _DAX_UGEvents_OnEditStartEventHandler OnEditStart { [System.Runtime.CompilerServices.MethodImpl( System.Runtime.CompilerServices.MethodImplOptions.Synchronized )] add { this.onEditStart += value;  } [System.Runtime.CompilerServices.MethodImpl( System.Runtime.CompilerServices.MethodImplOptions.Synchronized )] remove { this.onEditStart -= value;  } }
      private _DAX_UGEvents_OnKeyDownEventHandler onKeyDown;
      public event _DAX_UGEvents_OnKeyDownEventHandler OnKeyDown { [System.Runtime.CompilerServices.MethodImpl( System.Runtime.CompilerServices.MethodImplOptions.Synchronized )] add { this.onKeyDown += value;  } [System.Runtime.CompilerServices.MethodImpl( System.Runtime.CompilerServices.MethodImplOptions.Synchronized )] remove { this.onKeyDown -= value;  } }
      private _DAX_UGEvents_OnEditContinueEventHandler onEditContinue;
      public event _DAX_UGEvents_OnEditContinueEventHandler OnEditContinue { [System.Runtime.CompilerServices.MethodImpl( System.Runtime.CompilerServices.MethodImplOptions.Synchronized )] add { this.onEditContinue += value;  } [System.Runtime.CompilerServices.MethodImpl( System.Runtime.CompilerServices.MethodImplOptions.Synchronized )] remove { this.onEditContinue -= value;  } }
      private _DAX_UGEvents_OnMenuCommandEventHandler onMenuCommand;
      public event _DAX_UGEvents_OnMenuCommandEventHandler OnMenuCommand { [System.Runtime.CompilerServices.MethodImpl( System.Runtime.CompilerServices.MethodImplOptions.Synchronized )] add { this.onMenuCommand += value;  } [System.Runtime.CompilerServices.MethodImpl( System.Runtime.CompilerServices.MethodImplOptions.Synchronized )] remove { this.onMenuCommand -= value;  } }
      private _DAX_UGEvents_OnHintEventHandler onHint;
      public event _DAX_UGEvents_OnHintEventHandler OnHint { [System.Runtime.CompilerServices.MethodImpl( System.Runtime.CompilerServices.MethodImplOptions.Synchronized )] add { this.onHint += value;  } [System.Runtime.CompilerServices.MethodImpl( System.Runtime.CompilerServices.MethodImplOptions.Synchronized )] remove { this.onHint -= value;  } }
      private _DAX_UGEvents_OnTabSelectedEventHandler onTabSelected;
      public event _DAX_UGEvents_OnTabSelectedEventHandler OnTabSelected { [System.Runtime.CompilerServices.MethodImpl( System.Runtime.CompilerServices.MethodImplOptions.Synchronized )] add { this.onTabSelected += value;  } [System.Runtime.CompilerServices.MethodImpl( System.Runtime.CompilerServices.MethodImplOptions.Synchronized )] remove { this.onTabSelected -= value;  } }
      private _DAX_UGEvents_OnCharDownEventHandler onCharDown;
      public event _DAX_UGEvents_OnCharDownEventHandler OnCharDown { [System.Runtime.CompilerServices.MethodImpl( System.Runtime.CompilerServices.MethodImplOptions.Synchronized )] add { this.onCharDown += value;  } [System.Runtime.CompilerServices.MethodImpl( System.Runtime.CompilerServices.MethodImplOptions.Synchronized )] remove { this.onCharDown -= value;  } }
      private _DAX_UGEvents_OnEditVerifyEventHandler onEditVerify;
      public event _DAX_UGEvents_OnEditVerifyEventHandler OnEditVerify { [System.Runtime.CompilerServices.MethodImpl( System.Runtime.CompilerServices.MethodImplOptions.Synchronized )] add { this.onEditVerify += value;  } [System.Runtime.CompilerServices.MethodImpl( System.Runtime.CompilerServices.MethodImplOptions.Synchronized )] remove { this.onEditVerify -= value;  } }
      private _DAX_UGEvents_OnEditFinishEventHandler onEditFinish;
      public event _DAX_UGEvents_OnEditFinishEventHandler OnEditFinish { [System.Runtime.CompilerServices.MethodImpl( System.Runtime.CompilerServices.MethodImplOptions.Synchronized )] add { this.onEditFinish += value;  } [System.Runtime.CompilerServices.MethodImpl( System.Runtime.CompilerServices.MethodImplOptions.Synchronized )] remove { this.onEditFinish -= value;  } }
      private _DAX_UGEvents_OnMenuStartEventHandler onMenuStart;
      public event _DAX_UGEvents_OnMenuStartEventHandler OnMenuStart { [System.Runtime.CompilerServices.MethodImpl( System.Runtime.CompilerServices.MethodImplOptions.Synchronized )] add { this.onMenuStart += value;  } [System.Runtime.CompilerServices.MethodImpl( System.Runtime.CompilerServices.MethodImplOptions.Synchronized )] remove { this.onMenuStart -= value;  } }
      /// <summary>
      /// The three drag events each keep their own field, so a handler attached to OnOleDragEnter
      /// receives nothing for over or drop notifications unless it is also attached to
      /// OnOleDragOver and OnOleDragDrop.
      /// </summary>
      private _DAX_UGEvents_OnOleDragEnterEventHandler onOleDragEnter;
      public event _DAX_UGEvents_OnOleDragEnterEventHandler OnOleDragEnter { [System.Runtime.CompilerServices.MethodImpl( System.Runtime.CompilerServices.MethodImplOptions.Synchronized )] add { this.onOleDragEnter += value;  } [System.Runtime.CompilerServices.MethodImpl( System.Runtime.CompilerServices.MethodImplOptions.Synchronized )] remove { this.onOleDragEnter -= value;  } }
      private _DAX_UGEvents_OnOleDragOverEventHandler onOleDragOver;
      public event _DAX_UGEvents_OnOleDragOverEventHandler OnOleDragOver { [System.Runtime.CompilerServices.MethodImpl( System.Runtime.CompilerServices.MethodImplOptions.Synchronized )] add { this.onOleDragOver += value;  } [System.Runtime.CompilerServices.MethodImpl( System.Runtime.CompilerServices.MethodImplOptions.Synchronized )] remove { this.onOleDragOver -= value;  } }
      private _DAX_UGEvents_OnOleDragDropEventHandler onOleDragDrop;
      public event _DAX_UGEvents_OnOleDragDropEventHandler OnOleDragDrop { [System.Runtime.CompilerServices.MethodImpl( System.Runtime.CompilerServices.MethodImplOptions.Synchronized )] add { this.onOleDragDrop += value;  } [System.Runtime.CompilerServices.MethodImpl( System.Runtime.CompilerServices.MethodImplOptions.Synchronized )] remove { this.onOleDragDrop -= value;  } }
      private _DAX_UGEvents_OnVScrollHintEventHandler onVScrollHint;
      public event _DAX_UGEvents_OnVScrollHintEventHandler OnVScrollHint { [System.Runtime.CompilerServices.MethodImpl( System.Runtime.CompilerServices.MethodImplOptions.Synchronized )] add { this.onVScrollHint += value;  } [System.Runtime.CompilerServices.MethodImpl( System.Runtime.CompilerServices.MethodImplOptions.Synchronized )] remove { this.onVScrollHint -= value;  } }
      private _DAX_UGEvents_OnHScrollHintEventHandler onHScrollHint;
      public event _DAX_UGEvents_OnHScrollHintEventHandler OnHScrollHint { [System.Runtime.CompilerServices.MethodImpl( System.Runtime.CompilerServices.MethodImplOptions.Synchronized )] add { this.onHScrollHint += value;  } [System.Runtime.CompilerServices.MethodImpl( System.Runtime.CompilerServices.MethodImplOptions.Synchronized )] remove { this.onHScrollHint -= value;  } }
      private _DAX_UGEvents_OnMouseMoveEventHandler onMouseMove;
      public event _DAX_UGEvents_OnMouseMoveEventHandler OnMouseMove { [System.Runtime.CompilerServices.MethodImpl( System.Runtime.CompilerServices.MethodImplOptions.Synchronized )] add { this.onMouseMove += value;  } [System.Runtime.CompilerServices.MethodImpl( System.Runtime.CompilerServices.MethodImplOptions.Synchronized )] remove { this.onMouseMove -= value;  } }
      /// <summary>
      /// OnSetup is the only event typed as plain System.EventHandler, carrying EventArgs instead
      /// of a dedicated argument class. It is also the default event named in the class attribute.
      /// </summary>
      private System.EventHandler onSetup;
      public event System.EventHandler OnSetup { [System.Runtime.CompilerServices.MethodImpl( System.Runtime.CompilerServices.MethodImplOptions.Synchronized )] add { this.onSetup += value;  } [System.Runtime.CompilerServices.MethodImpl( System.Runtime.CompilerServices.MethodImplOptions.Synchronized )] remove { this.onSetup -= value;  } }
      private _DAX_UGEvents_OnSheetSetupEventHandler onSheetSetup;
      public event _DAX_UGEvents_OnSheetSetupEventHandler OnSheetSetup { [System.Runtime.CompilerServices.MethodImpl( System.Runtime.CompilerServices.MethodImplOptions.Synchronized )] add { this.onSheetSetup += value;  } [System.Runtime.CompilerServices.MethodImpl( System.Runtime.CompilerServices.MethodImplOptions.Synchronized )] remove { this.onSheetSetup -= value;  } }
      private _DAX_UGEvents_OnHitBottomEventHandler onHitBottom;
      public event _DAX_UGEvents_OnHitBottomEventHandler OnHitBottom { [System.Runtime.CompilerServices.MethodImpl( System.Runtime.CompilerServices.MethodImplOptions.Synchronized )] add { this.onHitBottom += value;  } [System.Runtime.CompilerServices.MethodImpl( System.Runtime.CompilerServices.MethodImplOptions.Synchronized )] remove { this.onHitBottom -= value;  } }
      private _DAX_UGEvents_OnCanSizeColEventHandler onCanSizeCol;
      public event _DAX_UGEvents_OnCanSizeColEventHandler OnCanSizeCol { [System.Runtime.CompilerServices.MethodImpl( System.Runtime.CompilerServices.MethodImplOptions.Synchronized )] add { this.onCanSizeCol += value;  } [System.Runtime.CompilerServices.MethodImpl( System.Runtime.CompilerServices.MethodImplOptions.Synchronized )] remove { this.onCanSizeCol -= value;  } }
      private _DAX_UGEvents_OnCanMoveEventHandler onCanMove;
      public event _DAX_UGEvents_OnCanMoveEventHandler OnCanMove { [System.Runtime.CompilerServices.MethodImpl( System.Runtime.CompilerServices.MethodImplOptions.Synchronized )] add { this.onCanMove += value;  } [System.Runtime.CompilerServices.MethodImpl( System.Runtime.CompilerServices.MethodImplOptions.Synchronized )] remove { this.onCanMove -= value;  } }
      private _DAX_UGEvents_OnCanViewMoveEventHandler onCanViewMove;
      public event _DAX_UGEvents_OnCanViewMoveEventHandler OnCanViewMove { [System.Runtime.CompilerServices.MethodImpl( System.Runtime.CompilerServices.MethodImplOptions.Synchronized )] add { this.onCanViewMove += value;  } [System.Runtime.CompilerServices.MethodImpl( System.Runtime.CompilerServices.MethodImplOptions.Synchronized )] remove { this.onCanViewMove -= value;  } }
      private _DAX_UGEvents_OnColSizingEventHandler onColSizing;
      public event _DAX_UGEvents_OnColSizingEventHandler OnColSizing { [System.Runtime.CompilerServices.MethodImpl( System.Runtime.CompilerServices.MethodImplOptions.Synchronized )] add { this.onColSizing += value;  } [System.Runtime.CompilerServices.MethodImpl( System.Runtime.CompilerServices.MethodImplOptions.Synchronized )] remove { this.onColSizing -= value;  } }
      private _DAX_UGEvents_OnColSizedEventHandler onColSized;
      public event _DAX_UGEvents_OnColSizedEventHandler OnColSized { [System.Runtime.CompilerServices.MethodImpl( System.Runtime.CompilerServices.MethodImplOptions.Synchronized )] add { this.onColSized += value;  } [System.Runtime.CompilerServices.MethodImpl( System.Runtime.CompilerServices.MethodImplOptions.Synchronized )] remove { this.onColSized -= value;  } }
      private _DAX_UGEvents_OnCanSizeRowEventHandler onCanSizeRow;
      public event _DAX_UGEvents_OnCanSizeRowEventHandler OnCanSizeRow { [System.Runtime.CompilerServices.MethodImpl( System.Runtime.CompilerServices.MethodImplOptions.Synchronized )] add { this.onCanSizeRow += value;  } [System.Runtime.CompilerServices.MethodImpl( System.Runtime.CompilerServices.MethodImplOptions.Synchronized )] remove { this.onCanSizeRow -= value;  } }
      private _DAX_UGEvents_OnRowSizingEventHandler onRowSizing;
      public event _DAX_UGEvents_OnRowSizingEventHandler OnRowSizing { [System.Runtime.CompilerServices.MethodImpl( System.Runtime.CompilerServices.MethodImplOptions.Synchronized )] add { this.onRowSizing += value;  } [System.Runtime.CompilerServices.MethodImpl( System.Runtime.CompilerServices.MethodImplOptions.Synchronized )] remove { this.onRowSizing -= value;  } }
      private _DAX_UGEvents_OnRowSizedEventHandler onRowSized;
      public event _DAX_UGEvents_OnRowSizedEventHandler OnRowSized { [System.Runtime.CompilerServices.MethodImpl( System.Runtime.CompilerServices.MethodImplOptions.Synchronized )] add { this.onRowSized += value;  } [System.Runtime.CompilerServices.MethodImpl( System.Runtime.CompilerServices.MethodImplOptions.Synchronized )] remove { this.onRowSized -= value;  } }
      private _DAX_UGEvents_OnCanSizeTopHeadingEventHandler onCanSizeTopHeading;
      public event _DAX_UGEvents_OnCanSizeTopHeadingEventHandler OnCanSizeTopHeading { [System.Runtime.CompilerServices.MethodImpl( System.Runtime.CompilerServices.MethodImplOptions.Synchronized )] add { this.onCanSizeTopHeading += value;  } [System.Runtime.CompilerServices.MethodImpl( System.Runtime.CompilerServices.MethodImplOptions.Synchronized )] remove { this.onCanSizeTopHeading -= value;  } }
      private _DAX_UGEvents_OnCanSizeSideHeadingEventHandler onCanSizeSideHeading;
      public event _DAX_UGEvents_OnCanSizeSideHeadingEventHandler OnCanSizeSideHeading { [System.Runtime.CompilerServices.MethodImpl( System.Runtime.CompilerServices.MethodImplOptions.Synchronized )] add { this.onCanSizeSideHeading += value;  } [System.Runtime.CompilerServices.MethodImpl( System.Runtime.CompilerServices.MethodImplOptions.Synchronized )] remove { this.onCanSizeSideHeading -= value;  } }
      private _DAX_UGEvents_OnTopHdgSizingEventHandler onTopHdgSizing;
      public event _DAX_UGEvents_OnTopHdgSizingEventHandler OnTopHdgSizing { [System.Runtime.CompilerServices.MethodImpl( System.Runtime.CompilerServices.MethodImplOptions.Synchronized )] add { this.onTopHdgSizing += value;  } [System.Runtime.CompilerServices.MethodImpl( System.Runtime.CompilerServices.MethodImplOptions.Synchronized )] remove { this.onTopHdgSizing -= value;  } }
      private _DAX_UGEvents_OnSideHdgSizingEventHandler onSideHdgSizing;
      public event _DAX_UGEvents_OnSideHdgSizingEventHandler OnSideHdgSizing { [System.Runtime.CompilerServices.MethodImpl( System.Runtime.CompilerServices.MethodImplOptions.Synchronized )] add { this.onSideHdgSizing += value;  } [System.Runtime.CompilerServices.MethodImpl( System.Runtime.CompilerServices.MethodImplOptions.Synchronized )] remove { this.onSideHdgSizing -= value;  } }
      private _DAX_UGEvents_OnTopHdgSizedEventHandler onTopHdgSized;
      public event _DAX_UGEvents_OnTopHdgSizedEventHandler OnTopHdgSized { [System.Runtime.CompilerServices.MethodImpl( System.Runtime.CompilerServices.MethodImplOptions.Synchronized )] add { this.onTopHdgSized += value;  } [System.Runtime.CompilerServices.MethodImpl( System.Runtime.CompilerServices.MethodImplOptions.Synchronized )] remove { this.onTopHdgSized -= value;  } }
      private _DAX_UGEvents_OnSideHdgSizedEventHandler onSideHdgSized;
      public event _DAX_UGEvents_OnSideHdgSizedEventHandler OnSideHdgSized { [System.Runtime.CompilerServices.MethodImpl( System.Runtime.CompilerServices.MethodImplOptions.Synchronized )] add { this.onSideHdgSized += value;  } [System.Runtime.CompilerServices.MethodImpl( System.Runtime.CompilerServices.MethodImplOptions.Synchronized )] remove { this.onSideHdgSized -= value;  } }
      private _DAX_UGEvents_OnColChangeEventHandler onColChange;
      public event _DAX_UGEvents_OnColChangeEventHandler OnColChange { [System.Runtime.CompilerServices.MethodImpl( System.Runtime.CompilerServices.MethodImplOptions.Synchronized )] add { this.onColChange += value;  } [System.Runtime.CompilerServices.MethodImpl( System.Runtime.CompilerServices.MethodImplOptions.Synchronized )] remove { this.onColChange -= value;  } }
      private _DAX_UGEvents_OnRowChangeEventHandler onRowChange;
      public event _DAX_UGEvents_OnRowChangeEventHandler OnRowChange { [System.Runtime.CompilerServices.MethodImpl( System.Runtime.CompilerServices.MethodImplOptions.Synchronized )] add { this.onRowChange += value;  } [System.Runtime.CompilerServices.MethodImpl( System.Runtime.CompilerServices.MethodImplOptions.Synchronized )] remove { this.onRowChange -= value;  } }
      private _DAX_UGEvents_OnCellChangeEventHandler onCellChange;
      public event _DAX_UGEvents_OnCellChangeEventHandler OnCellChange { [System.Runtime.CompilerServices.MethodImpl( System.Runtime.CompilerServices.MethodImplOptions.Synchronized )] add { this.onCellChange += value;  } [System.Runtime.CompilerServices.MethodImpl( System.Runtime.CompilerServices.MethodImplOptions.Synchronized )] remove { this.onCellChange -= value;  } }
      private _DAX_UGEvents_OnLeftColChangeEventHandler onLeftColChange;
      public event _DAX_UGEvents_OnLeftColChangeEventHandler OnLeftColChange { [System.Runtime.CompilerServices.MethodImpl( System.Runtime.CompilerServices.MethodImplOptions.Synchronized )] add { this.onLeftColChange += value;  } [System.Runtime.CompilerServices.MethodImpl( System.Runtime.CompilerServices.MethodImplOptions.Synchronized )] remove { this.onLeftColChange -= value;  } }
      private _DAX_UGEvents_OnTopRowChangeEventHandler onTopRowChange;
      public event _DAX_UGEvents_OnTopRowChangeEventHandler OnTopRowChange { [System.Runtime.CompilerServices.MethodImpl( System.Runtime.CompilerServices.MethodImplOptions.Synchronized )] add { this.onTopRowChange += value;  } [System.Runtime.CompilerServices.MethodImpl( System.Runtime.CompilerServices.MethodImplOptions.Synchronized )] remove { this.onTopRowChange -= value;  } }
      /// <summary>
      /// Click events are split by target and button into separate fields. Subscribing to
      /// OnLClicked alone delivers nothing for the heading or button variants such as OnTHLClicked,
      /// OnSHLClicked or OnCBLClicked.
      /// </summary>
      private _DAX_UGEvents_OnLClickedEventHandler onLClicked;
      public event _DAX_UGEvents_OnLClickedEventHandler OnLClicked { [System.Runtime.CompilerServices.MethodImpl( System.Runtime.CompilerServices.MethodImplOptions.Synchronized )] add { this.onLClicked += value;  } [System.Runtime.CompilerServices.MethodImpl( System.Runtime.CompilerServices.MethodImplOptions.Synchronized )] remove { this.onLClicked -= value;  } }
      private _DAX_UGEvents_OnRClickedEventHandler onRClicked;
      public event _DAX_UGEvents_OnRClickedEventHandler OnRClicked { [System.Runtime.CompilerServices.MethodImpl( System.Runtime.CompilerServices.MethodImplOptions.Synchronized )] add { this.onRClicked += value;  } [System.Runtime.CompilerServices.MethodImpl( System.Runtime.CompilerServices.MethodImplOptions.Synchronized )] remove { this.onRClicked -= value;  } }
      private _DAX_UGEvents_OnDClickedEventHandler onDClicked;
      public event _DAX_UGEvents_OnDClickedEventHandler OnDClicked { [System.Runtime.CompilerServices.MethodImpl( System.Runtime.CompilerServices.MethodImplOptions.Synchronized )] add { this.onDClicked += value;  } [System.Runtime.CompilerServices.MethodImpl( System.Runtime.CompilerServices.MethodImplOptions.Synchronized )] remove { this.onDClicked -= value;  } }
      private _DAX_UGEvents_OnTHLClickedEventHandler onTHLClicked;
      public event _DAX_UGEvents_OnTHLClickedEventHandler OnTHLClicked { [System.Runtime.CompilerServices.MethodImpl( System.Runtime.CompilerServices.MethodImplOptions.Synchronized )] add { this.onTHLClicked += value;  } [System.Runtime.CompilerServices.MethodImpl( System.Runtime.CompilerServices.MethodImplOptions.Synchronized )] remove { this.onTHLClicked -= value;  } }
      private _DAX_UGEvents_OnTHRClickedEventHandler onTHRClicked;
      public event _DAX_UGEvents_OnTHRClickedEventHandler OnTHRClicked { [System.Runtime.CompilerServices.MethodImpl( System.Runtime.CompilerServices.MethodImplOptions.Synchronized )] add { this.onTHRClicked += value;  } [System.Runtime.CompilerServices.MethodImpl( System.Runtime.CompilerServices.MethodImplOptions.Synchronized )] remove { this.onTHRClicked -= value;  } }
      private _DAX_UGEvents_OnTHDClickedEventHandler onTHDClicked;
      public event _DAX_UGEvents_OnTHDClickedEventHandler OnTHDClicked { [System.Runtime.CompilerServices.MethodImpl( System.Runtime.CompilerServices.MethodImplOptions.Synchronized )] add { this.onTHDClicked += value;  } [System.Runtime.CompilerServices.MethodImpl( System.Runtime.CompilerServices.MethodImplOptions.Synchronized )] remove { this.onTHDClicked -= value;  } }
      private _DAX_UGEvents_OnSHLClickedEventHandler onSHLClicked;
      public event _DAX_UGEvents_OnSHLClickedEventHandler OnSHLClicked { [System.Runtime.CompilerServices.MethodImpl( System.Runtime.CompilerServices.MethodImplOptions.Synchronized )] add { this.onSHLClicked += value;  } [System.Runtime.CompilerServices.MethodImpl( System.Runtime.CompilerServices.MethodImplOptions.Synchronized )] remove { this.onSHLClicked -= value;  } }
      private _DAX_UGEvents_OnSHRClickedEventHandler onSHRClicked;
      public event _DAX_UGEvents_OnSHRClickedEventHandler OnSHRClicked { [System.Runtime.CompilerServices.MethodImpl( System.Runtime.CompilerServices.MethodImplOptions.Synchronized )] add { this.onSHRClicked += value;  } [System.Runtime.CompilerServices.MethodImpl( System.Runtime.CompilerServices.MethodImplOptions.Synchronized )] remove { this.onSHRClicked -= value;  } }
      private _DAX_UGEvents_OnSHDClickedEventHandler onSHDClicked;
      public event _DAX_UGEvents_OnSHDClickedEventHandler OnSHDClicked { [System.Runtime.CompilerServices.MethodImpl( System.Runtime.CompilerServices.MethodImplOptions.Synchronized )] add { this.onSHDClicked += value;  } [System.Runtime.CompilerServices.MethodImpl( System.Runtime.CompilerServices.MethodImplOptions.Synchronized )] remove { this.onSHDClicked -= value;  } }
      private _DAX_UGEvents_OnCBLClickedEventHandler onCBLClicked;
      public event _DAX_UGEvents_OnCBLClickedEventHandler OnCBLClicked { [System.Runtime.CompilerServices.MethodImpl( System.Runtime.CompilerServices.MethodImplOptions.Synchronized )] add { this.onCBLClicked += value;  } [System.Runtime.CompilerServices.MethodImpl( System.Runtime.CompilerServices.MethodImplOptions.Synchronized )] remove { this.onCBLClicked -= value;  } }
      #endregion
      #region Wrapper methods
      /// <summary>
      /// Sends a caption for the tab identified by tabID and returns the control's bool untouched.
      /// GetTabCaption addresses tabs with the same short ID but reads the caption back through a
      /// ref string.
      /// </summary>
      public virtual bool SetTabCaption(  short tabID ,  string text  )
      {
         if( ocx == null )
         {
            // Methods report a missing control with MethodInvoke rather than a property kind, so
            // the exception identifies a method call by name. No call is attempted on the control
            // in that case.
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "SetTabCaption", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.SetTabCaption( tabID,  text );
         return RetVal;
      }
      /// <summary>
      /// Returns the tab count as a short straight from the control. Nothing is cached, so every
      /// call crosses into the control and sees its current state.
      /// </summary>
      public virtual short GetTabCount()
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "GetTabCount", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         short RetVal = ocx.GetTabCount();
         return RetVal;
      }
      /// <summary>
      /// Also reached through the delegate registered in the constructor. When ocx is null, both
      /// the direct call and the delegate route throw the same InvalidActiveXStateException.
      /// </summary>
      public virtual void AboutBox()
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "AboutBox", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         ocx.AboutBox();
      }
      /// <summary>
      /// Takes the color as a raw uint with no conversion, so the caller must supply OLE byte
      /// order. ColorTranslator.ToOle(Color.Red) gives 0x000000FF, the same encoding the
      /// AlternateRowBackColor setter produces internally. No row or column is passed, so which
      /// cell is affected is decided by the control.
      /// </summary>
      public virtual bool CellSetBorderColor(  uint color  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "CellSetBorderColor", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.CellSetBorderColor( color );
         return RetVal;
      }
      /// <summary>
      /// Returns nothing, unlike most of the Cell setters, so there is no success flag to check. A
      /// failure can only surface as an exception from the COM call.
      /// </summary>
      public virtual void CellSetIndentLeft(  short nIndentLeft  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "CellSetIndentLeft", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         ocx.CellSetIndentLeft( nIndentLeft );
      }
      /// <summary>
      /// The decimal count travels as a short both ways. CellGetNumberDecimals returns the same
      /// type, so a value written here can be compared directly with what is read back.
      /// </summary>
      public virtual bool CellSetNumberDecimals(  short nDecimals  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "CellSetNumberDecimals", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.CellSetNumberDecimals( nDecimals );
         return RetVal;
      }
      public virtual short CellGetNumberDecimals()
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "CellGetNumberDecimals", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         short RetVal = ocx.CellGetNumberDecimals();
         return RetVal;
      }
      /// <summary>
      /// Date and time parts are six separate shorts in the order year, month, day, hour, minute,
      /// second. A DateTime must be split by the caller, for example (short)d.Year, (short)d.Month
      /// and so on. No part is validated here.
      /// </summary>
      public virtual bool CellSetDateTime(  short year ,  short month ,  short day ,  short hour ,  short minute ,  short second  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "CellSetDateTime", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.CellSetDateTime( year,  month,  day,  hour,  minute,  second );
         return RetVal;
      }
      /// <summary>
      /// CellSetDate is CellSetDateTime without the time parts. This method does not check that the
      /// day exists in the given month; the three shorts go to the control as given.
      /// </summary>
      public virtual bool CellSetDate(  short year ,  short month ,  short day  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "CellSetDate", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.CellSetDate( year,  month,  day );
         return RetVal;
      }
      /// <summary>
      /// Start and end colors are raw OLE uints, and direct is forwarded unchanged.
      /// SetRowHeaderColor1 and SetRowHeaderColor2 share this exact signature and differ only in
      /// which control member receives the call.
      /// </summary>
      public virtual bool SetRowHeaderColor(  uint startcolor ,  uint endcolor ,  short direct  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "SetRowHeaderColor", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.SetRowHeaderColor( startcolor,  endcolor,  direct );
         return RetVal;
      }
      public virtual bool SetRowHeaderColor1(  uint startcolor ,  uint endcolor ,  short direct  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "SetRowHeaderColor1", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.SetRowHeaderColor1( startcolor,  endcolor,  direct );
         return RetVal;
      }
      public virtual bool SetRowHeaderColor2(  uint startcolor ,  uint endcolor ,  short direct  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "SetRowHeaderColor2", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.SetRowHeaderColor2( startcolor,  endcolor,  direct );
         return RetVal;
      }
      /// <summary>
      /// Takes two raw OLE colors and, unlike the header color setters, no direction argument. Both
      /// values are sent without conversion.
      /// </summary>
      public virtual bool SetComboButtonColor(  uint startcolor ,  uint endcolor  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "SetComboButtonColor", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.SetComboButtonColor( startcolor,  endcolor );
         return RetVal;
      }
      /// <summary>
      /// The explicit cast to double is applied to whatever numeric value the control returns.
      /// set_value sends a double back for the same row and column, so values round-trip through
      /// one type.
      /// </summary>
      public virtual double get_value(  int row ,  short col  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "get_value", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         double RetVal = (double) ocx.get_value( row,  col );
         return RetVal;
      }
      /// <summary>
      /// Pairs with get_value but returns nothing. A rejected write can therefore only surface as
      /// an exception from the COM call, not as a false result.
      /// </summary>
      public virtual void set_value(  int row ,  short col ,  double value  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "set_value", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         ocx.set_value( row,  col,  value );
      }
      /// <summary>
      /// row is a short here, although every other row parameter in this class is an int, so rows
      /// beyond 32767 cannot be addressed by these header color calls. startCol and endCol are
      /// forwarded in that order without swapping, so a reversed span reaches the control as given.
      /// </summary>
      public virtual bool SetColHeaderColor(  short row ,  short startCol ,  short endCol ,  uint startcolor ,  uint endcolor ,  short direct  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "SetColHeaderColor", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.SetColHeaderColor( row,  startCol,  endCol,  startcolor,  endcolor,  direct );
         return RetVal;
      }
      /// <summary>
      /// SetColHeaderColor1 through SetColHeaderColor9 have the same six parameters as
      /// SetColHeaderColor. Each forwards to the identically numbered control member, and nothing
      /// else distinguishes them on this side.
      /// </summary>
      public virtual bool SetColHeaderColor1(  short row ,  short startCol ,  short endCol ,  uint startcolor ,  uint endcolor ,  short direct  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "SetColHeaderColor1", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.SetColHeaderColor1( row,  startCol,  endCol,  startcolor,  endcolor,  direct );
         return RetVal;
      }
      public virtual bool SetColHeaderColor2(  short row ,  short startCol ,  short endCol ,  uint startcolor ,  uint endcolor ,  short direct  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "SetColHeaderColor2", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.SetColHeaderColor2( row,  startCol,  endCol,  startcolor,  endcolor,  direct );
         return RetVal;
      }
      public virtual bool SetColHeaderColor3(  short row ,  short startCol ,  short endCol ,  uint startcolor ,  uint endcolor ,  short direct  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "SetColHeaderColor3", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.SetColHeaderColor3( row,  startCol,  endCol,  startcolor,  endcolor,  direct );
         return RetVal;
      }
      public virtual bool SetColHeaderColor4(  short row ,  short startCol ,  short endCol ,  uint startcolor ,  uint endcolor ,  short direct  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "SetColHeaderColor4", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.SetColHeaderColor4( row,  startCol,  endCol,  startcolor,  endcolor,  direct );
         return RetVal;
      }
      public virtual bool SetColHeaderColor5(  short row ,  short startCol ,  short endCol ,  uint startcolor ,  uint endcolor ,  short direct  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "SetColHeaderColor5", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.SetColHeaderColor5( row,  startCol,  endCol,  startcolor,  endcolor,  direct );
         return RetVal;
      }
      public virtual bool SetColHeaderColor6(  short row ,  short startCol ,  short endCol ,  uint startcolor ,  uint endcolor ,  short direct  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "SetColHeaderColor6", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.SetColHeaderColor6( row,  startCol,  endCol,  startcolor,  endcolor,  direct );
         return RetVal;
      }
      public virtual bool SetColHeaderColor7(  short row ,  short startCol ,  short endCol ,  uint startcolor ,  uint endcolor ,  short direct  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "SetColHeaderColor7", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.SetColHeaderColor7( row,  startCol,  endCol,  startcolor,  endcolor,  direct );
         return RetVal;
      }
      public virtual bool SetColHeaderColor8(  short row ,  short startCol ,  short endCol ,  uint startcolor ,  uint endcolor ,  short direct  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "SetColHeaderColor8", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.SetColHeaderColor8( row,  startCol,  endCol,  startcolor,  endcolor,  direct );
         return RetVal;
      }
      public virtual bool SetColHeaderColor9(  short row ,  short startCol ,  short endCol ,  uint startcolor ,  uint endcolor ,  short direct  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "SetColHeaderColor9", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.SetColHeaderColor9( row,  startCol,  endCol,  startcolor,  endcolor,  direct );
         return RetVal;
      }
      /// <summary>
      /// Passes a bool straight through and returns the control's result. No record of the last
      /// value sent is kept here, so code that must restore an earlier setting has to remember that
      /// setting itself.
      /// </summary>
      public virtual bool Redraw( bool enabled )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "Redraw", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.Redraw( enabled );
         return RetVal;
      }
      /// <summary>
      /// Reads a per-cell string addressed by row and column. set_SQLFormat writes the same kind of
      /// string, with the string as the third argument.
      /// </summary>
      public virtual string get_SQLFormat(  int row ,  short col  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "get_SQLFormat", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         string RetVal = ocx.get_SQLFormat( row,  col );
         return RetVal;
      }
      public virtual void set_SQLFormat(  int row ,  short col ,  string SQLFormat  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "set_SQLFormat", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         ocx.set_SQLFormat( row,  col,  SQLFormat );
      }
      /// <summary>
      /// Sends one string with no cell address. No trimming, quoting or escaping is applied here.
      /// </summary>
      public virtual void SetSQLDateQuote(  string text  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "SetSQLDateQuote", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         ocx.SetSQLDateQuote( text );
      }
      /// <summary>
      /// The short id has the same type that AddBitmap returns and that QuickSetBitmap and
      /// CellSetBitmap accept. RemoveBitmapAll takes no ID at all.
      /// </summary>
      public virtual bool RemoveBitmap(  short id  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "RemoveBitmap", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.RemoveBitmap( id );
         return RetVal;
      }
      public virtual bool RemoveBitmapAll()
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "RemoveBitmapAll", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.RemoveBitmapAll();
         return RetVal;
      }
      /// <summary>
      /// A parameterless clear whose bool result is returned as is. ClearRowAll likewise takes no
      /// row number, so the extent of each clear is set entirely by the control.
      /// </summary>
      public virtual bool ClearGridAll()
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "ClearGridAll", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.ClearGridAll();
         return RetVal;
      }
      public virtual bool ClearRowAll()
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "ClearRowAll", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.ClearRowAll();
         return RetVal;
      }
      /// <summary>
      /// All four arguments are ref: the caller's current values go in, and whatever the control
      /// writes comes back in the same variables. C# requires ref variables to be assigned before
      /// the call, so initialise them even when only the output matters.
      /// </summary>
      public virtual bool GetJoinRange( ref int row ,  ref short col ,  ref int endRow ,  ref short endCol  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "GetJoinRange", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.GetJoinRange( ref  row,  ref  col,  ref  endRow,  ref  endCol );
         return RetVal;
      }
      /// <summary>
      /// text is ref, so the caller's string is sent in and then overwritten with the control's
      /// value. The bool result is separate from that output.
      /// </summary>
      public virtual bool GetTabCaption(  short tabID ,  ref string text  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "GetTabCaption", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.GetTabCaption( tabID,  ref  text );
         return RetVal;
      }
      /// <summary>
      /// QuickSetText, SetText and set_CellText take the same three arguments. The first two return
      /// the control's bool, while set_CellText returns nothing.
      /// </summary>
      public virtual bool QuickSetText(  int row ,  short col ,  string text  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "QuickSetText", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.QuickSetText( row,  col,  text );
         return RetVal;
      }
      /// <summary>
      /// The uint color is sent raw. Unlike the conversions in get_CellForeColor, nothing is
      /// translated here, so pass OLE order: green (0, 255, 0) is 0x0000FF00.
      /// </summary>
      public virtual bool QuickSetTextColor(  int row ,  short col ,  uint color  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "QuickSetTextColor", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.QuickSetTextColor( row,  col,  color );
         return RetVal;
      }
      /// <summary>
      /// Redraws a single addressed cell. RedrawRange, RedrawRow, RedrawColumn and RedrawAll widen
      /// the same request to larger areas.
      /// </summary>
      public virtual bool RedrawCell(  int row ,  short col  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "RedrawCell", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.RedrawCell( row,  col );
         return RetVal;
      }
      /// <summary>
      /// Range calls in this class take startRow, startCol, endRow, endCol in that order, with rows
      /// as ints and columns as shorts.
      /// </summary>
      public virtual bool RedrawRange(  int startRow ,  short startCol ,  int endRow ,  short endCol  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "RedrawRange", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.RedrawRange( startRow,  startCol,  endRow,  endCol );
         return RetVal;
      }
      /// <summary>
      /// Uses the same four-argument range order as RedrawRange and SelectRange. The corners are
      /// passed unchanged, and a reversed range is not normalised.
      /// </summary>
      public virtual bool SetCellRange(  int startRow ,  short startCol ,  int endRow ,  short endCol  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "SetCellRange", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.SetCellRange( startRow,  startCol,  endRow,  endCol );
         return RetVal;
      }
      /// <summary>
      /// Forwards one cell address and returns the control's bool without interpreting it.
      /// </summary>
      public virtual bool Select(  int row ,  short col  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "Select", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.Select( row,  col );
         return RetVal;
      }
      public virtual bool SelectRange(  int startRow ,  short startCol ,  int endRow ,  short endCol  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "SelectRange", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.SelectRange( startRow,  startCol,  endRow,  endCol );
         return RetVal;
      }
      /// <summary>
      /// Both arguments are column shorts. GetColTranslation takes the first and returns a short of
      /// the same type, so a mapping stored here can be read back for comparison.
      /// </summary>
      public virtual bool SetColTranslation(  short col ,  short transCol  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "SetColTranslation", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.SetColTranslation( col,  transCol );
         return RetVal;
      }
      public virtual bool SetText(  int row ,  short col ,  string text  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "SetText", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.SetText( row,  col,  text );
         return RetVal;
      }
      /// <summary>
      /// StartEdit, StartEdit2 and StartEdit3 differ only in their arguments: none, a cell address,
      /// or a cell address plus a short key.
      /// </summary>
      public virtual bool StartEdit2(  int row ,  short col  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "StartEdit2", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.StartEdit2( row,  col );
         return RetVal;
      }
      public virtual bool StartEdit3(  int row ,  short col ,  short key  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "StartEdit3", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.StartEdit3( row,  col,  key );
         return RetVal;
      }
      /// <summary>
      /// Takes a single cell, while JoinCells takes a four-corner range. GetJoinRange reports a
      /// range back through its ref arguments.
      /// </summary>
      public virtual bool UnJoinCells(  int row ,  short col  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "UnJoinCells", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.UnJoinCells( row,  col );
         return RetVal;
      }
      /// <summary>
      /// cellTypeID is an int here, yet AddCellType and GetCellTypeID return shorts. A returned
      /// short widens to int without loss, so it can be passed in directly.
      /// </summary>
      public virtual bool QuickSetCellType(  int row ,  short col ,  int cellTypeID  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "QuickSetCellType", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.QuickSetCellType( row,  col,  cellTypeID );
         return RetVal;
      }
      /// <summary>
      /// The getter and setter are asymmetric: this returns a System.Drawing.Color converted with
      /// GetColorFromOleColor, while set_CellForeColor takes a raw uint. To write back a value read
      /// here, convert it with ColorTranslator.ToOle; Color.Blue becomes 0x00FF0000.
      /// </summary>
      public virtual System.Drawing.Color get_CellForeColor(  int row ,  short col  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "get_CellForeColor", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
		 uint RetVal = ocx.get_CellForeColor( row,  col );
         return System.Windows.Forms.AxHost.GetColorFromOleColor( RetVal );
      }
      public virtual void set_CellForeColor(  int row ,  short col ,  uint color  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "set_CellForeColor", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         ocx.set_CellForeColor( row,  col,  color );
      }
      /// <summary>
      /// get_TextMatrix and set_TextMatrix form a row-and-column addressed text pair. The getter
      /// returns the control's string, and the setter takes the string as its third argument.
      /// </summary>
      public virtual string get_TextMatrix(  int row ,  short col  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "get_TextMatrix", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         string RetVal = ocx.get_TextMatrix( row,  col );
         return RetVal;
      }
      public virtual void set_TextMatrix(  int row ,  short col ,  string text  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "set_TextMatrix", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         ocx.set_TextMatrix( row,  col,  text );
      }
      /// <summary>
      /// The same asymmetry as the foreground pair: the read converts to Color, while
      /// set_CellBackColor expects an OLE uint.
      /// </summary>
      public virtual System.Drawing.Color get_CellBackColor(  int row ,  short col  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "get_CellBackColor", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
		 uint RetVal = ocx.get_CellBackColor( row,  col );
         return System.Windows.Forms.AxHost.GetColorFromOleColor( RetVal );
      }
      public virtual void set_CellBackColor(  int row ,  short col ,  uint color  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "set_CellBackColor", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         ocx.set_CellBackColor( row,  col,  color );
      }
      /// <summary>
      /// A third pair of per-cell text accessors, alongside get_TextMatrix and QuickGetText. All
      /// three forward only row and column, so any difference in meaning lies inside the control.
      /// </summary>
      public virtual string get_CellText(  int row ,  short col  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "get_CellText", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         string RetVal = ocx.get_CellText( row,  col );
         return RetVal;
      }
      public virtual void set_CellText(  int row ,  short col ,  string text  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "set_CellText", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         ocx.set_CellText( row,  col,  text );
      }
      /// <summary>
      /// Returns a short font ID for the cell rather than a Font object. It is the same short type
      /// that AddFont and AddFontTrueType return and that set_CellFont accepts.
      /// </summary>
      public virtual short get_CellFont(  int row ,  short col  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "get_CellFont", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         short RetVal = ocx.get_CellFont( row,  col );
         return RetVal;
      }
      public virtual void set_CellFont(  int row ,  short col ,  short fontID  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "set_CellFont", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         ocx.set_CellFont( row,  col,  fontID );
      }
      /// <summary>
      /// The four Move calls take no arguments and return nothing. Their only observable effects
      /// are the control's own state and any events it raises.
      /// </summary>
      public virtual void MoveFirst()
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "MoveFirst", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         ocx.MoveFirst();
      }
      public virtual void MoveLast()
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "MoveLast", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         ocx.MoveLast();
      }
      public virtual void MoveNext()
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "MoveNext", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         ocx.MoveNext();
      }
      public virtual void MovePrevious()
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "MovePrevious", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         ocx.MovePrevious();
      }
      /// <summary>
      /// Takes a raw uint, whereas the AlternateRowBackColor property accepts a Color and converts
      /// it before sending.
      /// </summary>
      public virtual bool QuickSetAlternateRowBackColor(  uint color  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "QuickSetAlternateRowBackColor", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.QuickSetAlternateRowBackColor( color );
         return RetVal;
      }
      /// <summary>
      /// CellSetLabelText takes no cell address, while QuickSetLabelText takes row and column with
      /// the same string. Both return the control's bool.
      /// </summary>
      public virtual bool CellSetLabelText(  string text  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "CellSetLabelText", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.CellSetLabelText( text );
         return RetVal;
      }
      public virtual bool QuickSetLabelText(  int row ,  short col ,  string text  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "QuickSetLabelText", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.QuickSetLabelText( row,  col,  text );
         return RetVal;
      }
      /// <summary>
      /// The seven arguments are passed in declared order. italic, underline and strikeOut are
      /// shorts rather than bools, and the short result has the same type as the fontID parameters
      /// used elsewhere in this class.
      /// </summary>
      public virtual short AddFontTrueType(  string fontName ,  short height ,  short weight ,  short italic ,  short underline ,  short strikeOut ,  short orientation  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "AddFontTrueType", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         short RetVal = ocx.AddFontTrueType( fontName,  height,  weight,  italic,  underline,  strikeOut,  orientation );
         return RetVal;
      }
      /// <summary>
      /// Addresses one cell and sends its color as a raw OLE uint, like the other QuickSet color
      /// calls.
      /// </summary>
      public virtual bool QuickSetBorderColor(  int row ,  short col ,  uint color  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "QuickSetBorderColor", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.QuickSetBorderColor( row,  col,  color );
         return RetVal;
      }
      /// <summary>
      /// A void switch: there is no bool result to show whether the control applied it.
      /// </summary>
      public virtual void UseMaskedEdit(  bool state  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "UseMaskedEdit", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         ocx.UseMaskedEdit( state );
      }
      /// <summary>
      /// PrintDlg and PrintPreview take no range, while PrintRangeDlg and PrintRangePreview add the
      /// usual four-corner range.
      /// </summary>
      public virtual bool PrintDlg()
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "PrintDlg", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.PrintDlg();
         return RetVal;
      }
      public virtual bool PrintPreview()
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "PrintPreview", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.PrintPreview();
         return RetVal;
      }
      /// <summary>
      /// option is a short key and value an int. PrintGetOption takes the same short key and
      /// returns an int, so a value written here can be read back with the same option number.
      /// </summary>
      public virtual bool PrintSetOption(  short option ,  int value  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "PrintSetOption", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.PrintSetOption( option,  value );
         return RetVal;
      }
      public virtual int PrintGetOption(  short option  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "PrintGetOption", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         int RetVal = ocx.PrintGetOption( option );
         return RetVal;
      }
      /// <summary>
      /// Takes no position. InsertRow takes an explicit int row, and AppendRow is a separate
      /// parameterless call.
      /// </summary>
      public virtual bool AddRow()
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "AddRow", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.AddRow();
         return RetVal;
      }
      /// <summary>
      /// GetCell and SetCell carry only coordinates and no content, so any data they move stays
      /// inside the control. The bool is the control's result.
      /// </summary>
      public virtual bool GetCell(  int row ,  short col  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "GetCell", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.GetCell( row,  col );
         return RetVal;
      }
      public virtual bool SetCell(  int row ,  short col  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "SetCell", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.SetCell( row,  col );
         return RetVal;
      }
      /// <summary>
      /// Removes one addressed cell; as with the other cell calls, no range check happens on this
      /// side.
      /// </summary>
      public virtual bool DeleteCell(  int row ,  short col  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "DeleteCell", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.DeleteCell( row,  col );
         return RetVal;
      }
      /// <summary>
      /// Takes the same ref row and col pair as EnumFirstSelected, so one pair of variables can be
      /// reused across the first call and the calls that follow. The control overwrites both on
      /// each call.
      /// </summary>
      public virtual bool ENumNextSelected( ref int row ,  ref short col  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "ENumNextSelected", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.ENumNextSelected( ref  row,  ref  col );
         return RetVal;
      }
      public virtual bool EnumFirstSelected( ref int row ,  ref short col  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "EnumFirstSelected", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.EnumFirstSelected( ref  row,  ref  col );
         return RetVal;
      }
      /// <summary>
      /// The point is two shorts, so coordinates outside -32768 to 32767 must be clamped by the
      /// caller; a plain cast wraps, turning 40000 into -25536. row and col come back through ref.
      /// </summary>
      public virtual bool GetCellFromPoint(  short xPt ,  short yPt ,  ref int row ,  ref short col  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "GetCellFromPoint", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.GetCellFromPoint( xPt,  yPt,  ref  row,  ref  col );
         return RetVal;
      }
      /// <summary>
      /// Forwards a cell address like GetCell, under a separate control member. The only result
      /// surfaced here is the bool.
      /// </summary>
      public virtual bool GetCellIndirect(  int row ,  short col  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "GetCellIndirect", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.GetCellIndirect( row,  col );
         return RetVal;
      }
      /// <summary>
      /// The four edges come back through ref shorts, so each must be a declared variable. The
      /// result is not wrapped in a System.Drawing.Rectangle.
      /// </summary>
      public virtual bool GetCellRect(  int row ,  short col ,  ref short left ,  ref short top ,  ref short right ,  ref short bottom  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "GetCellRect", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.GetCellRect( row,  col,  ref  left,  ref  top,  ref  right,  ref  bottom );
         return RetVal;
      }
      /// <summary>
      /// Moves to one addressed cell. GotoRow and GotoColumn take only one coordinate each.
      /// </summary>
      public virtual bool GotoCell(  int row ,  short col  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "GotoCell", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.GotoCell( row,  col );
         return RetVal;
      }
      /// <summary>
      /// Reports the control's selection flag for one cell. EnumFirstSelected walks selected cells
      /// through ref outputs instead.
      /// </summary>
      public virtual bool IsSelected(  int row ,  short col  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "IsSelected", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.IsSelected( row,  col );
         return RetVal;
      }
      /// <summary>
      /// Takes the standard four-corner range. UnJoinCells reverses the join by naming just one
      /// cell.
      /// </summary>
      public virtual bool JoinCells(  int startRow ,  short startCol ,  int endRow ,  short endCol  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "JoinCells", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.JoinCells( startRow,  startCol,  endRow,  endCol );
         return RetVal;
      }
      /// <summary>
      /// Same range arguments as PrintRangePreview; both return the control's bool.
      /// </summary>
      public virtual bool PrintRangeDlg(  int startRow ,  short startCol ,  int endRow ,  short endCol  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "PrintRangeDlg", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.PrintRangeDlg( startRow,  startCol,  endRow,  endCol );
         return RetVal;
      }
      public virtual bool PrintRangePreview(  int startRow ,  short startCol ,  int endRow ,  short endCol  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "PrintRangePreview", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.PrintRangePreview( startRow,  startCol,  endRow,  endCol );
         return RetVal;
      }
      /// <summary>
      /// Reads text through a ref string rather than a return value, leaving the bool return for
      /// the control's result.
      /// </summary>
      public virtual bool QuickGetText(  int row ,  short col ,  ref string text  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "QuickGetText", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.QuickGetText( row,  col,  ref  text );
         return RetVal;
      }
      /// <summary>
      /// alignmentFlags is one short passed through. Any combination of values is formed by the
      /// caller before the call.
      /// </summary>
      public virtual bool QuickSetAlignment(  int row ,  short col ,  short alignmentFlags  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "QuickSetAlignment", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.QuickSetAlignment( row,  col,  alignmentFlags );
         return RetVal;
      }
      /// <summary>
      /// The raw OLE uint goes to the control unchanged, as in QuickSetTextColor.
      /// </summary>
      public virtual bool QuickSetBackColor(  int row ,  short col ,  uint color  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "QuickSetBackColor", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.QuickSetBackColor( row,  col,  color );
         return RetVal;
      }
      /// <summary>
      /// bitmapID is the short type AddBitmap returns. No check is made here that the ID is still
      /// registered.
      /// </summary>
      public virtual bool QuickSetBitmap(  int row ,  short col ,  short bitmapID  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "QuickSetBitmap", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.QuickSetBitmap( row,  col,  bitmapID );
         return RetVal;
      }
      /// <summary>
      /// borderFlags is a short here, but CellSetBorder takes an int and CellGetBorder returns an
      /// int. Values above 32767 can only go through the Cell variant.
      /// </summary>
      public virtual bool QuickSetBorder(  int row ,  short col ,  short borderFlags  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "QuickSetBorder", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.QuickSetBorder( row,  col,  borderFlags );
         return RetVal;
      }
      /// <summary>
      /// cellTypeEx is an int, the same type used by CellSetCellTypeEx and returned by
      /// CellGetCellTypeEx.
      /// </summary>
      public virtual bool QuickSetCellTypeEx(  int row ,  short col ,  int cellTypeEx  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "QuickSetCellTypeEx", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.QuickSetCellTypeEx( row,  col,  cellTypeEx );
         return RetVal;
      }
      /// <summary>
      /// fontID is the short that AddFont or AddFontTrueType returns.
      /// </summary>
      public virtual bool QuickSetFont(  int row ,  short col ,  short fontID  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "QuickSetFont", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.QuickSetFont( row,  col,  fontID );
         return RetVal;
      }
      /// <summary>
      /// The H-prefixed color setters take raw OLE uints like their plain counterparts and forward
      /// to separate control members.
      /// </summary>
      public virtual bool QuickSetHBackColor(  int row ,  short col ,  uint color  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "QuickSetHBackColor", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.QuickSetHBackColor( row,  col,  color );
         return RetVal;
      }
      public virtual bool QuickSetHTextColor(  int row ,  short col ,  uint color  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "QuickSetHTextColor", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.QuickSetHTextColor( row,  col,  color );
         return RetVal;
      }
      /// <summary>
      /// QuickSetLabel and QuickSetLabelText have identical signatures and forward to different
      /// control members.
      /// </summary>
      public virtual bool QuickSetLabel(  int row ,  short col ,  string label  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "QuickSetLabel", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.QuickSetLabel( row,  col,  label );
         return RetVal;
      }
      /// <summary>
      /// The mask string is passed through uninterpreted; CellSetMask sends the same kind of string
      /// without a cell address.
      /// </summary>
      public virtual bool QuickSetMask(  int row ,  short col ,  string mask  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "QuickSetMask", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.QuickSetMask( row,  col,  mask );
         return RetVal;
      }
      /// <summary>
      /// Sends a double for one cell. QuickGetText and get_value are the read paths with the same
      /// row and column arguments.
      /// </summary>
      public virtual bool QuickSetNumber(  int row ,  short col ,  double number  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "QuickSetNumber", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.QuickSetNumber( row,  col,  number );
         return RetVal;
      }
      /// <summary>
      /// Uses the standard four-corner order, and the corners are not reordered here.
      /// </summary>
      public virtual bool QuickSetRange(  int startRow ,  short startCol ,  int endRow ,  short endCol  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "QuickSetRange", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.QuickSetRange( startRow,  startCol,  endRow,  endCol );
         return RetVal;
      }
      /// <summary>
      /// col is a short. GetCurrentColumn returns the same type.
      /// </summary>
      public virtual bool SetCurrentColumn(  short col  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "SetCurrentColumn", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.SetCurrentColumn( col );
         return RetVal;
      }
      /// <summary>
      /// typeConnect is an int and the result a short. GetCellTypeID takes the same int and also
      /// returns a short, while RemoveCellType expects that short.
      /// </summary>
      public virtual short AddCellType(  int typeConnect  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "AddCellType", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         short RetVal = ocx.AddCellType( typeConnect );
         return RetVal;
      }
      public virtual bool RemoveCellType(  short typeID  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "RemoveCellType", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.RemoveCellType( typeID );
         return RetVal;
      }
      public virtual short GetCellTypeID(  int typeConnect  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "GetCellTypeID", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         short RetVal = ocx.GetCellTypeID( typeConnect );
         return RetVal;
      }
      /// <summary>
      /// The three-argument form of AddFontTrueType. It returns the same short ID type used by
      /// QuickSetFont, CellSetFont and set_CellFont.
      /// </summary>
      public virtual short AddFont(  string faceName ,  short height ,  short weight  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "AddFont", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         short RetVal = ocx.AddFont( faceName,  height,  weight );
         return RetVal;
      }
      /// <summary>
      /// RedrawColumn takes a short column and RedrawRow an int row, following the same split as
      /// the rest of this class.
      /// </summary>
      public virtual bool RedrawColumn(  short col  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "RedrawColumn", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.RedrawColumn( col );
         return RetVal;
      }
      public virtual bool RedrawRow(  int row  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "RedrawRow", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.RedrawRow( row );
         return RetVal;
      }
      /// <summary>
      /// Takes no area. Each call forwards immediately, so calling it inside a loop repeats the
      /// full request each time.
      /// </summary>
      public virtual bool RedrawAll()
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "RedrawAll", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.RedrawAll();
         return RetVal;
      }
      /// <summary>
      /// Clears selection state inside the control. IsSelected and EnumFirstSelected read that same
      /// state.
      /// </summary>
      public virtual bool ClearSelections()
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "ClearSelections", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.ClearSelections();
         return RetVal;
      }
      /// <summary>
      /// CopySelected, CutSelected and Paste take no arguments, so the data moved and its
      /// destination are chosen entirely by the control.
      /// </summary>
      public virtual bool CopySelected()
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "CopySelected", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.CopySelected();
         return RetVal;
      }
      public virtual bool CutSelected()
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "CutSelected", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.CutSelected();
         return RetVal;
      }
      public virtual bool Paste()
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "Paste", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.Paste();
         return RetVal;
      }
      /// <summary>
      /// Two column shorts are forwarded in order; no check here that startCol is not after endCol.
      /// </summary>
      public virtual bool FitToWindow(  short startCol ,  short endCol  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "FitToWindow", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.FitToWindow( startCol,  endCol );
         return RetVal;
      }
      /// <summary>
      /// All four parameters are shorts. calcRange and flags pass through unchanged, so any flag
      /// combination is built by the caller.
      /// </summary>
      public virtual bool BestFit(  short startCol ,  short endCol ,  short calcRange ,  short flags  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "BestFit", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.BestFit( startCol,  endCol,  calcRange,  flags );
         return RetVal;
      }
      /// <summary>
      /// EmptyMenu, AddMenuItem, EnableMenu and RemoveMenuItem all return the control's bool.
      /// AddMenuItem and RemoveMenuItem share the short menuID type.
      /// </summary>
      public virtual bool EmptyMenu()
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "EmptyMenu", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.EmptyMenu();
         return RetVal;
      }
      public virtual bool AddMenuItem(  string menuText ,  short menuID  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "AddMenuItem", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.AddMenuItem( menuText,  menuID );
         return RetVal;
      }
      public virtual bool EnableMenu(  bool state  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "EnableMenu", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.EnableMenu( state );
         return RetVal;
      }
      public virtual bool RemoveMenuItem(  short menuID  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "RemoveMenuItem", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.RemoveMenuItem( menuID );
         return RetVal;
      }
      /// <summary>
      /// Here text comes before tabID, the reverse of SetTabCaption's order. Argument order needs
      /// checking when switching between the two.
      /// </summary>
      public virtual bool AddTab(  string text ,  short tabID  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "AddTab", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.AddTab( text,  tabID );
         return RetVal;
      }
      /// <summary>
      /// tabID is the same short used by AddTab and SetCurrentTab. GetCurrentTab returns that type.
      /// </summary>
      public virtual bool DeleteTab(  short tabID  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "DeleteTab", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.DeleteTab( tabID );
         return RetVal;
      }
      public virtual bool SetCurrentTab(  short tabID  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "SetCurrentTab", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.SetCurrentTab( tabID );
         return RetVal;
      }
      public virtual short GetCurrentTab()
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "GetCurrentTab", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         short RetVal = ocx.GetCurrentTab();
         return RetVal;
      }
      /// <summary>
      /// The width goes through as a short with no unit conversion here.
      /// </summary>
      public virtual bool SetTabWidth(  short width  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "SetTabWidth", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.SetTabWidth( width );
         return RetVal;
      }
      /// <summary>
      /// SetNumberSheets and GetNumberSheets share the short type. SetSheetNumber and
      /// GetSheetNumber form a second pair with the same type.
      /// </summary>
      public virtual bool SetNumberSheets(  short numSheets  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "SetNumberSheets", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.SetNumberSheets( numSheets );
         return RetVal;
      }
      public virtual short GetNumberSheets()
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "GetNumberSheets", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         short RetVal = ocx.GetNumberSheets();
         return RetVal;
      }
      public virtual bool SetSheetNumber(  short num  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "SetSheetNumber", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.SetSheetNumber( num );
         return RetVal;
      }
      public virtual short GetSheetNumber()
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "GetSheetNumber", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         short RetVal = ocx.GetSheetNumber();
         return RetVal;
      }
      /// <summary>
      /// A bool switch returning the control's result. The OnHint event is delivered separately
      /// through its own delegate field.
      /// </summary>
      public virtual bool EnableHints(  bool state  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "EnableHints", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.EnableHints( state );
         return RetVal;
      }
      /// <summary>
      /// fileName is forwarded as is, without any existence or path check here. The short result
      /// has the same type as the bitmap ID parameters.
      /// </summary>
      public virtual short AddBitmap(  string fileName  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "AddBitmap", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         short RetVal = ocx.AddBitmap( fileName );
         return RetVal;
      }
      /// <summary>
      /// Takes no arguments. OleDragDropTarget is a separate void switch, and the OnOleDrag events
      /// report activity back.
      /// </summary>
      public virtual bool StartOleDragDrop()
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "StartOleDragDrop", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.StartOleDragDrop();
         return RetVal;
      }
      public virtual void OleDragDropTarget(  bool state  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "OleDragDropTarget", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         ocx.OleDragDropTarget( state );
      }
      /// <summary>
      /// Sends a single string. EnableHints is the separate switch.
      /// </summary>
      public virtual void SetHint(  string hintString  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "SetHint", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         ocx.SetHint( hintString );
      }
      /// <summary>
      /// Returns the short stored against col. SetColTranslation writes the same pair.
      /// </summary>
      public virtual short GetColTranslation(  short col  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "GetColTranslation", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         short RetVal = ocx.GetColTranslation( col );
         return RetVal;
      }
      /// <summary>
      /// A bool switch whose result comes back unchanged. JoinCells and UnJoinCells perform the
      /// joins themselves.
      /// </summary>
      public virtual bool EnableJoins(  bool state  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "EnableJoins", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.EnableJoins( state );
         return RetVal;
      }
      /// <summary>
      /// The mode setters from here to SetHScrollMode each take one short and return the control's
      /// bool. No getter counterpart exists in this class for these settings.
      /// </summary>
      public virtual bool SetCurrentCellMode(  short mode  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "SetCurrentCellMode", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.SetCurrentCellMode( mode );
         return RetVal;
      }
      public virtual bool SetHighlightRow(  short mode  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "SetHighlightRow", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.SetHighlightRow( mode );
         return RetVal;
      }
      public virtual bool SetMultiSelectMode(  short mode  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "SetMultiSelectMode", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.SetMultiSelectMode( mode );
         return RetVal;
      }
      public virtual bool SetPaintMode(  short mode  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "SetPaintMode", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.SetPaintMode( mode );
         return RetVal;
      }
      public virtual bool SetVScrollMode(  short mode  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "SetVScrollMode", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.SetVScrollMode( mode );
         return RetVal;
      }
      public virtual bool SetHScrollMode(  short mode  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "SetHScrollMode", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.SetHScrollMode( mode );
         return RetVal;
      }
      /// <summary>
      /// Parameterless, with the control's bool returned.
      /// </summary>
      public virtual bool HideCurrentCell()
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "HideCurrentCell", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.HideCurrentCell();
         return RetVal;
      }
      /// <summary>
      /// The ballistic setters take shorts: a mode and a delay for the pointer, and a mode and a
      /// delay for keys. Each value is forwarded separately.
      /// </summary>
      public virtual bool SetBallisticMode(  short mode  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "SetBallisticMode", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.SetBallisticMode( mode );
         return RetVal;
      }
      public virtual bool SetBallisticDelay(  short delay  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "SetBallisticDelay", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.SetBallisticDelay( delay );
         return RetVal;
      }
      public virtual bool SetBallisticKeyMode(  short mode  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "SetBallisticKeyMode", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.SetBallisticKeyMode( mode );
         return RetVal;
      }
      public virtual bool SetBallisticKeyDelay(  short delay  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "SetBallisticKeyDelay", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.SetBallisticKeyDelay( delay );
         return RetVal;
      }
      /// <summary>
      /// One short mode value passed through; the class keeps no copy of it.
      /// </summary>
      public virtual bool SetDoubleBufferMode(  short mode  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "SetDoubleBufferMode", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.SetDoubleBufferMode( mode );
         return RetVal;
      }
      /// <summary>
      /// numCols is a short while LockRows takes an int numRows, matching the column/row type split
      /// used throughout.
      /// </summary>
      public virtual bool LockColumns(  short numCols  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "LockColumns", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.LockColumns( numCols );
         return RetVal;
      }
      public virtual bool LockRows(  int numRows  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "LockRows", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.LockRows( numRows );
         return RetVal;
      }
      /// <summary>
      /// EnableCellOverLap, EnableColSwapping and EnableExcelBorders are independent bool switches,
      /// each returning the control's bool.
      /// </summary>
      public virtual bool EnableCellOverLap(  bool state  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "EnableCellOverLap", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.EnableCellOverLap( state );
         return RetVal;
      }
      public virtual bool EnableColSwapping(  bool state  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "EnableColSwapping", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.EnableColSwapping( state );
         return RetVal;
      }
      public virtual bool EnableExcelBorders(  bool state  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "EnableExcelBorders", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.EnableExcelBorders( state );
         return RetVal;
      }
      /// <summary>
      /// moveFlags is a short passed unchanged. MoveCurrentRow, MoveLeftColumn and MoveCurrentCol
      /// use the same parameter type.
      /// </summary>
      public virtual bool MoveTopRow(  short moveFlags  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "MoveTopRow", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.MoveTopRow( moveFlags );
         return RetVal;
      }
      public virtual bool MoveCurrentRow(  short moveFlags  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "MoveCurrentRow", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.MoveCurrentRow( moveFlags );
         return RetVal;
      }
      /// <summary>
      /// offset is an int for row adjustments but a short for AdjustLeftColumn and
      /// AdjustCurrentColumn, so a column offset beyond ±32767 cannot be sent.
      /// </summary>
      public virtual bool AdjustTopRow(  int offset  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "AdjustTopRow", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.AdjustTopRow( offset );
         return RetVal;
      }
      public virtual bool AdjustCurrentRow(  int offset  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "AdjustCurrentRow", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.AdjustCurrentRow( offset );
         return RetVal;
      }
      /// <summary>
      /// GotoRow, SetTopRow and SetCurrentRow each take one int row; the column equivalents take
      /// shorts.
      /// </summary>
      public virtual bool GotoRow(  int row  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "GotoRow", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.GotoRow( row );
         return RetVal;
      }
      public virtual bool SetTopRow(  int row  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "SetTopRow", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.SetTopRow( row );
         return RetVal;
      }
      public virtual bool SetCurrentRow(  int row  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "SetCurrentRow", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.SetCurrentRow( row );
         return RetVal;
      }
      public virtual bool MoveLeftColumn(  short moveFlags  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "MoveLeftColumn", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.MoveLeftColumn( moveFlags );
         return RetVal;
      }
      public virtual bool AdjustLeftColumn(  short offset  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "AdjustLeftColumn", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.AdjustLeftColumn( offset );
         return RetVal;
      }
      public virtual bool MoveCurrentCol(  short moveFlags  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "MoveCurrentCol", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.MoveCurrentCol( moveFlags );
         return RetVal;
      }
      public virtual bool AdjustCurrentColumn(  short offset  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "AdjustCurrentColumn", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.AdjustCurrentColumn( offset );
         return RetVal;
      }
      public virtual bool GotoColumn(  short col  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "GotoColumn", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.GotoColumn( col );
         return RetVal;
      }
      public virtual bool SetLeftColumn(  short col  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "SetLeftColumn", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.SetLeftColumn( col );
         return RetVal;
      }
      /// <summary>
      /// Returns the height as a short. SetRowHeight takes an int row and a short height, the
      /// matching write.
      /// </summary>
      public virtual short GetRowHeight(  int row  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "GetRowHeight", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         short RetVal = ocx.GetRowHeight( row );
         return RetVal;
      }
      /// <summary>
      /// SetUniformRowHeight and GetUniformRowHeight form a bool pair read and written directly on
      /// the control.
      /// </summary>
      public virtual bool SetUniformRowHeight(  bool state  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "SetUniformRowHeight", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.SetUniformRowHeight( state );
         return RetVal;
      }
      public virtual bool GetUniformRowHeight()
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "GetUniformRowHeight", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.GetUniformRowHeight();
         return RetVal;
      }
      /// <summary>
      /// GetCurrentColumn and GetLeftColumn return shorts, GetCurrentRow and GetTopRow return ints.
      /// GetRightColumn and GetBottomRow follow the same split.
      /// </summary>
      public virtual short GetCurrentColumn()
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "GetCurrentColumn", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         short RetVal = ocx.GetCurrentColumn();
         return RetVal;
      }
      public virtual int GetCurrentRow()
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "GetCurrentRow", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         int RetVal = ocx.GetCurrentRow();
         return RetVal;
      }
      public virtual short GetLeftColumn()
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "GetLeftColumn", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         short RetVal = ocx.GetLeftColumn();
         return RetVal;
      }
      public virtual int GetTopRow()
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "GetTopRow", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         int RetVal = ocx.GetTopRow();
         return RetVal;
      }
      public virtual short GetRightColumn()
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "GetRightColumn", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         short RetVal = ocx.GetRightColumn();
         return RetVal;
      }
      public virtual int GetBottomRow()
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "GetBottomRow", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         int RetVal = ocx.GetBottomRow();
         return RetVal;
      }
      /// <summary>
      /// InsertColumn takes a position and AppendColumn takes none. DeleteColumn removes by short
      /// column.
      /// </summary>
      public virtual bool InsertColumn(  short col  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "InsertColumn", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.InsertColumn( col );
         return RetVal;
      }
      public virtual bool AppendColumn()
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "AppendColumn", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.AppendColumn();
         return RetVal;
      }
      public virtual bool DeleteColumn(  short col  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "DeleteColumn", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.DeleteColumn( col );
         return RetVal;
      }
      /// <summary>
      /// InsertRow and DeleteRow take int rows, mirroring the column calls with the wider type.
      /// </summary>
      public virtual bool InsertRow(  int row  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "InsertRow", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.InsertRow( row );
         return RetVal;
      }
      public virtual bool AppendRow()
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "AppendRow", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.AppendRow();
         return RetVal;
      }
      public virtual bool DeleteRow(  int row  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "DeleteRow", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.DeleteRow( row );
         return RetVal;
      }
      /// <summary>
      /// SetTHNumberRows and SetSHNumberColumns each take a short count. SetSHColWidth and
      /// SetTHRowHeight then take a short index plus a short size.
      /// </summary>
      public virtual bool SetTHNumberRows(  short numRows  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "SetTHNumberRows", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.SetTHNumberRows( numRows );
         return RetVal;
      }
      public virtual bool SetSHNumberColumns(  short numCols  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "SetSHNumberColumns", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.SetSHNumberColumns( numCols );
         return RetVal;
      }
      public virtual bool SetSHColWidth(  short col ,  short width  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "SetSHColWidth", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.SetSHColWidth( col,  width );
         return RetVal;
      }
      public virtual bool SetTHRowHeight(  short row ,  short height  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "SetTHRowHeight", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.SetTHRowHeight( row,  height );
         return RetVal;
      }
      /// <summary>
      /// FindFirst and FindNext take the same text and flags. Keep both arguments identical across
      /// the pair so the second call repeats the first search.
      /// </summary>
      public virtual bool FindFirst(  string text ,  short flags  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "FindFirst", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.FindFirst( text,  flags );
         return RetVal;
      }
      public virtual bool FindNext(  string text ,  short flags  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "FindNext", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.FindNext( text,  flags );
         return RetVal;
      }
      /// <summary>
      /// FindDialog and ReplaceDialog take no arguments and only return the control's bool.
      /// </summary>
      public virtual bool FindDialog()
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "FindDialog", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.FindDialog();
         return RetVal;
      }
      public virtual bool ReplaceDialog()
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "ReplaceDialog", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.ReplaceDialog();
         return RetVal;
      }
      /// <summary>
      /// col and flags are both shorts, and flags is passed unchanged.
      /// </summary>
      public virtual bool SortBy(  short col ,  short flags  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "SortBy", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.SortBy( col,  flags );
         return RetVal;
      }
      /// <summary>
      /// SetTHHeight and GetTHHeight, and SetSHWidth and GetSHWidth, are short-valued write and
      /// read pairs.
      /// </summary>
      public virtual bool SetTHHeight(  short height  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "SetTHHeight", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.SetTHHeight( height );
         return RetVal;
      }
      public virtual short GetTHHeight()
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "GetTHHeight", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         short RetVal = ocx.GetTHHeight();
         return RetVal;
      }
      public virtual bool SetSHWidth(  short width  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "SetSHWidth", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.SetSHWidth( width );
         return RetVal;
      }
      public virtual short GetSHWidth()
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "GetSHWidth", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         short RetVal = ocx.GetSHWidth();
         return RetVal;
      }
      /// <summary>
      /// The setter is named SetVSWidth while its reader is GetVScrollWidth. Both use shorts.
      /// SetHScrollHeight and GetHScrollHeight follow the same shape.
      /// </summary>
      public virtual bool SetVSWidth(  short width  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "SetVSWidth", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.SetVSWidth( width );
         return RetVal;
      }
      public virtual short GetVScrollWidth()
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "GetVScrollWidth", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         short RetVal = ocx.GetVScrollWidth();
         return RetVal;
      }
      public virtual bool SetHScrollHeight(  short height  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "SetHScrollHeight", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.SetHScrollHeight( height );
         return RetVal;
      }
      public virtual short GetHScrollHeight()
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "GetHScrollHeight", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         short RetVal = ocx.GetHScrollHeight();
         return RetVal;
      }
      /// <summary>
      /// Another asymmetric color pair: CellSetTextColor takes a raw OLE uint, while
      /// CellGetTextColor converts to Color. Reading 0x000000FF returns red, and writing red back
      /// requires 0x000000FF, not Color.Red.
      /// </summary>
      public virtual bool CellSetTextColor(  uint color  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "CellSetTextColor", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.CellSetTextColor( color );
         return RetVal;
      }
      public virtual System.Drawing.Color CellGetTextColor()
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "CellGetTextColor", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
		 uint RetVal = ocx.CellGetTextColor();
         return System.Windows.Forms.AxHost.GetColorFromOleColor( RetVal );
      }
      /// <summary>
      /// Same asymmetry for the background: send an OLE uint and read back a converted Color.
      /// </summary>
      public virtual bool CellSetBackColor(  uint color  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "CellSetBackColor", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.CellSetBackColor( color );
         return RetVal;
      }
      public virtual System.Drawing.Color CellGetBackColor()
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "CellGetBackColor", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
		 uint RetVal = ocx.CellGetBackColor();
         return System.Windows.Forms.AxHost.GetColorFromOleColor( RetVal );
      }
      /// <summary>
      /// The H variants repeat the asymmetric pattern: CellSetHTextColor and CellSetHBackColor take
      /// uints, and their getters return Colors.
      /// </summary>
      public virtual bool CellSetHTextColor(  uint color  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "CellSetHTextColor", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.CellSetHTextColor( color );
         return RetVal;
      }
      public virtual System.Drawing.Color CellGetHTextColor()
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "CellGetHTextColor", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
		 uint RetVal = ocx.CellGetHTextColor();
         return System.Windows.Forms.AxHost.GetColorFromOleColor( RetVal );
      }
      public virtual bool CellSetHBackColor(  uint color  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "CellSetHBackColor", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.CellSetHBackColor( color );
         return RetVal;
      }
      public virtual System.Drawing.Color CellGetHBackColor()
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "CellGetHBackColor", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
		 uint RetVal = ocx.CellGetHBackColor();
         return System.Windows.Forms.AxHost.GetColorFromOleColor( RetVal );
      }
      /// <summary>
      /// CellSetAlignment and CellGetAlignment use one short, so a value written can be compared
      /// directly with the value read.
      /// </summary>
      public virtual bool CellSetAlignment(  short align  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "CellSetAlignment", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.CellSetAlignment( align );
         return RetVal;
      }
      public virtual short CellGetAlignment()
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "CellGetAlignment", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         short RetVal = ocx.CellGetAlignment();
         return RetVal;
      }
      /// <summary>
      /// CellSetFont and CellGetFont use the short font ID type returned by AddFont.
      /// </summary>
      public virtual bool CellSetFont(  short fontID  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "CellSetFont", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.CellSetFont( fontID );
         return RetVal;
      }
      public virtual short CellGetFont()
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "CellGetFont", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         short RetVal = ocx.CellGetFont();
         return RetVal;
      }
      /// <summary>
      /// CellSetBitmap and CellGetBitmap use the short bitmap ID type returned by AddBitmap.
      /// </summary>
      public virtual bool CellSetBitmap(  short bitmapID  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "CellSetBitmap", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.CellSetBitmap( bitmapID );
         return RetVal;
      }
      public virtual short CellGetBitmap()
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "CellGetBitmap", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         short RetVal = ocx.CellGetBitmap();
         return RetVal;
      }
      /// <summary>
      /// The parameter name borderFlgas is forwarded as an int. The value read back by
      /// CellGetBorder is also an int, wider than QuickSetBorder's short.
      /// </summary>
      public virtual bool CellSetBorder(  int borderFlgas  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "CellSetBorder", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.CellSetBorder( borderFlgas );
         return RetVal;
      }
      public virtual int CellGetBorder()
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "CellGetBorder", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         int RetVal = ocx.CellGetBorder();
         return RetVal;
      }
      /// <summary>
      /// CellSetReadOnly and CellGetReadOnly form a bool pair; the setter's result is separate from
      /// the flag it stores.
      /// </summary>
      public virtual bool CellSetReadOnly(  bool state  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "CellSetReadOnly", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.CellSetReadOnly( state );
         return RetVal;
      }
      public virtual bool CellGetReadOnly()
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "CellGetReadOnly", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.CellGetReadOnly();
         return RetVal;
      }
      /// <summary>
      /// typeID is an int here, while AddCellType returns a short. The short widens without loss
      /// when passed in.
      /// </summary>
      public virtual bool CellSetCellType(  int typeID  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "CellSetCellType", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.CellSetCellType( typeID );
         return RetVal;
      }
      public virtual int CellGetCellType()
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "CellGetCellType", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         int RetVal = ocx.CellGetCellType();
         return RetVal;
      }
      /// <summary>
      /// CellSetCellTypeEx and CellGetCellTypeEx form an int pair, matching QuickSetCellTypeEx.
      /// </summary>
      public virtual bool CellSetCellTypeEx(  int typeEx  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "CellSetCellTypeEx", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.CellSetCellTypeEx( typeEx );
         return RetVal;
      }
      public virtual int CellGetCellTypeEx()
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "CellGetCellTypeEx", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         int RetVal = ocx.CellGetCellTypeEx();
         return RetVal;
      }
      /// <summary>
      /// StartEdit takes no cell address, unlike StartEdit2 and StartEdit3.
      /// </summary>
      public virtual bool StartEdit()
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "StartEdit", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.StartEdit();
         return RetVal;
      }
      /// <summary>
      /// SetNumberRows and GetNumberRows use int, and SetNumberColumns and GetNumberColumns use
      /// short. The Rows and Cols properties use the same two types.
      /// </summary>
      public virtual bool SetNumberRows(  int numRows  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "SetNumberRows", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.SetNumberRows( numRows );
         return RetVal;
      }
      public virtual int GetNumberRows()
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "GetNumberRows", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         int RetVal = ocx.GetNumberRows();
         return RetVal;
      }
      public virtual bool SetNumberColumns(  short numCols  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "SetNumberColumns", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.SetNumberColumns( numCols );
         return RetVal;
      }
      public virtual short GetNumberColumns()
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "GetNumberColumns", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         short RetVal = ocx.GetNumberColumns();
         return RetVal;
      }
      /// <summary>
      /// SetDefColWidth takes only a width, while SetColWidth and GetColWidth address one column
      /// with short values.
      /// </summary>
      public virtual bool SetDefColWidth(  short width  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "SetDefColWidth", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.SetDefColWidth( width );
         return RetVal;
      }
      public virtual bool SetColWidth(  short col ,  short width  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "SetColWidth", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.SetColWidth( col,  width );
         return RetVal;
      }
      public virtual short GetColWidth(  short col  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "GetColWidth", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         short RetVal = ocx.GetColWidth( col );
         return RetVal;
      }
      /// <summary>
      /// SetDefRowHeight takes only a height, and SetRowHeight adds an int row, read back through
      /// GetRowHeight.
      /// </summary>
      public virtual bool SetDefRowHeight(  short rowHeight  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "SetDefRowHeight", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.SetDefRowHeight( rowHeight );
         return RetVal;
      }
      public virtual bool SetRowHeight(  int row ,  short height  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "SetRowHeight", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.SetRowHeight( row,  height );
         return RetVal;
      }
      /// <summary>
      /// GetColumnDefault and SetColumnDefault take only a column and return a bool, so no property
      /// data passes through this class. Whatever they read or write stays in the control.
      /// </summary>
      public virtual bool GetColumnDefault(  short col  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "GetColumnDefault", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.GetColumnDefault( col );
         return RetVal;
      }
      public virtual bool SetColumnDefault(  short col  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "SetColumnDefault", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.SetColumnDefault( col );
         return RetVal;
      }
      /// <summary>
      /// The grid and heading default calls take no arguments at all, and only their bool results
      /// surface here.
      /// </summary>
      public virtual bool GetGridDefault()
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "GetGridDefault", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.GetGridDefault();
         return RetVal;
      }
      public virtual bool SetGridDefault()
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "SetGridDefault", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.SetGridDefault();
         return RetVal;
      }
      public virtual bool GetHeadingDefault()
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "GetHeadingDefault", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.GetHeadingDefault();
         return RetVal;
      }
      public virtual bool SetHeadingDefault()
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "SetHeadingDefault", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.SetHeadingDefault();
         return RetVal;
      }
      /// <summary>
      /// propFlag is an int key. CellIsPropertySet and CellClearProperty share it, and
      /// GetPropertyFlags and SetPropertyFlags move a whole int of flags.
      /// </summary>
      public virtual bool CellIsPropertySet(  int propFlag  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "CellIsPropertySet", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.CellIsPropertySet( propFlag );
         return RetVal;
      }
      public virtual bool CellClearProperty(  int propFlag  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "CellClearProperty", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.CellClearProperty( propFlag );
         return RetVal;
      }
      public virtual int GetPropertyFlags()
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "GetPropertyFlags", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         int RetVal = ocx.GetPropertyFlags();
         return RetVal;
      }
      public virtual bool SetPropertyFlags(  int propFlags  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "SetPropertyFlags", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.SetPropertyFlags( propFlags );
         return RetVal;
      }
      /// <summary>
      /// CellSetText, CellGetText and CellAppendText move strings with no cell address.
      /// CellGetTextLength returns a short, so it cannot report lengths above 32767.
      /// </summary>
      public virtual bool CellSetText(  string text  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "CellSetText", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.CellSetText( text );
         return RetVal;
      }
      public virtual string CellGetText()
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "CellGetText", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         string RetVal = ocx.CellGetText();
         return RetVal;
      }
      public virtual bool CellAppendText(  string text  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "CellAppendText", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.CellAppendText( text );
         return RetVal;
      }
      public virtual short CellGetTextLength()
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "CellGetTextLength", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         short RetVal = ocx.CellGetTextLength();
         return RetVal;
      }
      /// <summary>
      /// CellSetMask and CellGetMask form a string pair, and CellSetLabel and CellGetLabel follow
      /// the same shape.
      /// </summary>
      public virtual bool CellSetMask(  string text  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "CellSetMask", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.CellSetMask( text );
         return RetVal;
      }
      public virtual string CellGetMask()
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "CellGetMask", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         string RetVal = ocx.CellGetMask();
         return RetVal;
      }
      public virtual bool CellSetLabel(  string text  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "CellSetLabel", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.CellSetLabel( text );
         return RetVal;
      }
      public virtual string CellGetLabel()
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "CellGetLabel", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         string RetVal = ocx.CellGetLabel();
         return RetVal;
      }
      /// <summary>
      /// CellSetBool and CellGetBool form a bool pair; the setter's return value is the control's
      /// result, not the stored flag.
      /// </summary>
      public virtual bool CellSetBool(  bool state  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "CellSetBool", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.CellSetBool( state );
         return RetVal;
      }
      public virtual bool CellGetBool()
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "CellGetBool", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.CellGetBool();
         return RetVal;
      }
      public virtual bool CellSetNumber(  double number  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "CellSetNumber", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.CellSetNumber( number );
         return RetVal;
      }
      public virtual double CellGetNumber()
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "CellGetNumber", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         // The explicit cast to double is applied to the control's numeric result, as in
         // get_value.
         double RetVal = (double) ocx.CellGetNumber();
         return RetVal;
      }
      /// <summary>
      /// CellSetDataType and CellGetDataType share one short type, so a value written can be read
      /// back and compared directly.
      /// </summary>
      public virtual bool CellSetDataType(  short type  )
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "CellSetDataType", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         bool RetVal = ocx.CellSetDataType( type );
         return RetVal;
      }
      public virtual short CellGetDataType()
      {
         if( ocx == null )
         {
            throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "CellGetDataType", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
         }
         short RetVal = ocx.CellGetDataType();
         return RetVal;
      }
      #endregion
      /// <summary>
      /// AxHost calls CreateSink to hook up events. It reads this.ocx, so it relies on
      /// AttachInterfaces having run first; with a null ocx the cookie cannot be created, the
      /// exception is swallowed, and no events are delivered.
      /// </summary>
      protected override void CreateSink()
      {
         try
         {
            // The multicaster gets a reference to this control. It is the object the connection
            // point will call for each event.
            this.eventMulticaster = new AxTGUGEventMulticaster( this );
            // Advises the control's connection point for the _DAX_UGEvents interface with the
            // multicaster as receiver. The returned cookie is kept so that DetachSink can undo the
            // connection.
            this.cookie = new System.Windows.Forms.AxHost.ConnectionPointCookie( this.ocx, this.eventMulticaster, typeof( QuataLia._DAX_UGEvents ) );
         }
         catch( System.Exception )
         {
         }
      }
      /// <summary>
      /// AxHost calls DetachSink when tearing down events. Any exception, including one from a
      /// cookie left null by a failed CreateSink, is swallowed so teardown continues.
      /// </summary>
      protected override void DetachSink()
      {
         try
         {
            // Disconnecting stops further calls into the multicaster. The cookie field itself is
            // not cleared here.
            this.cookie.Disconnect();
         }
         catch( System.Exception )
         {
         }
      }
      /// <summary>
      /// AxHost calls this once the control instance exists. It is the only place ocx is assigned,
      /// so the null checks in every member depend on it.
      /// </summary>
      protected override void AttachInterfaces()
      {
         try
         {
            // GetOcx returns the control's object, and the cast selects the _DAX_UG interface. If
            // the cast throws, the empty catch leaves ocx null and later calls raise
            // InvalidActiveXStateException.
            this.ocx = (QuataLia._DAX_UG) this.GetOcx();
         }
         catch( System.Exception )
         {
         }
      }
      /// <summary>
      /// Internal, so only code in this assembly can raise the event. The null test skips the call
      /// when nobody has subscribed, and sender and e are passed through unchanged.
      /// </summary>
      internal void RaiseOnOnCBRClicked( object sender, _DAX_UGEvents_OnCBRClickedEvent e )
      {
         if( this.onCBRClicked != null )
            this.onCBRClicked( sender, e );
      }
      internal void RaiseOnOnCBDClicked( object sender, _DAX_UGEvents_OnCBDClickedEvent e )
      {
         if( this.onCBDClicked != null )
            this.onCBDClicked( sender, e );
      }
      /// <summary>
      /// The same pattern as the other raise methods. The argument object e is handed to every
      /// subscriber in turn, so later handlers see any changes earlier handlers made to it.
      /// </summary>
      internal void RaiseOnOnGetCell( object sender, _DAX_UGEvents_OnGetCellEvent e )
      {
         if( this.onGetCell != null )
            this.onGetCell( sender, e );
      }
      internal void RaiseOnOnSetCell( object sender, _DAX_UGEvents_OnSetCellEvent e )
      {
         if( this.onSetCell != null )
            this.onSetCell( sender, e );
      }
      internal void RaiseOnOnCellTypeNotify( object sender, _DAX_UGEvents_OnCellTypeNotifyEvent e )
      {
         if( this.onCellTypeNotify != null )
            this.onCellTypeNotify( sender, e );
      }
      internal void RaiseOnOnEditStart( object sender, _DAX_UGEvents_OnEditStartEvent e )
      {
         if( this.onEditStart != null )
            this.onEditStart( sender, e );
      }
      internal void RaiseOnOnKeyDown( object sender, _DAX_UGEvents_OnKeyDownEvent e )
      {
         if( this.onKeyDown != null )
            this.onKeyDown( sender, e );
      }
      internal void RaiseOnOnEditContinue( object sender, _DAX_UGEvents_OnEditContinueEvent e )
      {
         if( this.onEditContinue != null )
            this.onEditContinue( sender, e );
      }
      internal void RaiseOnOnMenuCommand( object sender, _DAX_UGEvents_OnMenuCommandEvent e )
      {
         if( this.onMenuCommand != null )
            this.onMenuCommand( sender, e );
      }
      internal void RaiseOnOnHint( object sender, _DAX_UGEvents_OnHintEvent e )
      {
         if( this.onHint != null )
            this.onHint( sender, e );
      }
      internal void RaiseOnOnTabSelected( object sender, _DAX_UGEvents_OnTabSelectedEvent e )
      {
         if( this.onTabSelected != null )
            this.onTabSelected( sender, e );
      }
      internal void RaiseOnOnCharDown( object sender, _DAX_UGEvents_OnCharDownEvent e )
      {
         if( this.onCharDown != null )
            this.onCharDown( sender, e );
      }
      internal void RaiseOnOnEditVerify( object sender, _DAX_UGEvents_OnEditVerifyEvent e )
      {
         if( this.onEditVerify != null )
            this.onEditVerify( sender, e );
      }
      internal void RaiseOnOnEditFinish( object sender, _DAX_UGEvents_OnEditFinishEvent e )
      {
         if( this.onEditFinish != null )
            this.onEditFinish( sender, e );
      }
      internal void RaiseOnOnMenuStart( object sender, _DAX_UGEvents_OnMenuStartEvent e )
      {
         if( this.onMenuStart != null )
            this.onMenuStart( sender, e );
      }
      internal void RaiseOnOnOleDragEnter( object sender, _DAX_UGEvents_OnOleDragEnterEvent e )
      {
         if( this.onOleDragEnter != null )
            this.onOleDragEnter( sender, e );
      }
      internal void RaiseOnOnOleDragOver( object sender, _DAX_UGEvents_OnOleDragOverEvent e )
      {
         if( this.onOleDragOver != null )
            this.onOleDragOver( sender, e );
      }
      internal void RaiseOnOnOleDragDrop( object sender, _DAX_UGEvents_OnOleDragDropEvent e )
      {
         if( this.onOleDragDrop != null )
            this.onOleDragDrop( sender, e );
      }
      internal void RaiseOnOnVScrollHint( object sender, _DAX_UGEvents_OnVScrollHintEvent e )
      {
         if( this.onVScrollHint != null )
            this.onVScrollHint( sender, e );
      }
      internal void RaiseOnOnHScrollHint( object sender, _DAX_UGEvents_OnHScrollHintEvent e )
      {
         if( this.onHScrollHint != null )
            this.onHScrollHint( sender, e );
      }
      internal void RaiseOnOnMouseMove( object sender, _DAX_UGEvents_OnMouseMoveEvent e )
      {
         if( this.onMouseMove != null )
            this.onMouseMove( sender, e );
      }
      /// <summary>
      /// Raises the designer's default event with plain EventArgs. Like the other raise methods, it
      /// does nothing when the delegate field is null.
      /// </summary>
      internal void RaiseOnOnSetup( object sender, System.EventArgs e )
      {
         if( this.onSetup != null )
            this.onSetup( sender, e );
      }
      internal void RaiseOnOnSheetSetup( object sender, _DAX_UGEvents_OnSheetSetupEvent e )
      {
         if( this.onSheetSetup != null )
            this.onSheetSetup( sender, e );
      }
      internal void RaiseOnOnHitBottom( object sender, _DAX_UGEvents_OnHitBottomEvent e )
      {
         if( this.onHitBottom != null )
            this.onHitBottom( sender, e );
      }
      internal void RaiseOnOnCanSizeCol( object sender, _DAX_UGEvents_OnCanSizeColEvent e )
      {
         if( this.onCanSizeCol != null )
            this.onCanSizeCol( sender, e );
      }
      internal void RaiseOnOnCanMove( object sender, _DAX_UGEvents_OnCanMoveEvent e )
      {
         if( this.onCanMove != null )
            this.onCanMove( sender, e );
      }
      internal void RaiseOnOnCanViewMove( object sender, _DAX_UGEvents_OnCanViewMoveEvent e )
      {
         if( this.onCanViewMove != null )
            this.onCanViewMove( sender, e );
      }
      internal void RaiseOnOnColSizing( object sender, _DAX_UGEvents_OnColSizingEvent e )
      {
         if( this.onColSizing != null )
            this.onColSizing( sender, e );
      }
      internal void RaiseOnOnColSized( object sender, _DAX_UGEvents_OnColSizedEvent e )
      {
         if( this.onColSized != null )
            this.onColSized( sender, e );
      }
      internal void RaiseOnOnCanSizeRow( object sender, _DAX_UGEvents_OnCanSizeRowEvent e )
      {
         if( this.onCanSizeRow != null )
            this.onCanSizeRow( sender, e );
      }
      internal void RaiseOnOnRowSizing( object sender, _DAX_UGEvents_OnRowSizingEvent e )
      {
         if( this.onRowSizing != null )
            this.onRowSizing( sender, e );
      }
      internal void RaiseOnOnRowSized( object sender, _DAX_UGEvents_OnRowSizedEvent e )
      {
         if( this.onRowSized != null )
            this.onRowSized( sender, e );
      }
      /// <summary>
      /// Reads the delegate field directly rather than going through the synchronized accessors, so
      /// it does not take the instance lock.
      /// </summary>
      internal void RaiseOnOnCanSizeTopHeading( object sender, _DAX_UGEvents_OnCanSizeTopHeadingEvent e )
      {
         if( this.onCanSizeTopHeading != null )
            this.onCanSizeTopHeading( sender, e );
      }
      internal void RaiseOnOnCanSizeSideHeading( object sender, _DAX_UGEvents_OnCanSizeSideHeadingEvent e )
      {
         if( this.onCanSizeSideHeading != null )
            this.onCanSizeSideHeading( sender, e );
      }
      internal void RaiseOnOnTopHdgSizing( object sender, _DAX_UGEvents_OnTopHdgSizingEvent e )
      {
         if( this.onTopHdgSizing != null )
            this.onTopHdgSizing( sender, e );
      }
      internal void RaiseOnOnSideHdgSizing( object sender, _DAX_UGEvents_OnSideHdgSizingEvent e )
      {
         if( this.onSideHdgSizing != null )
            this.onSideHdgSizing( sender, e );
      }
      internal void RaiseOnOnTopHdgSized( object sender, _DAX_UGEvents_OnTopHdgSizedEvent e )
      {
         if( this.onTopHdgSized != null )
            this.onTopHdgSized( sender, e );
      }
      internal void RaiseOnOnSideHdgSized( object sender, _DAX_UGEvents_OnSideHdgSizedEvent e )
      {
         if( this.onSideHdgSized != null )
            this.onSideHdgSized( sender, e );
      }
      internal void RaiseOnOnColChange( object sender, _DAX_UGEvents_OnColChangeEvent e )
      {
         if( this.onColChange != null )
            this.onColChange( sender, e );
      }
      internal void RaiseOnOnRowChange( object sender, _DAX_UGEvents_OnRowChangeEvent e )
      {
         if( this.onRowChange != null )
            this.onRowChange( sender, e );
      }
      internal void RaiseOnOnCellChange( object sender, _DAX_UGEvents_OnCellChangeEvent e )
      {
         if( this.onCellChange != null )
            this.onCellChange( sender, e );
      }
      internal void RaiseOnOnLeftColChange( object sender, _DAX_UGEvents_OnLeftColChangeEvent e )
      {
         if( this.onLeftColChange != null )
            this.onLeftColChange( sender, e );
      }
      internal void RaiseOnOnTopRowChange( object sender, _DAX_UGEvents_OnTopRowChangeEvent e )
      {
         if( this.onTopRowChange != null )
            this.onTopRowChange( sender, e );
      }
      internal void RaiseOnOnLClicked( object sender, _DAX_UGEvents_OnLClickedEvent e )
      {
         if( this.onLClicked != null )
            this.onLClicked( sender, e );
      }
      internal void RaiseOnOnRClicked( object sender, _DAX_UGEvents_OnRClickedEvent e )
      {
         if( this.onRClicked != null )
            this.onRClicked( sender, e );
      }
      internal void RaiseOnOnDClicked( object sender, _DAX_UGEvents_OnDClickedEvent e )
      {
         if( this.onDClicked != null )
            this.onDClicked( sender, e );
      }
      internal void RaiseOnOnTHLClicked( object sender, _DAX_UGEvents_OnTHLClickedEvent e )
      {
         if( this.onTHLClicked != null )
            this.onTHLClicked( sender, e );
      }
      internal void RaiseOnOnTHRClicked( object sender, _DAX_UGEvents_OnTHRClickedEvent e )
      {
         if( this.onTHRClicked != null )
            this.onTHRClicked( sender, e );
      }
      internal void RaiseOnOnTHDClicked( object sender, _DAX_UGEvents_OnTHDClickedEvent e )
      {
         if( this.onTHDClicked != null )
            this.onTHDClicked( sender, e );
      }
      internal void RaiseOnOnSHLClicked( object sender, _DAX_UGEvents_OnSHLClickedEvent e )
      {
         if( this.onSHLClicked != null )
            this.onSHLClicked( sender, e );
      }
      internal void RaiseOnOnSHRClicked( object sender, _DAX_UGEvents_OnSHRClickedEvent e )
      {
         if( this.onSHRClicked != null )
            this.onSHRClicked( sender, e );
      }
      internal void RaiseOnOnSHDClicked( object sender, _DAX_UGEvents_OnSHDClickedEvent e )
      {
         if( this.onSHDClicked != null )
            this.onSHDClicked( sender, e );
      }
      /// <summary>
      /// The last raise method, pairing with the onCBLClicked field declared among the event
      /// fields.
      /// </summary>
      internal void RaiseOnOnCBLClicked( object sender, _DAX_UGEvents_OnCBLClickedEvent e )
      {
         if( this.onCBLClicked != null )
            this.onCBLClicked( sender, e );
      }
   }
}

/*
 * Animates the opacity of Windows Forms windows with a single WinForms timer, as a component that
 * can be placed on a designer surface. Each public fade method records a mode in fFading and the
 * forms to act on, sets the timer interval from Speed and starts the timer. tmAnimate_Tick then
 * steps opacity by FadeIncrement on each tick until the rounded value reaches EndOpacity when
 * rising or StartOpacity when falling, stops the timer and raises the matching completion event.
 * Every mode shares the one timer and fFading, so starting a new fade replaces any fade that is
 * running. FadeIn and Fadeout act on the Form property, which must be set first.
 */
using System;
using System.Drawing;
using System.Windows.Forms;
using System.ComponentModel;
using System.Drawing.Design;

namespace ObdaVia {

	[ToolboxBitmap(typeof(ObdaVia.TGFadeEngine), "FadeEngine.png")]
	[DefaultEvent("FadeInComplete")]
	public class TGFadeEngine : System.ComponentModel.Component {

    #region " Component Designer generated code "

    [System.Diagnostics.DebuggerNonUserCode]
    public TGFadeEngine(System.ComponentModel.IContainer Container) : this() {
      Container.Add(this);
    }

    [System.Diagnostics.DebuggerNonUserCode]
    public TGFadeEngine() {
      // Assigned through the tmAnimate property so that the Tick handler gets attached.
      tmAnimate = new System.Windows.Forms.Timer();
      fFading = Fading.FadingIn;
      bCloseForm = false;
      // The percent and fraction values must agree: EndOpacity 100 is stored as 1f, and
      // StartOpacity 0 relies on iStartOpacity keeping its default of 0f.
      iStartOpacityReturn = 0;
      iEndOpacityReturn = 100;
      iEndOpacity = 1f;
      // A 0.01 step every 1 ms matches the DefaultValue attributes on FadeIncrement and Speed.
      iStep = 0.01f;
      iSpeed = 1;
      //This call is required by the Component Designer.
      InitializeComponent();
    }

    //Component overrides dispose to clean up the component list.
    [System.Diagnostics.DebuggerNonUserCode]
    protected override void Dispose(bool disposing) {
      if (disposing) {
        if (!(components == null)) {
          components.Dispose();
        }
        // The timer is created directly rather than added to components, so it has to be disposed
        // here.
        tmAnimate.Dispose();
      }
      base.Dispose(disposing);
    }

    //Required by the Component Designer
    private System.ComponentModel.IContainer components;

    //NOTE: The following procedure is required by the Component Designer
    //It can be modified using the Component Designer.  Do not modify it
    //using the code editor.
    [System.Diagnostics.DebuggerStepThrough]
    private void InitializeComponent() {
      components = new System.ComponentModel.Container();
    }

    /// <summary>
    /// Swapping the timer moves the Tick subscription from the old timer to the new one; removing
    /// it with a fresh delegate works because delegates compare equal by target and method.
    /// </summary>
    internal virtual System.Windows.Forms.Timer tmAnimate {
      get {
        return _tmAnimate;
      }
      set {
        System.EventHandler TickEventHandler = new System.EventHandler(tmAnimate_Tick);
        if (_tmAnimate != null) {
          _tmAnimate.Tick -= TickEventHandler;
        }
        _tmAnimate = value;
        if (_tmAnimate != null) {
          _tmAnimate.Tick += TickEventHandler;
        }
      }
    }
    private System.Windows.Forms.Timer _tmAnimate;

    //Component starts here.
    public delegate void FadeInCompleteEventHandler();
    public event FadeInCompleteEventHandler FadeInComplete;
    public delegate void FadeOutCompleteEventHandler();
    public event FadeOutCompleteEventHandler FadeOutComplete;
    public delegate void NewFormFadeInCompleteEventHandler();
    public event NewFormFadeInCompleteEventHandler NewFormFadeInComplete;
    public delegate void NewFormFadeOutCompleteEventHandler();
    public event NewFormFadeOutCompleteEventHandler NewFormFadeOutComplete;
    public delegate void StartOpacityChangedEventHandler();
    public event StartOpacityChangedEventHandler StartOpacityChanged;
    public delegate void EndOpacityChangedEventHandler();
    public event EndOpacityChangedEventHandler EndOpacityChanged;
    public delegate void SpeedChangedEventHandler();
    public event SpeedChangedEventHandler SpeedChanged;
    public delegate void FadeIncrementChangedEventHandler();
    public event FadeIncrementChangedEventHandler FadeIncrementChanged;
    public delegate void CrossFadeCompleteEventHandler();
    public event CrossFadeCompleteEventHandler CrossFadeComplete;
    public delegate void FadingInEventHandler();
    public event FadingInEventHandler FadingIn;
    public delegate void FadingOutEventHandler();
    public event FadingOutEventHandler FadingOut;
    public delegate void CrossfadingEventHandler();
    public event CrossfadingEventHandler Crossfading;

    #endregion

    /// <summary>
    /// Selects which branch of tmAnimate_Tick runs, and with it which forms change and which
    /// completion event is raised.
    /// </summary>
    private enum Fading {
      FadingIn,
      FadingOut,
      NewIn,
      NewOut,
      Crossfade
    };
    private Fading fFading;
    private System.Windows.Forms.Form fnewForm;
    private System.Windows.Forms.Form fFadeOutForm;
    private System.Windows.Forms.Form fFadeInForm;
    /// <summary>
    /// Set only by Fadeout and read through Closed; it records that closing was requested, and the
    /// close itself happens when the fade-out finishes.
    /// </summary>
    private bool bCloseForm;

    /// <summary>
    /// Form
    /// </summary>
    /// <remarks>Pass the form to this property before using Fade In and Fade Out</remarks>
    [Category("Settings")]
    public System.Windows.Forms.Form Form {
      get {
        return fForm;
      }
      set {
        fForm = value;
      }
    }
    private System.Windows.Forms.Form fForm;

    /// <summary>
    /// Each opacity is kept twice: the whole percent returned by the getter, and a 0 to 1 fraction
    /// that the tick handler compares against. For example, 35 is kept as 35 and as 0.35.
    /// </summary>
    private int iStartOpacityReturn;
    private float iStartOpacity;
    /// <summary>
    /// StartOpacity
    /// </summary>
    [Category("Settings")]
    [Editor(typeof(integerbarPropertyEditor), typeof(UITypeEditor))]
    public int StartOpacity {
      get {
        return iStartOpacityReturn;
      }
      set {
        // Out-of-range values are clamped, not rejected: -5 becomes 0 and 150 becomes 100.
        if (value < 0) {
          value = 0;
        }
        if (value > 100) {
          value = 100;
        }
        iStartOpacityReturn = value;
        float Opacity = value / 100f;
        // Rounded to two decimals, like the opacity readings in tmAnimate_Tick, so both sides of
        // each comparison use the same precision.
        Opacity = (float)(System.Math.Round(Opacity, 2));
        iStartOpacity = Opacity;
        // Copying the event to a local before the null check means a handler removed in between
        // cannot lead to a call through null.
        StartOpacityChangedEventHandler StartOpacityChangedDelegate = StartOpacityChanged;
        if ((StartOpacityChangedDelegate != null)) {
          StartOpacityChangedDelegate();
        }
      }
    }

    private int iEndOpacityReturn;
    private float iEndOpacity;
    /// <summary>
    /// EndOpacity
    /// </summary>
    [Category("Settings")]
    [Editor(typeof(integerbarPropertyEditor), typeof(UITypeEditor))]
    public int EndOpacity {
      get {
        return iEndOpacityReturn;
      }
      set {
        if (value < 0) {
          value = 0;
        }
        if (value > 100) {
          value = 100;
        }
        iEndOpacityReturn = value;
        float Opacity = value / 100f;
        iEndOpacity = (float)(System.Math.Round(Opacity, 2));
        EndOpacityChangedEventHandler EndOpacityChangedDelegate = EndOpacityChanged;
        if ((EndOpacityChangedDelegate != null)) {
          EndOpacityChangedDelegate();
        }
      }
    }

    private int iSpeed;
    /// <summary>
    /// Speed
    /// </summary>
    [Category("Settings")]
    [System.ComponentModel.DefaultValue(1)]
    public int Speed {
      get {
        return iSpeed;
      }
      set {
        // Speed becomes the timer's Interval in milliseconds, which must be at least 1, so smaller
        // values are raised to 1.
        if (value < 1) {
          value = 1;
        }
        iSpeed = value;
        SpeedChangedEventHandler SpeedChangedDelegate = SpeedChanged;
        if ((SpeedChangedDelegate != null)) {
          SpeedChangedDelegate();
        }
      }
    }

    private float iStep;
    /// <summary>
    /// FadeIncrement
    /// </summary>
    [Category("Settings")]
    [System.ComponentModel.DefaultValue(0.01)]
    public float FadeIncrement {
      get {
        return iStep;
      }
      set {
        // Clamped to the range 0 to 1 and rounded to two decimals, so 0.037 becomes 0.04 and 1.5
        // becomes 1.
        if (value < 0) {
          value = 0;
        }
        if (value > 1) {
          value = 1;
        }
        iStep = (float)System.Math.Round(value, 2);
        FadeIncrementChangedEventHandler FadeIncrementChangedDelegate = FadeIncrementChanged;
        if ((FadeIncrementChangedDelegate != null)) {
          FadeIncrementChangedDelegate();
        }
      }
    }

    /// <summary>
    /// Last rounded opacity read in tmAnimate_Tick; iCurrentFadeInOpacity is used only by the
    /// crossfade, for the incoming form.
    /// </summary>
    private float iCurrentOpacity;
    private float iCurrentFadeInOpacity;
    /// <summary>
    /// Closed
    /// </summary>
    [Browsable(false)]
    public System.Boolean Closed {
      // Reports the close request from the last Fadeout call, even before that fade has finished.
      get {
        return bCloseForm;
      }
    }

    /// <summary>
    /// FadeIn
    /// </summary>
    public void FadeIn() {
      // Does nothing when Form is unset; otherwise the form snaps to StartOpacity before the timer
      // ramps it up.
      if (fForm != null) {
        fFading = Fading.FadingIn;
        fForm.Opacity = iStartOpacity;
        tmAnimate.Interval = Speed;
        tmAnimate.Start();
      }
    }

    /// <summary>
    /// FadeOut
    /// </summary>
    public void Fadeout(System.Boolean CloseForm) {
      // Unlike FadeIn, this does not reset opacity, so the fade starts from whatever opacity the
      // form has now.
      if (fForm != null) {
        bCloseForm = CloseForm;
        fFading = Fading.FadingOut;
        tmAnimate.Interval = Speed;
        tmAnimate.Start();
      }
    }

    /// <summary>
    /// FadeNewFormIn
    /// </summary>
    public void FadeNewFormIn(System.Windows.Forms.Form newForm) {
      fnewForm = newForm;
      fFading = Fading.NewIn;
      // Opacity is set before Show so the form appears already at StartOpacity.
      fnewForm.Opacity = iStartOpacity;
      tmAnimate.Interval = Speed;
      fnewForm.Show();
      tmAnimate.Start();
    }

    /// <summary>
    /// FadeNewFormOut
    /// </summary>
    public void FadeNewFormOut(System.Windows.Forms.Form newForm) {
      // The form is neither shown nor reset; it fades from its current opacity and is hidden at
      // the end.
      fnewForm = newForm;
      fFading = Fading.NewOut;
      tmAnimate.Interval = Speed;
      tmAnimate.Start();
    }

    /// <summary>
    /// Crossfade
    /// </summary>
    public void Crossfade(System.Windows.Forms.Form FadeOutForm, System.Windows.Forms.Form FadeInForm) {
      fFadeOutForm = FadeOutForm;
      fFadeInForm = FadeInForm;
      fFadeInForm.Opacity = iStartOpacity;
      // A manual start position makes Show keep the Location copied from the outgoing form, so the
      // incoming form appears in the same place.
      fFadeInForm.StartPosition = FormStartPosition.Manual;
      fFadeInForm.Location = fFadeOutForm.Location;
      fFadeInForm.Show();
      fFading = Fading.Crossfade;
      tmAnimate.Interval = Speed;
      tmAnimate.Start();
    }

    /// <summary>
    /// Runs once per timer interval and advances only the animation named by fFading; the form
    /// fields it reads must have been set by the method that started that mode.
    /// </summary>
    private void tmAnimate_Tick(System.Object sender, System.EventArgs e) {
      switch (fFading) {
        case Fading.FadingIn:
          // Form.Opacity is a double, so the float step is added in double precision and the
          // result is read back for rounding.
          fForm.Opacity = fForm.Opacity + FadeIncrement;
          FadingInEventHandler FadingInDelegate = FadingIn;
          if ((FadingInDelegate != null)) {
            FadingInDelegate();
          }
          // Rounding to two decimals absorbs drift from repeated addition, so 0.01 added 50 times
          // compares as 0.5.
          iCurrentOpacity = (float)(System.Math.Round(fForm.Opacity, 2));
          // The fade ends on the first step that reaches or passes iEndOpacity, so an end that is
          // not a whole number of steps away still stops it. For example, 0 to 0.5 in steps of
          // 0.03 stops at 0.51.
          if (iCurrentOpacity >= iEndOpacity) {
            tmAnimate.Stop();
            FadeInCompleteEventHandler FadeInCompleteDelegate = FadeInComplete;
            if ((FadeInCompleteDelegate != null)) {
              FadeInCompleteDelegate();
            }
          }
          break;
        case Fading.FadingOut:
          fForm.Opacity = fForm.Opacity - FadeIncrement;
          FadingOutEventHandler FadingOutDelegate = FadingOut;
          if ((FadingOutDelegate != null)) {
            FadingOutDelegate();
          }
          iCurrentOpacity = (float)(System.Math.Round(fForm.Opacity, 2));
          // Fade-out ends when opacity comes back to or below StartOpacity, not to zero. With a
          // start of 0.2, the form stops at 0.2 and is closed there if bCloseForm is set.
          if (iCurrentOpacity <= iStartOpacity) {
            tmAnimate.Stop();
            if (bCloseForm) {
              fForm.Close();
            }
            FadeOutCompleteEventHandler FadeOutCompleteDelegate = FadeOutComplete;
            if ((FadeOutCompleteDelegate != null)) {
              FadeOutCompleteDelegate();
            }
          }
          break;
        case Fading.NewIn:
          fnewForm.Opacity = fnewForm.Opacity + FadeIncrement;
          // Switch sections share one scope, so the local declared under FadingIn is reused here;
          // a new-form fade raises the same FadingIn event as FadeIn.
          FadingInDelegate = FadingIn;
          if ((FadingInDelegate != null)) {
            FadingInDelegate();
          }
          iCurrentOpacity = (float)(System.Math.Round(fnewForm.Opacity, 2));
          if (iCurrentOpacity >= iEndOpacity) {
            tmAnimate.Stop();
            NewFormFadeInCompleteEventHandler NewFormFadeInCompleteDelegate = NewFormFadeInComplete;
            if ((NewFormFadeInCompleteDelegate != null)) {
              NewFormFadeInCompleteDelegate();
            }
          }
          break;
        case Fading.NewOut:
          fnewForm.Opacity = fnewForm.Opacity - FadeIncrement;
          // Reuses the FadingOut local from the earlier section, so a new-form fade-out raises the
          // same FadingOut event as Fadeout.
          FadingOutDelegate = FadingOut;
          if ((FadingOutDelegate != null)) {
            FadingOutDelegate();
          }
          iCurrentOpacity = (float)(System.Math.Round(fnewForm.Opacity, 2));
          if (iCurrentOpacity <= iStartOpacity) {
            tmAnimate.Stop();
            // The form is hidden, not closed, so the form object is left intact.
            fnewForm.Hide();
            NewFormFadeOutCompleteEventHandler NewFormFadeOutCompleteDelegate = NewFormFadeOutComplete;
            if ((NewFormFadeOutCompleteDelegate != null)) {
              NewFormFadeOutCompleteDelegate();
            }
          }
          break;
        case Fading.Crossfade:
          fFadeOutForm.Opacity = fFadeOutForm.Opacity - FadeIncrement;
          fFadeInForm.Opacity = fFadeInForm.Opacity + FadeIncrement;
          CrossfadingEventHandler CrossfadingDelegate = Crossfading;
          if ((CrossfadingDelegate != null)) {
            CrossfadingDelegate();
          }
          iCurrentOpacity = (float)(System.Math.Round(fFadeOutForm.Opacity, 2));
          iCurrentFadeInOpacity = (float)(System.Math.Round(fFadeInForm.Opacity, 2));
          // Stops when either form reaches its bound. With StartOpacity 0, EndOpacity 100 and a
          // step of 0.1, an outgoing form that began at 0.8 reaches 0 after 8 ticks, ending the
          // crossfade with the incoming form at 0.8.
          if (iCurrentOpacity <= iStartOpacity | iCurrentFadeInOpacity >= iEndOpacity) {
            tmAnimate.Stop();
            // Only the outgoing form is hidden; the incoming form stays shown at its last opacity.
            fFadeOutForm.Hide();
            CrossFadeCompleteEventHandler CrossFadeCompleteDelegate = CrossFadeComplete;
            if ((CrossFadeCompleteDelegate != null)) {
              CrossFadeCompleteDelegate();
            }
          }
          break;
      }
    }
  }

}

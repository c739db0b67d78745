namespace AxQuataLia {
    
    
    /// <summary>
    /// Event delegate for ((<see cref="T:AxQuataLia.AxUG1" />)).OnGetCell
    /// </summary>
    public delegate void _DAX_UGEvents_OnGetCellEventHandler(object sender, AxQuataLia._DAX_UGEvents_OnGetCellEvent e);
    
    /// <summary>
    /// Event delegate for ((<see cref="T:AxQuataLia.AxUG1" />)).OnHScrollHint
    /// </summary>
    public delegate void _DAX_UGEvents_OnHScrollHintEventHandler(object sender, AxQuataLia._DAX_UGEvents_OnHScrollHintEvent e);
    
    /// <summary>
    /// Event delegate for ((<see cref="T:AxQuataLia.AxUG1" />)).OnHint
    /// </summary>
    public delegate void _DAX_UGEvents_OnHintEventHandler(object sender, AxQuataLia._DAX_UGEvents_OnHintEvent e);
    
    /// <summary>
    /// Event delegate for ((<see cref="T:AxQuataLia.AxUG1" />)).OnHitBottom
    /// </summary>
    public delegate void _DAX_UGEvents_OnHitBottomEventHandler(object sender, AxQuataLia._DAX_UGEvents_OnHitBottomEvent e);
    
    /// <summary>
    /// Event delegate for ((<see cref="T:AxQuataLia.AxUG1" />)).OnKeyDown
    /// </summary>
    public delegate void _DAX_UGEvents_OnKeyDownEventHandler(object sender, AxQuataLia._DAX_UGEvents_OnKeyDownEvent e);
    
    /// <summary>
    /// Event delegate for ((<see cref="T:AxQuataLia.AxUG1" />)).OnLClicked
    /// </summary>
    public delegate void _DAX_UGEvents_OnLClickedEventHandler(object sender, AxQuataLia._DAX_UGEvents_OnLClickedEvent e);
    
    /// <summary>
    /// Event delegate for ((<see cref="T:AxQuataLia.AxUG1" />)).OnLeftColChange
    /// </summary>
    public delegate void _DAX_UGEvents_OnLeftColChangeEventHandler(object sender, AxQuataLia._DAX_UGEvents_OnLeftColChangeEvent e);
    
    /// <summary>
    /// Event delegate for ((<see cref="T:AxQuataLia.AxUG1" />)).OnMenuCommand
    /// </summary>
    public delegate void _DAX_UGEvents_OnMenuCommandEventHandler(object sender, AxQuataLia._DAX_UGEvents_OnMenuCommandEvent e);
    
    /// <summary>
    /// Event delegate for ((<see cref="T:AxQuataLia.AxUG1" />)).OnMenuStart
    /// </summary>
    public delegate void _DAX_UGEvents_OnMenuStartEventHandler(object sender, AxQuataLia._DAX_UGEvents_OnMenuStartEvent e);
    
    /// <summary>
    /// Event delegate for ((<see cref="T:AxQuataLia.AxUG1" />)).OnMouseMove
    /// </summary>
    public delegate void _DAX_UGEvents_OnMouseMoveEventHandler(object sender, AxQuataLia._DAX_UGEvents_OnMouseMoveEvent e);
    
    /// <summary>
    /// Event delegate for ((<see cref="T:AxQuataLia.AxUG1" />)).OnOleDragDrop
    /// </summary>
    public delegate void _DAX_UGEvents_OnOleDragDropEventHandler(object sender, AxQuataLia._DAX_UGEvents_OnOleDragDropEvent e);
    
    /// <summary>
    /// Event delegate for ((<see cref="T:AxQuataLia.AxUG1" />)).OnOleDragEnter
    /// </summary>
    public delegate void _DAX_UGEvents_OnOleDragEnterEventHandler(object sender, AxQuataLia._DAX_UGEvents_OnOleDragEnterEvent e);
    
    /// <summary>
    /// Event delegate for ((<see cref="T:AxQuataLia.AxUG1" />)).OnOleDragOver
    /// </summary>
    public delegate void _DAX_UGEvents_OnOleDragOverEventHandler(object sender, AxQuataLia._DAX_UGEvents_OnOleDragOverEvent e);
    
    /// <summary>
    /// Event delegate for ((<see cref="T:AxQuataLia.AxUG1" />)).OnRClicked
    /// </summary>
    public delegate void _DAX_UGEvents_OnRClickedEventHandler(object sender, AxQuataLia._DAX_UGEvents_OnRClickedEvent e);
    
    /// <summary>
    /// Event delegate for ((<see cref="T:AxQuataLia.AxUG1" />)).OnRowChange
    /// </summary>
    public delegate void _DAX_UGEvents_OnRowChangeEventHandler(object sender, AxQuataLia._DAX_UGEvents_OnRowChangeEvent e);
    
    /// <summary>
    /// Event delegate for ((<see cref="T:AxQuataLia.AxUG1" />)).OnRowSized
    /// </summary>
    public delegate void _DAX_UGEvents_OnRowSizedEventHandler(object sender, AxQuataLia._DAX_UGEvents_OnRowSizedEvent e);
    
    /// <summary>
    /// Event delegate for ((<see cref="T:AxQuataLia.AxUG1" />)).OnRowSizing
    /// </summary>
    public delegate void _DAX_UGEvents_OnRowSizingEventHandler(object sender, AxQuataLia._DAX_UGEvents_OnRowSizingEvent e);
    
    /// <summary>
    /// Event delegate for ((<see cref="T:AxQuataLia.AxUG1" />)).OnSHDClicked
    /// </summary>
    public delegate void _DAX_UGEvents_OnSHDClickedEventHandler(object sender, AxQuataLia._DAX_UGEvents_OnSHDClickedEvent e);
    
    /// <summary>
    /// Event delegate for ((<see cref="T:AxQuataLia.AxUG1" />)).OnSHLClicked
    /// </summary>
    public delegate void _DAX_UGEvents_OnSHLClickedEventHandler(object sender, AxQuataLia._DAX_UGEvents_OnSHLClickedEvent e);
    
    /// <summary>
    /// Event delegate for ((<see cref="T:AxQuataLia.AxUG1" />)).OnSHRClicked
    /// </summary>
    public delegate void _DAX_UGEvents_OnSHRClickedEventHandler(object sender, AxQuataLia._DAX_UGEvents_OnSHRClickedEvent e);
    
    /// <summary>
    /// Event delegate for ((<see cref="T:AxQuataLia.AxUG1" />)).OnSetCell
    /// </summary>
    public delegate void _DAX_UGEvents_OnSetCellEventHandler(object sender, AxQuataLia._DAX_UGEvents_OnSetCellEvent e);
    
    /// <summary>
    /// Event delegate for ((<see cref="T:AxQuataLia.AxUG1" />)).OnSheetSetup
    /// </summary>
    public delegate void _DAX_UGEvents_OnSheetSetupEventHandler(object sender, AxQuataLia._DAX_UGEvents_OnSheetSetupEvent e);
    
    /// <summary>
    /// Event delegate for ((<see cref="T:AxQuataLia.AxUG1" />)).OnSideHdgSized
    /// </summary>
    public delegate void _DAX_UGEvents_OnSideHdgSizedEventHandler(object sender, AxQuataLia._DAX_UGEvents_OnSideHdgSizedEvent e);
    
    /// <summary>
    /// Event delegate for ((<see cref="T:AxQuataLia.AxUG1" />)).OnSideHdgSizing
    /// </summary>
    public delegate void _DAX_UGEvents_OnSideHdgSizingEventHandler(object sender, AxQuataLia._DAX_UGEvents_OnSideHdgSizingEvent e);
    
    /// <summary>
    /// Event delegate for ((<see cref="T:AxQuataLia.AxUG1" />)).OnTHDClicked
    /// </summary>
    public delegate void _DAX_UGEvents_OnTHDClickedEventHandler(object sender, AxQuataLia._DAX_UGEvents_OnTHDClickedEvent e);
    
    /// <summary>
    /// Event delegate for ((<see cref="T:AxQuataLia.AxUG1" />)).OnTHLClicked
    /// </summary>
    public delegate void _DAX_UGEvents_OnTHLClickedEventHandler(object sender, AxQuataLia._DAX_UGEvents_OnTHLClickedEvent e);
    
    /// <summary>
    /// Event delegate for ((<see cref="T:AxQuataLia.AxUG1" />)).OnTHRClicked
    /// </summary>
    public delegate void _DAX_UGEvents_OnTHRClickedEventHandler(object sender, AxQuataLia._DAX_UGEvents_OnTHRClickedEvent e);
    
    /// <summary>
    /// Event delegate for ((<see cref="T:AxQuataLia.AxUG1" />)).OnTabSelected
    /// </summary>
    public delegate void _DAX_UGEvents_OnTabSelectedEventHandler(object sender, AxQuataLia._DAX_UGEvents_OnTabSelectedEvent e);
    
    /// <summary>
    /// Event delegate for ((<see cref="T:AxQuataLia.AxUG1" />)).OnTopHdgSized
    /// </summary>
    public delegate void _DAX_UGEvents_OnTopHdgSizedEventHandler(object sender, AxQuataLia._DAX_UGEvents_OnTopHdgSizedEvent e);
    
    /// <summary>
    /// Event delegate for ((<see cref="T:AxQuataLia.AxUG1" />)).OnTopHdgSizing
    /// </summary>
    public delegate void _DAX_UGEvents_OnTopHdgSizingEventHandler(object sender, AxQuataLia._DAX_UGEvents_OnTopHdgSizingEvent e);
    
    /// <summary>
    /// Event delegate for ((<see cref="T:AxQuataLia.AxUG1" />)).OnTopRowChange
    /// </summary>
    public delegate void _DAX_UGEvents_OnTopRowChangeEventHandler(object sender, AxQuataLia._DAX_UGEvents_OnTopRowChangeEvent e);
    /// <summary>
    /// Event delegate for ((<see cref="T:AxQuataLia.AxUG1" />)).OnVScrollHint
    /// </summary>
    public delegate void _DAX_UGEvents_OnVScrollHintEventHandler(object sender, AxQuataLia._DAX_UGEvents_OnVScrollHintEvent e);
}

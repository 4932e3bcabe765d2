namespace isAnalogLibrary
{
    using System.Runtime.InteropServices;

    /// <summary>
    /// The LED bar's event interface and its delegates, in the signatures of its sink helper. No
    /// file holds this interface's IID or DispIds; on Windows they must be the control's.
    /// </summary>
    [InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    public interface IiLedBarXEvents
    {
        void OnPositionChange();
        void OnCurrentMaxChange();
        void OnCurrentMinChange();
        void OnClick();
        void OnDblClick();
        void OnMouseDown([In] short Button, [In] short Shift, [In] int X, [In] int Y);
        void OnMouseMove([In] short Shift, [In] int X, [In] int Y);
        void OnMouseUp([In] short Button, [In] short Shift, [In] int X, [In] int Y);
        void OnPositionOverMax();
        void OnPositionUnderMin();
        void OnPositionOverLimit([In] int LimitIndex);
        void OnPositionUnderLimit([In] int LimitIndex);
        void OnNewOPCData([In] int Index);
        void OnBeforeNewOPCData([In] int Index, [In, Out, MarshalAs(UnmanagedType.Struct)] ref object Data);
        void OnKeyPress([In, Out] ref short Key);
        void OnKeyDown([In, Out] ref short Key, [In] short Shift);
        void OnKeyUp([In, Out] ref short Key, [In] short Shift);
    }

    [ComVisible(false)]
    public delegate void IiLedBarXEvents_OnPositionChangeEventHandler();

    [ComVisible(false)]
    public delegate void IiLedBarXEvents_OnCurrentMaxChangeEventHandler();

    [ComVisible(false)]
    public delegate void IiLedBarXEvents_OnCurrentMinChangeEventHandler();

    [ComVisible(false)]
    public delegate void IiLedBarXEvents_OnClickEventHandler();

    [ComVisible(false)]
    public delegate void IiLedBarXEvents_OnDblClickEventHandler();

    [ComVisible(false)]
    public delegate void IiLedBarXEvents_OnMouseDownEventHandler([In] short Button, [In] short Shift, [In] int X, [In] int Y);

    [ComVisible(false)]
    public delegate void IiLedBarXEvents_OnMouseMoveEventHandler([In] short Shift, [In] int X, [In] int Y);

    [ComVisible(false)]
    public delegate void IiLedBarXEvents_OnMouseUpEventHandler([In] short Button, [In] short Shift, [In] int X, [In] int Y);

    [ComVisible(false)]
    public delegate void IiLedBarXEvents_OnPositionOverMaxEventHandler();

    [ComVisible(false)]
    public delegate void IiLedBarXEvents_OnPositionUnderMinEventHandler();

    [ComVisible(false)]
    public delegate void IiLedBarXEvents_OnPositionOverLimitEventHandler([In] int LimitIndex);

    [ComVisible(false)]
    public delegate void IiLedBarXEvents_OnPositionUnderLimitEventHandler([In] int LimitIndex);

    [ComVisible(false)]
    public delegate void IiLedBarXEvents_OnNewOPCDataEventHandler([In] int Index);

    [ComVisible(false)]
    public delegate void IiLedBarXEvents_OnBeforeNewOPCDataEventHandler([In] int Index, [In, Out, MarshalAs(UnmanagedType.Struct)] ref object Data);

    [ComVisible(false)]
    public delegate void IiLedBarXEvents_OnKeyPressEventHandler([In, Out] ref short Key);

    [ComVisible(false)]
    public delegate void IiLedBarXEvents_OnKeyDownEventHandler([In, Out] ref short Key, [In] short Shift);

    [ComVisible(false)]
    public delegate void IiLedBarXEvents_OnKeyUpEventHandler([In, Out] ref short Key, [In] short Shift);
}

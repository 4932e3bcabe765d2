namespace isAnalogLibrary
{
    using System.Runtime.InteropServices;

    /// <summary>
    /// The angular gauge's event interface and its delegates, in the signatures of its sink helper. No
    /// file holds this interface's IID or DispIds; on Windows they must be the control's.
    /// </summary>
    [InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    public interface IiAngularGaugeXEvents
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
        void OnCustomizeTickLabel([In] int Index, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string DisplayText);
        void OnPositionOverLimit([In] int LimitIndex);
        void OnPositionUnderLimit([In] int LimitIndex);
        void OnNewOPCData([In] int Index);
        void OnBeforeNewOPCData([In] int Index, [In, Out, MarshalAs(UnmanagedType.Struct)] ref object Data);
        void OnKeyPress([In, Out] ref short Key);
        void OnKeyDown([In, Out] ref short Key, [In] short Shift);
        void OnKeyUp([In, Out] ref short Key, [In] short Shift);
        void OnClickPointer([In] int Index);
    }

    [ComVisible(false)]
    public delegate void IiAngularGaugeXEvents_OnPositionChangeEventHandler();

    [ComVisible(false)]
    public delegate void IiAngularGaugeXEvents_OnCurrentMaxChangeEventHandler();

    [ComVisible(false)]
    public delegate void IiAngularGaugeXEvents_OnCurrentMinChangeEventHandler();

    [ComVisible(false)]
    public delegate void IiAngularGaugeXEvents_OnClickEventHandler();

    [ComVisible(false)]
    public delegate void IiAngularGaugeXEvents_OnDblClickEventHandler();

    [ComVisible(false)]
    public delegate void IiAngularGaugeXEvents_OnMouseDownEventHandler([In] short Button, [In] short Shift, [In] int X, [In] int Y);

    [ComVisible(false)]
    public delegate void IiAngularGaugeXEvents_OnMouseMoveEventHandler([In] short Shift, [In] int X, [In] int Y);

    [ComVisible(false)]
    public delegate void IiAngularGaugeXEvents_OnMouseUpEventHandler([In] short Button, [In] short Shift, [In] int X, [In] int Y);

    [ComVisible(false)]
    public delegate void IiAngularGaugeXEvents_OnPositionOverMaxEventHandler();

    [ComVisible(false)]
    public delegate void IiAngularGaugeXEvents_OnPositionUnderMinEventHandler();

    [ComVisible(false)]
    public delegate void IiAngularGaugeXEvents_OnCustomizeTickLabelEventHandler([In] int Index, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string DisplayText);

    [ComVisible(false)]
    public delegate void IiAngularGaugeXEvents_OnPositionOverLimitEventHandler([In] int LimitIndex);

    [ComVisible(false)]
    public delegate void IiAngularGaugeXEvents_OnPositionUnderLimitEventHandler([In] int LimitIndex);

    [ComVisible(false)]
    public delegate void IiAngularGaugeXEvents_OnNewOPCDataEventHandler([In] int Index);

    [ComVisible(false)]
    public delegate void IiAngularGaugeXEvents_OnBeforeNewOPCDataEventHandler([In] int Index, [In, Out, MarshalAs(UnmanagedType.Struct)] ref object Data);

    [ComVisible(false)]
    public delegate void IiAngularGaugeXEvents_OnKeyPressEventHandler([In, Out] ref short Key);

    [ComVisible(false)]
    public delegate void IiAngularGaugeXEvents_OnKeyDownEventHandler([In, Out] ref short Key, [In] short Shift);

    [ComVisible(false)]
    public delegate void IiAngularGaugeXEvents_OnKeyUpEventHandler([In, Out] ref short Key, [In] short Shift);

    [ComVisible(false)]
    public delegate void IiAngularGaugeXEvents_OnClickPointerEventHandler([In] int Index);
}

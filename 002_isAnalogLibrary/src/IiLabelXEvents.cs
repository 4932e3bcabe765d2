namespace isAnalogLibrary
{
    using System.Runtime.InteropServices;

    /// <summary>
    /// The label's event interface: its IID is the one the provider's Init asks the control for. The
    /// signatures are those the label's family of controls uses; no file holds the label's DispIds.
    /// </summary>
    [ComImport, Guid("908F8F03-9A28-4FAC-9903-D3DBFC40CCF3"), InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    public interface IiLabelXEvents
    {
        void OnClick();
        void OnDblClick();
        void OnMouseDown([In] short Button, [In] short Shift, [In] int X, [In] int Y);
        void OnMouseMove([In] short Shift, [In] int X, [In] int Y);
        void OnMouseUp([In] short Button, [In] short Shift, [In] int X, [In] int Y);
        void OnNewOPCData([In] int Index);
        void OnBeforeNewOPCData([In] int Index, [In, Out, MarshalAs(UnmanagedType.Struct)] ref object Data);
        void OnKeyPress([In, Out] ref short Key);
        void OnKeyDown([In, Out] ref short Key, [In] short Shift);
        void OnKeyUp([In, Out] ref short Key, [In] short Shift);
    }

    [ComVisible(false)]
    public delegate void IiLabelXEvents_OnClickEventHandler();

    [ComVisible(false)]
    public delegate void IiLabelXEvents_OnDblClickEventHandler();

    [ComVisible(false)]
    public delegate void IiLabelXEvents_OnMouseDownEventHandler([In] short Button, [In] short Shift, [In] int X, [In] int Y);

    [ComVisible(false)]
    public delegate void IiLabelXEvents_OnMouseMoveEventHandler([In] short Shift, [In] int X, [In] int Y);

    [ComVisible(false)]
    public delegate void IiLabelXEvents_OnMouseUpEventHandler([In] short Button, [In] short Shift, [In] int X, [In] int Y);

    [ComVisible(false)]
    public delegate void IiLabelXEvents_OnNewOPCDataEventHandler([In] int Index);

    [ComVisible(false)]
    public delegate void IiLabelXEvents_OnBeforeNewOPCDataEventHandler([In] int Index, [In, Out, MarshalAs(UnmanagedType.Struct)] ref object Data);

    [ComVisible(false)]
    public delegate void IiLabelXEvents_OnKeyPressEventHandler([In, Out] ref short Key);

    [ComVisible(false)]
    public delegate void IiLabelXEvents_OnKeyDownEventHandler([In, Out] ref short Key, [In] short Shift);

    [ComVisible(false)]
    public delegate void IiLabelXEvents_OnKeyUpEventHandler([In, Out] ref short Key, [In] short Shift);

    /// <summary>
    /// The label's events for managed callers. ComEventInterface names the provider that the runtime
    /// creates, handing it the control, when a caller first subscribes.
    /// </summary>
    [ComVisible(false), ComEventInterface(typeof(IiLabelXEvents), typeof(IiLabelXEvents_EventProvider))]
    public interface IiLabelXEvents_Event
    {
        event IiLabelXEvents_OnClickEventHandler OnClick;
        event IiLabelXEvents_OnDblClickEventHandler OnDblClick;
        event IiLabelXEvents_OnMouseDownEventHandler OnMouseDown;
        event IiLabelXEvents_OnMouseMoveEventHandler OnMouseMove;
        event IiLabelXEvents_OnMouseUpEventHandler OnMouseUp;
        event IiLabelXEvents_OnNewOPCDataEventHandler OnNewOPCData;
        event IiLabelXEvents_OnBeforeNewOPCDataEventHandler OnBeforeNewOPCData;
        event IiLabelXEvents_OnKeyPressEventHandler OnKeyPress;
        event IiLabelXEvents_OnKeyDownEventHandler OnKeyDown;
        event IiLabelXEvents_OnKeyUpEventHandler OnKeyUp;
    }

    /// <summary>
    /// Advised on the label's connection point by the provider, one helper per handler; each event
    /// goes to the one delegate field set on it and is dropped when that field is null.
    /// </summary>
    [ClassInterface(ClassInterfaceType.None), TypeLibType(TypeLibTypeFlags.FHidden)]
    public sealed class IiLabelXEvents_SinkHelper : IiLabelXEvents
    {
        public IiLabelXEvents_OnClickEventHandler m_OnClickDelegate;
        public IiLabelXEvents_OnDblClickEventHandler m_OnDblClickDelegate;
        public IiLabelXEvents_OnMouseDownEventHandler m_OnMouseDownDelegate;
        public IiLabelXEvents_OnMouseMoveEventHandler m_OnMouseMoveDelegate;
        public IiLabelXEvents_OnMouseUpEventHandler m_OnMouseUpDelegate;
        public IiLabelXEvents_OnNewOPCDataEventHandler m_OnNewOPCDataDelegate;
        public IiLabelXEvents_OnBeforeNewOPCDataEventHandler m_OnBeforeNewOPCDataDelegate;
        public IiLabelXEvents_OnKeyPressEventHandler m_OnKeyPressDelegate;
        public IiLabelXEvents_OnKeyDownEventHandler m_OnKeyDownDelegate;
        public IiLabelXEvents_OnKeyUpEventHandler m_OnKeyUpDelegate;
        public int m_dwCookie;

        public void OnClick()
        {
            if (m_OnClickDelegate != null)
            {
                m_OnClickDelegate();
            }
        }

        public void OnDblClick()
        {
            if (m_OnDblClickDelegate != null)
            {
                m_OnDblClickDelegate();
            }
        }

        public void OnMouseDown(short Button, short Shift, int X, int Y)
        {
            if (m_OnMouseDownDelegate != null)
            {
                m_OnMouseDownDelegate(Button, Shift, X, Y);
            }
        }

        public void OnMouseMove(short Shift, int X, int Y)
        {
            if (m_OnMouseMoveDelegate != null)
            {
                m_OnMouseMoveDelegate(Shift, X, Y);
            }
        }

        public void OnMouseUp(short Button, short Shift, int X, int Y)
        {
            if (m_OnMouseUpDelegate != null)
            {
                m_OnMouseUpDelegate(Button, Shift, X, Y);
            }
        }

        public void OnNewOPCData(int Index)
        {
            if (m_OnNewOPCDataDelegate != null)
            {
                m_OnNewOPCDataDelegate(Index);
            }
        }

        public void OnBeforeNewOPCData(int Index, ref object Data)
        {
            if (m_OnBeforeNewOPCDataDelegate != null)
            {
                m_OnBeforeNewOPCDataDelegate(Index, ref Data);
            }
        }

        public void OnKeyPress(ref short Key)
        {
            if (m_OnKeyPressDelegate != null)
            {
                m_OnKeyPressDelegate(ref Key);
            }
        }

        public void OnKeyDown(ref short Key, short Shift)
        {
            if (m_OnKeyDownDelegate != null)
            {
                m_OnKeyDownDelegate(ref Key, Shift);
            }
        }

        public void OnKeyUp(ref short Key, short Shift)
        {
            if (m_OnKeyUpDelegate != null)
            {
                m_OnKeyUpDelegate(ref Key, Shift);
            }
        }

        internal IiLabelXEvents_SinkHelper()
        {
        }
    }
}

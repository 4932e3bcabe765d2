/*
 * Receives calls on the IiLedSpiralXEvents interface and forwards each one to a matching public
 * delegate field. Managed code handles the spiral control's events by assigning those fields. Each
 * method checks its own field and calls the delegate with the same arguments, or drops the call
 * when the field is null. Parameters passed by ref let a handler change a value that then flows
 * back to the caller of the interface method.
 */
namespace isAnalogLibrary
{
    using System.Runtime.InteropServices;

    /// <summary>
    /// With ClassInterfaceType.None no class interface is generated for COM clients, so they reach
    /// this object only through IiLedSpiralXEvents. FHidden marks the type hidden in the type
    /// library.
    /// </summary>
    [ClassInterface(ClassInterfaceType.None)]
    [TypeLibType(TypeLibTypeFlags.FHidden)]
    public sealed class IiLedSpiralXEvents_SinkHelper : IiLedSpiralXEvents
    {
        /// <summary>
        /// Public int that starts at 0. Nothing in this class reads or writes it after
        /// construction, so its meaning is set by whoever uses the sink.
        /// </summary>
        public int m_dwCookie;
        /// <summary>
        /// There is one delegate field per event. Assigning a field replaces the previous handler
        /// unless the caller combines delegates itself.
        /// </summary>
        public IiLedSpiralXEvents_OnPositionChangeEventHandler m_OnPositionChangeDelegate;
        public IiLedSpiralXEvents_OnCurrentMaxChangeEventHandler m_OnCurrentMaxChangeDelegate;
        public IiLedSpiralXEvents_OnCurrentMinChangeEventHandler m_OnCurrentMinChangeDelegate;
        public IiLedSpiralXEvents_OnClickEventHandler m_OnClickDelegate;
        public IiLedSpiralXEvents_OnDblClickEventHandler m_OnDblClickDelegate;
        public IiLedSpiralXEvents_OnMouseDownEventHandler m_OnMouseDownDelegate;
        public IiLedSpiralXEvents_OnMouseMoveEventHandler m_OnMouseMoveDelegate;
        public IiLedSpiralXEvents_OnMouseUpEventHandler m_OnMouseUpDelegate;
        public IiLedSpiralXEvents_OnPositionOverMaxEventHandler m_OnPositionOverMaxDelegate;
        public IiLedSpiralXEvents_OnPositionUnderMinEventHandler m_OnPositionUnderMinDelegate;
        public IiLedSpiralXEvents_OnPositionOverLimitEventHandler m_OnPositionOverLimitDelegate;
        public IiLedSpiralXEvents_OnPositionUnderLimitEventHandler m_OnPositionUnderLimitDelegate;
        public IiLedSpiralXEvents_OnNewOPCDataEventHandler m_OnNewOPCDataDelegate;
        public IiLedSpiralXEvents_OnBeforeNewOPCDataEventHandler m_OnBeforeNewOPCDataDelegate;
        public IiLedSpiralXEvents_OnKeyPressEventHandler m_OnKeyPressDelegate;
        public IiLedSpiralXEvents_OnKeyDownEventHandler m_OnKeyDownDelegate;
        public IiLedSpiralXEvents_OnKeyUpEventHandler m_OnKeyUpDelegate;             
    
        /// <summary>
        /// Being internal, only code in this assembly can create sinks. It explicitly sets the
        /// cookie to 0 and every handler to null, the same values the fields would have by default.
        /// </summary>
        internal IiLedSpiralXEvents_SinkHelper() : base()
        {
            this.m_dwCookie = 0;
            this.m_OnPositionChangeDelegate = null;
            this.m_OnCurrentMaxChangeDelegate = null;
            this.m_OnCurrentMinChangeDelegate = null;
            this.m_OnClickDelegate = null;
            this.m_OnDblClickDelegate = null;
            this.m_OnMouseDownDelegate = null;
            this.m_OnMouseMoveDelegate = null;
            this.m_OnMouseUpDelegate = null;
            this.m_OnPositionOverMaxDelegate = null;
            this.m_OnPositionUnderMinDelegate = null;
            this.m_OnPositionOverLimitDelegate = null;
            this.m_OnPositionUnderLimitDelegate = null;
            this.m_OnNewOPCDataDelegate = null;
            this.m_OnBeforeNewOPCDataDelegate = null;
            this.m_OnKeyPressDelegate = null;
            this.m_OnKeyDownDelegate = null;
            this.m_OnKeyUpDelegate = null;
        }

        /// <summary>
        /// Every method below follows this pattern: a null field means no subscriber, and the event
        /// is ignored rather than throwing.
        /// </summary>
        public void OnPositionChange()
        {
            if (this.m_OnPositionChangeDelegate != null)
            {
                this.m_OnPositionChangeDelegate();
                return;
            }
        }

        public void OnCurrentMaxChange()
        {
            if (this.m_OnCurrentMaxChangeDelegate != null)
            {
                this.m_OnCurrentMaxChangeDelegate();
                return;
            }
        }

        public void OnCurrentMinChange()
        {
            if (this.m_OnCurrentMinChangeDelegate != null)
            {
                this.m_OnCurrentMinChangeDelegate();
                return;
            }
        }

        public void OnClick()
        {
            if (this.m_OnClickDelegate != null)
            {
                this.m_OnClickDelegate();
                return;
            }
        }

        public void OnDblClick()
        {
            if (this.m_OnDblClickDelegate != null)
            {
                this.m_OnDblClickDelegate();
                return;
            }
        }

        /// <summary>
        /// Button, Shift, x and y are passed through unchanged, with no conversion or filtering.
        /// </summary>
        public void OnMouseDown(short Button, short Shift, int x, int y)
        {
            if (this.m_OnMouseDownDelegate != null)
            {
                this.m_OnMouseDownDelegate(Button, Shift, x, y);
                return;
            }
        }

        /// <summary>
        /// Unlike mouse down and up, the mouse-move handler gets no Shift value, only Button and
        /// the coordinates.
        /// </summary>
        public void OnMouseMove(short Button, int x, int y)
        {
            if (this.m_OnMouseMoveDelegate != null)
            {
                this.m_OnMouseMoveDelegate(Button, x, y);
                return;
            }
        }

        public void OnMouseUp(short Button, short Shift, int x, int y)
        {
            if (this.m_OnMouseUpDelegate != null)
            {
                this.m_OnMouseUpDelegate(Button, Shift, x, y);
                return;
            }
        }

        public void OnPositionOverMax()
        {
            if (this.m_OnPositionOverMaxDelegate != null)
            {
                this.m_OnPositionOverMaxDelegate();
                return;
            }
        }

        public void OnPositionUnderMin()
        {
            if (this.m_OnPositionUnderMinDelegate != null)
            {
                this.m_OnPositionUnderMinDelegate();
                return;
            }
        }

        /// <summary>
        /// Position is forwarded as given. The limit events carry it, while the over-max and
        /// under-min events above carry no arguments.
        /// </summary>
        public void OnPositionOverLimit(int Position)
        {
            if (this.m_OnPositionOverLimitDelegate != null)
            {
                this.m_OnPositionOverLimitDelegate(Position);
                return;
            }
        }

        public void OnPositionUnderLimit(int Position)
        {
            if (this.m_OnPositionUnderLimitDelegate != null)
            {
                this.m_OnPositionUnderLimitDelegate(Position);
                return;
            }
        }

        public void OnNewOPCData(int DataSet)
        {
            if (this.m_OnNewOPCDataDelegate != null)
            {
                this.m_OnNewOPCDataDelegate(DataSet);
                return;
            }
        }

        /// <summary>
        /// Data is passed by ref, so a handler can replace the incoming value and the caller sees
        /// the replacement after this returns. With no handler, Data stays as received.
        /// </summary>
        public void OnBeforeNewOPCData(int DataSet, ref object Data)
        {
            if (this.m_OnBeforeNewOPCDataDelegate != null)
            {
                this.m_OnBeforeNewOPCDataDelegate(DataSet, ref Data);
                return;
            }
        }

        /// <summary>
        /// KeyAscii is by ref, so a handler can rewrite it and the caller reads back the changed
        /// value.
        /// </summary>
        public void OnKeyPress(ref short KeyAscii)
        {
            if (this.m_OnKeyPressDelegate != null)
            {
                this.m_OnKeyPressDelegate(ref KeyAscii);
                return;
            }
        }

        /// <summary>
        /// KeyCode may be changed by the handler and flows back to the caller. Shift is by value,
        /// so changes to it stay inside the handler.
        /// </summary>
        public void OnKeyDown(ref short KeyCode, short Shift)
        {
            if (this.m_OnKeyDownDelegate != null)
            {
                this.m_OnKeyDownDelegate(ref KeyCode, Shift);
                return;
            }
        }

        /// <summary>
        /// Same ref rule as key-down: only KeyCode is returned to the caller.
        /// </summary>
        public void OnKeyUp(ref short KeyCode, short Shift)
        {
            if (this.m_OnKeyUpDelegate != null)
            {
                this.m_OnKeyUpDelegate(ref KeyCode, Shift);
                return;
            }
        }
    }
}

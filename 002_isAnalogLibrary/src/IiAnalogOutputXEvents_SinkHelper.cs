/*
 * Receives the analog output control's event callbacks through the IiAnalogOutputXEvents interface
 * and passes each one on to a matching public delegate field. Each event method checks its own
 * field and, when it holds a handler, invokes it with the same arguments. When the field is null,
 * the event is dropped and any ref arguments go back to the caller unchanged. The delegate fields
 * are filled from outside the class, since the constructor leaves them all null.
 */
namespace isAnalogLibrary
{
    /// <summary>
    /// ClassInterfaceType.None exposes the object to COM only through the interfaces it implements,
    /// and FHidden marks the type as hidden in type library browsers.
    /// </summary>
    [System.Runtime.InteropServices.ClassInterfaceAttribute(System.Runtime.InteropServices.ClassInterfaceType.None)]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FHidden)]
    public sealed class IiAnalogOutputXEvents_SinkHelper : isAnalogLibrary.IiAnalogOutputXEvents
    {
        /// <summary>
        /// There is one field per event method below. Because these are plain fields rather than
        /// events, assigning with = replaces whatever handler is stored, while += keeps the earlier
        /// handlers and runs them in order.
        /// </summary>
        public isAnalogLibrary.IiAnalogOutputXEvents_OnChangeEventHandler m_OnChangeDelegate;
        public isAnalogLibrary.IiAnalogOutputXEvents_OnClickEventHandler m_OnClickDelegate;
        public isAnalogLibrary.IiAnalogOutputXEvents_OnDblClickEventHandler m_OnDblClickDelegate;
        public isAnalogLibrary.IiAnalogOutputXEvents_OnKeyPressEventHandler m_OnKeyPressDelegate;
        public isAnalogLibrary.IiAnalogOutputXEvents_OnMouseDownEventHandler m_OnMouseDownDelegate;
        public isAnalogLibrary.IiAnalogOutputXEvents_OnMouseMoveEventHandler m_OnMouseMoveDelegate;
        public isAnalogLibrary.IiAnalogOutputXEvents_OnMouseUpEventHandler m_OnMouseUpDelegate;
        public isAnalogLibrary.IiAnalogOutputXEvents_OnBeforeChangeEventHandler m_OnBeforeChangeDelegate;
        public isAnalogLibrary.IiAnalogOutputXEvents_OnKeyDownEventHandler m_OnKeyDownDelegate;
        public isAnalogLibrary.IiAnalogOutputXEvents_OnKeyUpEventHandler m_OnKeyUpDelegate;
        public isAnalogLibrary.IiAnalogOutputXEvents_OnChangeUserEventHandler m_OnChangeUserDelegate;
        public isAnalogLibrary.IiAnalogOutputXEvents_OnBeforeUserChangeEventHandler m_OnBeforeUserChangeDelegate;
        public isAnalogLibrary.IiAnalogOutputXEvents_OnNewOPCDataEventHandler m_OnNewOPCDataDelegate;
        public isAnalogLibrary.IiAnalogOutputXEvents_OnBeforeNewOPCDataEventHandler m_OnBeforeNewOPCDataDelegate;
        /// <summary>
        /// This is public and starts at 0; within this class it is only written, by the
        /// constructor.
        /// </summary>
        public int m_dwCookie;
        public void OnChange()
        {
            if ((this.m_OnChangeDelegate != null))
            {
                this.m_OnChangeDelegate();
                return;
            }
        }
        public void OnClick()
        {
            if ((this.m_OnClickDelegate != null))
            {
                this.m_OnClickDelegate();
                return;
            }
        }
        public void OnDblClick()
        {
            if ((this.m_OnDblClickDelegate != null))
            {
                this.m_OnDblClickDelegate();
                return;
            }
        }
        /// <summary>
        /// keyAscii is passed by ref, so a handler can rewrite the key and the caller sees the new
        /// value. With several handlers combined, each one receives the value left by the one
        /// before.
        /// </summary>
        public void OnKeyPress(ref short keyAscii)
        {
            if ((this.m_OnKeyPressDelegate != null))
            {
                this.m_OnKeyPressDelegate(ref keyAscii);
                return;
            }
        }
        public void OnMouseDown(short button, short shift, int x, int y)
        {
            if ((this.m_OnMouseDownDelegate != null))
            {
                this.m_OnMouseDownDelegate(button, shift, x, y);
                return;
            }
        }
        public void OnMouseMove(short shift, int x, int y)
        {
            if ((this.m_OnMouseMoveDelegate != null))
            {
                this.m_OnMouseMoveDelegate(shift, x, y);
                return;
            }
        }
        public void OnMouseUp(short button, short shift, int x, int y)
        {
            if ((this.m_OnMouseUpDelegate != null))
            {
                this.m_OnMouseUpDelegate(button, shift, x, y);
                return;
            }
        }
        /// <summary>
        /// newValue and cancel flow back to the caller. For example, with oldValue 5.0 and newValue
        /// 7.0, a handler that sets newValue to 6.0 hands 6.0 back, and one that sets cancel to
        /// true hands true back. With no handler, 7.0 and the incoming cancel return as they came.
        /// </summary>
        public void OnBeforeChange(double oldValue, ref double newValue, ref bool cancel)
        {
            if ((this.m_OnBeforeChangeDelegate != null))
            {
                this.m_OnBeforeChangeDelegate(oldValue, ref newValue, ref cancel);
                return;
            }
        }
        /// <summary>
        /// keyCode is by ref like keyAscii in OnKeyPress, while shift is passed by value, so
        /// changes a handler makes to shift stay local.
        /// </summary>
        public void OnKeyDown(ref short keyCode, short shift)
        {
            if ((this.m_OnKeyDownDelegate != null))
            {
                this.m_OnKeyDownDelegate(ref keyCode, shift);
                return;
            }
        }
        public void OnKeyUp(ref short keyCode, short shift)
        {
            if ((this.m_OnKeyUpDelegate != null))
            {
                this.m_OnKeyUpDelegate(ref keyCode, shift);
                return;
            }
        }
        public void OnChangeUser()
        {
            if ((this.m_OnChangeUserDelegate != null))
            {
                this.m_OnChangeUserDelegate();
                return;
            }
        }
        /// <summary>
        /// This uses the same ref contract as OnBeforeChange: changes to newValue or cancel reach
        /// the caller, and with no handler both return as they came.
        /// </summary>
        public void OnBeforeUserChange(double oldValue, ref double newValue, ref bool cancel)
        {
            if ((this.m_OnBeforeUserChangeDelegate != null))
            {
                this.m_OnBeforeUserChangeDelegate(oldValue, ref newValue, ref cancel);
                return;
            }
        }
        public void OnNewOPCData(int itemIndex)
        {
            if ((this.m_OnNewOPCDataDelegate != null))
            {
                this.m_OnNewOPCDataDelegate(itemIndex);
                return;
            }
        }
        /// <summary>
        /// data is a by-ref object, so a handler may swap in a different object or null, and the
        /// caller receives that replacement.
        /// </summary>
        public void OnBeforeNewOPCData(int itemIndex, ref object data)
        {
            if ((this.m_OnBeforeNewOPCDataDelegate != null))
            {
                this.m_OnBeforeNewOPCDataDelegate(itemIndex, ref data);
                return;
            }
        }
        /// <summary>
        /// Because the constructor is internal, only code in this assembly can create the sink. The
        /// explicit zero and null assignments match the defaults the fields would have anyway.
        /// </summary>
        internal IiAnalogOutputXEvents_SinkHelper()
        {
            this.m_dwCookie = 0;
            this.m_OnChangeDelegate = null;
            this.m_OnClickDelegate = null;
            this.m_OnDblClickDelegate = null;
            this.m_OnKeyPressDelegate = null;
            this.m_OnMouseDownDelegate = null;
            this.m_OnMouseMoveDelegate = null;
            this.m_OnMouseUpDelegate = null;
            this.m_OnBeforeChangeDelegate = null;
            this.m_OnKeyDownDelegate = null;
            this.m_OnKeyUpDelegate = null;
            this.m_OnChangeUserDelegate = null;
            this.m_OnBeforeUserChangeDelegate = null;
            this.m_OnNewOPCDataDelegate = null;
            this.m_OnBeforeNewOPCDataDelegate = null;
        }
    }
}

/*
 * Receives thermometer-control events through the IiThermometerXEvents interface and relays each
 * one to a matching delegate field. Each interface method checks its own field and, when a handler
 * is stored there, calls it with the same arguments, so an event with no handler is dropped
 * silently. The delegate fields and the integer cookie are the only state: the constructor starts
 * them all empty, and whoever holds the instance assigns handlers afterwards. Parameters passed by
 * ref let a handler change the label, value or key code that goes back to the event's caller.
 */
namespace isAnalogLibrary
{
    using System.Runtime.InteropServices;
    
    
    /// <summary>
    /// FHidden marks the type as hidden in its type library. ClassInterfaceType.None stops COM from
    /// getting a class interface, so COM callers reach the object only through
    /// IiThermometerXEvents.
    /// </summary>
    [TypeLibTypeAttribute(TypeLibTypeFlags.FHidden)]
    [ClassInterfaceAttribute(ClassInterfaceType.None)]
    public sealed class IiThermometerXEvents_SinkHelper : IiThermometerXEvents
    {
        
        /// <summary>
        /// Each delegate field holds the handler for one event, and null means that event is
        /// ignored. The fields are public so another object can set or combine handlers on them
        /// directly.
        /// </summary>
        public IiThermometerXEvents_OnPositionChangeEventHandler m_OnPositionChangeDelegate;
        
        public IiThermometerXEvents_OnCurrentMaxChangeEventHandler m_OnCurrentMaxChangeDelegate;
        
        public IiThermometerXEvents_OnCurrentMinChangeEventHandler m_OnCurrentMinChangeDelegate;
        
        public IiThermometerXEvents_OnClickEventHandler m_OnClickDelegate;
        
        public IiThermometerXEvents_OnDblClickEventHandler m_OnDblClickDelegate;
        
        public IiThermometerXEvents_OnMouseDownEventHandler m_OnMouseDownDelegate;
        
        public IiThermometerXEvents_OnMouseMoveEventHandler m_OnMouseMoveDelegate;
        
        public IiThermometerXEvents_OnMouseUpEventHandler m_OnMouseUpDelegate;
        
        public IiThermometerXEvents_OnPositionOverMaxEventHandler m_OnPositionOverMaxDelegate;
        
        public IiThermometerXEvents_OnPositionUnderMinEventHandler m_OnPositionUnderMinDelegate;
        
        public IiThermometerXEvents_OnPositionOverLimitEventHandler m_OnPositionOverLimitDelegate;
        
        public IiThermometerXEvents_OnPositionUnderLimitEventHandler m_OnPositionUnderLimitDelegate;
        
        public IiThermometerXEvents_OnCustomizeTickLabelEventHandler m_OnCustomizeTickLabelDelegate;
        
        public IiThermometerXEvents_OnNewOPCDataEventHandler m_OnNewOPCDataDelegate;
        
        public IiThermometerXEvents_OnBeforeNewOPCDataEventHandler m_OnBeforeNewOPCDataDelegate;
        
        public IiThermometerXEvents_OnKeyPressEventHandler m_OnKeyPressDelegate;
        
        public IiThermometerXEvents_OnKeyDownEventHandler m_OnKeyDownDelegate;
        
        public IiThermometerXEvents_OnKeyUpEventHandler m_OnKeyUpDelegate;
        
        /// <summary>
        /// Integer cookie that starts at zero; nothing in this class reads or changes it
        /// afterwards.
        /// </summary>
        public int m_dwCookie;
        
        public void OnPositionChange()
        {
            // The null test means an unset handler causes no NullReferenceException; the event
            // simply returns.
            if ((this.m_OnPositionChangeDelegate != null))
            {
                this.m_OnPositionChangeDelegate();
            }
        }
        
        public void OnCurrentMaxChange()
        {
            if ((this.m_OnCurrentMaxChangeDelegate != null))
            {
                this.m_OnCurrentMaxChangeDelegate();
            }
        }
        
        public void OnCurrentMinChange()
        {
            if ((this.m_OnCurrentMinChangeDelegate != null))
            {
                this.m_OnCurrentMinChangeDelegate();
            }
        }
        
        public void OnClick()
        {
            if ((this.m_OnClickDelegate != null))
            {
                this.m_OnClickDelegate();
            }
        }
        
        public void OnDblClick()
        {
            if ((this.m_OnDblClickDelegate != null))
            {
                this.m_OnDblClickDelegate();
            }
        }
        
        public void OnMouseDown(short button, short shift, int x, int y)
        {
            if ((this.m_OnMouseDownDelegate != null))
            {
                this.m_OnMouseDownDelegate(button, shift, x, y);
            }
        }
        
        public void OnMouseMove(short shift, int x, int y)
        {
            if ((this.m_OnMouseMoveDelegate != null))
            {
                this.m_OnMouseMoveDelegate(shift, x, y);
            }
        }
        
        public void OnMouseUp(short button, short shift, int x, int y)
        {
            if ((this.m_OnMouseUpDelegate != null))
            {
                this.m_OnMouseUpDelegate(button, shift, x, y);
            }
        }
        
        public void OnPositionOverMax()
        {
            if ((this.m_OnPositionOverMaxDelegate != null))
            {
                this.m_OnPositionOverMaxDelegate();
            }
        }
        
        public void OnPositionUnderMin()
        {
            if ((this.m_OnPositionUnderMinDelegate != null))
            {
                this.m_OnPositionUnderMinDelegate();
            }
        }
        
        /// <summary>
        /// The index is passed on unchanged, and this class does no range check on it.
        /// </summary>
        public void OnPositionOverLimit(int index)
        {
            if ((this.m_OnPositionOverLimitDelegate != null))
            {
                this.m_OnPositionOverLimitDelegate(index);
            }
        }
        
        public void OnPositionUnderLimit(int index)
        {
            if ((this.m_OnPositionUnderLimitDelegate != null))
            {
                this.m_OnPositionUnderLimitDelegate(index);
            }
        }
        
        /// <summary>
        /// Because label is passed by ref, a handler may replace the tick label text and the
        /// replacement goes back to the caller. With no handler, the label comes back as it went
        /// in.
        /// </summary>
        public void OnCustomizeTickLabel(int index, ref string label)
        {
            if ((this.m_OnCustomizeTickLabelDelegate != null))
            {
                this.m_OnCustomizeTickLabelDelegate(index, ref label);
            }
        }
        
        public void OnNewOPCData(int index)
        {
            if ((this.m_OnNewOPCDataDelegate != null))
            {
                this.m_OnNewOPCDataDelegate(index);
            }
        }
        
        /// <summary>
        /// A handler can overwrite value before the new OPC data is taken on. If several handlers
        /// are combined in the delegate, each one sees the value left by the handler before it.
        /// </summary>
        public void OnBeforeNewOPCData(int index, ref object value)
        {
            if ((this.m_OnBeforeNewOPCDataDelegate != null))
            {
                this.m_OnBeforeNewOPCDataDelegate(index, ref value);
            }
        }
        
        /// <summary>
        /// Setting keyAscii in the handler changes the key code handed back to the caller.
        /// </summary>
        public void OnKeyPress(ref short keyAscii)
        {
            if ((this.m_OnKeyPressDelegate != null))
            {
                this.m_OnKeyPressDelegate(ref keyAscii);
            }
        }
        
        /// <summary>
        /// keyCode is passed by ref and shift by value, so a handler can change only the key code.
        /// </summary>
        public void OnKeyDown(ref short keyCode, short shift)
        {
            if ((this.m_OnKeyDownDelegate != null))
            {
                this.m_OnKeyDownDelegate(ref keyCode, shift);
            }
        }
        
        public void OnKeyUp(ref short keyCode, short shift)
        {
            if ((this.m_OnKeyUpDelegate != null))
            {
                this.m_OnKeyUpDelegate(ref keyCode, shift);
            }
        }
        
        /// <summary>
        /// Internal, so only code in this assembly can create the sink. The explicit zero and null
        /// assignments repeat the field defaults, leaving every event unhandled until a delegate is
        /// assigned.
        /// </summary>
        internal IiThermometerXEvents_SinkHelper()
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
            this.m_OnCustomizeTickLabelDelegate = null;
            this.m_OnNewOPCDataDelegate = null;
            this.m_OnBeforeNewOPCDataDelegate = null;
            this.m_OnKeyPressDelegate = null;
            this.m_OnKeyDownDelegate = null;
            this.m_OnKeyUpDelegate = null;
        }
    }
}

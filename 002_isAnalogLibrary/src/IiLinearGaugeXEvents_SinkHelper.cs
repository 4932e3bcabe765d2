namespace isAnalogLibrary
{
    /// <summary>
    /// Implements the control's event interface so the control can call these methods directly.
    /// ClassInterfaceType.None exposes only that interface to COM, and FHidden keeps the class out
    /// of type library browsers.
    /// </summary>
    [System.Runtime.InteropServices.ClassInterface(System.Runtime.InteropServices.ClassInterfaceType.None)]
    [System.Runtime.InteropServices.TypeLibType(System.Runtime.InteropServices.TypeLibTypeFlags.FHidden)]
    public sealed class IiLinearGaugeXEvents_SinkHelper : isAnalogLibrary.IiLinearGaugeXEvents
    {
        // Summary:
        //     Occurs when a pointer changes to a different value.
        public isAnalogLibrary.IiLinearGaugeXEvents_OnPositionChangeEventHandler m_OnPositionChangeDelegate;
        //
        // Summary:
        //     Occurs when the maximum value of the scale has changed.
        public isAnalogLibrary.IiLinearGaugeXEvents_OnCurrentMaxChangeEventHandler m_OnCurrentMaxChangeDelegate;
        //
        // Summary:
        //     Occurs when the minimum value of the scale has changed.
        public isAnalogLibrary.IiLinearGaugeXEvents_OnCurrentMinChangeEventHandler m_OnCurrentMinChangeDelegate;
        //
        // Summary:
        //     Occurs when the user clicks.
        public isAnalogLibrary.IiLinearGaugeXEvents_OnClickEventHandler m_OnClickDelegate;
        //
        // Summary:
        //     Occurs when the user double clicks.
        public isAnalogLibrary.IiLinearGaugeXEvents_OnDblClickEventHandler m_OnDblClickDelegate;
        //
        // Summary:
        //     Occurs when the user presses a mouse button while having the cursor over the
        //     control.
        public isAnalogLibrary.IiLinearGaugeXEvents_OnMouseDownEventHandler m_OnMouseDownDelegate;
        //
        // Summary:
        //     Occurs when the user moves the mouse pointer over the control.
        public isAnalogLibrary.IiLinearGaugeXEvents_OnMouseMoveEventHandler m_OnMouseMoveDelegate;
        //
        // Summary:
        //     Occurs when the user releases the mouse button over the control.
        public isAnalogLibrary.IiLinearGaugeXEvents_OnMouseUpEventHandler m_OnMouseUpDelegate;
        //
        // Summary:
        //     Occurs when a pointer goes out of maximum limit.
        public isAnalogLibrary.IiLinearGaugeXEvents_OnPositionOverMaxEventHandler m_OnPositionOverMaxDelegate;
        //
        // Summary:
        //     Occurs when a pointer goes out of minimum limit.
        public isAnalogLibrary.IiLinearGaugeXEvents_OnPositionUnderMinEventHandler m_OnPositionUnderMinDelegate;
        //
        // Summary:
        //     Occurs when a pointer position goes out of either max or min value.
        public isAnalogLibrary.IiLinearGaugeXEvents_OnPositionOverLimitEventHandler m_OnPositionOverLimitDelegate;
        //
        // Summary:
        //     Occurs when a pointer position goes inside min or max range.
        public isAnalogLibrary.IiLinearGaugeXEvents_OnPositionUnderLimitEventHandler m_OnPositionUnderLimitDelegate;
        //
        // Summary:
        //     Occurs when the axis is calculating the text of a tick.
        public isAnalogLibrary.IiLinearGaugeXEvents_OnCustomizeTickLabelEventHandler m_OnCustomizeTickLabelDelegate;
        //
        // Summary:
        //     Occurs after new opc value has been read from the opc server.
        public isAnalogLibrary.IiLinearGaugeXEvents_OnNewOPCDataEventHandler m_OnNewOPCDataDelegate;
        //
        // Summary:
        //     Occurs before new opc value has been read from the opc server. Allows client
        //     programatically override the data being read.
        public isAnalogLibrary.IiLinearGaugeXEvents_OnBeforeNewOPCDataEventHandler m_OnBeforeNewOPCDataDelegate;
        //
        // Summary:
        //     Occurs when the user presses and releases a key.
        public isAnalogLibrary.IiLinearGaugeXEvents_OnKeyPressEventHandler m_OnKeyPressDelegate;
        //
        // Summary:
        //     Occurs whenever the user presses a key.
        public isAnalogLibrary.IiLinearGaugeXEvents_OnKeyDownEventHandler m_OnKeyDownDelegate;
        //
        // Summary:
        //     Occurs whenever the user releases a key.
        public isAnalogLibrary.IiLinearGaugeXEvents_OnKeyUpEventHandler m_OnKeyUpDelegate;
        //
        // Summary:
        //     Occurs when the user clicks on a pointer.
        public isAnalogLibrary.IiLinearGaugeXEvents_OnClickPointerEventHandler m_OnClickPointerDelegate;
        //
        // Summary:
        //     The cookie.
        public int m_dwCookie;

        // Summary:
        //     Fires the OnPositionChange event for subscribers.
        public void OnPositionChange()
        {
            // Every method in this class follows one rule. If no handler is registered, the call
            // returns without doing anything and without raising an error, so the event is simply
            // dropped. When a handler is set, it runs on the calling thread, and the method
            // returns only after the handler finishes.
            if ((this.m_OnPositionChangeDelegate != null))
            {
                this.m_OnPositionChangeDelegate();
                return;
            }
        }

        //
        // Summary:
        //     Fires the OnCurrentMaxChange event for subscribers.
        public void OnCurrentMaxChange()
        {
            if ((this.m_OnCurrentMaxChangeDelegate != null))
            {
                this.m_OnCurrentMaxChangeDelegate();
                return;
            }
        }

        //
        // Summary:
        //     Fires the OnCurrentMinChange event for subscribers.
        public void OnCurrentMinChange()
        {
            if ((this.m_OnCurrentMinChangeDelegate != null))
            {
                this.m_OnCurrentMinChangeDelegate();
                return;
            }
        }

        //
        // Summary:
        //     Fires the OnClick event for subscribers.
        public void OnClick()
        {
            if ((this.m_OnClickDelegate != null))
            {
                this.m_OnClickDelegate();
                return;
            }
        }

        //
        // Summary:
        //     Fires the OnDblClick event for subscribers.
        public void OnDblClick()
        {
            if ((this.m_OnDblClickDelegate != null))
            {
                this.m_OnDblClickDelegate();
                return;
            }
        }

        //
        // Summary:
        //     Fires the OnMouseDown event for subscribers.
        public void OnMouseDown(short a, short b, int c, int d)
        {
            if ((this.m_OnMouseDownDelegate != null))
            {
                // Arguments are forwarded unchanged and in the same order as the interface
                // signature. A handler's parameter list must match this order exactly.
                this.m_OnMouseDownDelegate(a, b, c, d);
                return;
            }
        }

        //
        // Summary:
        //     Fires the OnMouseMove event for subscribers.
        public void OnMouseMove(short a, int b, int c)
        {
            if ((this.m_OnMouseMoveDelegate != null))
            {
                // This signature differs from OnMouseDown and OnMouseUp (one short instead of
                // two). It is copied from the interface as is.
                this.m_OnMouseMoveDelegate(a, b, c);
                return;
            }
        }

        //
        // Summary:
        //     Fires the OnMouseUp event for subscribers.
        public void OnMouseUp(short a, short b, int c, int d)
        {
            if ((this.m_OnMouseUpDelegate != null))
            {
                this.m_OnMouseUpDelegate(a, b, c, d);
                return;
            }
        }

        //
        // Summary:
        //     Fires the OnPositionOverMax event for subscribers.
        public void OnPositionOverMax()
        {
            if ((this.m_OnPositionOverMaxDelegate != null))
            {
                this.m_OnPositionOverMaxDelegate();
                return;
            }
        }

        //
        // Summary:
        //     Fires the OnPositionUnderMin event for subscribers.
        public void OnPositionUnderMin()
        {
            if ((this.m_OnPositionUnderMinDelegate != null))
            {
                this.m_OnPositionUnderMinDelegate();
                return;
            }
        }

        //
        // Summary:
        //     Fires the OnPositionOverLimit event for subscribers.
        public void OnPositionOverLimit(int a)
        {
            if ((this.m_OnPositionOverLimitDelegate != null))
            {
                this.m_OnPositionOverLimitDelegate(a);
                return;
            }
        }

        //
        // Summary:
        //     Fires the OnPositionUnderLimit event for subscribers.
        public void OnPositionUnderLimit(int a)
        {
            if ((this.m_OnPositionUnderLimitDelegate != null))
            {
                this.m_OnPositionUnderLimitDelegate(a);
                return;
            }
        }

        //
        // Summary:
        //     Fires the OnCustomizeTickLabel event for subscribers.
        public void OnCustomizeTickLabel(int a, ref string b)
        {
            if ((this.m_OnCustomizeTickLabelDelegate != null))
            {
                // The handler may overwrite the label text through the ref, and the changed string
                // goes back to the control. With no handler, b returns as it arrived, so the
                // control keeps its own text. If several handlers are combined in this delegate,
                // each one sees the string left by the one before it.
                this.m_OnCustomizeTickLabelDelegate(a, ref b);
                return;
            }
        }

        //
        // Summary:
        //     Fires the OnNewOPCData event for subscribers.
        public void OnNewOPCData(int a)
        {
            if ((this.m_OnNewOPCDataDelegate != null))
            {
                this.m_OnNewOPCDataDelegate(a);
                return;
            }
        }

        //
        // Summary:
        //     Fires the OnBeforeNewOPCData event for subscribers.
        public void OnBeforeNewOPCData(int a, ref object b)
        {
            if ((this.m_OnBeforeNewOPCDataDelegate != null))
            {
                // The ref lets the handler replace the value before the control takes it, which is
                // how a client overrides the data being read. With no handler, b passes back
                // untouched. In a combined delegate, the last handler's assignment is the one the
                // control receives.
                this.m_OnBeforeNewOPCDataDelegate(a, ref b);
                return;
            }
        }

        //
        // Summary:
        //     Fires the OnKeyPress event for subscribers.
        public void OnKeyPress(ref short a)
        {
            if ((this.m_OnKeyPressDelegate != null))
            {
                // Any change the handler makes to a is passed back to the control through the ref.
                // With no handler, a is returned unchanged.
                this.m_OnKeyPressDelegate(ref a);
                return;
            }
        }

        //
        // Summary:
        //     Fires the OnKeyDown event for subscribers.
        public void OnKeyDown(ref short a, short b)
        {
            if ((this.m_OnKeyDownDelegate != null))
            {
                // Only a is passed by reference and can be changed for the control. b is passed in
                // by value, so nothing written to it reaches the control.
                this.m_OnKeyDownDelegate(ref a, b);
                return;
            }
        }

        //
        // Summary:
        //     Fires the OnKeyUp event for subscribers.
        public void OnKeyUp(ref short a, short b)
        {
            if ((this.m_OnKeyUpDelegate != null))
            {
                // Follows the same rule as OnKeyDown: a may come back changed, while b travels in
                // one direction only.
                this.m_OnKeyUpDelegate(ref a, b);
                return;
            }
        }

        //
        // Summary:
        //     Fires the OnClickPointer event for subscribers.
        public void OnClickPointer(int a)
        {
            if ((this.m_OnClickPointerDelegate != null))
            {
                this.m_OnClickPointerDelegate(a);
                return;
            }
        }

        /// <summary>
        /// Internal, so only this assembly can create the helper. Every delegate field starts out
        /// null, so no event reaches any handler until a handler is assigned.
        /// </summary>
        internal IiLinearGaugeXEvents_SinkHelper()
        {
            // The cookie starts at zero and this class never changes it. Whatever code connects
            // the helper to the control must store its connection value here.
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
            this.m_OnClickPointerDelegate = null;
        }
    }
}

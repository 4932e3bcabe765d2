/*
 * Forwards the knob control's event callbacks to managed delegates. The sealed class implements
 * IiKnobXEvents, and each event method checks one public delegate field: if it is set, the method
 * invokes it with the same arguments; otherwise it does nothing. Wiring code fills these fields
 * and may keep a connection value in m_dwCookie. The constructor starts every delegate as null and
 * the cookie at 0, so a fresh helper passes nothing on until a delegate is assigned.
 */
namespace isAnalogLibrary
{
    /// <summary>
    /// ClassInterfaceType.None stops COM from generating a class interface, so callers reach this
    /// type only through IiKnobXEvents. FHidden marks it as hidden in the type library.
    /// </summary>
    [System.Runtime.InteropServices.ClassInterface(System.Runtime.InteropServices.ClassInterfaceType.None), System.Runtime.InteropServices.TypeLibType(System.Runtime.InteropServices.TypeLibTypeFlags.FHidden)]
    public sealed class IiKnobXEvents_SinkHelper : IiKnobXEvents
    {
        /// <summary>
        /// There is one delegate field per event. Because the fields are public, outside code can
        /// assign or combine handlers. A combined delegate calls each of its handlers in turn.
        /// </summary>
        public IiKnobXEvents_OnKeyPressEventHandler m_OnKeyPressDelegate;
        public IiKnobXEvents_OnPositionChangeEventHandler m_OnPositionChangeDelegate;
        public IiKnobXEvents_OnCurrentMaxChangeEventHandler m_OnCurrentMaxChangeDelegate;
        public IiKnobXEvents_OnCurrentMinChangeEventHandler m_OnCurrentMinChangeDelegate;
        public IiKnobXEvents_OnClickEventHandler m_OnClickDelegate;
        public IiKnobXEvents_OnDblClickEventHandler m_OnDblClickDelegate;
        public IiKnobXEvents_OnMouseDownEventHandler m_OnMouseDownDelegate;
        public IiKnobXEvents_OnMouseMoveEventHandler m_OnMouseMoveDelegate;
        public IiKnobXEvents_OnMouseUpEventHandler m_OnMouseUpDelegate;
        public IiKnobXEvents_OnPositionOverMaxEventHandler m_OnPositionOverMaxDelegate;
        public IiKnobXEvents_OnPositionUnderMinEventHandler m_OnPositionUnderMinDelegate;
        public IiKnobXEvents_OnCustomizeTickLabelEventHandler m_OnCustomizeTickLabelDelegate;
        public IiKnobXEvents_OnPositionChangeFinishedEventHandler m_OnPositionChangeFinishedDelegate;
        public IiKnobXEvents_OnKeyDownEventHandler m_OnKeyDownDelegate;
        public IiKnobXEvents_OnKeyUpEventHandler m_OnKeyUpDelegate;
        public IiKnobXEvents_OnPositionOverLimitEventHandler m_OnPositionOverLimitDelegate;
        public IiKnobXEvents_OnPositionUnderLimitEventHandler m_OnPositionUnderLimitDelegate;
        public IiKnobXEvents_OnPositionChangeUserEventHandler m_OnPositionChangeUserDelegate;
        public IiKnobXEvents_OnNewOPCDataEventHandler m_OnNewOPCDataDelegate;
        public IiKnobXEvents_OnBeforeNewOPCDataEventHandler m_OnBeforeNewOPCDataDelegate;
        /// <summary>
        /// Holds a connection value for the wiring code. Within this class it is only set, to 0, by
        /// the constructor.
        /// </summary>
        public int m_dwCookie;
        /// <summary>
        /// The key value is passed by reference, so a handler can change it and the caller sees the
        /// new value. With a combined delegate, each handler receives the value left by the handler
        /// before it.
        /// </summary>
        public void OnKeyPress(ref short keyAscii)
        {
            if (m_OnKeyPressDelegate != null)
            {
                m_OnKeyPressDelegate(ref keyAscii);
                return;
            }
        }

        /// <summary>
        /// If no delegate is assigned, the notification is dropped with no effect.
        /// </summary>
        public void OnPositionChange()
        {
            if (m_OnPositionChangeDelegate != null)
            {
                m_OnPositionChangeDelegate();
                return;
            }
        }

        public void OnCurrentMaxChange()
        {
            if (m_OnCurrentMaxChangeDelegate != null)
            {
                m_OnCurrentMaxChangeDelegate();
                return;
            }
        }

        public void OnCurrentMinChange()
        {
            if (m_OnCurrentMinChangeDelegate != null)
            {
                m_OnCurrentMinChangeDelegate();
                return;
            }
        }

        public void OnClick()
        {
            if (m_OnClickDelegate != null)
            {
                m_OnClickDelegate();
                return;
            }
        }

        public void OnDblClick()
        {
            if (m_OnDblClickDelegate != null)
            {
                m_OnDblClickDelegate();
                return;
            }
        }

        /// <summary>
        /// Button, shift state and coordinates are passed through unchanged. Here, and in every
        /// other event method, nothing is validated or converted.
        /// </summary>
        public void OnMouseDown(short button, short shift, int x, int y)
        {
            if (m_OnMouseDownDelegate != null)
            {
                m_OnMouseDownDelegate(button, shift, x, y);
                return;
            }
        }

        public void OnMouseMove(short shift, int x, int y)
        {
            if (m_OnMouseMoveDelegate != null)
            {
                m_OnMouseMoveDelegate(shift, x, y);
                return;
            }
        }

        public void OnMouseUp(short button, short shift, int x, int y)
        {
            if (m_OnMouseUpDelegate != null)
            {
                m_OnMouseUpDelegate(button, shift, x, y);
                return;
            }
        }

        public void OnPositionOverMax()
        {
            if (m_OnPositionOverMaxDelegate != null)
            {
                m_OnPositionOverMaxDelegate();
                return;
            }
        }

        public void OnPositionUnderMin()
        {
            if (m_OnPositionUnderMinDelegate != null)
            {
                m_OnPositionUnderMinDelegate();
                return;
            }
        }

        /// <summary>
        /// A handler can rewrite the label for the tick at index, and the rewritten string flows
        /// back to the caller. With no handler, the label comes back untouched.
        /// </summary>
        public void OnCustomizeTickLabel(int index, ref string label)
        {
            if (m_OnCustomizeTickLabelDelegate != null)
            {
                m_OnCustomizeTickLabelDelegate(index, ref label);
                return;
            }
        }

        public void OnPositionChangeFinished()
        {
            if (m_OnPositionChangeFinishedDelegate != null)
            {
                m_OnPositionChangeFinishedDelegate();
                return;
            }
        }

        /// <summary>
        /// Only keyCode is passed by reference, so a handler's change to it reaches the caller. The
        /// shift value is a copy, and changing it has no effect outside.
        /// </summary>
        public void OnKeyDown(ref short keyCode, short shift)
        {
            if (m_OnKeyDownDelegate != null)
            {
                m_OnKeyDownDelegate(ref keyCode, shift);
                return;
            }
        }

        public void OnKeyUp(ref short keyCode, short shift)
        {
            if (m_OnKeyUpDelegate != null)
            {
                m_OnKeyUpDelegate(ref keyCode, shift);
                return;
            }
        }

        /// <summary>
        /// The index is passed through exactly as received. This helper does not check it against
        /// any range.
        /// </summary>
        public void OnPositionOverLimit(int index)
        {
            if (m_OnPositionOverLimitDelegate != null)
            {
                m_OnPositionOverLimitDelegate(index);
                return;
            }
        }

        public void OnPositionUnderLimit(int index)
        {
            if (m_OnPositionUnderLimitDelegate != null)
            {
                m_OnPositionUnderLimitDelegate(index);
                return;
            }
        }

        public void OnPositionChangeUser()
        {
            if (m_OnPositionChangeUserDelegate != null)
            {
                m_OnPositionChangeUserDelegate();
                return;
            }
        }

        public void OnNewOPCData(int index)
        {
            if (m_OnNewOPCDataDelegate != null)
            {
                m_OnNewOPCDataDelegate(index);
                return;
            }
        }

        /// <summary>
        /// Data is passed by reference, so a handler can inspect the incoming object or replace it,
        /// and the caller receives whatever object the handler leaves there.
        /// </summary>
        public void OnBeforeNewOPCData(int index, ref object data)
        {
            if (m_OnBeforeNewOPCDataDelegate != null)
            {
                m_OnBeforeNewOPCDataDelegate(index, ref data);
                return;
            }
        }

        /// <summary>
        /// Because the constructor is internal, only code in this assembly can create a helper.
        /// Setting each field explicitly gives the same values the runtime defaults would, so every
        /// event method is a no-op until a delegate is stored.
        /// </summary>
        internal IiKnobXEvents_SinkHelper()
        {
            m_dwCookie = 0;
            m_OnKeyPressDelegate = null;
            m_OnPositionChangeDelegate = null;
            m_OnCurrentMaxChangeDelegate = null;
            m_OnCurrentMinChangeDelegate = null;
            m_OnClickDelegate = null;
            m_OnDblClickDelegate = null;
            m_OnMouseDownDelegate = null;
            m_OnMouseMoveDelegate = null;
            m_OnMouseUpDelegate = null;
            m_OnPositionOverMaxDelegate = null;
            m_OnPositionUnderMinDelegate = null;
            m_OnCustomizeTickLabelDelegate = null;
            m_OnPositionChangeFinishedDelegate = null;
            m_OnKeyDownDelegate = null;
            m_OnKeyUpDelegate = null;
            m_OnPositionOverLimitDelegate = null;
            m_OnPositionUnderLimitDelegate = null;
            m_OnPositionChangeUserDelegate = null;
            m_OnNewOPCDataDelegate = null;
            m_OnBeforeNewOPCDataDelegate = null;
        }
    }
}

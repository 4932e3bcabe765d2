/*
 * Connects an angular gauge's events to .NET callbacks by implementing IiAngularGaugeXEvents and
 * giving each of its nineteen event methods a matching public delegate field. When the gauge
 * raises an event through the interface, the method calls its delegate if one is set and does
 * nothing otherwise. Each method passes its arguments through unchanged; for ref parameters,
 * whatever the handler writes goes back to the caller. The internal constructor starts every
 * delegate as null and m_dwCookie at 0, so nothing is forwarded until a field is assigned.
 */
using System.Runtime.InteropServices;
using isAnalogLibrary;

namespace isAnalogLibrary {
    /// <summary>
    /// FHidden hides the type in a type library, and ClassInterfaceType.None stops COM from
    /// generating a class interface, so COM clients reach this object only through the interfaces
    /// it implements.
    /// </summary>
    [TypeLibType(TypeLibTypeFlags.FHidden)]
    [ClassInterface(ClassInterfaceType.None)]
    public sealed class IiAngularGaugeXEvents_SinkHelper : IiAngularGaugeXEvents {
        /// <summary>
        /// Each field is a plain public delegate, not an event, so assigning to it replaces any
        /// handler already stored; combining handlers needs Delegate.Combine or +=, and setting it
        /// back to null silences that event.
        /// </summary>
        public IiAngularGaugeXEvents_OnPositionChangeEventHandler m_OnPositionChangeDelegate;
        public IiAngularGaugeXEvents_OnCurrentMaxChangeEventHandler m_OnCurrentMaxChangeDelegate;
        public IiAngularGaugeXEvents_OnCurrentMinChangeEventHandler m_OnCurrentMinChangeDelegate;
        public IiAngularGaugeXEvents_OnClickEventHandler m_OnClickDelegate;
        public IiAngularGaugeXEvents_OnDblClickEventHandler m_OnDblClickDelegate;
        public IiAngularGaugeXEvents_OnMouseDownEventHandler m_OnMouseDownDelegate;
        public IiAngularGaugeXEvents_OnMouseMoveEventHandler m_OnMouseMoveDelegate;
        public IiAngularGaugeXEvents_OnMouseUpEventHandler m_OnMouseUpDelegate;
        public IiAngularGaugeXEvents_OnPositionOverMaxEventHandler m_OnPositionOverMaxDelegate;
        public IiAngularGaugeXEvents_OnPositionUnderMinEventHandler m_OnPositionUnderMinDelegate;
        public IiAngularGaugeXEvents_OnCustomizeTickLabelEventHandler m_OnCustomizeTickLabelDelegate;
        public IiAngularGaugeXEvents_OnPositionOverLimitEventHandler m_OnPositionOverLimitDelegate;
        public IiAngularGaugeXEvents_OnPositionUnderLimitEventHandler m_OnPositionUnderLimitDelegate;
        public IiAngularGaugeXEvents_OnNewOPCDataEventHandler m_OnNewOPCDataDelegate;
        public IiAngularGaugeXEvents_OnBeforeNewOPCDataEventHandler m_OnBeforeNewOPCDataDelegate;
        public IiAngularGaugeXEvents_OnKeyPressEventHandler m_OnKeyPressDelegate;
        public IiAngularGaugeXEvents_OnKeyDownEventHandler m_OnKeyDownDelegate;
        public IiAngularGaugeXEvents_OnKeyUpEventHandler m_OnKeyUpDelegate;
        public IiAngularGaugeXEvents_OnClickPointerEventHandler m_OnClickPointerDelegate;
        /// <summary>
        /// Only the constructor in this class touches m_dwCookie, setting it to 0.
        /// </summary>
        public int m_dwCookie;
        /// <summary>
        /// Every event method has the same shape: call the delegate only when it is non-null, which
        /// keeps an event with no handler from throwing NullReferenceException.
        /// </summary>
        public void OnPositionChange() {
            if (m_OnPositionChangeDelegate != null) {
                m_OnPositionChangeDelegate();
                return;
            }
        }

        public void OnCurrentMaxChange() {
            if (m_OnCurrentMaxChangeDelegate != null) {
                m_OnCurrentMaxChangeDelegate();
                return;
            }
        }

        public void OnCurrentMinChange() {
            if (m_OnCurrentMinChangeDelegate != null) {
                m_OnCurrentMinChangeDelegate();
                return;
            }
        }

        public void OnClick() {
            if (m_OnClickDelegate != null) {
                m_OnClickDelegate();
                return;
            }
        }

        public void OnDblClick() {
            if (m_OnDblClickDelegate != null) {
                m_OnDblClickDelegate();
                return;
            }
        }

        /// <summary>
        /// The four values reach the handler in the same order and types as received; OnMouseMove
        /// takes one short and two ints instead, so the two mouse handler types are not
        /// interchangeable.
        /// </summary>
        public void OnMouseDown(short a, short b, int c, int d) {
            if (m_OnMouseDownDelegate != null) {
                m_OnMouseDownDelegate(a, b, c, d);
                return;
            }
        }

        public void OnMouseMove(short a, int b, int c) {
            if (m_OnMouseMoveDelegate != null) {
                m_OnMouseMoveDelegate(a, b, c);
                return;
            }
        }

        public void OnMouseUp(short a, short b, int c, int d) {
            if (m_OnMouseUpDelegate != null) {
                m_OnMouseUpDelegate(a, b, c, d);
                return;
            }
        }

        public void OnPositionOverMax() {
            if (m_OnPositionOverMaxDelegate != null) {
                m_OnPositionOverMaxDelegate();
                return;
            }
        }

        public void OnPositionUnderMin() {
            if (m_OnPositionUnderMinDelegate != null) {
                m_OnPositionUnderMinDelegate();
                return;
            }
        }

        /// <summary>
        /// Because b is passed by ref, a handler that assigns a new string to it changes the text
        /// returned to the caller; with no handler set, b comes back unchanged.
        /// </summary>
        public void OnCustomizeTickLabel(int a, ref string b) {
            if (m_OnCustomizeTickLabelDelegate != null) {
                m_OnCustomizeTickLabelDelegate(a, ref b);
                return;
            }
        }

        public void OnPositionOverLimit(int a) {
            if (m_OnPositionOverLimitDelegate != null) {
                m_OnPositionOverLimitDelegate(a);
                return;
            }
        }

        public void OnPositionUnderLimit(int a) {
            if (m_OnPositionUnderLimitDelegate != null) {
                m_OnPositionUnderLimitDelegate(a);
                return;
            }
        }

        public void OnNewOPCData(int a) {
            if (m_OnNewOPCDataDelegate != null) {
                m_OnNewOPCDataDelegate(a);
                return;
            }
        }

        /// <summary>
        /// As with the tick label, a handler can replace b, and the replaced object goes back to
        /// the caller; an unset delegate leaves b exactly as received.
        /// </summary>
        public void OnBeforeNewOPCData(int a, ref object b) {
            if (m_OnBeforeNewOPCDataDelegate != null) {
                m_OnBeforeNewOPCDataDelegate(a, ref b);
                return;
            }
        }

        /// <summary>
        /// The handler receives a by reference, so it can overwrite the key value the caller sees
        /// afterwards.
        /// </summary>
        public void OnKeyPress(ref short a) {
            if (m_OnKeyPressDelegate != null) {
                m_OnKeyPressDelegate(ref a);
                return;
            }
        }

        /// <summary>
        /// Only a is passed by ref here; b is a copy, so changes a handler makes to b do not reach
        /// the caller.
        /// </summary>
        public void OnKeyDown(ref short a, short b) {
            if (m_OnKeyDownDelegate != null) {
                m_OnKeyDownDelegate(ref a, b);
                return;
            }
        }

        public void OnKeyUp(ref short a, short b) {
            if (m_OnKeyUpDelegate != null) {
                m_OnKeyUpDelegate(ref a, b);
                return;
            }
        }

        public void OnClickPointer(int a) {
            if (m_OnClickPointerDelegate != null) {
                m_OnClickPointerDelegate(a);
                return;
            }
        }

        /// <summary>
        /// Being internal, only code in this assembly can create a helper; the explicit nulls and
        /// zero match the runtime defaults, so a fresh instance forwards no events until its fields
        /// are set.
        /// </summary>
        internal IiAngularGaugeXEvents_SinkHelper () {
            m_dwCookie = 0;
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
            m_OnPositionOverLimitDelegate = null;
            m_OnPositionUnderLimitDelegate = null;
            m_OnNewOPCDataDelegate = null;
            m_OnBeforeNewOPCDataDelegate = null;
            m_OnKeyPressDelegate = null;
            m_OnKeyDownDelegate = null;
            m_OnKeyUpDelegate = null;
            m_OnClickPointerDelegate = null;
        }
    }
}

/*
 * The class receives event calls through the IiLedBarXEvents interface and passes each one on to
 * the delegate held in the public field that matches that event, with the same arguments. When
 * that field is null, the call does nothing. The constructor is internal and starts every field as
 * null, so code in this assembly creates the helper and then assigns handlers. For the ref
 * parameters, the handler works on the caller's own variable, so any value it writes is what the
 * caller sees after the call returns.
 */
namespace isAnalogLibrary {
    /// <summary>
    /// ClassInterfaceType.None means no class interface is generated, so COM sees this class only
    /// through the interfaces it implements. FHidden marks the type as hidden in type library
    /// browsers.
    /// </summary>
    [System.Runtime.InteropServices.ClassInterface(System.Runtime.InteropServices.ClassInterfaceType.None)]
    [System.Runtime.InteropServices.TypeLibType(System.Runtime.InteropServices.TypeLibTypeFlags.FHidden)]
    public sealed class IiLedBarXEvents_SinkHelper : IiLedBarXEvents
    {
        
        /// <summary>
        /// Each delegate field stands for one event. Assigning a new delegate replaces the earlier
        /// handler, while += combines handlers so they are called in order.
        /// </summary>
        public IiLedBarXEvents_OnPositionChangeEventHandler m_OnPositionChangeDelegate;
        
        public IiLedBarXEvents_OnCurrentMaxChangeEventHandler m_OnCurrentMaxChangeDelegate;
        
        public IiLedBarXEvents_OnCurrentMinChangeEventHandler m_OnCurrentMinChangeDelegate;
        
        public IiLedBarXEvents_OnClickEventHandler m_OnClickDelegate;
        
        public IiLedBarXEvents_OnDblClickEventHandler m_OnDblClickDelegate;
        
        public IiLedBarXEvents_OnMouseDownEventHandler m_OnMouseDownDelegate;
        
        public IiLedBarXEvents_OnMouseMoveEventHandler m_OnMouseMoveDelegate;
        
        public IiLedBarXEvents_OnMouseUpEventHandler m_OnMouseUpDelegate;
        
        public IiLedBarXEvents_OnPositionOverMaxEventHandler m_OnPositionOverMaxDelegate;
        
        public IiLedBarXEvents_OnPositionUnderMinEventHandler m_OnPositionUnderMinDelegate;
        
        public IiLedBarXEvents_OnPositionOverLimitEventHandler m_OnPositionOverLimitDelegate;
        
        public IiLedBarXEvents_OnPositionUnderLimitEventHandler m_OnPositionUnderLimitDelegate;
        
        public IiLedBarXEvents_OnNewOPCDataEventHandler m_OnNewOPCDataDelegate;
        
        public IiLedBarXEvents_OnBeforeNewOPCDataEventHandler m_OnBeforeNewOPCDataDelegate;
        
        public IiLedBarXEvents_OnKeyPressEventHandler m_OnKeyPressDelegate;
        
        public IiLedBarXEvents_OnKeyDownEventHandler m_OnKeyDownDelegate;
        
        public IiLedBarXEvents_OnKeyUpEventHandler m_OnKeyUpDelegate;
        
        /// <summary>
        /// Starts at 0 in the constructor, and nothing in this class reads it or changes it.
        /// </summary>
        public int m_dwCookie;
        
        /// <summary>
        /// This and the other methods with no arguments only check their delegate for null and
        /// invoke it. Any exception thrown by the handler reaches whoever called the interface
        /// method.
        /// </summary>
        public void OnPositionChange() {
            if ((m_OnPositionChangeDelegate != null)) {
                m_OnPositionChangeDelegate();
            }
        }
        
        public void OnCurrentMaxChange() {
            if ((m_OnCurrentMaxChangeDelegate != null)) {
                m_OnCurrentMaxChangeDelegate();
            }
        }
        
        public void OnCurrentMinChange() {
            if ((m_OnCurrentMinChangeDelegate != null)) {
                m_OnCurrentMinChangeDelegate();
            }
        }
        
        public void OnClick() {
            if ((m_OnClickDelegate != null)) {
                m_OnClickDelegate();
            }
        }
        
        public void OnDblClick() {
            if ((m_OnDblClickDelegate != null)) {
                m_OnDblClickDelegate();
            }
        }
        
        /// <summary>
        /// Button, Shift and the x, y coordinates go to the handler unchanged, and OnMouseUp below
        /// does the same.
        /// </summary>
        public void OnMouseDown(short Button, short Shift, int x, int y) {
            if ((m_OnMouseDownDelegate != null)) {
                m_OnMouseDownDelegate(Button, Shift, x, y);
            }
        }
        
        /// <summary>
        /// Unlike down and up, the mouse-move event has no Shift argument, so its delegate takes
        /// three values.
        /// </summary>
        public void OnMouseMove(short Button, int x, int y) {
            if ((m_OnMouseMoveDelegate != null)) {
                m_OnMouseMoveDelegate(Button, x, y);
            }
        }
        
        public void OnMouseUp(short Button, short Shift, int x, int y) {
            if ((m_OnMouseUpDelegate != null)) {
                m_OnMouseUpDelegate(Button, Shift, x, y);
            }
        }
        
        public void OnPositionOverMax() {
            if ((m_OnPositionOverMaxDelegate != null)) {
                m_OnPositionOverMaxDelegate();
            }
        }
        
        public void OnPositionUnderMin() {
            if ((m_OnPositionUnderMinDelegate != null)) {
                m_OnPositionUnderMinDelegate();
            }
        }
        
        /// <summary>
        /// The int Val is passed through without being checked against any range, and
        /// OnPositionUnderLimit does the same.
        /// </summary>
        public void OnPositionOverLimit(int Val) {
            if ((m_OnPositionOverLimitDelegate != null)) {
                m_OnPositionOverLimitDelegate(Val);
            }
        }
        
        public void OnPositionUnderLimit(int Val) {
            if ((m_OnPositionUnderLimitDelegate != null)) {
                m_OnPositionUnderLimitDelegate(Val);
            }
        }
        
        public void OnNewOPCData(int lPosition) {
            if ((m_OnNewOPCDataDelegate != null)) {
                m_OnNewOPCDataDelegate(lPosition);
            }
        }
        
        /// <summary>
        /// Cancel is a ref object, so whatever the handler assigns, such as a boolean, becomes
        /// visible to the caller. With no handler attached, Cancel keeps the value the caller
        /// passed in.
        /// </summary>
        public void OnBeforeNewOPCData(int lPosition, ref object Cancel) {
            if ((m_OnBeforeNewOPCDataDelegate != null)) {
                m_OnBeforeNewOPCDataDelegate(lPosition, ref Cancel);
            }
        }
        
        /// <summary>
        /// Because KeyAscii is passed by ref, a handler can replace the key value, for example
        /// setting it to 0, and the caller reads the new value after the call.
        /// </summary>
        public void OnKeyPress(ref short KeyAscii) {
            if ((m_OnKeyPressDelegate != null)) {
                m_OnKeyPressDelegate(ref KeyAscii);
            }
        }
        
        /// <summary>
        /// Only KeyCode is by ref, so the handler can change it. Shift arrives as a plain copy, and
        /// changes to it are not returned.
        /// </summary>
        public void OnKeyDown(ref short KeyCode, short Shift) {
            if ((m_OnKeyDownDelegate != null)) {
                m_OnKeyDownDelegate(ref KeyCode, Shift);
            }
        }
        
        public void OnKeyUp(ref short KeyCode, short Shift) {
            if ((m_OnKeyUpDelegate != null)) {
                m_OnKeyUpDelegate(ref KeyCode, Shift);
            }
        }
        
        /// <summary>
        /// Being internal, this constructor cannot be called from outside the assembly. Setting
        /// each field to null matches the default values, so every handler starts absent.
        /// </summary>
        internal IiLedBarXEvents_SinkHelper() {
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
            m_OnPositionOverLimitDelegate = null;
            m_OnPositionUnderLimitDelegate = null;
            m_OnNewOPCDataDelegate = null;
            m_OnBeforeNewOPCDataDelegate = null;
            m_OnKeyPressDelegate = null;
            m_OnKeyDownDelegate = null;
            m_OnKeyUpDelegate = null;
        }
    }
}

/*
 * Declares managed COM interop views of two controls from a type library: the linear gauge's event
 * interface, and the odometer's method interface and event interface, plus delegate types that
 * mirror event signatures. The runtime supplies every method body, so no managed logic runs here
 * and each call or event crosses straight to or from the unmanaged control. Both event interfaces
 * are dispatch-only, so the control reaches a managed sink by DispId through IDispatch.
 * IiOdometerX is called as a dual interface, so both its member order and its DispIds matter. The
 * delegates repeat each event's parameter list, including ref values a handler may rewrite.
 */
namespace isAnalogLibrary
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    
    
    /// <summary>
    /// Event interface the linear gauge raises through. InterfaceType(2) makes it IDispatch-only,
    /// so the control finds each handler by its DispId and not by its position. Reordering members
    /// is harmless, but changing a DispId detaches that event from its handler. The Guid names the
    /// interface a sink must answer to.
    /// </summary>
    [TypeLibType(4096)]
    [Guid("C5412DE5-2E2F-11D3-85BF-00105AC8B715")]
    [ComImport()]
    [InterfaceType(2)]
    public interface IiLinearGaugeXEvents
    {
        
        /// <summary>
        /// Carries no arguments, so the call tells a handler only which event fired;
        /// OnCurrentMaxChange, OnCurrentMinChange, OnClick and OnDblClick work the same way.
        /// </summary>
        [DispId(1)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [PreserveSig()]
        void OnPositionChange();
        
        [DispId(2)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [PreserveSig()]
        void OnCurrentMaxChange();
        
        [DispId(3)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [PreserveSig()]
        void OnCurrentMinChange();
        
        [DispId(4)]
        [PreserveSig()]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void OnClick();
        
        [DispId(5)]
        [PreserveSig()]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void OnDblClick();
        
        /// <summary>
        /// Button and Shift arrive as 16-bit values and X and Y as 32-bit ones. OnMouseUp has the
        /// identical list, so one handler shape can serve both events. OnMouseMove drops Button and
        /// keeps Shift, X and Y.
        /// </summary>
        [DispId(6)]
        [PreserveSig()]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void OnMouseDown([In()] short Button, [In()] short Shift, [In()] int X, [In()] int Y);
        
        [DispId(7)]
        [PreserveSig()]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void OnMouseMove([In()] short Shift, [In()] int X, [In()] int Y);
        
        [DispId(8)]
        [PreserveSig()]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void OnMouseUp([In()] short Button, [In()] short Shift, [In()] int X, [In()] int Y);
        
        /// <summary>
        /// OnPositionOverMax and OnPositionUnderMin carry no argument, unlike the limit events
        /// below, which say which limit through LimitIndex.
        /// </summary>
        [DispId(9)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void OnPositionOverMax();
        
        [DispId(10)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void OnPositionUnderMin();
        
        /// <summary>
        /// LimitIndex lets one handler serve several limits; OnPositionUnderLimit takes the same
        /// single parameter.
        /// </summary>
        [DispId(11)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void OnPositionOverLimit([In()] int LimitIndex);
        
        [DispId(12)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void OnPositionUnderLimit([In()] int LimitIndex);
        
        /// <summary>
        /// DisplayText is an in/out BSTR, so whatever string the handler leaves in it is marshaled
        /// back to the control for tick Index. Leaving it untouched returns the same text.
        /// </summary>
        [DispId(13)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void OnCustomizeTickLabel([In()] int Index, [In()] [MarshalAs(UnmanagedType.BStr)] [Out()] ref string DisplayText);
        
        [DispId(14)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void OnNewOPCData([In()] int Index);
        
        /// <summary>
        /// DispId 100 sits outside the 1–18 run used by the other events, which is fine because
        /// dispatch goes by id. Data is a VARIANT passed by reference for item Index, so a handler
        /// can read the incoming value and replace it, and the replacement travels back to the
        /// control.
        /// </summary>
        [DispId(100)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void OnBeforeNewOPCData([In()] int Index, [In()] [MarshalAs(UnmanagedType.Struct)] [Out()] ref object Data);
        
        /// <summary>
        /// Key is in/out, so a handler's change to it goes back to the control. OnKeyDown and
        /// OnKeyUp also pass Key by reference but take Shift by value only, so changes to Shift are
        /// not returned.
        /// </summary>
        [DispId(15)]
        [PreserveSig()]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void OnKeyPress([In()] [Out()] ref short Key);
        
        [DispId(16)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void OnKeyDown([In()] [Out()] ref short Key, [In()] short Shift);
        
        [DispId(17)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void OnKeyUp([In()] [Out()] ref short Key, [In()] short Shift);
        
        /// <summary>
        /// Index reports which pointer was clicked, so one handler can tell several pointers apart.
        /// </summary>
        [DispId(18)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void OnClickPointer([In()] int Index);
    }
    
    /// <summary>
    /// The delegates below have one per gauge event, each with the same parameter list as its event
    /// method, so arguments can pass through unchanged. ComVisible(false) keeps them out of what
    /// COM sees; they exist only on the managed side.
    /// </summary>
    [ComVisible(false)]
    public delegate void IiLinearGaugeXEvents_OnBeforeNewOPCDataEventHandler([In()] int Index, [In()] [MarshalAs(UnmanagedType.Struct)] [Out()] ref object Data);
    
    [ComVisible(false)]
    public delegate void IiLinearGaugeXEvents_OnClickEventHandler();
    
    [ComVisible(false)]
    public delegate void IiLinearGaugeXEvents_OnClickPointerEventHandler([In()] int Index);
    
    [ComVisible(false)]
    public delegate void IiLinearGaugeXEvents_OnCurrentMaxChangeEventHandler();
    
    [ComVisible(false)]
    public delegate void IiLinearGaugeXEvents_OnCurrentMinChangeEventHandler();
    
    /// <summary>
    /// DisplayText stays a ref string, so text a handler assigns can be copied back into the
    /// event's own DisplayText argument.
    /// </summary>
    [ComVisible(false)]
    public delegate void IiLinearGaugeXEvents_OnCustomizeTickLabelEventHandler([In()] int Index, [In()] [MarshalAs(UnmanagedType.BStr)] [Out()] ref string DisplayText);
    
    [ComVisible(false)]
    public delegate void IiLinearGaugeXEvents_OnDblClickEventHandler();
    
    /// <summary>
    /// Key is by reference here as in the event, so a value rewritten by the handler can be
    /// returned to the control.
    /// </summary>
    [ComVisible(false)]
    public delegate void IiLinearGaugeXEvents_OnKeyDownEventHandler([In()] [Out()] ref short Key, [In()] short Shift);
    
    [ComVisible(false)]
    public delegate void IiLinearGaugeXEvents_OnKeyPressEventHandler([In()] [Out()] ref short Key);
    
    [ComVisible(false)]
    public delegate void IiLinearGaugeXEvents_OnKeyUpEventHandler([In()] [Out()] ref short Key, [In()] short Shift);
    
    [ComVisible(false)]
    public delegate void IiLinearGaugeXEvents_OnMouseDownEventHandler([In()] short Button, [In()] short Shift, [In()] int X, [In()] int Y);
    
    [ComVisible(false)]
    public delegate void IiLinearGaugeXEvents_OnMouseMoveEventHandler([In()] short Shift, [In()] int X, [In()] int Y);
    
    [ComVisible(false)]
    public delegate void IiLinearGaugeXEvents_OnMouseUpEventHandler([In()] short Button, [In()] short Shift, [In()] int X, [In()] int Y);
    
    [ComVisible(false)]
    public delegate void IiLinearGaugeXEvents_OnNewOPCDataEventHandler([In()] int Index);
    
    [ComVisible(false)]
    public delegate void IiLinearGaugeXEvents_OnPositionChangeEventHandler();
    
    [ComVisible(false)]
    public delegate void IiLinearGaugeXEvents_OnPositionOverLimitEventHandler([In()] int LimitIndex);
    
    [ComVisible(false)]
    public delegate void IiLinearGaugeXEvents_OnPositionOverMaxEventHandler();
    
    [ComVisible(false)]
    public delegate void IiLinearGaugeXEvents_OnPositionUnderLimitEventHandler([In()] int LimitIndex);
    
    [ComVisible(false)]
    public delegate void IiLinearGaugeXEvents_OnPositionUnderMinEventHandler();
    
    /// <summary>
    /// Has no InterfaceType attribute, so the runtime treats it as dual and early-bound calls go
    /// through vtable slots in declaration order. Members must keep their order even where DispIds
    /// look scrambled, for example 4115 following 4300. TypeLibType(4160) is the dispatchable flag
    /// 4096 plus the dual flag 64.
    /// </summary>
    [Guid("C5412E24-2E2F-11D3-85BF-00105AC8B715")]
    [ComImport()]
    [TypeLibType(4160)]
    public interface IiOdometerX
    {
        
        [DispId(-552)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void AboutBox();
        
        /// <summary>
        /// DispIds 13 to 25 are not contiguous (15, 21 and 22 are unused here), which is fine
        /// because ids only need to match the control's own.
        /// </summary>
        [DispId(13)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void ShowPropertyEditor();
        
        [DispId(14)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SetValueNoEvent([In()] double Value);
        
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(16)]
        void RepaintAll();
        
        [DispId(17)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void BeginUpdate();
        
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(18)]
        void EndUpdate();
        
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(19)]
        void Lock();
        
        [DispId(20)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void Unlock();
        
        /// <summary>
        /// FileName crosses as a BSTR. SaveImageToJPEG adds Compression and Progressive, and
        /// SaveImageToPNG at 4129 takes only Compression.
        /// </summary>
        [DispId(23)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SaveImageToBitmap([In()] [MarshalAs(UnmanagedType.BStr)] string FileName);
        
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(24)]
        void SaveImageToMetaFile([In()] [MarshalAs(UnmanagedType.BStr)] string FileName);
        
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(25)]
        void SaveImageToJPEG([In()] [MarshalAs(UnmanagedType.BStr)] string FileName, [In()] int Compression, [In()] bool Progressive);
        
        /// <summary>
        /// The OPC members from here on address items by an integer Index and use DispIds in the
        /// 4097–4129 range.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(4097)]
        int OPCAddItem();
        
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(4098)]
        int OPCItemCount();
        
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(4099)]
        void OPCRemoveAllItems();
        
        [DispId(4100)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void OPCItemActivate([In()] int Index);
        
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(4101)]
        void OPCItemDeactivate([In()] int Index);
        
        /// <summary>
        /// The getters 4102–4107 and setters 4108–4113 come in the same field order, so each
        /// setter's DispId is its getter's plus 6. For example, GetOPCItemUpdateRate at 4107 pairs
        /// with SetOPCItemUpdateRate at 4113.
        /// </summary>
        [DispId(4102)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetOPCItemComputerName([In()] int Index);
        
        [DispId(4103)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetOPCItemServerName([In()] int Index);
        
        [DispId(4104)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetOPCItemItemName([In()] int Index);
        
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(4105)]
        string GetOPCItemPropertyName([In()] int Index);
        
        /// <summary>
        /// AutoConnect crosses as a bool and UpdateRate as a 32-bit int, matching the setter types
        /// at 4112 and 4113.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(4106)]
        bool GetOPCItemAutoConnect([In()] int Index);
        
        [DispId(4107)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        int GetOPCItemUpdateRate([In()] int Index);
        
        [DispId(4108)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SetOPCItemComputerName([In()] int Index, [In()] [MarshalAs(UnmanagedType.BStr)] string Value);
        
        [DispId(4109)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SetOPCItemServerName([In()] int Index, [In()] [MarshalAs(UnmanagedType.BStr)] string Value);
        
        [DispId(4110)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SetOPCItemItemName([In()] int Index, [In()] [MarshalAs(UnmanagedType.BStr)] string Value);
        
        [DispId(4111)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SetOPCItemPropertyName([In()] int Index, [In()] [MarshalAs(UnmanagedType.BStr)] string Value);
        
        [DispId(4112)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SetOPCItemAutoConnect([In()] int Index, [In()] bool Value);
        
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(4113)]
        void SetOPCItemUpdateRate([In()] int Index, [In()] int Value);
        
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(4114)]
        void OPCItemLoaded([In()] int Index);
        
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(4200)]
        int GetObjectPointer();
        
        /// <summary>
        /// The result comes back as a VARIANT mapped to object, so the caller must check or cast
        /// the contained value. GetBytesPNG and GetOPCItemData return the same way.
        /// </summary>
        [DispId(4201)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object GetBytesJPEG([In()] int Compression, [In()] bool Progressive);
        
        /// <summary>
        /// SavePropertiesToFile and LoadPropertiesFromFile both take a BSTR path, at DispIds 4202
        /// and 4203.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(4202)]
        void SavePropertiesToFile([In()] [MarshalAs(UnmanagedType.BStr)] string FileName);
        
        [DispId(4203)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void LoadPropertiesFromFile([In()] [MarshalAs(UnmanagedType.BStr)] string FileName);
        
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(4300)]
        void iPaintToDC([In()] int X, [In()] int Y, [In()] bool Transparent, [In()] int DC);
        
        /// <summary>
        /// This id resumes the 4115–4129 run after the 4200s and 4300, so the vtable order and the
        /// DispId order differ from this point on.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(4115)]
        void OPCItemUpdateResume([In()] int Index);
        
        [DispId(4116)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void OPCItemUpdateSuspend([In()] int Index);
        
        [DispId(4117)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object GetOPCItemData([In()] int Index);
        
        /// <summary>
        /// The quality arrives as a 16-bit value and the timestamp as a double; neither is
        /// converted on the managed side.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(4118)]
        short GetOPCItemQuality([In()] int Index);
        
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(4119)]
        double GetOPCItemTimeStamp([In()] int Index);
        
        /// <summary>
        /// Value is marshaled as a VARIANT, so any object the runtime can turn into one is accepted
        /// at this boundary.
        /// </summary>
        [DispId(4120)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SetOPCItemData([In()] int Index, [In()] [MarshalAs(UnmanagedType.Struct)] object Value);
        
        [DispId(4121)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool GetOPCItemActive([In()] int Index);
        
        /// <summary>
        /// The group name pair is at 4124 and 4125 rather than following the plus-6 pattern of the
        /// earlier getters and setters.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(4124)]
        string GetOPCItemGroupName([In()] int Index);
        
        [DispId(4125)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SetOPCItemGroupName([In()] int Index, [In()] [MarshalAs(UnmanagedType.BStr)] string Value);
        
        [DispId(4126)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void OPCDeleteItem([In()] int Index);
        
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(4127)]
        void OPCItemActivateSuspend([In()] int Index);
        
        [DispId(4128)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object GetBytesPNG([In()] int Compression);
        
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(4129)]
        void SaveImageToPNG([In()] [MarshalAs(UnmanagedType.BStr)] string FileName, [In()] int Compression);
    }
    
    /// <summary>
    /// Odometer event interface, also IDispatch-only through InterfaceType(2), so the control
    /// invokes handlers by DispId. Ids here do not follow declaration order (6, 7 and 8 come before
    /// 4, and 100 before 9), and that does no harm.
    /// </summary>
    [Guid("C5412E26-2E2F-11D3-85BF-00105AC8B715")]
    [TypeLibType(4096)]
    [ComImport()]
    [InterfaceType(2)]
    public interface IiOdometerXEvents
    {
        
        /// <summary>
        /// Has no arguments, as do OnClick and OnDblClick, so a handler learns only that the event
        /// fired.
        /// </summary>
        [DispId(1)]
        [PreserveSig()]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void OnChange();
        
        [DispId(2)]
        [PreserveSig()]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void OnClick();
        
        [DispId(3)]
        [PreserveSig()]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void OnDblClick();
        
        /// <summary>
        /// Uses the same Button, Shift, X, Y shape as the gauge's mouse events, though these ids
        /// happen to match the gauge's 6–8 as well.
        /// </summary>
        [PreserveSig()]
        [DispId(6)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void OnMouseDown([In()] short Button, [In()] short Shift, [In()] int X, [In()] int Y);
        
        [DispId(7)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [PreserveSig()]
        void OnMouseMove([In()] short Shift, [In()] int X, [In()] int Y);
        
        [PreserveSig()]
        [DispId(8)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void OnMouseUp([In()] short Button, [In()] short Shift, [In()] int X, [In()] int Y);
        
        [DispId(4)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void OnNewOPCData([In()] int Index);
        
        /// <summary>
        /// As with the gauge, Data is a by-reference VARIANT for item Index, so a replacement value
        /// set by a handler travels back to the control.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(100)]
        void OnBeforeNewOPCData([In()] int Index, [In()] [MarshalAs(UnmanagedType.Struct)] [Out()] ref object Data);
        
        /// <summary>
        /// Key is in/out, as are the Key parameters of OnKeyDown and OnKeyUp, which take Shift by
        /// value.
        /// </summary>
        [DispId(9)]
        [PreserveSig()]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void OnKeyPress([In()] [Out()] ref short Key);
        
        [DispId(10)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void OnKeyDown([In()] [Out()] ref short Key, [In()] short Shift);
        
        [DispId(11)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void OnKeyUp([In()] [Out()] ref short Key, [In()] short Shift);
    }
    
    /// <summary>
    /// Delegates for odometer events, hidden from COM like the gauge ones, each copying the
    /// parameter list of its event method.
    /// </summary>
    [ComVisible(false)]
    public delegate void IiOdometerXEvents_OnBeforeNewOPCDataEventHandler([In()] int Index, [In()] [MarshalAs(UnmanagedType.Struct)] [Out()] ref object Data);
    
    [ComVisible(false)]
    public delegate void IiOdometerXEvents_OnChangeEventHandler();
    
    [ComVisible(false)]
    public delegate void IiOdometerXEvents_OnClickEventHandler();
    
    [ComVisible(false)]
    public delegate void IiOdometerXEvents_OnDblClickEventHandler();
    
    /// <summary>
    /// Keeps Key by reference and Shift by value, exactly as the event declares them.
    /// </summary>
    [ComVisible(false)]
    public delegate void IiOdometerXEvents_OnKeyDownEventHandler([In()] [Out()] ref short Key, [In()] short Shift);
}

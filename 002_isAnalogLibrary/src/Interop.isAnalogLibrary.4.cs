/*
 * Declares how managed code reaches a COM control that shows an analog output value. It has three
 * parts: a dual interface for calling into the control, a dispatch-only interface listing the
 * events the control raises, and one delegate for each event. Calls on the first interface have no
 * managed body; the runtime sends each one through COM to the control, which knows it by the
 * DispId on the member. The per-item getters and setters all take an int Index first, while
 * OPCAddItem and OPCItemCount return ints and take none. The delegates repeat the event
 * signatures, including the ref parameters whose values flow back to the control.
 */
namespace isAnalogLibrary
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    
    
    /// <summary>
    /// The GUID binds this declaration to the control's interface. TypeLibType 4160 is 4096
    /// (FDispatchable) plus 64 (FDual), so callers can reach members through IDispatch by DispId as
    /// well as through the vtable. The runtime calls through vtable slots taken from declaration
    /// order, so members must stay in exactly this order.
    /// </summary>
    [ComImport()]
    [Guid("C5412DB4-2E2F-11D3-85BF-00105AC8B715")]
    [TypeLibType(((short)(4160)))]
    public interface IiAnalogOutputX
    {
        
        /// <summary>
        /// get_Font, let_Font and set_Font share DispId -512, so they are the read, assign-by-value
        /// and assign-by-reference accessors of one dispatch property. The font crosses the
        /// boundary as the stdole IFontDisp interface.
        /// </summary>
        [DispId(-512)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.Interface)]
        [return: ComAliasName("stdole.IFontDisp")]
        stdole.IFontDisp get_Font();
        
        /// <summary>
        /// let_Font passes the font as a plain interface argument. set_Font passes it by ref, the
        /// COM property-put-reference form; both reach the same DispId.
        /// </summary>
        [DispId(-512)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void let_Font([In(), MarshalAs(UnmanagedType.Interface), ComAliasName("stdole.IFontDisp")] stdole.IFontDisp Value);
        
        [DispId(-512)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void set_Font([In(), MarshalAs(UnmanagedType.Interface), ComAliasName("stdole.IFontDisp")] ref stdole.IFontDisp Value);
        
        /// <summary>
        /// DispIds here are neither consecutive nor in declaration order: Clear is 10, Lock is 26,
        /// OPCItemActivateSend is 29 and Apply is 43. A member's DispId therefore tells nothing
        /// about its vtable slot, which comes only from its place in this list.
        /// </summary>
        [DispId(10)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void Clear();
        
        [DispId(11)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void ClearSelection();
        
        [DispId(12)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void CopyToClipboard();
        
        [DispId(13)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void CutToClipboard();
        
        [DispId(15)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void PasteFromClipboard();
        
        [DispId(16)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void Undo();
        
        [DispId(17)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void ClearUndo();
        
        [DispId(19)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SelectAll();
        
        /// <summary>
        /// AboutBox uses a negative DispId like the Font accessors. It sits outside the positive
        /// numbers that the control's own members use.
        /// </summary>
        [DispId(-552)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void AboutBox();
        
        [DispId(8)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void ShowPropertyEditor();
        
        /// <summary>
        /// The value goes across as a double, the same type that OnBeforeChange reports in OldValue
        /// and NewValue.
        /// </summary>
        [DispId(9)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SetValueNoEvent([In()] double Value);
        
        [DispId(26)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void Lock();
        
        [DispId(27)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void Unlock();
        
        /// <summary>
        /// OPCAddItem and OPCItemCount take no index and return an int. The per-item members that
        /// follow all identify their target only by an int Index.
        /// </summary>
        [DispId(4097)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        int OPCAddItem();
        
        [DispId(4098)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        int OPCItemCount();
        
        [DispId(4099)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void OPCRemoveAllItems();
        
        [DispId(4100)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void OPCItemActivate([In()] int Index);
        
        [DispId(4101)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void OPCItemDeactivate([In()] int Index);
        
        /// <summary>
        /// Each string getter returns a BSTR, which the marshaler turns into a managed string and
        /// then frees. Each setter's Value is marshaled into a BSTR for the length of the call.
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
        
        [DispId(4105)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetOPCItemPropertyName([In()] int Index);
        
        /// <summary>
        /// With no MarshalAs, a bool on a COM interface marshals as VARIANT_BOOL, so a true from
        /// the control arrives here as true, and the same holds for the bool setters below.
        /// </summary>
        [DispId(4106)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool GetOPCItemAutoConnect([In()] int Index);
        
        [DispId(4107)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        int GetOPCItemUpdateRate([In()] int Index);
        
        [DispId(4108)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SetOPCItemComputerName([In()] int Index, [In(), MarshalAs(UnmanagedType.BStr)] string Value);
        
        [DispId(4109)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SetOPCItemServerName([In()] int Index, [In(), MarshalAs(UnmanagedType.BStr)] string Value);
        
        [DispId(4110)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SetOPCItemItemName([In()] int Index, [In(), MarshalAs(UnmanagedType.BStr)] string Value);
        
        [DispId(4111)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SetOPCItemPropertyName([In()] int Index, [In(), MarshalAs(UnmanagedType.BStr)] string Value);
        
        [DispId(4112)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SetOPCItemAutoConnect([In()] int Index, [In()] bool Value);
        
        [DispId(4113)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SetOPCItemUpdateRate([In()] int Index, [In()] int Value);
        
        [DispId(4114)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void OPCItemLoaded([In()] int Index);
        
        /// <summary>
        /// The result is a 32-bit int, whatever the process bitness.
        /// </summary>
        [DispId(4200)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        int GetObjectPointer();
        
        /// <summary>
        /// The file name goes to the control as a BSTR. These members lack PreserveSig, so a
        /// failing HRESULT from the control surfaces here as an exception rather than as a return
        /// value.
        /// </summary>
        [DispId(4202)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SavePropertiesToFile([In(), MarshalAs(UnmanagedType.BStr)] string FileName);
        
        [DispId(4203)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void LoadPropertiesFromFile([In(), MarshalAs(UnmanagedType.BStr)] string FileName);
        
        [DispId(29)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void OPCItemActivateSend([In()] int Index);
        
        [DispId(4115)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void OPCItemUpdateResume([In()] int Index);
        
        [DispId(4116)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void OPCItemUpdateSuspend([In()] int Index);
        
        /// <summary>
        /// UnmanagedType.Struct on an object marshals it as a VARIANT. The managed type of the
        /// result depends on the variant type the control returns, so callers must cast or test it.
        /// </summary>
        [DispId(4117)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object GetOPCItemData([In()] int Index);
        
        /// <summary>
        /// Quality comes back as a 16-bit short and the timestamp as a double. Each needs its own
        /// call with the same Index.
        /// </summary>
        [DispId(4118)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        short GetOPCItemQuality([In()] int Index);
        
        [DispId(4119)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        double GetOPCItemTimeStamp([In()] int Index);
        
        /// <summary>
        /// Value is sent as a VARIANT, so only managed types the marshaler can convert to a variant
        /// can be passed.
        /// </summary>
        [DispId(4120)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SetOPCItemData([In()] int Index, [In(), MarshalAs(UnmanagedType.Struct)] object Value);
        
        [DispId(4121)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool GetOPCItemActive([In()] int Index);
        
        [DispId(4122)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool GetOPCItemAutoError([In()] int Index);
        
        [DispId(4123)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SetOPCItemAutoError([In()] int Index, [In()] bool Value);
        
        [DispId(43)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void Apply();
        
        [DispId(45)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void BeginUpdate();
        
        [DispId(46)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void EndUpdate();
        
        [DispId(47)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void RepaintAll();
        
        /// <summary>
        /// The JPEG bytes come back as a VARIANT-marshaled object, so the caller casts the result
        /// to the managed type it expects. Compression and Progressive pass through unchanged as
        /// int and bool.
        /// </summary>
        [DispId(4201)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object GetBytesJPEG([In()] int Compression, [In()] bool Progressive);
        
        [DispId(86)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SaveImageToBitmap([In(), MarshalAs(UnmanagedType.BStr)] string FileName);
        
        [DispId(87)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SaveImageToMetaFile([In(), MarshalAs(UnmanagedType.BStr)] string FileName);
        
        [DispId(88)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SaveImageToJPEG([In(), MarshalAs(UnmanagedType.BStr)] string FileName, [In()] int Compression, [In()] bool Progressive);
        
        /// <summary>
        /// X, Y and the device context all cross as 32-bit ints, so a handle obtained in managed
        /// code has to be converted to int before the call.
        /// </summary>
        [DispId(4300)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void iPaintToDC([In()] int X, [In()] int Y, [In()] bool Transparent, [In()] int DC);
        
        /// <summary>
        /// The group-name accessors carry DispIds 4124 and 4125, continuing the per-item numbering
        /// that stops at 4123 above. Their vtable slots come from this later position, not from
        /// those numbers.
        /// </summary>
        [DispId(4124)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetOPCItemGroupName([In()] int Index);
        
        [DispId(4125)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SetOPCItemGroupName([In()] int Index, [In(), MarshalAs(UnmanagedType.BStr)] string Value);
        
        [DispId(4126)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void OPCDeleteItem([In()] int Index);
        
        [DispId(4127)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void OPCItemActivateSuspend([In()] int Index);
        
        /// <summary>
        /// Like GetBytesJPEG, the PNG output returns as a VARIANT-marshaled object that the caller
        /// has to cast.
        /// </summary>
        [DispId(4128)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object GetBytesPNG([In()] int Compression);
        
        [DispId(4129)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SaveImageToPNG([In(), MarshalAs(UnmanagedType.BStr)] string FileName, [In()] int Compression);
    }
    
    /// <summary>
    /// InterfaceType 2 makes this a dispatch-only interface, so the control raises each event
    /// through IDispatch.Invoke with the DispId on the member. TypeLibType 0x1000 is the
    /// dispatchable flag alone. A sink built on this interface must keep these DispIds, because
    /// Invoke matches by number, not by name or order.
    /// </summary>
    [ComImport()]
    [Guid("C5412DB6-2E2F-11D3-85BF-00105AC8B715")]
    [InterfaceType(((short)2))]
    [TypeLibType(((short)0x1000))]
    public interface IiAnalogOutputXEvents
    {
        
        [DispId(1)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void OnChange();
        
        [DispId(2)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void OnClick();
        
        [DispId(3)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void OnDblClick();
        
        /// <summary>
        /// Key is a ref marked In and Out, so a value the handler stores in Key is copied back to
        /// the control when the handler returns.
        /// </summary>
        [DispId(12)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void OnKeyPress([In(), Out()] ref short Key);
        
        /// <summary>
        /// Button and Shift are 16-bit shorts and X and Y are 32-bit ints. OnMouseMove below takes
        /// the same arguments minus Button.
        /// </summary>
        [DispId(4)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void OnMouseDown([In()] short Button, [In()] short Shift, [In()] int X, [In()] int Y);
        
        [DispId(5)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void OnMouseMove([In()] short Shift, [In()] int X, [In()] int Y);
        
        [DispId(6)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void OnMouseUp([In()] short Button, [In()] short Shift, [In()] int X, [In()] int Y);
        
        /// <summary>
        /// OldValue arrives by value, while NewValue and CanChange are in-out refs. The handler's
        /// final values of those two are marshaled back to the control. OnBeforeUserChange has the
        /// identical signature.
        /// </summary>
        [DispId(7)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void OnBeforeChange([In()] double OldValue, [In(), Out()] ref double NewValue, [In(), Out()] ref bool CanChange);
        
        /// <summary>
        /// Key is in-out while Shift is in only, so only a change to Key reaches the control.
        /// OnKeyUp behaves the same.
        /// </summary>
        [DispId(8)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void OnKeyDown([In(), Out()] ref short Key, [In()] short Shift);
        
        [DispId(9)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void OnKeyUp([In(), Out()] ref short Key, [In()] short Shift);
        
        [DispId(10)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void OnChangeUser();
        
        [DispId(11)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void OnBeforeUserChange([In()] double OldValue, [In(), Out()] ref double NewValue, [In(), Out()] ref bool CanChange);
        
        /// <summary>
        /// The handler receives nothing but the Index. Data, quality or timestamp for that item
        /// have to come from the per-item getters of IiAnalogOutputX.
        /// </summary>
        [DispId(13)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void OnNewOPCData([In()] int Index);
        
        /// <summary>
        /// Data is an in-out VARIANT: the handler sees the incoming value, and whatever object it
        /// leaves in Data is marshaled back to the control.
        /// </summary>
        [DispId(100)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void OnBeforeNewOPCData([In()] int Index, [In(), Out(), MarshalAs(UnmanagedType.Struct)] ref object Data);
    }
    
    /// <summary>
    /// Each delegate copies the signature of the like-named member of IiAnalogOutputXEvents,
    /// including its In, Out and ref markers, so a handler sees the same arguments and out-flow as
    /// the raw event. ComVisible(false) keeps the delegates out of any type library exported from
    /// this assembly.
    /// </summary>
    [ComVisible(false)]
    public delegate void IiAnalogOutputXEvents_OnBeforeChangeEventHandler([In()] double OldValue, [In(), Out()] ref double NewValue, [In(), Out()] ref bool CanChange);
    
    /// <summary>
    /// Same signature as the OnBeforeChange delegate; assigning NewValue or CanChange here flows
    /// back to the control through the ref parameters.
    /// </summary>
    [ComVisible(false)]
    public delegate void IiAnalogOutputXEvents_OnBeforeUserChangeEventHandler([In()] double OldValue, [In(), Out()] ref double NewValue, [In(), Out()] ref bool CanChange);
    
    [ComVisible(false)]
    public delegate void IiAnalogOutputXEvents_OnChangeEventHandler();
    
    [ComVisible(false)]
    public delegate void IiAnalogOutputXEvents_OnChangeUserEventHandler();
    
    [ComVisible(false)]
    public delegate void IiAnalogOutputXEvents_OnClickEventHandler();
    
    [ComVisible(false)]
    public delegate void IiAnalogOutputXEvents_OnDblClickEventHandler();
    
    /// <summary>
    /// Key is passed by ref, so the handler's change to it travels back; Shift is a copy.
    /// </summary>
    [ComVisible(false)]
    public delegate void IiAnalogOutputXEvents_OnKeyDownEventHandler([In(), Out()] ref short Key, [In()] short Shift);
    
    [ComVisible(false)]
    public delegate void IiAnalogOutputXEvents_OnKeyPressEventHandler([In(), Out()] ref short Key);
    
    [ComVisible(false)]
    public delegate void IiAnalogOutputXEvents_OnKeyUpEventHandler([In(), Out()] ref short Key, [In()] short Shift);
    
    /// <summary>
    /// The argument types match OnMouseDown in the events interface exactly: two shorts followed by
    /// two ints.
    /// </summary>
    [ComVisible(false)]
    public delegate void IiAnalogOutputXEvents_OnMouseDownEventHandler([In()] short Button, [In()] short Shift, [In()] int X, [In()] int Y);
    
    [ComVisible(false)]
    public delegate void IiAnalogOutputXEvents_OnMouseMoveEventHandler([In()] short Shift, [In()] int X, [In()] int Y);
    
    [ComVisible(false)]
    public delegate void IiAnalogOutputXEvents_OnMouseUpEventHandler([In()] short Button, [In()] short Shift, [In()] int X, [In()] int Y);
    
    /// <summary>
    /// Only the item Index reaches the handler, mirroring OnNewOPCData.
    /// </summary>
    [ComVisible(false)]
    public delegate void IiAnalogOutputXEvents_OnNewOPCDataEventHandler([In()] int Index);
    
    /// <summary>
    /// Data keeps the VARIANT marshaling of the events member, so a handler must accept whatever
    /// managed type arrives and may replace it before returning.
    /// </summary>
    [ComVisible(false)]
    public delegate void IiAnalogOutputXEvents_OnBeforeNewOPCDataEventHandler([In()] int Index, [In(), Out(), MarshalAs(UnmanagedType.Struct)] ref object Data);
}

/*
 * Declares managed views of a COM component so .NET code can call it and receive its events
 * through runtime interop. IiLedSpiralX holds the outgoing calls: display control, image export,
 * property files and a set of index-addressed OPC item operations. IiLedSpiralXEvents is the
 * dispatch interface the component calls back through. The delegates mirror those callbacks one
 * for one, so event handlers can be attached to each. No member has a managed body; every call
 * crosses into the COM object.
 */
namespace isAnalogLibrary
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// TypeLibType 0x1040 combines the dispatchable and dual flags, and no InterfaceType is given,
    /// so the runtime treats this as a dual interface. Vtable calls therefore follow declaration
    /// order, not DispId order. For example, iPaintToDC (0x10cc) sits before OPCItemUpdateResume
    /// (0x1013). Reordering, inserting or removing members would shift every later vtable slot.
    /// </summary>
    [Guid("C5412E1B-2E2F-11D3-85BF-00105AC8B715"), TypeLibType((short) 0x1040), ComImport]
    public interface IiLedSpiralX
    {
        /// <summary>
        /// InternalCall with ComImport means the runtime routes the call to the COM object. A
        /// failing HRESULT is raised as an exception because PreserveSig is absent.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(14)]
        void ResetMinMax();
        /// <summary>
        /// -552 is the standard OLE dispatch id for an about box, so generic hosts can find this
        /// method without knowing the interface.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(-552)]
        void AboutBox();
        [DispId(23), MethodImpl(MethodImplOptions.InternalCall)]
        void ShowPropertyEditor();
        [DispId(24), MethodImpl(MethodImplOptions.InternalCall)]
        void SetPositionNoEvent([In] double Value);
        [DispId(0x1b), MethodImpl(MethodImplOptions.InternalCall)]
        void RepaintAll();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x1c)]
        void BeginUpdate();
        [DispId(0x1d), MethodImpl(MethodImplOptions.InternalCall)]
        void EndUpdate();
        [DispId(30), MethodImpl(MethodImplOptions.InternalCall)]
        void Lock();
        [DispId(0x1f), MethodImpl(MethodImplOptions.InternalCall)]
        void Unlock();
        /// <summary>
        /// BStr marshalling passes the string as a BSTR allocated and freed by the interop layer
        /// for the duration of the call.
        /// </summary>
        [DispId(0x26), MethodImpl(MethodImplOptions.InternalCall)]
        void SaveImageToBitmap([MarshalAs(UnmanagedType.BStr), In] string FileName);
        [DispId(0x27), MethodImpl(MethodImplOptions.InternalCall)]
        void SaveImageToMetaFile([MarshalAs(UnmanagedType.BStr), In] string FileName);
        /// <summary>
        /// With COM interop's default marshalling, bool travels as a VARIANT_BOOL. Compression is
        /// passed through unchanged, so its accepted range is decided by the component.
        /// </summary>
        [DispId(0x28), MethodImpl(MethodImplOptions.InternalCall)]
        void SaveImageToJPEG([MarshalAs(UnmanagedType.BStr), In] string FileName, [In] int Compression, [In] bool Progressive);
        /// <summary>
        /// The returned int is handed back as-is; this interface does not state how it relates to
        /// the Index arguments of the other OPC calls.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x1001)]
        int OPCAddItem();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x1002)]
        int OPCItemCount();
        [DispId(0x1003), MethodImpl(MethodImplOptions.InternalCall)]
        void OPCRemoveAllItems();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x1004)]
        void OPCItemActivate([In] int Index);
        [DispId(0x1005), MethodImpl(MethodImplOptions.InternalCall)]
        void OPCItemDeactivate([In] int Index);
        /// <summary>
        /// Every OPC getter and setter takes an Index chosen by the caller and passed straight to
        /// the component. Any bounds checking happens on the COM side, and a rejected index shows
        /// up as an exception.
        /// </summary>
        [DispId(0x1006), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetOPCItemComputerName([In] int Index);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x1007)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetOPCItemServerName([In] int Index);
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(0x1008), MethodImpl(MethodImplOptions.InternalCall)]
        string GetOPCItemItemName([In] int Index);
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(0x1009), MethodImpl(MethodImplOptions.InternalCall)]
        string GetOPCItemPropertyName([In] int Index);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x100a)]
        bool GetOPCItemAutoConnect([In] int Index);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x100b)]
        int GetOPCItemUpdateRate([In] int Index);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x100c)]
        void SetOPCItemComputerName([In] int Index, [MarshalAs(UnmanagedType.BStr), In] string Value);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x100d)]
        void SetOPCItemServerName([In] int Index, [MarshalAs(UnmanagedType.BStr), In] string Value);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x100e)]
        void SetOPCItemItemName([In] int Index, [MarshalAs(UnmanagedType.BStr), In] string Value);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x100f)]
        void SetOPCItemPropertyName([In] int Index, [MarshalAs(UnmanagedType.BStr), In] string Value);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x1010)]
        void SetOPCItemAutoConnect([In] int Index, [In] bool Value);
        [DispId(0x1011), MethodImpl(MethodImplOptions.InternalCall)]
        void SetOPCItemUpdateRate([In] int Index, [In] int Value);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x1012)]
        void OPCItemLoaded([In] int Index);
        /// <summary>
        /// The value arrives as a 32-bit int and is returned to the caller untouched.
        /// </summary>
        [DispId(0x1068), MethodImpl(MethodImplOptions.InternalCall)]
        int GetObjectPointer();
        /// <summary>
        /// UnmanagedType.Struct on an object return means a VARIANT is converted to whatever
        /// managed type it holds, so callers must cast or check the runtime type.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x1069)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object GetBytesJPEG([In] int Compression, [In] bool Progressive);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x106a)]
        void SavePropertiesToFile([MarshalAs(UnmanagedType.BStr), In] string FileName);
        [DispId(0x106b), MethodImpl(MethodImplOptions.InternalCall)]
        void LoadPropertiesFromFile([In, MarshalAs(UnmanagedType.BStr)] string FileName);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x10cc)]
        void iPaintToDC([In] int X, [In] int Y, [In] bool Transparent, [In] int DC);
        [DispId(0x1013), MethodImpl(MethodImplOptions.InternalCall)]
        void OPCItemUpdateResume([In] int Index);
        [DispId(0x1014), MethodImpl(MethodImplOptions.InternalCall)]
        void OPCItemUpdateSuspend([In] int Index);
        /// <summary>
        /// Returned as a VARIANT converted to a managed object, so the concrete type depends on
        /// what the component stored for that item.
        /// </summary>
        [DispId(0x1015), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object GetOPCItemData([In] int Index);
        /// <summary>
        /// I2 pins the return to a 16-bit signed value, matching short.
        /// </summary>
        [return: MarshalAs(UnmanagedType.I2)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x1016)]
        short GetOPCItemQuality([In] int Index);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x1017)]
        double GetOPCItemTimeStamp([In] int Index);
        /// <summary>
        /// The managed object is converted to a VARIANT on the way in, so only types the interop
        /// layer can map to a VARIANT are accepted.
        /// </summary>
        [DispId(0x1018), MethodImpl(MethodImplOptions.InternalCall)]
        void SetOPCItemData([In] int Index, [MarshalAs(UnmanagedType.Struct), In] object Value);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x1019)]
        bool GetOPCItemActive([In] int Index);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x101c)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetOPCItemGroupName([In] int Index);
        [DispId(0x101d), MethodImpl(MethodImplOptions.InternalCall)]
        void SetOPCItemGroupName([In] int Index, [MarshalAs(UnmanagedType.BStr), In] string Value);
        [DispId(0x101e), MethodImpl(MethodImplOptions.InternalCall)]
        void OPCDeleteItem([In] int Index);
        [DispId(0x101f), MethodImpl(MethodImplOptions.InternalCall)]
        void OPCItemActivateSuspend([In] int Index);
        /// <summary>
        /// Like GetBytesJPEG, this returns a VARIANT whose managed type must be checked by the
        /// caller.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x1020)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object GetBytesPNG([In] int Compression);
        [DispId(0x1021), MethodImpl(MethodImplOptions.InternalCall)]
        void SaveImageToPNG([In, MarshalAs(UnmanagedType.BStr)] string FileName, [In] int Compression);
    }

    /// <summary>
    /// InterfaceType 2 makes this a dispatch-only interface. The component invokes its members by
    /// DispId alone, so member order here does not matter, but each DispId must match the
    /// component's event ids.
    /// </summary>
    [Guid("C5412E1D-2E2F-11D3-85BF-00105AC8B715"), TypeLibType(0x1000), ComImport, InterfaceType((short) 2)]
    public interface IiLedSpiralXEvents
    {
        [PreserveSig, DispId(1), MethodImpl(MethodImplOptions.InternalCall)]
        void OnPositionChange();
        [PreserveSig, DispId(2), MethodImpl(MethodImplOptions.InternalCall)]
        void OnCurrentMaxChange();
        [PreserveSig, DispId(3), MethodImpl(MethodImplOptions.InternalCall)]
        void OnCurrentMinChange();
        [DispId(4), PreserveSig, MethodImpl(MethodImplOptions.InternalCall)]
        void OnClick();
        [PreserveSig, DispId(5), MethodImpl(MethodImplOptions.InternalCall)]
        void OnDblClick();
        [PreserveSig, DispId(6), MethodImpl(MethodImplOptions.InternalCall)]
        void OnMouseDown([In] short Button, [In] short Shift, [In] int X, [In] int Y);
        [DispId(7), PreserveSig, MethodImpl(MethodImplOptions.InternalCall)]
        void OnMouseMove([In] short Shift, [In] int X, [In] int Y);
        [PreserveSig, DispId(8), MethodImpl(MethodImplOptions.InternalCall)]
        void OnMouseUp([In] short Button, [In] short Shift, [In] int X, [In] int Y);
        /// <summary>
        /// Unlike the preceding members, this one and several later ones carry no PreserveSig. Both
        /// styles coexist in the same event interface.
        /// </summary>
        [DispId(9), MethodImpl(MethodImplOptions.InternalCall)]
        void OnPositionOverMax();
        [DispId(10), MethodImpl(MethodImplOptions.InternalCall)]
        void OnPositionUnderMin();
        /// <summary>
        /// LimitIndex identifies which limit was crossed, as reported by the component.
        /// </summary>
        [DispId(11), MethodImpl(MethodImplOptions.InternalCall)]
        void OnPositionOverLimit([In] int LimitIndex);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(12)]
        void OnPositionUnderLimit([In] int LimitIndex);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(13)]
        void OnNewOPCData([In] int Index);
        /// <summary>
        /// Data is passed by reference as a VARIANT, so a handler that assigns a new object sends
        /// that value back to the component. DispId 100 breaks the otherwise running 1 to 16
        /// sequence, which dispatch ids permit.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(100)]
        void OnBeforeNewOPCData([MarshalAs(UnmanagedType.I4), In] int Index, [In, Out, MarshalAs(UnmanagedType.Struct)] ref object Data);
        /// <summary>
        /// Key is in/out, so a handler can change the key code and the changed value is returned to
        /// the component.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(14), PreserveSig]
        void OnKeyPress([In, Out, MarshalAs(UnmanagedType.I2)] ref short Key);
        /// <summary>
        /// Only Key is by reference; Shift is input only, and changes to it are not returned.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(15)]
        void OnKeyDown([In, Out, MarshalAs(UnmanagedType.I2)] ref short Key, [In, MarshalAs(UnmanagedType.I2)] short Shift);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x10)]
        void OnKeyUp([In, MarshalAs(UnmanagedType.I2), Out] ref short Key, [In, MarshalAs(UnmanagedType.I2)] short Shift);
    }
    /// <summary>
    /// ComVisible(false) keeps these delegates out of what COM sees. They exist for managed
    /// subscribers, and each signature matches the sink method of the same name so arguments can be
    /// forwarded without conversion.
    /// </summary>
    [ComVisible(false)]
    public delegate void IiLedSpiralXEvents_OnBeforeNewOPCDataEventHandler([MarshalAs(UnmanagedType.I4), In] int Index, [MarshalAs(UnmanagedType.Struct), In, Out] ref object Data);
    [ComVisible(false)]
    public delegate void IiLedSpiralXEvents_OnClickEventHandler();
    [ComVisible(false)]
    public delegate void IiLedSpiralXEvents_OnCurrentMaxChangeEventHandler();
    [ComVisible(false)]
    public delegate void IiLedSpiralXEvents_OnCurrentMinChangeEventHandler();
    [ComVisible(false)]
    public delegate void IiLedSpiralXEvents_OnDblClickEventHandler();
    /// <summary>
    /// Key stays by-reference here as well, so a handler's change reaches the sink method's ref
    /// parameter and from there the component.
    /// </summary>
    [ComVisible(false)]
    public delegate void IiLedSpiralXEvents_OnKeyDownEventHandler([In, Out] ref short Key, [In] short Shift);
    [ComVisible(false)]
    public delegate void IiLedSpiralXEvents_OnKeyPressEventHandler([In, Out] ref short Key);
    [ComVisible(false)]
    public delegate void IiLedSpiralXEvents_OnKeyUpEventHandler([In, Out] ref short Key, [In] short Shift);
    [ComVisible(false)]
    public delegate void IiLedSpiralXEvents_OnMouseDownEventHandler([In] short Button, [In] short Shift, [In] int X, [In] int Y);
    [ComVisible(false)]
    public delegate void IiLedSpiralXEvents_OnMouseMoveEventHandler([In] short Shift, [In] int X, [In] int Y);
    [ComVisible(false)]
    public delegate void IiLedSpiralXEvents_OnMouseUpEventHandler([In] short Button, [In] short Shift, [In] int X, [In] int Y);
    /// <summary>
    /// Index matches the one passed to the OnNewOPCData sink method.
    /// </summary>
    [ComVisible(false)]
    public delegate void IiLedSpiralXEvents_OnNewOPCDataEventHandler([In] int Index);
    [ComVisible(false)]
    public delegate void IiLedSpiralXEvents_OnPositionChangeEventHandler();
    [ComVisible(false)]
    public delegate void IiLedSpiralXEvents_OnPositionOverLimitEventHandler([In] int LimitIndex);
    [ComVisible(false)]
    public delegate void IiLedSpiralXEvents_OnPositionOverMaxEventHandler();
    [ComVisible(false)]
    public delegate void IiLedSpiralXEvents_OnPositionUnderLimitEventHandler([In] int LimitIndex);
    /// <summary>
    /// The shape is identical to the other parameterless handlers, but the types are distinct, so a
    /// handler must be created for this specific event.
    /// </summary>
    [ComVisible(false)]
    public delegate void IiLedSpiralXEvents_OnPositionUnderMinEventHandler();
}

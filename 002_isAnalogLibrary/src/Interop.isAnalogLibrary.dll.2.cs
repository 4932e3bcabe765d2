/*
 * Declares the managed view of a COM knob control. IiKnobX holds the calls a host makes into the
 * control, IiKnobXEvents lists the notifications the control raises, and the delegates give each
 * notification a .NET handler signature. No method has a C# body: the runtime's COM interop layer
 * implements every call. It marshals strings as BSTR and object as VARIANT, then forwards the call
 * to the native object. The GUIDs and DispIds tie these types to the native type library, so they
 * must match it exactly.
 */
namespace isAnalogLibrary
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// TypeLibType 0x1040 combines the FDual and FDispatchable flags, so the control can be called
    /// through this vtable or late-bound through IDispatch. With no InterfaceType attribute, the
    /// runtime also treats the interface as dual. Vtable calls use declaration order, so members
    /// must stay in this order even where DispIds jump (0x10cc is followed by 0x1013). Inserting or
    /// moving a member shifts every later slot and makes calls reach the wrong native method.
    /// </summary>
    [ComImport, Guid("C5412DC3-2E2F-11D3-85BF-00105AC8B715"), TypeLibType((short)0x1040)]
    public interface IiKnobX
    {
        /// <summary>
        /// InternalCall with MethodCodeType.Runtime means the runtime builds the COM call.
        /// PreserveSig is not set, so a failing HRESULT from the native side surfaces as a managed
        /// exception instead of a return value.
        /// </summary>
        [DispId(0x23), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void ResetMinMax();
        /// <summary>
        /// DispId -552 is the standard OLE DISPID_ABOUTBOX, the identifier containers use to show a
        /// control's about dialog.
        /// </summary>
        [DispId(-552), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void AboutBox();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x2d)]
        void ShowPropertyEditor();
        [DispId(0x2e), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void SetPositionNoEvent([In] double Value);
        [DispId(50), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void RepaintAll();
        [DispId(0x33), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void BeginUpdate();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0x34)]
        void EndUpdate();
        [DispId(0x37), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void Lock();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0x3a)]
        void Unlock();
        [DispId(0x3f), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void SaveImageToBitmap([In, MarshalAs(UnmanagedType.BStr)] string FileName);
        [DispId(0x40), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void SaveImageToMetaFile([In, MarshalAs(UnmanagedType.BStr)] string FileName);
        /// <summary>
        /// FileName is marshaled as a BSTR built for the call, Compression as a 32-bit int, and
        /// Progressive as a COM VARIANT_BOOL, the default for bool in COM interop.
        /// </summary>
        [DispId(0x41), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void SaveImageToJPEG([In, MarshalAs(UnmanagedType.BStr)] string FileName, [In] int Compression, [In] bool Progressive);
        /// <summary>
        /// The OPC item members take DispIds from the 0x1001–0x1012 block. Each getter and its
        /// setter are six apart: for example, GetOPCItemComputerName is 0x1006 and
        /// SetOPCItemComputerName is 0x100c.
        /// </summary>
        [DispId(0x1001), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        int OPCAddItem();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x1002)]
        int OPCItemCount();
        [DispId(0x1003), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void OPCRemoveAllItems();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x1004)]
        void OPCItemActivate([In] int Index);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x1005)]
        void OPCItemDeactivate([In] int Index);
        /// <summary>
        /// The return is marked BStr, so the interop layer copies the native BSTR into a managed
        /// string and frees the native copy. The caller never handles the BSTR.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x1006)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetOPCItemComputerName([In] int Index);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x1007)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetOPCItemServerName([In] int Index);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x1008)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetOPCItemItemName([In] int Index);
        [DispId(0x1009), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetOPCItemPropertyName([In] int Index);
        /// <summary>
        /// The bool return comes back as a VARIANT_BOOL and is converted, so any nonzero native
        /// value reads as true.
        /// </summary>
        [DispId(0x100a), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        bool GetOPCItemAutoConnect([In] int Index);
        [DispId(0x100b), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        int GetOPCItemUpdateRate([In] int Index);
        [DispId(0x100c), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void SetOPCItemComputerName([In] int Index, [In, MarshalAs(UnmanagedType.BStr)] string Value);
        [DispId(0x100d), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SetOPCItemServerName([In] int Index, [In, MarshalAs(UnmanagedType.BStr)] string Value);
        [DispId(0x100e), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SetOPCItemItemName([In] int Index, [In, MarshalAs(UnmanagedType.BStr)] string Value);
        [DispId(0x100f), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SetOPCItemPropertyName([In] int Index, [In, MarshalAs(UnmanagedType.BStr)] string Value);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x1010)]
        void SetOPCItemAutoConnect([In] int Index, [In] bool Value);
        [DispId(0x1011), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SetOPCItemUpdateRate([In] int Index, [In] int Value);
        [DispId(0x1012), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void OPCItemLoaded([In] int Index);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x10c8)]
        int GetObjectPointer();
        /// <summary>
        /// UnmanagedType.Struct on an object return means a VARIANT. The caller gets whatever
        /// managed type the interop layer maps the returned VARIANT to and must cast it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x10c9)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object GetBytesJPEG([In] int Compression, [In] bool Progressive);
        [DispId(0x10ca), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SavePropertiesToFile([In, MarshalAs(UnmanagedType.BStr)] string FileName);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x10cb)]
        void LoadPropertiesFromFile([In, MarshalAs(UnmanagedType.BStr)] string FileName);
        [DispId(0x10cc), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void iPaintToDC([In] int X, [In] int Y, [In] bool Transparent, [In] int DC);
        [DispId(0x1013), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void OPCItemUpdateResume([In] int Index);
        [DispId(0x1014), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void OPCItemUpdateSuspend([In] int Index);
        [DispId(0x1015), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object GetOPCItemData([In] int Index);
        [DispId(0x1016), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        short GetOPCItemQuality([In] int Index);
        [DispId(0x1017), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        double GetOPCItemTimeStamp([In] int Index);
        /// <summary>
        /// Value is marshaled as a VARIANT, so the runtime type of the managed object decides the
        /// VARIANT type sent. For example, a boxed double goes as VT_R8 and a string as VT_BSTR.
        /// </summary>
        [DispId(0x1018), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SetOPCItemData([In] int Index, [In, MarshalAs(UnmanagedType.Struct)] object Value);
        [DispId(0x1019), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool GetOPCItemActive([In] int Index);
        /// <summary>
        /// Group name reads and writes use DispIds 0x101c and 0x101d, after a gap from 0x1019. Gaps
        /// are allowed because each DispId only has to match the type library.
        /// </summary>
        [DispId(0x101c), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetOPCItemGroupName([In] int Index);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x101d)]
        void SetOPCItemGroupName([In] int Index, [In, MarshalAs(UnmanagedType.BStr)] string Value);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x101e)]
        void OPCDeleteItem([In] int Index);
        [DispId(0x101f), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void OPCItemActivateSuspend([In] int Index);
        /// <summary>
        /// Like GetBytesJPEG, this returns a VARIANT as object. It takes only Compression, with no
        /// Progressive flag.
        /// </summary>
        [DispId(0x1020), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object GetBytesPNG([In] int Compression);
        [DispId(0x1021), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SaveImageToPNG([In, MarshalAs(UnmanagedType.BStr)] string FileName, [In] int Compression);
    }

    /// <summary>
    /// InterfaceType 2 is InterfaceIsIDispatch, so the control raises these notifications as
    /// IDispatch::Invoke calls keyed by DispId. Here the DispId values, not declaration order,
    /// decide which method runs, which is why DispId 1 and 3 can follow 11.
    /// </summary>
    [ComImport, Guid("C5412DC5-2E2F-11D3-85BF-00105AC8B715"), TypeLibType((short)0x1000), InterfaceType((short)2)]
    public interface IiKnobXEvents
    {
        /// <summary>
        /// Key is an in/out reference, so a value the sink writes before returning is copied back
        /// to the control.
        /// </summary>
        [DispId(2), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void OnKeyPress([In, Out] ref short Key);
        [DispId(4), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void OnPositionChange();

        [DispId(5), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void OnCurrentMaxChange();
        [DispId(6), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void OnCurrentMinChange();
        [DispId(7), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void OnClick();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(8)]
        void OnDblClick();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(9)]
        void OnMouseDown([In] short Button, [In] short Shift, [In] int X, [In] int Y);
        [DispId(10), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void OnMouseMove([In] short Shift, [In] int X, [In] int Y);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(11)]
        void OnMouseUp([In] short Button, [In] short Shift, [In] int X, [In] int Y);
        /// <summary>
        /// Unlike the members above, this one has no PreserveSig flag. The two groups therefore
        /// differ in how the runtime treats the HRESULT of the call.
        /// </summary>
        [DispId(1), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void OnPositionOverMax();
        [DispId(3), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void OnPositionUnderMin();
        /// <summary>
        /// DisplayText arrives as a BSTR and is passed back by reference. A sink can assign a new
        /// string, and the marshaler returns it to the control once the call ends.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(12)]
        void OnCustomizeTickLabel([In] int Index, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string DisplayText);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(13)]
        void OnPositionChangeFinished();
        /// <summary>
        /// Only Key is in/out here. Shift is passed by value, so changes a sink makes to Shift are
        /// not seen by the control.
        /// </summary>
        [DispId(14), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void OnKeyDown([In, Out] ref short Key, [In] short Shift);
        [DispId(15), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void OnKeyUp([In, Out] ref short Key, [In] short Shift);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(16)]
        void OnPositionOverLimit([In] int LimitIndex);
        [DispId(0x11), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void OnPositionUnderLimit([In] int LimitIndex);
        [DispId(0x12), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void OnPositionChangeUser();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x13)]
        void OnNewOPCData([In] int Index);
        /// <summary>
        /// DispId 100 stands apart from the 1–0x13 run used by the other events. Data is an in/out
        /// VARIANT, so a sink can replace the object before returning and the replacement goes back
        /// to the control.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(100)]
        void OnBeforeNewOPCData([In] int Index, [In, Out, MarshalAs(UnmanagedType.Struct)] ref object Data);
    }

    /// <summary>
    /// Each delegate repeats the parameter list of the event method with the same name, including
    /// In/Out and MarshalAs attributes, so a handler can receive the arguments unchanged.
    /// ComVisible(false) keeps the delegates out of anything exported to COM.
    /// </summary>
    [ComVisible(false)]
    public delegate void IiKnobXEvents_OnBeforeNewOPCDataEventHandler([In] int Index, [In, Out, MarshalAs(UnmanagedType.Struct)] ref object Data);

    [ComVisible(false)]
    public delegate void IiKnobXEvents_OnClickEventHandler();

    [ComVisible(false)]
    public delegate void IiKnobXEvents_OnCurrentMaxChangeEventHandler();

    [ComVisible(false)]
    public delegate void IiKnobXEvents_OnCurrentMinChangeEventHandler();

    /// <summary>
    /// The ref string lets a handler replace DisplayText. The new value reaches whoever invoked the
    /// delegate with the same reference.
    /// </summary>
    [ComVisible(false)]
    public delegate void IiKnobXEvents_OnCustomizeTickLabelEventHandler([In] int Index, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string DisplayText);

    [ComVisible(false)]
    public delegate void IiKnobXEvents_OnDblClickEventHandler();

    /// <summary>
    /// Key is by reference and Shift by value, matching OnKeyDown, so a handler can alter only the
    /// key code.
    /// </summary>
    [ComVisible(false)]
    public delegate void IiKnobXEvents_OnKeyDownEventHandler([In, Out] ref short Key, [In] short Shift);

    /// <summary>
    /// Key is the only argument and is by reference, matching OnKeyPress, so a handler can change
    /// the key value passed back.
    /// </summary>
    [ComVisible(false)]
    public delegate void IiKnobXEvents_OnKeyPressEventHandler([In, Out] ref short Key);

    [ComVisible(false)]
    public delegate void IiKnobXEvents_OnKeyUpEventHandler([In, Out] ref short Key, [In] short Shift);

    /// <summary>
    /// Button and Shift are 16-bit shorts and X and Y are 32-bit ints, the same widths as
    /// OnMouseDown, so values pass through without conversion.
    /// </summary>
    [ComVisible(false)]
    public delegate void IiKnobXEvents_OnMouseDownEventHandler([In] short Button, [In] short Shift, [In] int X, [In] int Y);

    /// <summary>
    /// This handler has no Button argument, matching OnMouseMove. It carries only Shift and the X,
    /// Y position.
    /// </summary>
    [ComVisible(false)]
    public delegate void IiKnobXEvents_OnMouseMoveEventHandler([In] short Shift, [In] int X, [In] int Y);

    [ComVisible(false)]
    public delegate void IiKnobXEvents_OnMouseUpEventHandler([In] short Button, [In] short Shift, [In] int X, [In] int Y);

    /// <summary>
    /// Index is the int passed by OnNewOPCData. The handler gets it by value and cannot change it.
    /// </summary>
    [ComVisible(false)]
    public delegate void IiKnobXEvents_OnNewOPCDataEventHandler([In] int Index);

    [ComVisible(false)]
    public delegate void IiKnobXEvents_OnPositionChangeEventHandler();

    [ComVisible(false)]
    public delegate void IiKnobXEvents_OnPositionChangeFinishedEventHandler();

    [ComVisible(false)]
    public delegate void IiKnobXEvents_OnPositionChangeUserEventHandler();

    /// <summary>
    /// LimitIndex is passed by value as an int, matching OnPositionOverLimit.
    /// </summary>
    [ComVisible(false)]
    public delegate void IiKnobXEvents_OnPositionOverLimitEventHandler([In] int LimitIndex);

    [ComVisible(false)]
    public delegate void IiKnobXEvents_OnPositionOverMaxEventHandler();

    /// <summary>
    /// This shares its shape with the over-limit handler, a single int LimitIndex, matching
    /// OnPositionUnderLimit.
    /// </summary>
    [ComVisible(false)]
    public delegate void IiKnobXEvents_OnPositionUnderLimitEventHandler([In] int LimitIndex);

    /// <summary>
    /// This handler takes no arguments, matching OnPositionUnderMin (DispId 3), the same as the
    /// over-max handler.
    /// </summary>
    [ComVisible(false)]
    public delegate void IiKnobXEvents_OnPositionUnderMinEventHandler();
}

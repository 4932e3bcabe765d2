/*
 * Declares the runtime-callable wrapper for a licensed, creatable ActiveX control registered under
 * the listed CLSID, so managed code can create it and call its members. Every method is an extern
 * InternalCall stub: the runtime forwards each call to the COM object, and the DispId on each
 * member fixes the dispatch identifier that the call maps to. Strings cross as BSTRs and object
 * values as VARIANTs. The class exposes the control's events through the source interface named in
 * ComSourceInterfaces. Many members take an int Index that addresses one OPC item entry on the
 * control.
 */
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace isAnalogLibrary
{
    

    /// <summary>
    /// FLicensed means creating the control goes through COM licensing. ClassInterfaceType.None
    /// means no class interface is generated, so callers reach the members through the implemented
    /// interfaces. The ComSourceInterfaces string is a null-separated list ended by a double null,
    /// and here it names a single event interface.
    /// </summary>
    [TypeLibType(TypeLibTypeFlags.FCanCreate | TypeLibTypeFlags.FLicensed | TypeLibTypeFlags.FControl), Guid("C5412DB8-2E2F-11D3-85BF-00105AC8B715"), ClassInterface(ClassInterfaceType.None), ComSourceInterfaces("isAnalogLibrary.IiAnalogOutputXEvents\0\0")]
    [ComImport]
    public class iAnalogOutputXClass : IiAnalogOutputX, iAnalogOutputX, IiAnalogOutputXEvents_Event
    {
        // Methods
        [MethodImpl(MethodImplOptions.InternalCall), DispId(-512)]
        [SpecialName]
        [return: MarshalAs(UnmanagedType.Interface), ComAliasName("stdole.IFontDisp")]
        public virtual extern stdole.IFontDisp get_Font();
        /// <summary>
        /// The three Font accessors share one DispId, so they are the getter, the by-value put and
        /// the by-reference put of a single COM property; set_Font takes the font by ref to match
        /// the put-by-reference form.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(-512)]
        [SpecialName]
        public virtual extern void let_Font([In][MarshalAs(UnmanagedType.Interface)][ComAliasName("stdole.IFontDisp")]  stdole.IFontDisp Value);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(-512)]
        [SpecialName]
        public virtual extern void set_Font([In][MarshalAs(UnmanagedType.Interface)][ComAliasName("stdole.IFontDisp")] ref  stdole.IFontDisp Value);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(10)]
        public virtual extern void Clear();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(11)]
        public virtual extern void ClearSelection();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(12)]
        public virtual extern void CopyToClipboard();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(13)]
        public virtual extern void CutToClipboard();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(15)]
        public virtual extern void PasteFromClipboard();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x10)]
        public virtual extern void Undo();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x11)]
        public virtual extern void ClearUndo();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x13)]
        public virtual extern void SelectAll();
        /// <summary>
        /// A negative DispId, like the one on the Font accessors, is a reserved standard identifier
        /// rather than one the control defines itself.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(-552)]
        public virtual extern void AboutBox();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(8)]
        public virtual extern void ShowPropertyEditor();
        /// <summary>
        /// Value crosses as a plain double passed by value, with no marshaling conversion.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(9)]
        public virtual extern void SetValueNoEvent([In] double Value);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x1a)]
        public virtual extern void Lock();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x1b)]
        public virtual extern void Unlock();
        /// <summary>
        /// OPCAddItem and OPCItemCount return 32-bit ints from the control. The item methods that
        /// follow pass their int Index through unchanged, so any range checking happens inside the
        /// control.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x1001)]
        public virtual extern int OPCAddItem();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x1002)]
        public virtual extern int OPCItemCount();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x1003)]
        public virtual extern void OPCRemoveAllItems();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x1004)]
        public virtual extern void OPCItemActivate([In] int Index);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x1005)]
        public virtual extern void OPCItemDeactivate([In] int Index);
        /// <summary>
        /// MarshalAs BStr makes the runtime convert the returned BSTR into a managed string and
        /// free the native copy.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x1006)][return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetOPCItemComputerName([In] int Index);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x1007)][return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetOPCItemServerName([In] int Index);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x1008)][return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetOPCItemItemName([In] int Index);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x1009)][return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetOPCItemPropertyName([In] int Index);
        /// <summary>
        /// On these COM methods, bool parameters and return values use the default COM interop
        /// marshaling as a 2-byte VARIANT_BOOL, not a 4-byte BOOL.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x100a)]
        public virtual extern bool GetOPCItemAutoConnect([In] int Index);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x100b)]
        public virtual extern int GetOPCItemUpdateRate([In] int Index);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x100c)]
        public virtual extern void SetOPCItemComputerName([In] int Index, [In, MarshalAs(UnmanagedType.BStr)] string Value);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x100d)]
        public virtual extern void SetOPCItemServerName([In] int Index, [In, MarshalAs(UnmanagedType.BStr)] string Value);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x100e)]
        public virtual extern void SetOPCItemItemName([In] int Index, [In, MarshalAs(UnmanagedType.BStr)] string Value);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x100f)]
        public virtual extern void SetOPCItemPropertyName([In] int Index, [In, MarshalAs(UnmanagedType.BStr)] string Value);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x1010)]
        public virtual extern void SetOPCItemAutoConnect([In] int Index, [In] bool Value);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x1011)]
        public virtual extern void SetOPCItemUpdateRate([In] int Index, [In] int Value);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x1012)]
        public virtual extern void OPCItemLoaded([In] int Index);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x10c8)]
        public virtual extern int GetObjectPointer();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x10ca)]
        public virtual extern void SavePropertiesToFile([In, MarshalAs(UnmanagedType.BStr)] string FileName);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x10cb)]
        public virtual extern void LoadPropertiesFromFile([In, MarshalAs(UnmanagedType.BStr)] string FileName);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x1d)]
        public virtual extern void OPCItemActivateSend([In] int Index);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x1013)]
        public virtual extern void OPCItemUpdateResume([In] int Index);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x1014)]
        public virtual extern void OPCItemUpdateSuspend([In] int Index);
        /// <summary>
        /// UnmanagedType.Struct marshals the object as a VARIANT, so the returned data arrives as
        /// whichever managed type matches the VARIANT's type.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x1015)][return: MarshalAs(UnmanagedType.Struct)]
        public virtual extern object GetOPCItemData([In] int Index);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x1016)]
        public virtual extern short GetOPCItemQuality([In] int Index);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x1017)]
        public virtual extern double GetOPCItemTimeStamp([In] int Index);
        /// <summary>
        /// The managed object is converted into a VARIANT before the call, so its managed type
        /// decides the VARIANT type the control receives.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x1018)]
        public virtual extern void SetOPCItemData([In] int Index, [In, MarshalAs(UnmanagedType.Struct)] object Value);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x1019)]
        public virtual extern bool GetOPCItemActive([In] int Index);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x101a)]
        public virtual extern bool GetOPCItemAutoError([In] int Index);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x101b)]
        public virtual extern void SetOPCItemAutoError([In] int Index, [In] bool Value);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x2b)]
        public virtual extern void Apply();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x2d)]
        public virtual extern void BeginUpdate();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x2e)]
        public virtual extern void EndUpdate();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x2f)]
        public virtual extern void RepaintAll();
        /// <summary>
        /// The image bytes come back wrapped in a VARIANT typed as object, so the caller must cast
        /// to the concrete type the control stores in it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x10c9)][return: MarshalAs(UnmanagedType.Struct)]
        public virtual extern object GetBytesJPEG([In] int Compression, [In] bool Progressive);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x56)]
        public virtual extern void SaveImageToBitmap([In, MarshalAs(UnmanagedType.BStr)] string FileName);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x57)]
        public virtual extern void SaveImageToMetaFile([In, MarshalAs(UnmanagedType.BStr)] string FileName);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x58)]
        public virtual extern void SaveImageToJPEG([In, MarshalAs(UnmanagedType.BStr)] string FileName, [In] int Compression, [In] bool Progressive);
        /// <summary>
        /// X, Y and DC all cross as 32-bit ints, and Transparent crosses as a VARIANT_BOOL.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x10cc)]
        public virtual extern void iPaintToDC([In] int X, [In] int Y, [In] bool Transparent, [In] int DC);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x101c)][return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetOPCItemGroupName([In] int Index);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x101d)]
        public virtual extern void SetOPCItemGroupName([In] int Index, [In, MarshalAs(UnmanagedType.BStr)] string Value);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x101e)]
        public virtual extern void OPCDeleteItem([In] int Index);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x101f)]
        public virtual extern void OPCItemActivateSuspend([In] int Index);
        /// <summary>
        /// As with GetBytesJPEG, the PNG result is an object unwrapped from a VARIANT.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x1020)][return: MarshalAs(UnmanagedType.Struct)]
        public virtual extern object GetBytesPNG([In] int Compression);
        /// <summary>
        /// The marshaler allocates FileName as a BSTR for the duration of the call, and Compression
        /// is passed through unchanged.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x1021)]
        public virtual extern void SaveImageToPNG([In, MarshalAs(UnmanagedType.BStr)] string FileName, [In] int Compression);
    }
}

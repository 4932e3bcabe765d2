/*
 * Exposes a COM control's methods to .NET. None of the extern methods has a managed body: the
 * runtime routes each call to the COM object and picks the member by the DispId on the method. The
 * class attributes let the runtime create the object from its GUID and connect event sinks through
 * the source interface named in ComSourceInterfaces. Several methods work on a list of items
 * addressed by an integer Index; items are added with OPCAddItem and counted with OPCItemCount,
 * and a getter and setter pair reads and changes each item setting. Other methods render the
 * control's image to files, byte buffers or a device context, or save and load its properties.
 */
namespace isAnalogLibrary
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// ComImport makes new instances come from COM by the Guid rather than from managed code.
    /// ClassInterfaceType.None generates no class interface, so callers reach the members through
    /// the interfaces listed below. ComSourceInterfaces takes a null-separated list of event
    /// interface names, which is why the string ends in null characters.
    /// </summary>
    [ComImport, TypeLibType(TypeLibTypeFlags.FCanCreate | TypeLibTypeFlags.FLicensed | TypeLibTypeFlags.FControl), ClassInterface(ClassInterfaceType.None), Guid("6F367B64-2E71-11D3-85BF-00105AC8B715"), ComSourceInterfaces("isAnalogLibrary.IiGradientXEvents\0\0")]
    public class iGradientXClass : IiGradientX, iGradientX, IiGradientXEvents_Event
    {
        /// <summary>
        /// -552 is the standard dispatch ID for an About box, so hosts that show About boxes can
        /// find this member.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(-552)]
        public virtual extern void AboutBox();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(7)]
        public virtual extern void RepaintAll();

        /// <summary>
        /// Nothing here enforces that BeginUpdate and EndUpdate are paired; any nesting or counting
        /// is up to the COM object.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(8)]
        public virtual extern void BeginUpdate();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(9)]
        public virtual extern void EndUpdate();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(10)]
        public virtual extern void Lock();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(11)]
        public virtual extern void Unlock();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1)]
        public virtual extern void ShowPropertyEditor();

        /// <summary>
        /// FileName is converted to a BSTR for the call, and a null string is passed as a null
        /// BSTR.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(14)]
        public virtual extern void SaveImageToBitmap([In, MarshalAs(UnmanagedType.BStr)] string FileName);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(15)]
        public virtual extern void SaveImageToMetaFile([In, MarshalAs(UnmanagedType.BStr)] string FileName);

        /// <summary>
        /// Index is passed by value as an int, and the COM object decides which values are valid.
        /// The same holds for every Index parameter below.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x101f)]
        public virtual extern void OPCItemActivateSuspend([In] int Index);

        /// <summary>
        /// The int result comes straight from the COM call, and this class does not interpret it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x1001)]
        public virtual extern int OPCAddItem();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x1002)]
        public virtual extern int OPCItemCount();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x1003)]
        public virtual extern void OPCRemoveAllItems();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x1004)]
        public virtual extern void OPCItemActivate([In] int Index);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x1005)]
        public virtual extern void OPCItemDeactivate([In] int Index);

        /// <summary>
        /// The returned BSTR is copied into a managed string, and the native BSTR is freed by the
        /// marshaler.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(0x1006)]
        public virtual extern string GetOPCItemComputerName([In] int Index);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(0x1007)]
        public virtual extern string GetOPCItemServerName([In] int Index);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(0x1008)]
        public virtual extern string GetOPCItemItemName([In] int Index);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(0x1009)]
        public virtual extern string GetOPCItemPropertyName([In] int Index);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x100a)]
        public virtual extern bool GetOPCItemAutoConnect([In] int Index);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x100b)]
        public virtual extern int GetOPCItemUpdateRate([In] int Index);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x100c)]
        public virtual extern void SetOPCItemComputerName([In] int Index, [In, MarshalAs(UnmanagedType.BStr)] string Value);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x100d)]
        public virtual extern void SetOPCItemServerName([In] int Index, [In, MarshalAs(UnmanagedType.BStr)] string Value);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x100e)]
        public virtual extern void SetOPCItemItemName([In] int Index, [In, MarshalAs(UnmanagedType.BStr)] string Value);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x100f)]
        public virtual extern void SetOPCItemPropertyName([In] int Index, [In, MarshalAs(UnmanagedType.BStr)] string Value);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x1010)]
        public virtual extern void SetOPCItemAutoConnect([In] int Index, [In] bool Value);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x1011)]
        public virtual extern void SetOPCItemUpdateRate([In] int Index, [In] int Value);

        /// <summary>
        /// Compression is passed through as a plain int. This class does not check its range.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x1021)]
        public virtual extern void SaveImageToPNG([In, MarshalAs(UnmanagedType.BStr)] string FileName, [In] int Compression);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(16)]
        public virtual extern void SaveImageToJPEG([In, MarshalAs(UnmanagedType.BStr)] string FileName, [In] int Compression, [In] bool Progressive);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x1013)]
        public virtual extern void OPCItemUpdateResume([In] int Index);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x1014)]
        public virtual extern void OPCItemUpdateSuspend([In] int Index);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x1012)]
        public virtual extern void OPCItemLoaded([In] int Index);

        /// <summary>
        /// UnmanagedType.Struct on an object means a VARIANT. The VARIANT the COM side returns
        /// becomes the matching managed type, so callers must cast the result.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x1015)]
        [return: MarshalAs(UnmanagedType.Struct)]
        public virtual extern object GetOPCItemData([In] int Index);

        /// <summary>
        /// The image bytes come back as a VARIANT converted to a managed object, so the caller must
        /// check and cast its type before use.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Struct)]
        [DispId(0x1020)]
        public virtual extern object GetBytesPNG([In] int Compression);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x1016)]
        public virtual extern short GetOPCItemQuality([In] int Index);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x1017)]
        public virtual extern double GetOPCItemTimeStamp([In] int Index);

        /// <summary>
        /// The managed type of Value decides the VARIANT type sent: an int becomes VT_I4 and a
        /// string becomes VT_BSTR.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x1018)]
        public virtual extern void SetOPCItemData([In] int Index, [In, MarshalAs(UnmanagedType.Struct)] object Value);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x1019)]
        public virtual extern bool GetOPCItemActive([In] int Index);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(0x101c)]
        public virtual extern string GetOPCItemGroupName([In] int Index);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x101d)]
        public virtual extern void SetOPCItemGroupName([In] int Index, [In, MarshalAs(UnmanagedType.BStr)] string Value);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x101e)]
        public virtual extern void OPCDeleteItem([In] int Index);

        /// <summary>
        /// DC is a device context handle passed as an int. X and Y are forwarded unchanged as the
        /// paint position.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x10cc)]
        public virtual extern void iPaintToDC([In] int X, [In] int Y, [In] bool Transparent, [In] int DC);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x1068)]
        public virtual extern int GetObjectPointer();

        /// <summary>
        /// Compression and Progressive have the same meaning as in SaveImageToJPEG, but the image
        /// comes back as a VARIANT instead of being written to a file.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x1069)]
        [return: MarshalAs(UnmanagedType.Struct)]
        public virtual extern object GetBytesJPEG([In] int Compression, [In] bool Progressive);

        /// <summary>
        /// The file is written by the COM object. Errors it reports come back to the caller as
        /// COMException.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x106a)]
        public virtual extern void SavePropertiesToFile([In, MarshalAs(UnmanagedType.BStr)] string FileName);

        /// <summary>
        /// If the COM object reports a failure, the runtime raises it as an exception, so the call
        /// does not fail silently.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x106b)]
        public virtual extern void LoadPropertiesFromFile([In, MarshalAs(UnmanagedType.BStr)] string FileName);
    }
}

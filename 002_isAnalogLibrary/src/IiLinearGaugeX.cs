/*
 * Declares the managed view of a COM dual interface for a linear gauge control, so .NET code can
 * call the control's methods either through the vtable or by dispatch ID. A caller gets it by
 * casting a COM object that implements the interface named by the GUID below, and the runtime then
 * marshals each call: strings become BSTRs, object parameters and results become VARIANTs, and
 * bool becomes VARIANT_BOOL. Most members form families that take an integer Index: limits,
 * pointers and OPC items, each with matching Get and Set methods. The rest cover image export,
 * property persistence, painting and the Begin/End and Lock/Unlock pairs.
 */
namespace isAnalogLibrary {
    using System;
    using System.Runtime.InteropServices;
    
    
    /// <summary>
    /// ComImport means no managed class implements this interface; the runtime binds it to an
    /// existing COM object through the GUID on the next line, so changing that GUID makes every
    /// cast of a COM object to this interface fail with InvalidCastException.
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.GuidAttribute("C5412DE3-2E2F-11D3-85BF-00105AC8B715")]
    [System.Runtime.InteropServices.InterfaceTypeAttribute(System.Runtime.InteropServices.ComInterfaceType.InterfaceIsDual)]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(4160)))]
    public interface IiLinearGaugeX {
        
        /// <summary>
        /// These methods return void or a value here, while the native methods return an HRESULT;
        /// since PreserveSig is not set, the runtime turns a failing HRESULT into a COMException,
        /// so callers handle errors with try and catch rather than by checking return codes.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(43)]
        void ResetMinMax();
        
        /// <summary>
        /// The negative ID is the one the OLE control standard reserves for an About box, which
        /// lets a container find this method without knowing the rest of the interface.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(-552)]
        void AboutBox();
        
        [System.Runtime.InteropServices.DispIdAttribute(52)]
        void ShowPropertyEditor();
        
        /// <summary>
        /// Value crosses as a plain 8-byte double; the interface has no code of its own, so no
        /// range check happens on the managed side.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(53)]
        void SetPositionNoEvent([System.Runtime.InteropServices.InAttribute()] double Value);
        
        [System.Runtime.InteropServices.DispIdAttribute(55)]
        void RepaintAll();
        
        /// <summary>
        /// BeginUpdate and EndUpdate are declared apart from Lock and Unlock at dispatch IDs 89 and
        /// 90, and nothing here enforces pairing, so a caller that begins an update must arrange
        /// its own matching EndUpdate, for example in a finally block.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(56)]
        void BeginUpdate();
        
        [System.Runtime.InteropServices.DispIdAttribute(57)]
        void EndUpdate();
        
        /// <summary>
        /// All seven arguments go by value in the listed order, so swapping UpperValue with
        /// LowerValue, or the two colors, still compiles but delivers each value to the wrong
        /// native parameter. The colors are OLE_COLOR values carried as uint; ComAliasName only
        /// records the COM type and does not change marshalling. Unlike AddPointer and OPCAddItem,
        /// this method returns nothing.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(66)]
        void AddLimit(
                    [System.Runtime.InteropServices.InAttribute()] int PointerSize, 
                    [System.Runtime.InteropServices.InAttribute()] int PointerMargin, 
                    [System.Runtime.InteropServices.InAttribute()] bool DrawScaleSide, 
                    [System.Runtime.InteropServices.InAttribute()] double UpperValue, 
                    [System.Runtime.InteropServices.InAttribute()] double LowerValue, 
                    [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")] uint UpperPointerColor, 
                    [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")] uint LowerPointerColor);
        
        /// <summary>
        /// Index picks a limit by position; the declaration sets no base or bound, so any check on
        /// it happens inside the control.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(67)]
        void RemoveLimit([System.Runtime.InteropServices.InAttribute()] int Index);
        
        [System.Runtime.InteropServices.DispIdAttribute(68)]
        void RemoveAllLimits();
        
        /// <summary>
        /// Each limit getter takes only the Index and returns one attribute, so reading every
        /// attribute of one limit takes one call across the COM boundary per attribute.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(70)]
        double GetLimitUpperValue([System.Runtime.InteropServices.InAttribute()] int Index);
        
        [System.Runtime.InteropServices.DispIdAttribute(71)]
        double GetLimitLowerValue([System.Runtime.InteropServices.InAttribute()] int Index);
        
        [System.Runtime.InteropServices.DispIdAttribute(72)]
        int GetLimitPointerSize([System.Runtime.InteropServices.InAttribute()] int Index);
        
        [System.Runtime.InteropServices.DispIdAttribute(73)]
        int GetLimitPointerMargin([System.Runtime.InteropServices.InAttribute()] int Index);
        
        [System.Runtime.InteropServices.DispIdAttribute(74)]
        [return: System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")]
        uint GetLimitUpperPointerColor([System.Runtime.InteropServices.InAttribute()] int Index);
        
        [System.Runtime.InteropServices.DispIdAttribute(75)]
        [return: System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")]
        uint GetLimitLowerPointerColor([System.Runtime.InteropServices.InAttribute()] int Index);
        
        /// <summary>
        /// bool results arrive as VARIANT_BOOL, which the runtime maps to false for zero and true
        /// for any nonzero value.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(76)]
        bool GetLimitShowUpperPointer([System.Runtime.InteropServices.InAttribute()] int Index);
        
        [System.Runtime.InteropServices.DispIdAttribute(77)]
        bool GetLimitShowLowerPointer([System.Runtime.InteropServices.InAttribute()] int Index);
        
        [System.Runtime.InteropServices.DispIdAttribute(78)]
        bool GetLimitDrawScaleSide([System.Runtime.InteropServices.InAttribute()] int Index);
        
        /// <summary>
        /// Each limit setter pairs the Index with one new value and matches a getter above by
        /// attribute, so a full update of a limit is a series of separate calls.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(79)]
        void SetLimitUpperValue(
                    [System.Runtime.InteropServices.InAttribute()] int Index, 
                    [System.Runtime.InteropServices.InAttribute()] double Value);
        
        [System.Runtime.InteropServices.DispIdAttribute(81)]
        void SetLimitLowerValue(
                    [System.Runtime.InteropServices.InAttribute()] int Index, 
                    [System.Runtime.InteropServices.InAttribute()] double Value);
        
        [System.Runtime.InteropServices.DispIdAttribute(82)]
        void SetLimitPointerSize(
                    [System.Runtime.InteropServices.InAttribute()] int Index, 
                    [System.Runtime.InteropServices.InAttribute()] int Value);
        
        [System.Runtime.InteropServices.DispIdAttribute(83)]
        void SetLimitPointerMargin(
                    [System.Runtime.InteropServices.InAttribute()] int Index, 
                    [System.Runtime.InteropServices.InAttribute()] int Value);
        
        /// <summary>
        /// The limit color setters take uint with the OLE_COLOR alias, matching the type their
        /// getters return.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(84)]
        void SetLimitUpperPointerColor(
                    [System.Runtime.InteropServices.InAttribute()] int Index, 
                    [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")] uint Value);
        
        [System.Runtime.InteropServices.DispIdAttribute(85)]
        void SetLimitLowerPointerColor(
                    [System.Runtime.InteropServices.InAttribute()] int Index, 
                    [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")] uint Value);
        
        [System.Runtime.InteropServices.DispIdAttribute(86)]
        void SetLimitShowUpperPointer(
                    [System.Runtime.InteropServices.InAttribute()] int Index, 
                    [System.Runtime.InteropServices.InAttribute()] bool Value);
        
        [System.Runtime.InteropServices.DispIdAttribute(87)]
        void SetLimitShowLowerPointer(
                    [System.Runtime.InteropServices.InAttribute()] int Index, 
                    [System.Runtime.InteropServices.InAttribute()] bool Value);
        
        [System.Runtime.InteropServices.DispIdAttribute(88)]
        void SetLimitDrawScaleSide(
                    [System.Runtime.InteropServices.InAttribute()] int Index, 
                    [System.Runtime.InteropServices.InAttribute()] bool Value);
        
        /// <summary>
        /// Lock and Unlock are declared as a pair, but the interface does not tie one call to the
        /// other.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(89)]
        void Lock();
        
        [System.Runtime.InteropServices.DispIdAttribute(90)]
        void Unlock();
        
        /// <summary>
        /// FileName is marshalled as a BSTR; a null string crosses as a null BSTR.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(93)]
        void SaveImageToBitmap([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string FileName);
        
        [System.Runtime.InteropServices.DispIdAttribute(94)]
        void SaveImageToMetaFile([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string FileName);
        
        /// <summary>
        /// Compression is a plain int with no range declared here, and Progressive crosses as a
        /// VARIANT_BOOL; GetBytesJPEG at dispatch ID 4201 takes the same two arguments and returns
        /// the image in memory rather than writing a file.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(95)]
        void SaveImageToJPEG(
                    [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string FileName, 
                    [System.Runtime.InteropServices.InAttribute()] int Compression, 
                    [System.Runtime.InteropServices.InAttribute()] bool Progressive);
        
        /// <summary>
        /// Returns an int, while AddLimit returns nothing; the declaration does not say how this
        /// value relates to the Index arguments of the OPC getters and setters.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(4097)]
        int OPCAddItem();
        
        [System.Runtime.InteropServices.DispIdAttribute(4098)]
        int OPCItemCount();
        
        [System.Runtime.InteropServices.DispIdAttribute(4099)]
        void OPCRemoveAllItems();
        
        [System.Runtime.InteropServices.DispIdAttribute(4100)]
        void OPCItemActivate([System.Runtime.InteropServices.InAttribute()] int Index);
        
        [System.Runtime.InteropServices.DispIdAttribute(4101)]
        void OPCItemDeactivate([System.Runtime.InteropServices.InAttribute()] int Index);
        
        /// <summary>
        /// The returned BSTR is copied into a managed string, and the marshaller then frees the
        /// native BSTR, so callers get an ordinary string with nothing to release.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(4102)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string GetOPCItemComputerName([System.Runtime.InteropServices.InAttribute()] int Index);
        
        [System.Runtime.InteropServices.DispIdAttribute(4103)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string GetOPCItemServerName([System.Runtime.InteropServices.InAttribute()] int Index);
        
        [System.Runtime.InteropServices.DispIdAttribute(4104)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string GetOPCItemItemName([System.Runtime.InteropServices.InAttribute()] int Index);
        
        [System.Runtime.InteropServices.DispIdAttribute(4105)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string GetOPCItemPropertyName([System.Runtime.InteropServices.InAttribute()] int Index);
        
        [System.Runtime.InteropServices.DispIdAttribute(4106)]
        bool GetOPCItemAutoConnect([System.Runtime.InteropServices.InAttribute()] int Index);
        
        [System.Runtime.InteropServices.DispIdAttribute(4107)]
        int GetOPCItemUpdateRate([System.Runtime.InteropServices.InAttribute()] int Index);
        
        /// <summary>
        /// The OPC string setters pass Value as a BSTR, mirroring the getters above by property.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(4108)]
        void SetOPCItemComputerName(
                    [System.Runtime.InteropServices.InAttribute()] int Index, 
                    [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Value);
        
        [System.Runtime.InteropServices.DispIdAttribute(4109)]
        void SetOPCItemServerName(
                    [System.Runtime.InteropServices.InAttribute()] int Index, 
                    [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Value);
        
        [System.Runtime.InteropServices.DispIdAttribute(4110)]
        void SetOPCItemItemName(
                    [System.Runtime.InteropServices.InAttribute()] int Index, 
                    [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Value);
        
        [System.Runtime.InteropServices.DispIdAttribute(4111)]
        void SetOPCItemPropertyName(
                    [System.Runtime.InteropServices.InAttribute()] int Index, 
                    [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Value);
        
        [System.Runtime.InteropServices.DispIdAttribute(4112)]
        void SetOPCItemAutoConnect(
                    [System.Runtime.InteropServices.InAttribute()] int Index, 
                    [System.Runtime.InteropServices.InAttribute()] bool Value);
        
        [System.Runtime.InteropServices.DispIdAttribute(4113)]
        void SetOPCItemUpdateRate(
                    [System.Runtime.InteropServices.InAttribute()] int Index, 
                    [System.Runtime.InteropServices.InAttribute()] int Value);
        
        [System.Runtime.InteropServices.DispIdAttribute(4114)]
        void OPCItemLoaded([System.Runtime.InteropServices.InAttribute()] int Index);
        
        /// <summary>
        /// Returns an int like OPCAddItem, and the pointer getters and setters below all take an
        /// Index.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(97)]
        int AddPointer();
        
        [System.Runtime.InteropServices.DispIdAttribute(98)]
        void RemoveAllPointers();
        
        [System.Runtime.InteropServices.DispIdAttribute(99)]
        void DeletePointer([System.Runtime.InteropServices.InAttribute()] int Index);
        
        [System.Runtime.InteropServices.DispIdAttribute(101)]
        double GetPointersPosition([System.Runtime.InteropServices.InAttribute()] int Index);
        
        [System.Runtime.InteropServices.DispIdAttribute(102)]
        int GetPointersSize([System.Runtime.InteropServices.InAttribute()] int Index);
        
        /// <summary>
        /// Reads the color as an OLE_COLOR uint, while SetPointersColor at dispatch ID 108 takes an
        /// int. Moving a value with the high bit set between them needs an unchecked cast:
        /// 0x80000005 is 2147483653 as uint, which exceeds int.MaxValue and throws in a checked
        /// cast, but becomes -2147483643 when unchecked.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(103)]
        [return: System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")]
        uint GetPointersColor([System.Runtime.InteropServices.InAttribute()] int Index);
        
        [System.Runtime.InteropServices.DispIdAttribute(104)]
        int GetPointersOffSet([System.Runtime.InteropServices.InAttribute()] int Index);
        
        /// <summary>
        /// The enum is marshalled as its underlying integer, so the control sees the numeric value
        /// of the enum member.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(105)]
        isAnalogLibrary.TxiLinearGaugePointerStyle GetPointersStyle([System.Runtime.InteropServices.InAttribute()] int Index);
        
        [System.Runtime.InteropServices.DispIdAttribute(106)]
        void SetPointersPosition(
                    [System.Runtime.InteropServices.InAttribute()] int Index, 
                    [System.Runtime.InteropServices.InAttribute()] double Value);
        
        [System.Runtime.InteropServices.DispIdAttribute(107)]
        void SetPointersSize(
                    [System.Runtime.InteropServices.InAttribute()] int Index, 
                    [System.Runtime.InteropServices.InAttribute()] int Value);
        
        /// <summary>
        /// Value is an int with no OLE_COLOR alias, unlike the uint taken by
        /// SetLimitUpperPointerColor and SetLimitLowerPointerColor.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(108)]
        void SetPointersColor(
                    [System.Runtime.InteropServices.InAttribute()] int Index, 
                    [System.Runtime.InteropServices.InAttribute()] int Value);
        
        [System.Runtime.InteropServices.DispIdAttribute(109)]
        void SetPointersOffSet(
                    [System.Runtime.InteropServices.InAttribute()] int Index, 
                    [System.Runtime.InteropServices.InAttribute()] int Value);
        
        [System.Runtime.InteropServices.DispIdAttribute(110)]
        void SetPointersStyle(
                    [System.Runtime.InteropServices.InAttribute()] int Index, 
                    [System.Runtime.InteropServices.InAttribute()] isAnalogLibrary.TxiLinearGaugePointerStyle Value);
        
        /// <summary>
        /// Returns a plain 32-bit int; because the declaration gives it no handle or pointer type,
        /// the runtime passes the value through unchanged.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(4200)]
        int GetObjectPointer();
        
        /// <summary>
        /// The result is a VARIANT converted to object, so the caller has to test and cast its
        /// runtime type before use; the declaration does not fix which type comes back.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(4201)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)]
        object GetBytesJPEG(
                    [System.Runtime.InteropServices.InAttribute()] int Compression, 
                    [System.Runtime.InteropServices.InAttribute()] bool Progressive);
        
        /// <summary>
        /// The file name crosses as a BSTR, as in LoadPropertiesFromFile just below, which takes
        /// the same kind of path.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(4202)]
        void SavePropertiesToFile([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string FileName);
        
        [System.Runtime.InteropServices.DispIdAttribute(4203)]
        void LoadPropertiesFromFile([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string FileName);
        
        /// <summary>
        /// DC is declared as a 32-bit int rather than IntPtr, so a device-context handle must be
        /// narrowed to int before the call; X, Y and Transparent go across by value.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(4300)]
        void iPaintToDC(
                    [System.Runtime.InteropServices.InAttribute()] int X, 
                    [System.Runtime.InteropServices.InAttribute()] int Y, 
                    [System.Runtime.InteropServices.InAttribute()] bool Transparent, 
                    [System.Runtime.InteropServices.InAttribute()] int DC);
        
        /// <summary>
        /// Dispatch ID 4115 is declared after 4300; since vtable slots follow declaration order,
        /// these members have to stay where they are even though their IDs sort earlier.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(4115)]
        void OPCItemUpdateResume([System.Runtime.InteropServices.InAttribute()] int Index);
        
        [System.Runtime.InteropServices.DispIdAttribute(4116)]
        void OPCItemUpdateSuspend([System.Runtime.InteropServices.InAttribute()] int Index);
        
        /// <summary>
        /// The item data comes back as a VARIANT converted to object, so its managed type depends
        /// on what the control stores and must be checked before a cast.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(4117)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)]
        object GetOPCItemData([System.Runtime.InteropServices.InAttribute()] int Index);
        
        /// <summary>
        /// Quality is returned as a 16-bit short.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(4118)]
        short GetOPCItemQuality([System.Runtime.InteropServices.InAttribute()] int Index);
        
        [System.Runtime.InteropServices.DispIdAttribute(4119)]
        double GetOPCItemTimeStamp([System.Runtime.InteropServices.InAttribute()] int Index);
        
        /// <summary>
        /// Value is marshalled to a VARIANT by the runtime's usual rules, so an int is sent as
        /// VT_I4, a double as VT_R8 and a string as VT_BSTR; the managed type chosen here decides
        /// the VARIANT type the control receives.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(4120)]
        void SetOPCItemData(
                    [System.Runtime.InteropServices.InAttribute()] int Index, 
                    [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] object Value);
        
        [System.Runtime.InteropServices.DispIdAttribute(4121)]
        bool GetOPCItemActive([System.Runtime.InteropServices.InAttribute()] int Index);
        
        /// <summary>
        /// The pointer visibility members, with IDs 117 and 118, come after the OPC members in the
        /// vtable, which is another case where slot order and ID order differ.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(117)]
        bool GetPointersVisible([System.Runtime.InteropServices.InAttribute()] int Index);
        
        [System.Runtime.InteropServices.DispIdAttribute(118)]
        void SetPointersVisible(
                    [System.Runtime.InteropServices.InAttribute()] int Index, 
                    [System.Runtime.InteropServices.InAttribute()] bool Value);
        
        [System.Runtime.InteropServices.DispIdAttribute(4124)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string GetOPCItemGroupName([System.Runtime.InteropServices.InAttribute()] int Index);
        
        [System.Runtime.InteropServices.DispIdAttribute(4125)]
        void SetOPCItemGroupName(
                    [System.Runtime.InteropServices.InAttribute()] int Index, 
                    [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Value);
        
        [System.Runtime.InteropServices.DispIdAttribute(4126)]
        void OPCDeleteItem([System.Runtime.InteropServices.InAttribute()] int Index);
        
        [System.Runtime.InteropServices.DispIdAttribute(4127)]
        void OPCItemActivateSuspend([System.Runtime.InteropServices.InAttribute()] int Index);
        
        /// <summary>
        /// Takes only Compression, unlike GetBytesJPEG, which also takes a Progressive flag; the
        /// result is again a VARIANT converted to object.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(4128)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)]
        object GetBytesPNG([System.Runtime.InteropServices.InAttribute()] int Compression);
        
        /// <summary>
        /// This is the last vtable slot, so a new member added to this interface has to go after it
        /// to keep every existing slot in place.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(4129)]
        void SaveImageToPNG(
                    [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string FileName, 
                    [System.Runtime.InteropServices.InAttribute()] int Compression);
    }
}
